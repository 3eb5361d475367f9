<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestAll
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Loading As System.Windows.Forms.Label
	Public WithEvents CoverFrame As System.Windows.Forms.Panel
	Public WithEvents Timer2 As System.Windows.Forms.Timer
	Public WithEvents LangIcon As System.Windows.Forms.PictureBox
    Public WithEvents TestInfo2 As System.Windows.Forms.Label
    Public WithEvents TestInfo1 As System.Windows.Forms.Label
    Public WithEvents TestInfo0 As System.Windows.Forms.Label
    Public WithEvents TestInfo2a As System.Windows.Forms.Label
    Public WithEvents TestInfo1a As System.Windows.Forms.Label
    Public WithEvents TestInfo0a As System.Windows.Forms.Label
    Public WithEvents TestInfo3a As System.Windows.Forms.Label
    Public WithEvents TestInfo4a As System.Windows.Forms.Label
	Public WithEvents TestInfo3 As System.Windows.Forms.Label
	Public WithEvents Shape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents TestInfo4 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Instructions As System.Windows.Forms.Label
	Public WithEvents Frame9 As System.Windows.Forms.GroupBox
	Public WithEvents _Person_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Person_0 As System.Windows.Forms.RadioButton
	Public WithEvents _Person_2 As System.Windows.Forms.RadioButton
	Public WithEvents Frame7 As System.Windows.Forms.Panel
	Public WithEvents _Number_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Number_0 As System.Windows.Forms.RadioButton
	Public WithEvents Frame8 As System.Windows.Forms.Panel
	Public WithEvents _Tenses_5 As System.Windows.Forms.RadioButton
	Public WithEvents _Tenses_4 As System.Windows.Forms.RadioButton
	Public WithEvents _Tenses_3 As System.Windows.Forms.RadioButton
	Public WithEvents _Tenses_2 As System.Windows.Forms.RadioButton
	Public WithEvents _Tenses_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Tenses_0 As System.Windows.Forms.RadioButton
	Public WithEvents Frame6 As System.Windows.Forms.Panel
	Public WithEvents _Moods_5 As System.Windows.Forms.RadioButton
	Public WithEvents _Moods_4 As System.Windows.Forms.RadioButton
	Public WithEvents _Moods_3 As System.Windows.Forms.RadioButton
	Public WithEvents _Moods_2 As System.Windows.Forms.RadioButton
	Public WithEvents _Moods_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Moods_0 As System.Windows.Forms.RadioButton
	Public WithEvents Frame5 As System.Windows.Forms.Panel
	Public WithEvents _Voices_2 As System.Windows.Forms.RadioButton
	Public WithEvents _Voices_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Voices_0 As System.Windows.Forms.RadioButton
	Public WithEvents Frame4 As System.Windows.Forms.Panel
	Public WithEvents _ParseHead_4 As System.Windows.Forms.Label
	Public WithEvents _ParseHead_3 As System.Windows.Forms.Label
	Public WithEvents _ParseHead_2 As System.Windows.Forms.Label
	Public WithEvents _ParseHead_1 As System.Windows.Forms.Label
	Public WithEvents _ParseHead_0 As System.Windows.Forms.Label
	Public WithEvents Frame10 As System.Windows.Forms.GroupBox
	Public WithEvents Quit As System.Windows.Forms.Button
    Public WithEvents HelpVerb As System.Windows.Forms.Button
    Public WithEvents LastScore As System.Windows.Forms.Label
    Public WithEvents Score1 As System.Windows.Forms.Label
    Public WithEvents Score2 As System.Windows.Forms.Label
    Public WithEvents Score2a As System.Windows.Forms.Label
    Public WithEvents Percent As System.Windows.Forms.Label
    Public WithEvents Score1a As System.Windows.Forms.Label
    Public WithEvents Total2 As System.Windows.Forms.Label
	Public WithEvents Total1 As System.Windows.Forms.Label
	Public WithEvents LastTotal As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.Panel
	Public WithEvents OK As System.Windows.Forms.Button
	Public WithEvents Question As System.Windows.Forms.RichTextBox
	Public WithEvents CaretHider As System.Windows.Forms.TextBox
	Public WithEvents Answer1 As System.Windows.Forms.Label
	Public WithEvents Shape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents Shape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents QNum1 As System.Windows.Forms.Label
	Public WithEvents TimeLeft1 As System.Windows.Forms.Label
	Public WithEvents TimeLeft2 As System.Windows.Forms.Label
	Public WithEvents TimeLeft1a As System.Windows.Forms.Label
	Public WithEvents QNum2 As System.Windows.Forms.Label
	Public WithEvents QNum1a As System.Windows.Forms.Label
	Public WithEvents Header As System.Windows.Forms.Label
	Public WithEvents HeadBorder As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents MainFrame As System.Windows.Forms.Panel
	Public WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Public WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TestAll))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Shape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Shape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Shape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.HeadBorder = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.MainFrame = New System.Windows.Forms.Panel()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.LangIcon = New System.Windows.Forms.PictureBox()
        Me.TestInfo2 = New System.Windows.Forms.Label()
        Me.TestInfo1 = New System.Windows.Forms.Label()
        Me.TestInfo0 = New System.Windows.Forms.Label()
        Me.TestInfo2a = New System.Windows.Forms.Label()
        Me.TestInfo1a = New System.Windows.Forms.Label()
        Me.TestInfo0a = New System.Windows.Forms.Label()
        Me.TestInfo3a = New System.Windows.Forms.Label()
        Me.TestInfo4a = New System.Windows.Forms.Label()
        Me.TestInfo3 = New System.Windows.Forms.Label()
        Me.TestInfo4 = New System.Windows.Forms.Label()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.Frame9 = New System.Windows.Forms.GroupBox()
        Me.Instructions = New System.Windows.Forms.Label()
        Me.Frame10 = New System.Windows.Forms.GroupBox()
        Me.Frame7 = New System.Windows.Forms.Panel()
        Me._Person_1 = New System.Windows.Forms.RadioButton()
        Me._Person_0 = New System.Windows.Forms.RadioButton()
        Me._Person_2 = New System.Windows.Forms.RadioButton()
        Me.Frame8 = New System.Windows.Forms.Panel()
        Me._Number_1 = New System.Windows.Forms.RadioButton()
        Me._Number_0 = New System.Windows.Forms.RadioButton()
        Me.Frame6 = New System.Windows.Forms.Panel()
        Me._Tenses_5 = New System.Windows.Forms.RadioButton()
        Me._Tenses_4 = New System.Windows.Forms.RadioButton()
        Me._Tenses_3 = New System.Windows.Forms.RadioButton()
        Me._Tenses_2 = New System.Windows.Forms.RadioButton()
        Me._Tenses_1 = New System.Windows.Forms.RadioButton()
        Me._Tenses_0 = New System.Windows.Forms.RadioButton()
        Me.Frame5 = New System.Windows.Forms.Panel()
        Me._Moods_5 = New System.Windows.Forms.RadioButton()
        Me._Moods_4 = New System.Windows.Forms.RadioButton()
        Me._Moods_3 = New System.Windows.Forms.RadioButton()
        Me._Moods_2 = New System.Windows.Forms.RadioButton()
        Me._Moods_1 = New System.Windows.Forms.RadioButton()
        Me._Moods_0 = New System.Windows.Forms.RadioButton()
        Me.Frame4 = New System.Windows.Forms.Panel()
        Me._Voices_3 = New System.Windows.Forms.RadioButton()
        Me._Voices_2 = New System.Windows.Forms.RadioButton()
        Me._Voices_1 = New System.Windows.Forms.RadioButton()
        Me._Voices_0 = New System.Windows.Forms.RadioButton()
        Me._ParseHead_4 = New System.Windows.Forms.Label()
        Me._ParseHead_3 = New System.Windows.Forms.Label()
        Me._ParseHead_2 = New System.Windows.Forms.Label()
        Me._ParseHead_1 = New System.Windows.Forms.Label()
        Me._ParseHead_0 = New System.Windows.Forms.Label()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Frame3 = New System.Windows.Forms.Panel()
        Me.Quit = New System.Windows.Forms.Button()
        Me.HelpVerb = New System.Windows.Forms.Button()
        Me.LastScore = New System.Windows.Forms.Label()
        Me.Score1 = New System.Windows.Forms.Label()
        Me.Score2 = New System.Windows.Forms.Label()
        Me.Score2a = New System.Windows.Forms.Label()
        Me.Percent = New System.Windows.Forms.Label()
        Me.Score1a = New System.Windows.Forms.Label()
        Me.Total2 = New System.Windows.Forms.Label()
        Me.Total1 = New System.Windows.Forms.Label()
        Me.LastTotal = New System.Windows.Forms.Label()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Rating = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OK = New System.Windows.Forms.Button()
        Me.Question = New System.Windows.Forms.RichTextBox()
        Me.CaretHider = New System.Windows.Forms.TextBox()
        Me.Answer1 = New System.Windows.Forms.Label()
        Me.QNum1 = New System.Windows.Forms.Label()
        Me.TimeLeft1 = New System.Windows.Forms.Label()
        Me.TimeLeft2 = New System.Windows.Forms.Label()
        Me.TimeLeft1a = New System.Windows.Forms.Label()
        Me.QNum2 = New System.Windows.Forms.Label()
        Me.QNum1a = New System.Windows.Forms.Label()
        Me.Header = New System.Windows.Forms.Label()
        Me.CoverFrame = New System.Windows.Forms.Panel()
        Me.Loading = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSound = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMidi = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWave = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainFrame.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.LangIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame2.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.Frame10.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.CoverFrame.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 13)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Shape2, Me.Shape4})
        Me.ShapeContainer3.Size = New System.Drawing.Size(529, 412)
        Me.ShapeContainer3.TabIndex = 70
        Me.ShapeContainer3.TabStop = False
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.Yellow
        Me.Shape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.Shape2.BorderColor = System.Drawing.Color.Red
        Me.Shape2.BorderWidth = 2
        Me.Shape2.CornerRadius = 6
        Me.Shape2.FillColor = System.Drawing.Color.Black
        Me.Shape2.Location = New System.Drawing.Point(8, 3)
        Me.Shape2.Name = "Shape2"
        Me.Shape2.Size = New System.Drawing.Size(513, 49)
        '
        'Shape4
        '
        Me.Shape4.BackColor = System.Drawing.Color.White
        Me.Shape4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.Shape4.BorderColor = System.Drawing.Color.Red
        Me.Shape4.BorderWidth = 2
        Me.Shape4.CornerRadius = 4
        Me.Shape4.FillColor = System.Drawing.Color.Black
        Me.Shape4.Location = New System.Drawing.Point(88, 259)
        Me.Shape4.Name = "Shape4"
        Me.Shape4.Size = New System.Drawing.Size(433, 33)
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 13)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Shape1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(529, 84)
        Me.ShapeContainer2.TabIndex = 27
        Me.ShapeContainer2.TabStop = False
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Cyan
        Me.Shape1.BorderColor = System.Drawing.Color.White
        Me.Shape1.CornerRadius = 5
        Me.Shape1.FillColor = System.Drawing.Color.Cyan
        Me.Shape1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Shape1.Location = New System.Drawing.Point(480, 3)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(40, 40)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.HeadBorder})
        Me.ShapeContainer1.Size = New System.Drawing.Size(544, 633)
        Me.ShapeContainer1.TabIndex = 35
        Me.ShapeContainer1.TabStop = False
        '
        'HeadBorder
        '
        Me.HeadBorder.BackColor = System.Drawing.Color.Yellow
        Me.HeadBorder.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.HeadBorder.BorderColor = System.Drawing.Color.Red
        Me.HeadBorder.BorderWidth = 2
        Me.HeadBorder.CornerRadius = 6
        Me.HeadBorder.FillColor = System.Drawing.Color.Black
        Me.HeadBorder.Location = New System.Drawing.Point(8, 8)
        Me.HeadBorder.Name = "HeadBorder"
        Me.HeadBorder.Size = New System.Drawing.Size(529, 49)
        '
        'MainFrame
        '
        Me.MainFrame.BackColor = System.Drawing.Color.Blue
        Me.MainFrame.Controls.Add(Me.CoverFrame)
        Me.MainFrame.Controls.Add(Me.Frame1)
        Me.MainFrame.Controls.Add(Me.Frame2)
        Me.MainFrame.Controls.Add(Me.QNum1)
        Me.MainFrame.Controls.Add(Me.TimeLeft1)
        Me.MainFrame.Controls.Add(Me.TimeLeft2)
        Me.MainFrame.Controls.Add(Me.TimeLeft1a)
        Me.MainFrame.Controls.Add(Me.QNum2)
        Me.MainFrame.Controls.Add(Me.QNum1a)
        Me.MainFrame.Controls.Add(Me.Header)
        Me.MainFrame.Controls.Add(Me.ShapeContainer1)
        Me.MainFrame.Cursor = System.Windows.Forms.Cursors.Default
        Me.MainFrame.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainFrame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MainFrame.Location = New System.Drawing.Point(0, 24)
        Me.MainFrame.Name = "MainFrame"
        Me.MainFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MainFrame.Size = New System.Drawing.Size(544, 633)
        Me.MainFrame.TabIndex = 0
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.Blue
        Me.Frame1.Controls.Add(Me.LangIcon)
        Me.Frame1.Controls.Add(Me.TestInfo2)
        Me.Frame1.Controls.Add(Me.TestInfo1)
        Me.Frame1.Controls.Add(Me.TestInfo0)
        Me.Frame1.Controls.Add(Me.TestInfo2a)
        Me.Frame1.Controls.Add(Me.TestInfo1a)
        Me.Frame1.Controls.Add(Me.TestInfo0a)
        Me.Frame1.Controls.Add(Me.TestInfo3a)
        Me.Frame1.Controls.Add(Me.TestInfo4a)
        Me.Frame1.Controls.Add(Me.TestInfo3)
        Me.Frame1.Controls.Add(Me.TestInfo4)
        Me.Frame1.Controls.Add(Me.ShapeContainer2)
        Me.Frame1.ForeColor = System.Drawing.Color.White
        Me.Frame1.Location = New System.Drawing.Point(8, 524)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(529, 97)
        Me.Frame1.TabIndex = 16
        Me.Frame1.TabStop = False
        '
        'LangIcon
        '
        Me.LangIcon.BackColor = System.Drawing.Color.Cyan
        Me.LangIcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.LangIcon.Image = My.Resources.Resources.imgLATIN
        Me.LangIcon.Location = New System.Drawing.Point(484, 20)
        Me.LangIcon.Name = "LangIcon"
        Me.LangIcon.Size = New System.Drawing.Size(32, 32)
        Me.LangIcon.TabIndex = 0
        Me.LangIcon.TabStop = False
        '
        'TestInfo2
        '
        Me.TestInfo2.BackColor = System.Drawing.Color.Blue
        Me.TestInfo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestInfo2.ForeColor = System.Drawing.Color.Cyan
        Me.TestInfo2.Location = New System.Drawing.Point(96, 12)
        Me.TestInfo2.Name = "TestInfo2"
        Me.TestInfo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestInfo2.Size = New System.Drawing.Size(345, 17)
        Me.TestInfo2.TabIndex = 25
        Me.TestInfo2.Text = "???"
        '
        'TestInfo1
        '
        Me.TestInfo1.BackColor = System.Drawing.Color.Blue
        Me.TestInfo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestInfo1.ForeColor = System.Drawing.Color.Cyan
        Me.TestInfo1.Location = New System.Drawing.Point(96, 44)
        Me.TestInfo1.Name = "TestInfo1"
        Me.TestInfo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestInfo1.Size = New System.Drawing.Size(345, 17)
        Me.TestInfo1.TabIndex = 24
        Me.TestInfo1.Text = "???"
        '
        'TestInfo0
        '
        Me.TestInfo0.BackColor = System.Drawing.Color.Blue
        Me.TestInfo0.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestInfo0.ForeColor = System.Drawing.Color.Cyan
        Me.TestInfo0.Location = New System.Drawing.Point(96, 28)
        Me.TestInfo0.Name = "TestInfo0"
        Me.TestInfo0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestInfo0.Size = New System.Drawing.Size(345, 17)
        Me.TestInfo0.TabIndex = 23
        Me.TestInfo0.Text = "???"
        '
        'TestInfo2a
        '
        Me.TestInfo2a.BackColor = System.Drawing.Color.Blue
        Me.TestInfo2a.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestInfo2a.ForeColor = System.Drawing.Color.Cyan
        Me.TestInfo2a.Location = New System.Drawing.Point(12, 12)
        Me.TestInfo2a.Name = "TestInfo2a"
        Me.TestInfo2a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestInfo2a.Size = New System.Drawing.Size(65, 17)
        Me.TestInfo2a.TabIndex = 22
        Me.TestInfo2a.Text = "Verb lists :"
        '
        'TestInfo1a
        '
        Me.TestInfo1a.BackColor = System.Drawing.Color.Blue
        Me.TestInfo1a.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestInfo1a.ForeColor = System.Drawing.Color.Cyan
        Me.TestInfo1a.Location = New System.Drawing.Point(12, 44)
        Me.TestInfo1a.Name = "TestInfo1a"
        Me.TestInfo1a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestInfo1a.Size = New System.Drawing.Size(57, 17)
        Me.TestInfo1a.TabIndex = 21
        Me.TestInfo1a.Text = "Tenses :"
        '
        'TestInfo0a
        '
        Me.TestInfo0a.BackColor = System.Drawing.Color.Blue
        Me.TestInfo0a.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestInfo0a.ForeColor = System.Drawing.Color.Cyan
        Me.TestInfo0a.Location = New System.Drawing.Point(12, 28)
        Me.TestInfo0a.Name = "TestInfo0a"
        Me.TestInfo0a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestInfo0a.Size = New System.Drawing.Size(85, 17)
        Me.TestInfo0a.TabIndex = 20
        Me.TestInfo0a.Text = "Conjugations :"
        '
        'TestInfo3a
        '
        Me.TestInfo3a.BackColor = System.Drawing.Color.Blue
        Me.TestInfo3a.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestInfo3a.ForeColor = System.Drawing.Color.Cyan
        Me.TestInfo3a.Location = New System.Drawing.Point(12, 60)
        Me.TestInfo3a.Name = "TestInfo3a"
        Me.TestInfo3a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestInfo3a.Size = New System.Drawing.Size(49, 17)
        Me.TestInfo3a.TabIndex = 19
        Me.TestInfo3a.Text = "Voices :"
        '
        'TestInfo4a
        '
        Me.TestInfo4a.BackColor = System.Drawing.Color.Blue
        Me.TestInfo4a.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestInfo4a.ForeColor = System.Drawing.Color.Cyan
        Me.TestInfo4a.Location = New System.Drawing.Point(12, 76)
        Me.TestInfo4a.Name = "TestInfo4a"
        Me.TestInfo4a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestInfo4a.Size = New System.Drawing.Size(73, 17)
        Me.TestInfo4a.TabIndex = 18
        Me.TestInfo4a.Text = "Moods etc. :"
        '
        'TestInfo3
        '
        Me.TestInfo3.BackColor = System.Drawing.Color.Blue
        Me.TestInfo3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestInfo3.ForeColor = System.Drawing.Color.Cyan
        Me.TestInfo3.Location = New System.Drawing.Point(96, 60)
        Me.TestInfo3.Name = "TestInfo3"
        Me.TestInfo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestInfo3.Size = New System.Drawing.Size(393, 17)
        Me.TestInfo3.TabIndex = 17
        Me.TestInfo3.Text = "???"
        '
        'TestInfo4
        '
        Me.TestInfo4.BackColor = System.Drawing.Color.Blue
        Me.TestInfo4.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestInfo4.ForeColor = System.Drawing.Color.Cyan
        Me.TestInfo4.Location = New System.Drawing.Point(96, 76)
        Me.TestInfo4.Name = "TestInfo4"
        Me.TestInfo4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestInfo4.Size = New System.Drawing.Size(393, 17)
        Me.TestInfo4.TabIndex = 26
        Me.TestInfo4.Text = "???"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.Blue
        Me.Frame2.Controls.Add(Me.Frame9)
        Me.Frame2.Controls.Add(Me.Frame10)
        Me.Frame2.Controls.Add(Me.Frame3)
        Me.Frame2.Controls.Add(Me.OK)
        Me.Frame2.Controls.Add(Me.Question)
        Me.Frame2.Controls.Add(Me.CaretHider)
        Me.Frame2.Controls.Add(Me.Answer1)
        Me.Frame2.Controls.Add(Me.ShapeContainer3)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(8, 96)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(529, 425)
        Me.Frame2.TabIndex = 1
        Me.Frame2.TabStop = False
        '
        'Frame9
        '
        Me.Frame9.BackColor = System.Drawing.Color.Blue
        Me.Frame9.Controls.Add(Me.Instructions)
        Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame9.Location = New System.Drawing.Point(442, 72)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(77, 177)
        Me.Frame9.TabIndex = 69
        Me.Frame9.TabStop = False
        '
        'Instructions
        '
        Me.Instructions.BackColor = System.Drawing.Color.Blue
        Me.Instructions.Cursor = System.Windows.Forms.Cursors.Default
        Me.Instructions.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Instructions.ForeColor = System.Drawing.Color.Yellow
        Me.Instructions.Location = New System.Drawing.Point(4, 16)
        Me.Instructions.Name = "Instructions"
        Me.Instructions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Instructions.Size = New System.Drawing.Size(67, 137)
        Me.Instructions.TabIndex = 70
        Me.Instructions.Text = "Select one item from each section as required to parse the verb; then click 'OK'" & "."
        Me.Instructions.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame10
        '
        Me.Frame10.BackColor = System.Drawing.Color.Blue
        Me.Frame10.Controls.Add(Me.Frame7)
        Me.Frame10.Controls.Add(Me.Frame8)
        Me.Frame10.Controls.Add(Me.Frame6)
        Me.Frame10.Controls.Add(Me.Frame5)
        Me.Frame10.Controls.Add(Me.Frame4)
        Me.Frame10.Controls.Add(Me._ParseHead_4)
        Me.Frame10.Controls.Add(Me._ParseHead_3)
        Me.Frame10.Controls.Add(Me._ParseHead_2)
        Me.Frame10.Controls.Add(Me._ParseHead_1)
        Me.Frame10.Controls.Add(Me._ParseHead_0)
        Me.Frame10.Controls.Add(Me.ShapeContainer4)
        Me.Frame10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame10.Location = New System.Drawing.Point(10, 72)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame10.Size = New System.Drawing.Size(425, 177)
        Me.Frame10.TabIndex = 38
        Me.Frame10.TabStop = False
        '
        'Frame7
        '
        Me.Frame7.BackColor = System.Drawing.Color.Blue
        Me.Frame7.Controls.Add(Me._Person_1)
        Me.Frame7.Controls.Add(Me._Person_0)
        Me.Frame7.Controls.Add(Me._Person_2)
        Me.Frame7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame7.Location = New System.Drawing.Point(8, 52)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(61, 57)
        Me.Frame7.TabIndex = 65
        '
        '_Person_1
        '
        Me._Person_1.BackColor = System.Drawing.Color.Blue
        Me._Person_1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Person_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Person_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Person_1.ForeColor = System.Drawing.Color.White
        Me._Person_1.Location = New System.Drawing.Point(0, 20)
        Me._Person_1.Name = "_Person_1"
        Me._Person_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Person_1.Size = New System.Drawing.Size(59, 21)
        Me._Person_1.TabIndex = 68
        Me._Person_1.TabStop = True
        Me._Person_1.Text = "2nd"
        Me._Person_1.UseVisualStyleBackColor = False
        '
        '_Person_0
        '
        Me._Person_0.BackColor = System.Drawing.Color.Blue
        Me._Person_0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Person_0.Checked = True
        Me._Person_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Person_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Person_0.ForeColor = System.Drawing.Color.White
        Me._Person_0.Location = New System.Drawing.Point(0, 0)
        Me._Person_0.Name = "_Person_0"
        Me._Person_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Person_0.Size = New System.Drawing.Size(59, 21)
        Me._Person_0.TabIndex = 67
        Me._Person_0.TabStop = True
        Me._Person_0.Text = "1st"
        Me._Person_0.UseVisualStyleBackColor = False
        '
        '_Person_2
        '
        Me._Person_2.BackColor = System.Drawing.Color.Blue
        Me._Person_2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Person_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Person_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Person_2.ForeColor = System.Drawing.Color.White
        Me._Person_2.Location = New System.Drawing.Point(0, 40)
        Me._Person_2.Name = "_Person_2"
        Me._Person_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Person_2.Size = New System.Drawing.Size(59, 21)
        Me._Person_2.TabIndex = 66
        Me._Person_2.TabStop = True
        Me._Person_2.Text = "3rd"
        Me._Person_2.UseVisualStyleBackColor = False
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.Color.Blue
        Me.Frame8.Controls.Add(Me._Number_1)
        Me.Frame8.Controls.Add(Me._Number_0)
        Me.Frame8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame8.Location = New System.Drawing.Point(8, 128)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(61, 41)
        Me.Frame8.TabIndex = 57
        '
        '_Number_1
        '
        Me._Number_1.BackColor = System.Drawing.Color.Blue
        Me._Number_1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Number_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_1.ForeColor = System.Drawing.Color.White
        Me._Number_1.Location = New System.Drawing.Point(0, 19)
        Me._Number_1.Name = "_Number_1"
        Me._Number_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_1.Size = New System.Drawing.Size(59, 21)
        Me._Number_1.TabIndex = 59
        Me._Number_1.TabStop = True
        Me._Number_1.Text = "Plur."
        Me._Number_1.UseVisualStyleBackColor = False
        '
        '_Number_0
        '
        Me._Number_0.BackColor = System.Drawing.Color.Blue
        Me._Number_0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Number_0.Checked = True
        Me._Number_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Number_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Number_0.ForeColor = System.Drawing.Color.White
        Me._Number_0.Location = New System.Drawing.Point(0, 0)
        Me._Number_0.Name = "_Number_0"
        Me._Number_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Number_0.Size = New System.Drawing.Size(59, 21)
        Me._Number_0.TabIndex = 58
        Me._Number_0.TabStop = True
        Me._Number_0.Text = "Sing."
        Me._Number_0.UseVisualStyleBackColor = False
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.Color.Blue
        Me.Frame6.Controls.Add(Me._Tenses_5)
        Me.Frame6.Controls.Add(Me._Tenses_4)
        Me.Frame6.Controls.Add(Me._Tenses_3)
        Me.Frame6.Controls.Add(Me._Tenses_2)
        Me.Frame6.Controls.Add(Me._Tenses_1)
        Me.Frame6.Controls.Add(Me._Tenses_0)
        Me.Frame6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(85, 52)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(97, 121)
        Me.Frame6.TabIndex = 50
        '
        '_Tenses_5
        '
        Me._Tenses_5.BackColor = System.Drawing.Color.Blue
        Me._Tenses_5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Tenses_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tenses_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Tenses_5.ForeColor = System.Drawing.Color.White
        Me._Tenses_5.Location = New System.Drawing.Point(0, 96)
        Me._Tenses_5.Name = "_Tenses_5"
        Me._Tenses_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Tenses_5.Size = New System.Drawing.Size(97, 21)
        Me._Tenses_5.TabIndex = 56
        Me._Tenses_5.TabStop = True
        Me._Tenses_5.Text = "Pluperfect"
        Me._Tenses_5.UseVisualStyleBackColor = False
        '
        '_Tenses_4
        '
        Me._Tenses_4.BackColor = System.Drawing.Color.Blue
        Me._Tenses_4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Tenses_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tenses_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Tenses_4.ForeColor = System.Drawing.Color.White
        Me._Tenses_4.Location = New System.Drawing.Point(0, 77)
        Me._Tenses_4.Name = "_Tenses_4"
        Me._Tenses_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Tenses_4.Size = New System.Drawing.Size(97, 21)
        Me._Tenses_4.TabIndex = 55
        Me._Tenses_4.TabStop = True
        Me._Tenses_4.Text = "Fut. Perf."
        Me._Tenses_4.UseVisualStyleBackColor = False
        '
        '_Tenses_3
        '
        Me._Tenses_3.BackColor = System.Drawing.Color.Blue
        Me._Tenses_3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Tenses_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tenses_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Tenses_3.ForeColor = System.Drawing.Color.White
        Me._Tenses_3.Location = New System.Drawing.Point(0, 58)
        Me._Tenses_3.Name = "_Tenses_3"
        Me._Tenses_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Tenses_3.Size = New System.Drawing.Size(97, 21)
        Me._Tenses_3.TabIndex = 54
        Me._Tenses_3.TabStop = True
        Me._Tenses_3.Text = "Perfect"
        Me._Tenses_3.UseVisualStyleBackColor = False
        '
        '_Tenses_2
        '
        Me._Tenses_2.BackColor = System.Drawing.Color.Blue
        Me._Tenses_2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Tenses_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tenses_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Tenses_2.ForeColor = System.Drawing.Color.White
        Me._Tenses_2.Location = New System.Drawing.Point(0, 38)
        Me._Tenses_2.Name = "_Tenses_2"
        Me._Tenses_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Tenses_2.Size = New System.Drawing.Size(97, 21)
        Me._Tenses_2.TabIndex = 53
        Me._Tenses_2.TabStop = True
        Me._Tenses_2.Text = "Imperfect"
        Me._Tenses_2.UseVisualStyleBackColor = False
        '
        '_Tenses_1
        '
        Me._Tenses_1.BackColor = System.Drawing.Color.Blue
        Me._Tenses_1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Tenses_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tenses_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Tenses_1.ForeColor = System.Drawing.Color.White
        Me._Tenses_1.Location = New System.Drawing.Point(0, 19)
        Me._Tenses_1.Name = "_Tenses_1"
        Me._Tenses_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Tenses_1.Size = New System.Drawing.Size(97, 21)
        Me._Tenses_1.TabIndex = 52
        Me._Tenses_1.TabStop = True
        Me._Tenses_1.Text = "Future"
        Me._Tenses_1.UseVisualStyleBackColor = False
        '
        '_Tenses_0
        '
        Me._Tenses_0.BackColor = System.Drawing.Color.Blue
        Me._Tenses_0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Tenses_0.Checked = True
        Me._Tenses_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Tenses_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Tenses_0.ForeColor = System.Drawing.Color.White
        Me._Tenses_0.Location = New System.Drawing.Point(0, 0)
        Me._Tenses_0.Name = "_Tenses_0"
        Me._Tenses_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Tenses_0.Size = New System.Drawing.Size(97, 21)
        Me._Tenses_0.TabIndex = 51
        Me._Tenses_0.TabStop = True
        Me._Tenses_0.Text = "Present"
        Me._Tenses_0.UseVisualStyleBackColor = False
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.Color.Blue
        Me.Frame5.Controls.Add(Me._Moods_5)
        Me.Frame5.Controls.Add(Me._Moods_4)
        Me.Frame5.Controls.Add(Me._Moods_3)
        Me.Frame5.Controls.Add(Me._Moods_2)
        Me.Frame5.Controls.Add(Me._Moods_1)
        Me.Frame5.Controls.Add(Me._Moods_0)
        Me.Frame5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(316, 52)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(105, 121)
        Me.Frame5.TabIndex = 43
        '
        '_Moods_5
        '
        Me._Moods_5.BackColor = System.Drawing.Color.Blue
        Me._Moods_5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Moods_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Moods_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Moods_5.ForeColor = System.Drawing.Color.White
        Me._Moods_5.Location = New System.Drawing.Point(0, 96)
        Me._Moods_5.Name = "_Moods_5"
        Me._Moods_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Moods_5.Size = New System.Drawing.Size(101, 21)
        Me._Moods_5.TabIndex = 49
        Me._Moods_5.TabStop = True
        Me._Moods_5.Text = "Gerundive"
        Me._Moods_5.UseVisualStyleBackColor = False
        '
        '_Moods_4
        '
        Me._Moods_4.BackColor = System.Drawing.Color.Blue
        Me._Moods_4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Moods_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Moods_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Moods_4.ForeColor = System.Drawing.Color.White
        Me._Moods_4.Location = New System.Drawing.Point(0, 77)
        Me._Moods_4.Name = "_Moods_4"
        Me._Moods_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Moods_4.Size = New System.Drawing.Size(101, 21)
        Me._Moods_4.TabIndex = 48
        Me._Moods_4.TabStop = True
        Me._Moods_4.Text = "Participle"
        Me._Moods_4.UseVisualStyleBackColor = False
        '
        '_Moods_3
        '
        Me._Moods_3.BackColor = System.Drawing.Color.Blue
        Me._Moods_3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Moods_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Moods_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Moods_3.ForeColor = System.Drawing.Color.White
        Me._Moods_3.Location = New System.Drawing.Point(0, 58)
        Me._Moods_3.Name = "_Moods_3"
        Me._Moods_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Moods_3.Size = New System.Drawing.Size(101, 21)
        Me._Moods_3.TabIndex = 47
        Me._Moods_3.TabStop = True
        Me._Moods_3.Text = "Infinitive"
        Me._Moods_3.UseVisualStyleBackColor = False
        '
        '_Moods_2
        '
        Me._Moods_2.BackColor = System.Drawing.Color.Blue
        Me._Moods_2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Moods_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Moods_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Moods_2.ForeColor = System.Drawing.Color.White
        Me._Moods_2.Location = New System.Drawing.Point(0, 38)
        Me._Moods_2.Name = "_Moods_2"
        Me._Moods_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Moods_2.Size = New System.Drawing.Size(101, 21)
        Me._Moods_2.TabIndex = 46
        Me._Moods_2.TabStop = True
        Me._Moods_2.Text = "Imperative"
        Me._Moods_2.UseVisualStyleBackColor = False
        '
        '_Moods_1
        '
        Me._Moods_1.BackColor = System.Drawing.Color.Blue
        Me._Moods_1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Moods_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Moods_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Moods_1.ForeColor = System.Drawing.Color.White
        Me._Moods_1.Location = New System.Drawing.Point(0, 19)
        Me._Moods_1.Name = "_Moods_1"
        Me._Moods_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Moods_1.Size = New System.Drawing.Size(101, 21)
        Me._Moods_1.TabIndex = 45
        Me._Moods_1.TabStop = True
        Me._Moods_1.Text = "Subjunctive"
        Me._Moods_1.UseVisualStyleBackColor = False
        '
        '_Moods_0
        '
        Me._Moods_0.BackColor = System.Drawing.Color.Blue
        Me._Moods_0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Moods_0.Checked = True
        Me._Moods_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Moods_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Moods_0.ForeColor = System.Drawing.Color.White
        Me._Moods_0.Location = New System.Drawing.Point(0, 0)
        Me._Moods_0.Name = "_Moods_0"
        Me._Moods_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Moods_0.Size = New System.Drawing.Size(101, 21)
        Me._Moods_0.TabIndex = 44
        Me._Moods_0.TabStop = True
        Me._Moods_0.Text = "Indicative"
        Me._Moods_0.UseVisualStyleBackColor = False
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.Blue
        Me.Frame4.Controls.Add(Me._Voices_3)
        Me.Frame4.Controls.Add(Me._Voices_2)
        Me.Frame4.Controls.Add(Me._Voices_1)
        Me.Frame4.Controls.Add(Me._Voices_0)
        Me.Frame4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(204, 52)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(97, 81)
        Me.Frame4.TabIndex = 39
        '
        '_Voices_3
        '
        Me._Voices_3.BackColor = System.Drawing.Color.Blue
        Me._Voices_3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Voices_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Voices_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Voices_3.ForeColor = System.Drawing.Color.White
        Me._Voices_3.Location = New System.Drawing.Point(0, 59)
        Me._Voices_3.Name = "_Voices_3"
        Me._Voices_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Voices_3.Size = New System.Drawing.Size(89, 21)
        Me._Voices_3.TabIndex = 43
        Me._Voices_3.TabStop = True
        Me._Voices_3.Text = "Semi-Dep."
        Me._Voices_3.UseVisualStyleBackColor = False
        '
        '_Voices_2
        '
        Me._Voices_2.BackColor = System.Drawing.Color.Blue
        Me._Voices_2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Voices_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Voices_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Voices_2.ForeColor = System.Drawing.Color.White
        Me._Voices_2.Location = New System.Drawing.Point(0, 40)
        Me._Voices_2.Name = "_Voices_2"
        Me._Voices_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Voices_2.Size = New System.Drawing.Size(89, 21)
        Me._Voices_2.TabIndex = 42
        Me._Voices_2.TabStop = True
        Me._Voices_2.Text = "Deponent"
        Me._Voices_2.UseVisualStyleBackColor = False
        '
        '_Voices_1
        '
        Me._Voices_1.BackColor = System.Drawing.Color.Blue
        Me._Voices_1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Voices_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Voices_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Voices_1.ForeColor = System.Drawing.Color.White
        Me._Voices_1.Location = New System.Drawing.Point(0, 20)
        Me._Voices_1.Name = "_Voices_1"
        Me._Voices_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Voices_1.Size = New System.Drawing.Size(89, 21)
        Me._Voices_1.TabIndex = 41
        Me._Voices_1.TabStop = True
        Me._Voices_1.Text = "Passive"
        Me._Voices_1.UseVisualStyleBackColor = False
        '
        '_Voices_0
        '
        Me._Voices_0.BackColor = System.Drawing.Color.Blue
        Me._Voices_0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Voices_0.Checked = True
        Me._Voices_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Voices_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Voices_0.ForeColor = System.Drawing.Color.White
        Me._Voices_0.Location = New System.Drawing.Point(0, 0)
        Me._Voices_0.Name = "_Voices_0"
        Me._Voices_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Voices_0.Size = New System.Drawing.Size(89, 21)
        Me._Voices_0.TabIndex = 40
        Me._Voices_0.TabStop = True
        Me._Voices_0.Text = "Active"
        Me._Voices_0.UseVisualStyleBackColor = False
        '
        '_ParseHead_4
        '
        Me._ParseHead_4.BackColor = System.Drawing.Color.Blue
        Me._ParseHead_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ParseHead_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ParseHead_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._ParseHead_4.Location = New System.Drawing.Point(320, 16)
        Me._ParseHead_4.Name = "_ParseHead_4"
        Me._ParseHead_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ParseHead_4.Size = New System.Drawing.Size(97, 25)
        Me._ParseHead_4.TabIndex = 64
        Me._ParseHead_4.Text = "Mood  etc."
        '
        '_ParseHead_3
        '
        Me._ParseHead_3.BackColor = System.Drawing.Color.Blue
        Me._ParseHead_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ParseHead_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ParseHead_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._ParseHead_3.Location = New System.Drawing.Point(208, 16)
        Me._ParseHead_3.Name = "_ParseHead_3"
        Me._ParseHead_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ParseHead_3.Size = New System.Drawing.Size(57, 25)
        Me._ParseHead_3.TabIndex = 63
        Me._ParseHead_3.Text = "Voice"
        '
        '_ParseHead_2
        '
        Me._ParseHead_2.BackColor = System.Drawing.Color.Blue
        Me._ParseHead_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ParseHead_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ParseHead_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._ParseHead_2.Location = New System.Drawing.Point(88, 16)
        Me._ParseHead_2.Name = "_ParseHead_2"
        Me._ParseHead_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ParseHead_2.Size = New System.Drawing.Size(57, 25)
        Me._ParseHead_2.TabIndex = 62
        Me._ParseHead_2.Text = "Tense"
        '
        '_ParseHead_1
        '
        Me._ParseHead_1.BackColor = System.Drawing.Color.Blue
        Me._ParseHead_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ParseHead_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ParseHead_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._ParseHead_1.Location = New System.Drawing.Point(8, 24)
        Me._ParseHead_1.Name = "_ParseHead_1"
        Me._ParseHead_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ParseHead_1.Size = New System.Drawing.Size(61, 25)
        Me._ParseHead_1.TabIndex = 61
        Me._ParseHead_1.Text = "Number"
        '
        '_ParseHead_0
        '
        Me._ParseHead_0.BackColor = System.Drawing.Color.Blue
        Me._ParseHead_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ParseHead_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ParseHead_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._ParseHead_0.Location = New System.Drawing.Point(8, 8)
        Me._ParseHead_0.Name = "_ParseHead_0"
        Me._ParseHead_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ParseHead_0.Size = New System.Drawing.Size(57, 25)
        Me._ParseHead_0.TabIndex = 60
        Me._ParseHead_0.Text = "Person +"
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 13)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer4.Size = New System.Drawing.Size(425, 164)
        Me.ShapeContainer4.TabIndex = 66
        Me.ShapeContainer4.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.BorderColor = System.Drawing.Color.White
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 308
        Me.LineShape3.X2 = 308
        Me.LineShape3.Y1 = -7
        Me.LineShape3.Y2 = 162
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.White
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 193
        Me.LineShape2.X2 = 193
        Me.LineShape2.Y1 = -7
        Me.LineShape2.Y2 = 162
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.White
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 78
        Me.LineShape1.X2 = 78
        Me.LineShape1.Y1 = -7
        Me.LineShape1.Y2 = 162
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.Blue
        Me.Frame3.Controls.Add(Me.Quit)
        Me.Frame3.Controls.Add(Me.HelpVerb)
        Me.Frame3.Controls.Add(Me.LastScore)
        Me.Frame3.Controls.Add(Me.Score1)
        Me.Frame3.Controls.Add(Me.Score2)
        Me.Frame3.Controls.Add(Me.Score2a)
        Me.Frame3.Controls.Add(Me.Percent)
        Me.Frame3.Controls.Add(Me.Score1a)
        Me.Frame3.Controls.Add(Me.Total2)
        Me.Frame3.Controls.Add(Me.Total1)
        Me.Frame3.Controls.Add(Me.LastTotal)
        Me.Frame3.Controls.Add(Me.ShapeContainer5)
        Me.Frame3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(4, 320)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(516, 89)
        Me.Frame3.TabIndex = 3
        '
        'Quit
        '
        Me.Quit.BackColor = System.Drawing.Color.Red
        Me.Quit.Cursor = System.Windows.Forms.Cursors.Default
        Me.Quit.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Quit.Location = New System.Drawing.Point(456, 4)
        Me.Quit.Name = "Quit"
        Me.Quit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Quit.Size = New System.Drawing.Size(59, 61)
        Me.Quit.TabIndex = 5
        Me.Quit.Text = "End"
        Me.Quit.UseVisualStyleBackColor = False
        '
        'HelpVerb
        '
        Me.HelpVerb.BackColor = System.Drawing.Color.Yellow
        Me.HelpVerb.Cursor = System.Windows.Forms.Cursors.Default
        Me.HelpVerb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpVerb.Location = New System.Drawing.Point(492, 68)
        Me.HelpVerb.Name = "HelpVerb"
        Me.HelpVerb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpVerb.Size = New System.Drawing.Size(21, 21)
        Me.HelpVerb.TabIndex = 4
        Me.HelpVerb.Text = "?"
        Me.HelpVerb.UseVisualStyleBackColor = False
        '
        'LastScore
        '
        Me.LastScore.BackColor = System.Drawing.Color.Blue
        Me.LastScore.Cursor = System.Windows.Forms.Cursors.Default
        Me.LastScore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastScore.ForeColor = System.Drawing.Color.Cyan
        Me.LastScore.Location = New System.Drawing.Point(8, 58)
        Me.LastScore.Name = "LastScore"
        Me.LastScore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LastScore.Size = New System.Drawing.Size(257, 17)
        Me.LastScore.TabIndex = 14
        Me.LastScore.Text = "Last Result :  0 out of 0  (100%)"
        '
        'Score1
        '
        Me.Score1.BackColor = System.Drawing.Color.Blue
        Me.Score1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Score1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Score1.ForeColor = System.Drawing.Color.White
        Me.Score1.Location = New System.Drawing.Point(8, 8)
        Me.Score1.Name = "Score1"
        Me.Score1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Score1.Size = New System.Drawing.Size(83, 25)
        Me.Score1.TabIndex = 13
        Me.Score1.Text = "Result  :"
        '
        'Score2
        '
        Me.Score2.BackColor = System.Drawing.Color.Blue
        Me.Score2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Score2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Score2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Score2.Location = New System.Drawing.Point(96, 8)
        Me.Score2.Name = "Score2"
        Me.Score2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Score2.Size = New System.Drawing.Size(53, 25)
        Me.Score2.TabIndex = 12
        Me.Score2.Text = "9999"
        '
        'Score2a
        '
        Me.Score2a.BackColor = System.Drawing.Color.Blue
        Me.Score2a.Cursor = System.Windows.Forms.Cursors.Default
        Me.Score2a.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Score2a.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Score2a.Location = New System.Drawing.Point(200, 8)
        Me.Score2a.Name = "Score2a"
        Me.Score2a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Score2a.Size = New System.Drawing.Size(61, 25)
        Me.Score2a.TabIndex = 11
        Me.Score2a.Text = "9999"
        Me.Score2a.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Percent
        '
        Me.Percent.BackColor = System.Drawing.Color.White
        Me.Percent.Cursor = System.Windows.Forms.Cursors.Default
        Me.Percent.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Percent.ForeColor = System.Drawing.Color.Black
        Me.Percent.Location = New System.Drawing.Point(324, 34)
        Me.Percent.Name = "Percent"
        Me.Percent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Percent.Size = New System.Drawing.Size(57, 21)
        Me.Percent.TabIndex = 10
        Me.Percent.Text = "100%"
        Me.Percent.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Score1a
        '
        Me.Score1a.BackColor = System.Drawing.Color.Blue
        Me.Score1a.Cursor = System.Windows.Forms.Cursors.Default
        Me.Score1a.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Score1a.ForeColor = System.Drawing.Color.White
        Me.Score1a.Location = New System.Drawing.Point(154, 12)
        Me.Score1a.Name = "Score1a"
        Me.Score1a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Score1a.Size = New System.Drawing.Size(45, 17)
        Me.Score1a.TabIndex = 9
        Me.Score1a.Text = "out of"
        Me.Score1a.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Total2
        '
        Me.Total2.BackColor = System.Drawing.Color.Blue
        Me.Total2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Total2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Total2.Location = New System.Drawing.Point(96, 32)
        Me.Total2.Name = "Total2"
        Me.Total2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Total2.Size = New System.Drawing.Size(165, 25)
        Me.Total2.TabIndex = 8
        Me.Total2.Text = "1234567890"
        '
        'Total1
        '
        Me.Total1.BackColor = System.Drawing.Color.Blue
        Me.Total1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Total1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total1.ForeColor = System.Drawing.Color.White
        Me.Total1.Location = New System.Drawing.Point(8, 32)
        Me.Total1.Name = "Total1"
        Me.Total1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Total1.Size = New System.Drawing.Size(81, 25)
        Me.Total1.TabIndex = 7
        Me.Total1.Text = "Score  :"
        '
        'LastTotal
        '
        Me.LastTotal.BackColor = System.Drawing.Color.Blue
        Me.LastTotal.Cursor = System.Windows.Forms.Cursors.Default
        Me.LastTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastTotal.ForeColor = System.Drawing.Color.Cyan
        Me.LastTotal.Location = New System.Drawing.Point(8, 76)
        Me.LastTotal.Name = "LastTotal"
        Me.LastTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LastTotal.Size = New System.Drawing.Size(257, 17)
        Me.LastTotal.TabIndex = 6
        Me.LastTotal.Text = "Last Total :  1234567890"
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Rating})
        Me.ShapeContainer5.Size = New System.Drawing.Size(516, 89)
        Me.ShapeContainer5.TabIndex = 15
        Me.ShapeContainer5.TabStop = False
        '
        'Rating
        '
        Me.Rating.BackColor = System.Drawing.SystemColors.Window
        Me.Rating.BorderColor = System.Drawing.Color.Blue
        Me.Rating.BorderWidth = 2
        Me.Rating.FillColor = System.Drawing.Color.White
        Me.Rating.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Rating.Location = New System.Drawing.Point(319, 12)
        Me.Rating.Name = "Rating"
        Me.Rating.Size = New System.Drawing.Size(65, 65)
        '
        'OK
        '
        Me.OK.BackColor = System.Drawing.Color.Green
        Me.OK.Cursor = System.Windows.Forms.Cursors.Default
        Me.OK.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OK.Location = New System.Drawing.Point(8, 264)
        Me.OK.Name = "OK"
        Me.OK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OK.Size = New System.Drawing.Size(63, 49)
        Me.OK.TabIndex = 2
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = False
        '
        'Question
        '
        Me.Question.BackColor = System.Drawing.Color.Yellow
        Me.Question.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Question.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Question.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Question.Location = New System.Drawing.Point(16, 24)
        Me.Question.Multiline = False
        Me.Question.Name = "Question"
        Me.Question.Size = New System.Drawing.Size(469, 33)
        Me.Question.TabIndex = 36
        Me.Question.Text = "Question"
        '
        'CaretHider
        '
        Me.CaretHider.AcceptsReturn = True
        Me.CaretHider.BackColor = System.Drawing.Color.White
        Me.CaretHider.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CaretHider.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CaretHider.ForeColor = System.Drawing.Color.Red
        Me.CaretHider.Location = New System.Drawing.Point(392, 24)
        Me.CaretHider.MaxLength = 0
        Me.CaretHider.Name = "CaretHider"
        Me.CaretHider.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaretHider.Size = New System.Drawing.Size(73, 20)
        Me.CaretHider.TabIndex = 37
        Me.CaretHider.Text = "Caret hider"
        Me.CaretHider.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Answer1
        '
        Me.Answer1.BackColor = System.Drawing.Color.White
        Me.Answer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Answer1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Answer1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Answer1.Location = New System.Drawing.Point(92, 276)
        Me.Answer1.Name = "Answer1"
        Me.Answer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Answer1.Size = New System.Drawing.Size(425, 25)
        Me.Answer1.TabIndex = 15
        Me.Answer1.Text = "Correct"
        Me.Answer1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'QNum1
        '
        Me.QNum1.BackColor = System.Drawing.Color.Blue
        Me.QNum1.Cursor = System.Windows.Forms.Cursors.Default
        Me.QNum1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QNum1.ForeColor = System.Drawing.Color.White
        Me.QNum1.Location = New System.Drawing.Point(16, 68)
        Me.QNum1.Name = "QNum1"
        Me.QNum1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.QNum1.Size = New System.Drawing.Size(95, 25)
        Me.QNum1.TabIndex = 33
        Me.QNum1.Text = "Question"
        '
        'TimeLeft1
        '
        Me.TimeLeft1.BackColor = System.Drawing.Color.Blue
        Me.TimeLeft1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TimeLeft1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeLeft1.ForeColor = System.Drawing.Color.White
        Me.TimeLeft1.Location = New System.Drawing.Point(288, 68)
        Me.TimeLeft1.Name = "TimeLeft1"
        Me.TimeLeft1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TimeLeft1.Size = New System.Drawing.Size(97, 25)
        Me.TimeLeft1.TabIndex = 32
        Me.TimeLeft1.Text = "Time left :"
        '
        'TimeLeft2
        '
        Me.TimeLeft2.BackColor = System.Drawing.Color.Blue
        Me.TimeLeft2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TimeLeft2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeLeft2.ForeColor = System.Drawing.Color.Yellow
        Me.TimeLeft2.Location = New System.Drawing.Point(392, 68)
        Me.TimeLeft2.Name = "TimeLeft2"
        Me.TimeLeft2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TimeLeft2.Size = New System.Drawing.Size(45, 25)
        Me.TimeLeft2.TabIndex = 31
        Me.TimeLeft2.Text = "500"
        Me.TimeLeft2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TimeLeft1a
        '
        Me.TimeLeft1a.BackColor = System.Drawing.Color.Blue
        Me.TimeLeft1a.Cursor = System.Windows.Forms.Cursors.Default
        Me.TimeLeft1a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeLeft1a.ForeColor = System.Drawing.Color.White
        Me.TimeLeft1a.Location = New System.Drawing.Point(448, 68)
        Me.TimeLeft1a.Name = "TimeLeft1a"
        Me.TimeLeft1a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TimeLeft1a.Size = New System.Drawing.Size(91, 25)
        Me.TimeLeft1a.TabIndex = 30
        Me.TimeLeft1a.Text = "seconds"
        '
        'QNum2
        '
        Me.QNum2.BackColor = System.Drawing.Color.Blue
        Me.QNum2.Cursor = System.Windows.Forms.Cursors.Default
        Me.QNum2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QNum2.ForeColor = System.Drawing.Color.Yellow
        Me.QNum2.Location = New System.Drawing.Point(104, 68)
        Me.QNum2.Name = "QNum2"
        Me.QNum2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.QNum2.Size = New System.Drawing.Size(49, 25)
        Me.QNum2.TabIndex = 29
        Me.QNum2.Text = "10"
        Me.QNum2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'QNum1a
        '
        Me.QNum1a.BackColor = System.Drawing.Color.Blue
        Me.QNum1a.Cursor = System.Windows.Forms.Cursors.Default
        Me.QNum1a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QNum1a.ForeColor = System.Drawing.Color.White
        Me.QNum1a.Location = New System.Drawing.Point(160, 68)
        Me.QNum1a.Name = "QNum1a"
        Me.QNum1a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.QNum1a.Size = New System.Drawing.Size(65, 25)
        Me.QNum1a.TabIndex = 28
        Me.QNum1a.Text = "of 20"
        '
        'Header
        '
        Me.Header.BackColor = System.Drawing.Color.Yellow
        Me.Header.Cursor = System.Windows.Forms.Cursors.Default
        Me.Header.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Header.ForeColor = System.Drawing.Color.Blue
        Me.Header.Location = New System.Drawing.Point(16, 14)
        Me.Header.Name = "Header"
        Me.Header.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Header.Size = New System.Drawing.Size(513, 37)
        Me.Header.TabIndex = 27
        Me.Header.Text = "Latin Verb Master"
        Me.Header.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CoverFrame
        '
        Me.CoverFrame.BackColor = System.Drawing.Color.Blue
        Me.CoverFrame.Controls.Add(Me.Loading)
        Me.CoverFrame.Cursor = System.Windows.Forms.Cursors.Default
        Me.CoverFrame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CoverFrame.Location = New System.Drawing.Point(0, 0)
        Me.CoverFrame.Name = "CoverFrame"
        Me.CoverFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CoverFrame.Size = New System.Drawing.Size(544, 629)
        Me.CoverFrame.TabIndex = 34
        '
        'Loading
        '
        Me.Loading.BackColor = System.Drawing.Color.Blue
        Me.Loading.Cursor = System.Windows.Forms.Cursors.Default
        Me.Loading.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loading.ForeColor = System.Drawing.Color.Yellow
        Me.Loading.Location = New System.Drawing.Point(192, 256)
        Me.Loading.Name = "Loading"
        Me.Loading.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Loading.Size = New System.Drawing.Size(145, 41)
        Me.Loading.TabIndex = 35
        Me.Loading.Text = "Loading ..."
        Me.Loading.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 500
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuSound, Me.mnuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(544, 24)
        Me.MenuStrip1.TabIndex = 37
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = "File"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(93, 22)
        Me.mnuExit.Text = "Exit"
        '
        'mnuSound
        '
        Me.mnuSound.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMidi, Me.mnuWave})
        Me.mnuSound.Name = "mnuSound"
        Me.mnuSound.Size = New System.Drawing.Size(53, 20)
        Me.mnuSound.Text = "Sound"
        '
        'mnuMidi
        '
        Me.mnuMidi.Name = "mnuMidi"
        Me.mnuMidi.Size = New System.Drawing.Size(187, 22)
        Me.mnuMidi.Text = "Music On/Off"
        '
        'mnuWave
        '
        Me.mnuWave.Name = "mnuWave"
        Me.mnuWave.Size = New System.Drawing.Size(187, 22)
        Me.mnuWave.Text = "Sound Effects On/Off"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSearch})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelp.Text = "Help"
        '
        'mnuSearch
        '
        Me.mnuSearch.Name = "mnuSearch"
        Me.mnuSearch.Size = New System.Drawing.Size(186, 22)
        Me.mnuSearch.Text = "Search for Help On ..."
        '
        'TestAll
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(544, 657)
        Me.Controls.Add(Me.MainFrame)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "TestAll"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Latin Verb Ending Tester"
        Me.MainFrame.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        CType(Me.LangIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame9.ResumeLayout(False)
        Me.Frame10.ResumeLayout(False)
        Me.Frame7.ResumeLayout(False)
        Me.Frame8.ResumeLayout(False)
        Me.Frame6.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me.Frame4.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.CoverFrame.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Public WithEvents Rating As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents _Voices_3 As System.Windows.Forms.RadioButton
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSound As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMidi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearch As System.Windows.Forms.ToolStripMenuItem
#End Region
End Class
