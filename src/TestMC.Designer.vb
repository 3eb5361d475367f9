<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class TestMC
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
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
    Public WithEvents TestInfo2 As System.Windows.Forms.Label
    Public WithEvents TestInfo1 As System.Windows.Forms.Label
    Public WithEvents TestInfo0 As System.Windows.Forms.Label
    Public WithEvents TestInfo2a As System.Windows.Forms.Label
    Public WithEvents TestInfo1a As System.Windows.Forms.Label
    Public WithEvents TestInfo0a As System.Windows.Forms.Label
    Public WithEvents TestInfo3a As System.Windows.Forms.Label
    Public WithEvents TestInfo4a As System.Windows.Forms.Label
    Public WithEvents TestInfo3 As System.Windows.Forms.Label
    Public WithEvents TestInfo4 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Timer2 As System.Windows.Forms.Timer
    Public WithEvents HelpVerb As System.Windows.Forms.Button
    Public WithEvents Quit As System.Windows.Forms.Button
    Public WithEvents LastTotal As System.Windows.Forms.Label
    Public WithEvents Total1 As System.Windows.Forms.Label
    Public WithEvents Total2 As System.Windows.Forms.Label
    Public WithEvents LastScore As System.Windows.Forms.Label
    Public WithEvents Score1 As System.Windows.Forms.Label
    Public WithEvents Score2 As System.Windows.Forms.Label
    Public WithEvents Score2a As System.Windows.Forms.Label
    Public WithEvents Percent As System.Windows.Forms.Label
    Public WithEvents Score1a As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.Panel
    Public WithEvents Question As System.Windows.Forms.RichTextBox
    Public WithEvents CaretHider As System.Windows.Forms.TextBox
    Public WithEvents _AnsMC_0 As System.Windows.Forms.RichTextBox
    Public WithEvents _AnsMC_1 As System.Windows.Forms.RichTextBox
    Public WithEvents _AnsMC_2 As System.Windows.Forms.RichTextBox
    Public WithEvents _AnsMC_3 As System.Windows.Forms.RichTextBox
    Public WithEvents _AnsMC_4 As System.Windows.Forms.RichTextBox
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents QNum1 As System.Windows.Forms.Label
    Public WithEvents QNum1a As System.Windows.Forms.Label
    Public WithEvents QNum2 As System.Windows.Forms.Label
    Public WithEvents TimeLeft1a As System.Windows.Forms.Label
    Public WithEvents TimeLeft2 As System.Windows.Forms.Label
    Public WithEvents TimeLeft1 As System.Windows.Forms.Label
    Public WithEvents Header As System.Windows.Forms.Label
    Public WithEvents HeadBorder As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents MainFrame As System.Windows.Forms.Panel
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TestMC))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.HeadBorder = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.MainFrame = New System.Windows.Forms.Panel()
        Me.CoverFrame = New System.Windows.Forms.Panel()
        Me.Loading = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.LangIconPanel1 = New System.Windows.Forms.Panel()
        Me.LangIconPanel2 = New System.Windows.Forms.Panel()
        Me.LangIcon = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Shape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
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
        Me.Frame3 = New System.Windows.Forms.Panel()
        Me.HelpVerb = New System.Windows.Forms.Button()
        Me.Quit = New System.Windows.Forms.Button()
        Me.LastTotal = New System.Windows.Forms.Label()
        Me.Total1 = New System.Windows.Forms.Label()
        Me.Total2 = New System.Windows.Forms.Label()
        Me.LastScore = New System.Windows.Forms.Label()
        Me.Score1 = New System.Windows.Forms.Label()
        Me.Score2 = New System.Windows.Forms.Label()
        Me.Score2a = New System.Windows.Forms.Label()
        Me.Percent = New System.Windows.Forms.Label()
        Me.Score1a = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Rating = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Question = New System.Windows.Forms.RichTextBox()
        Me.CaretHider = New System.Windows.Forms.TextBox()
        Me._AnsMC_0 = New System.Windows.Forms.RichTextBox()
        Me._AnsMC_1 = New System.Windows.Forms.RichTextBox()
        Me._AnsMC_2 = New System.Windows.Forms.RichTextBox()
        Me._AnsMC_3 = New System.Windows.Forms.RichTextBox()
        Me._AnsMC_4 = New System.Windows.Forms.RichTextBox()
        Me.QNum1 = New System.Windows.Forms.Label()
        Me.QNum1a = New System.Windows.Forms.Label()
        Me.QNum2 = New System.Windows.Forms.Label()
        Me.TimeLeft1a = New System.Windows.Forms.Label()
        Me.TimeLeft2 = New System.Windows.Forms.Label()
        Me.TimeLeft1 = New System.Windows.Forms.Label()
        Me.Header = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSound = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMidi = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWave = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainFrame.SuspendLayout
        Me.CoverFrame.SuspendLayout
        Me.Frame1.SuspendLayout
        Me.LangIconPanel1.SuspendLayout
        Me.LangIconPanel2.SuspendLayout
        CType(Me.LangIcon,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Frame2.SuspendLayout
        Me.Frame3.SuspendLayout
        Me.MenuStrip1.SuspendLayout
        Me.SuspendLayout
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.HeadBorder})
        Me.ShapeContainer1.Size = New System.Drawing.Size(504, 563)
        Me.ShapeContainer1.TabIndex = 33
        Me.ShapeContainer1.TabStop = false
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
        Me.HeadBorder.Size = New System.Drawing.Size(489, 49)
        '
        'MainFrame
        '
        Me.MainFrame.BackColor = System.Drawing.Color.Blue
        Me.MainFrame.Controls.Add(Me.CoverFrame)
        Me.MainFrame.Controls.Add(Me.Frame1)
        Me.MainFrame.Controls.Add(Me.Frame2)
        Me.MainFrame.Controls.Add(Me.QNum1)
        Me.MainFrame.Controls.Add(Me.QNum1a)
        Me.MainFrame.Controls.Add(Me.QNum2)
        Me.MainFrame.Controls.Add(Me.TimeLeft1a)
        Me.MainFrame.Controls.Add(Me.TimeLeft2)
        Me.MainFrame.Controls.Add(Me.TimeLeft1)
        Me.MainFrame.Controls.Add(Me.Header)
        Me.MainFrame.Controls.Add(Me.ShapeContainer1)
        Me.MainFrame.Cursor = System.Windows.Forms.Cursors.Default
        Me.MainFrame.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainFrame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MainFrame.Location = New System.Drawing.Point(0, 24)
        Me.MainFrame.Name = "MainFrame"
        Me.MainFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MainFrame.Size = New System.Drawing.Size(504, 563)
        Me.MainFrame.TabIndex = 0
        Me.MainFrame.Text = "0"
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
        Me.CoverFrame.Size = New System.Drawing.Size(504, 561)
        Me.CoverFrame.TabIndex = 32
        '
        'Loading
        '
        Me.Loading.BackColor = System.Drawing.Color.Blue
        Me.Loading.Cursor = System.Windows.Forms.Cursors.Default
        Me.Loading.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loading.ForeColor = System.Drawing.Color.Yellow
        Me.Loading.Location = New System.Drawing.Point(184, 248)
        Me.Loading.Name = "Loading"
        Me.Loading.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Loading.Size = New System.Drawing.Size(145, 41)
        Me.Loading.TabIndex = 33
        Me.Loading.Text = "Loading ..."
        Me.Loading.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.Blue
        Me.Frame1.Controls.Add(Me.LangIconPanel1)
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
        Me.Frame1.ForeColor = System.Drawing.Color.White
        Me.Frame1.Location = New System.Drawing.Point(8, 456)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(489, 97)
        Me.Frame1.TabIndex = 3
        Me.Frame1.TabStop = false
        '
        'LangIconPanel1
        '
        Me.LangIconPanel1.BackColor = System.Drawing.Color.Transparent
        Me.LangIconPanel1.Controls.Add(Me.LangIconPanel2)
        Me.LangIconPanel1.Controls.Add(Me.ShapeContainer2)
        Me.LangIconPanel1.Location = New System.Drawing.Point(430, 12)
        Me.LangIconPanel1.Name = "LangIconPanel1"
        Me.LangIconPanel1.Size = New System.Drawing.Size(56, 48)
        Me.LangIconPanel1.TabIndex = 70
        '
        'LangIconPanel2
        '
        Me.LangIconPanel2.BackColor = System.Drawing.Color.Cyan
        Me.LangIconPanel2.Controls.Add(Me.LangIcon)
        Me.LangIconPanel2.Location = New System.Drawing.Point(12, 8)
        Me.LangIconPanel2.Name = "LangIconPanel2"
        Me.LangIconPanel2.Size = New System.Drawing.Size(32, 32)
        Me.LangIconPanel2.TabIndex = 42
        '
        'LangIcon
        '
        Me.LangIcon.BackColor = System.Drawing.Color.Transparent
        Me.LangIcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.LangIcon.Image = My.Resources.Resources.imgLATIN
        Me.LangIcon.Location = New System.Drawing.Point(0, 0)
        Me.LangIcon.Name = "LangIcon"
        Me.LangIcon.Size = New System.Drawing.Size(32, 32)
        Me.LangIcon.TabIndex = 69
        Me.LangIcon.TabStop = false
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Shape1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(56, 48)
        Me.ShapeContainer2.TabIndex = 0
        Me.ShapeContainer2.TabStop = false
        '
        'Shape1
        '
        Me.Shape1.BorderColor = System.Drawing.Color.White
        Me.Shape1.CornerRadius = 5
        Me.Shape1.FillColor = System.Drawing.Color.Cyan
        Me.Shape1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Shape1.Location = New System.Drawing.Point(8, 4)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(40, 40)
        '
        'TestInfo2
        '
        Me.TestInfo2.BackColor = System.Drawing.Color.Blue
        Me.TestInfo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestInfo2.ForeColor = System.Drawing.Color.Cyan
        Me.TestInfo2.Location = New System.Drawing.Point(96, 12)
        Me.TestInfo2.Name = "TestInfo2"
        Me.TestInfo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestInfo2.Size = New System.Drawing.Size(337, 17)
        Me.TestInfo2.TabIndex = 13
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
        Me.TestInfo1.Size = New System.Drawing.Size(337, 17)
        Me.TestInfo1.TabIndex = 12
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
        Me.TestInfo0.Size = New System.Drawing.Size(337, 17)
        Me.TestInfo0.TabIndex = 11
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
        Me.TestInfo2a.TabIndex = 10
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
        Me.TestInfo1a.TabIndex = 9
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
        Me.TestInfo0a.TabIndex = 8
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
        Me.TestInfo3a.TabIndex = 7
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
        Me.TestInfo4a.TabIndex = 6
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
        Me.TestInfo3.Size = New System.Drawing.Size(385, 17)
        Me.TestInfo3.TabIndex = 5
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
        Me.TestInfo4.Size = New System.Drawing.Size(385, 17)
        Me.TestInfo4.TabIndex = 4
        Me.TestInfo4.Text = "???"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.Blue
        Me.Frame2.Controls.Add(Me.Frame3)
        Me.Frame2.Controls.Add(Me.Question)
        Me.Frame2.Controls.Add(Me.CaretHider)
        Me.Frame2.Controls.Add(Me._AnsMC_0)
        Me.Frame2.Controls.Add(Me._AnsMC_1)
        Me.Frame2.Controls.Add(Me._AnsMC_2)
        Me.Frame2.Controls.Add(Me._AnsMC_3)
        Me.Frame2.Controls.Add(Me._AnsMC_4)
        Me.Frame2.ForeColor = System.Drawing.Color.White
        Me.Frame2.Location = New System.Drawing.Point(8, 96)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(489, 353)
        Me.Frame2.TabIndex = 1
        Me.Frame2.TabStop = false
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.Blue
        Me.Frame3.Controls.Add(Me.HelpVerb)
        Me.Frame3.Controls.Add(Me.Quit)
        Me.Frame3.Controls.Add(Me.LastTotal)
        Me.Frame3.Controls.Add(Me.Total1)
        Me.Frame3.Controls.Add(Me.Total2)
        Me.Frame3.Controls.Add(Me.LastScore)
        Me.Frame3.Controls.Add(Me.Score1)
        Me.Frame3.Controls.Add(Me.Score2)
        Me.Frame3.Controls.Add(Me.Score2a)
        Me.Frame3.Controls.Add(Me.Percent)
        Me.Frame3.Controls.Add(Me.Score1a)
        Me.Frame3.Controls.Add(Me.ShapeContainer3)
        Me.Frame3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(4, 251)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(480, 89)
        Me.Frame3.TabIndex = 14
        '
        'HelpVerb
        '
        Me.HelpVerb.BackColor = System.Drawing.Color.Yellow
        Me.HelpVerb.Cursor = System.Windows.Forms.Cursors.Default
        Me.HelpVerb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpVerb.Location = New System.Drawing.Point(454, 70)
        Me.HelpVerb.Name = "HelpVerb"
        Me.HelpVerb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpVerb.Size = New System.Drawing.Size(21, 21)
        Me.HelpVerb.TabIndex = 16
        Me.HelpVerb.Text = "?"
        Me.HelpVerb.UseVisualStyleBackColor = false
        '
        'Quit
        '
        Me.Quit.BackColor = System.Drawing.Color.Red
        Me.Quit.Cursor = System.Windows.Forms.Cursors.Default
        Me.Quit.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Quit.Location = New System.Drawing.Point(416, 4)
        Me.Quit.Name = "Quit"
        Me.Quit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Quit.Size = New System.Drawing.Size(59, 61)
        Me.Quit.TabIndex = 15
        Me.Quit.Text = "End"
        Me.Quit.UseVisualStyleBackColor = false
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
        Me.LastTotal.TabIndex = 25
        Me.LastTotal.Text = "Last Total :  1234567890"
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
        Me.Total1.TabIndex = 24
        Me.Total1.Text = "Score  :"
        '
        'Total2
        '
        Me.Total2.BackColor = System.Drawing.Color.Blue
        Me.Total2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Total2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total2.ForeColor = System.Drawing.Color.Yellow
        Me.Total2.Location = New System.Drawing.Point(96, 32)
        Me.Total2.Name = "Total2"
        Me.Total2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Total2.Size = New System.Drawing.Size(165, 25)
        Me.Total2.TabIndex = 23
        Me.Total2.Text = "1234567890"
        '
        'LastScore
        '
        Me.LastScore.BackColor = System.Drawing.Color.Blue
        Me.LastScore.Cursor = System.Windows.Forms.Cursors.Default
        Me.LastScore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastScore.ForeColor = System.Drawing.Color.Cyan
        Me.LastScore.Location = New System.Drawing.Point(8, 60)
        Me.LastScore.Name = "LastScore"
        Me.LastScore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LastScore.Size = New System.Drawing.Size(257, 17)
        Me.LastScore.TabIndex = 22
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
        Me.Score1.TabIndex = 21
        Me.Score1.Text = "Result  :"
        '
        'Score2
        '
        Me.Score2.BackColor = System.Drawing.Color.Blue
        Me.Score2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Score2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Score2.ForeColor = System.Drawing.Color.Yellow
        Me.Score2.Location = New System.Drawing.Point(96, 8)
        Me.Score2.Name = "Score2"
        Me.Score2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Score2.Size = New System.Drawing.Size(53, 25)
        Me.Score2.TabIndex = 20
        Me.Score2.Text = "9999"
        '
        'Score2a
        '
        Me.Score2a.BackColor = System.Drawing.Color.Blue
        Me.Score2a.Cursor = System.Windows.Forms.Cursors.Default
        Me.Score2a.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Score2a.ForeColor = System.Drawing.Color.Yellow
        Me.Score2a.Location = New System.Drawing.Point(200, 8)
        Me.Score2a.Name = "Score2a"
        Me.Score2a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Score2a.Size = New System.Drawing.Size(61, 25)
        Me.Score2a.TabIndex = 19
        Me.Score2a.Text = "9999"
        Me.Score2a.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Percent
        '
        Me.Percent.BackColor = System.Drawing.Color.White
        Me.Percent.Cursor = System.Windows.Forms.Cursors.Default
        Me.Percent.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Percent.ForeColor = System.Drawing.Color.Black
        Me.Percent.Location = New System.Drawing.Point(289, 32)
        Me.Percent.Name = "Percent"
        Me.Percent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Percent.Size = New System.Drawing.Size(57, 21)
        Me.Percent.TabIndex = 18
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
        Me.Score1a.TabIndex = 17
        Me.Score1a.Text = "out of"
        Me.Score1a.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Rating})
        Me.ShapeContainer3.Size = New System.Drawing.Size(480, 89)
        Me.ShapeContainer3.TabIndex = 26
        Me.ShapeContainer3.TabStop = false
        '
        'Rating
        '
        Me.Rating.BackColor = System.Drawing.SystemColors.Window
        Me.Rating.BorderColor = System.Drawing.Color.Blue
        Me.Rating.BorderWidth = 2
        Me.Rating.FillColor = System.Drawing.Color.White
        Me.Rating.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Rating.Location = New System.Drawing.Point(285, 9)
        Me.Rating.Name = "Rating"
        Me.Rating.Size = New System.Drawing.Size(65, 65)
        '
        'Question
        '
        Me.Question.BackColor = System.Drawing.Color.Yellow
        Me.Question.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Question.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Question.Location = New System.Drawing.Point(8, 16)
        Me.Question.Multiline = false
        Me.Question.Name = "Question"
        Me.Question.ReadOnly = true
        Me.Question.Size = New System.Drawing.Size(473, 38)
        Me.Question.TabIndex = 34
        Me.Question.TabStop = false
        Me.Question.Text = "Question"
        '
        'CaretHider
        '
        Me.CaretHider.AcceptsReturn = true
        Me.CaretHider.BackColor = System.Drawing.Color.White
        Me.CaretHider.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CaretHider.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CaretHider.ForeColor = System.Drawing.Color.Red
        Me.CaretHider.Location = New System.Drawing.Point(392, 24)
        Me.CaretHider.MaxLength = 0
        Me.CaretHider.Name = "CaretHider"
        Me.CaretHider.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaretHider.Size = New System.Drawing.Size(73, 20)
        Me.CaretHider.TabIndex = 35
        Me.CaretHider.Text = "Caret hider"
        Me.CaretHider.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_AnsMC_0
        '
        Me._AnsMC_0.BackColor = System.Drawing.Color.Cyan
        Me._AnsMC_0.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._AnsMC_0.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AnsMC_0.Location = New System.Drawing.Point(8, 54)
        Me._AnsMC_0.Multiline = false
        Me._AnsMC_0.Name = "_AnsMC_0"
        Me._AnsMC_0.ReadOnly = true
        Me._AnsMC_0.Size = New System.Drawing.Size(473, 38)
        Me._AnsMC_0.TabIndex = 36
        Me._AnsMC_0.TabStop = false
        Me._AnsMC_0.Text = "Answer"
        '
        '_AnsMC_1
        '
        Me._AnsMC_1.BackColor = System.Drawing.Color.Cyan
        Me._AnsMC_1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._AnsMC_1.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AnsMC_1.Location = New System.Drawing.Point(8, 92)
        Me._AnsMC_1.Multiline = false
        Me._AnsMC_1.Name = "_AnsMC_1"
        Me._AnsMC_1.ReadOnly = true
        Me._AnsMC_1.Size = New System.Drawing.Size(473, 38)
        Me._AnsMC_1.TabIndex = 37
        Me._AnsMC_1.TabStop = false
        Me._AnsMC_1.Text = "Answer"
        '
        '_AnsMC_2
        '
        Me._AnsMC_2.BackColor = System.Drawing.Color.Cyan
        Me._AnsMC_2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._AnsMC_2.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AnsMC_2.Location = New System.Drawing.Point(8, 130)
        Me._AnsMC_2.Multiline = false
        Me._AnsMC_2.Name = "_AnsMC_2"
        Me._AnsMC_2.ReadOnly = true
        Me._AnsMC_2.Size = New System.Drawing.Size(473, 38)
        Me._AnsMC_2.TabIndex = 38
        Me._AnsMC_2.TabStop = false
        Me._AnsMC_2.Text = "Answer"
        '
        '_AnsMC_3
        '
        Me._AnsMC_3.BackColor = System.Drawing.Color.Cyan
        Me._AnsMC_3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._AnsMC_3.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AnsMC_3.Location = New System.Drawing.Point(8, 168)
        Me._AnsMC_3.Multiline = false
        Me._AnsMC_3.Name = "_AnsMC_3"
        Me._AnsMC_3.ReadOnly = true
        Me._AnsMC_3.Size = New System.Drawing.Size(473, 38)
        Me._AnsMC_3.TabIndex = 39
        Me._AnsMC_3.TabStop = false
        Me._AnsMC_3.Text = "Answer"
        '
        '_AnsMC_4
        '
        Me._AnsMC_4.BackColor = System.Drawing.Color.Cyan
        Me._AnsMC_4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me._AnsMC_4.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AnsMC_4.Location = New System.Drawing.Point(8, 206)
        Me._AnsMC_4.Multiline = false
        Me._AnsMC_4.Name = "_AnsMC_4"
        Me._AnsMC_4.ReadOnly = true
        Me._AnsMC_4.Size = New System.Drawing.Size(473, 38)
        Me._AnsMC_4.TabIndex = 40
        Me._AnsMC_4.TabStop = false
        Me._AnsMC_4.Text = "Answer"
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
        Me.QNum1.TabIndex = 31
        Me.QNum1.Text = "Question"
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
        Me.QNum1a.TabIndex = 30
        Me.QNum1a.Text = "of 20"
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
        'TimeLeft1a
        '
        Me.TimeLeft1a.BackColor = System.Drawing.Color.Blue
        Me.TimeLeft1a.Cursor = System.Windows.Forms.Cursors.Default
        Me.TimeLeft1a.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeLeft1a.ForeColor = System.Drawing.Color.White
        Me.TimeLeft1a.Location = New System.Drawing.Point(408, 68)
        Me.TimeLeft1a.Name = "TimeLeft1a"
        Me.TimeLeft1a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TimeLeft1a.Size = New System.Drawing.Size(91, 25)
        Me.TimeLeft1a.TabIndex = 28
        Me.TimeLeft1a.Text = "seconds"
        '
        'TimeLeft2
        '
        Me.TimeLeft2.BackColor = System.Drawing.Color.Blue
        Me.TimeLeft2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TimeLeft2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeLeft2.ForeColor = System.Drawing.Color.Yellow
        Me.TimeLeft2.Location = New System.Drawing.Point(352, 68)
        Me.TimeLeft2.Name = "TimeLeft2"
        Me.TimeLeft2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TimeLeft2.Size = New System.Drawing.Size(45, 25)
        Me.TimeLeft2.TabIndex = 27
        Me.TimeLeft2.Text = "500"
        Me.TimeLeft2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TimeLeft1
        '
        Me.TimeLeft1.BackColor = System.Drawing.Color.Blue
        Me.TimeLeft1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TimeLeft1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeLeft1.ForeColor = System.Drawing.Color.White
        Me.TimeLeft1.Location = New System.Drawing.Point(248, 68)
        Me.TimeLeft1.Name = "TimeLeft1"
        Me.TimeLeft1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TimeLeft1.Size = New System.Drawing.Size(97, 25)
        Me.TimeLeft1.TabIndex = 26
        Me.TimeLeft1.Text = "Time left :"
        '
        'Header
        '
        Me.Header.BackColor = System.Drawing.Color.Yellow
        Me.Header.Cursor = System.Windows.Forms.Cursors.Default
        Me.Header.Font = New System.Drawing.Font("Arial", 24!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Header.ForeColor = System.Drawing.Color.Blue
        Me.Header.Location = New System.Drawing.Point(16, 14)
        Me.Header.Name = "Header"
        Me.Header.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Header.Size = New System.Drawing.Size(473, 37)
        Me.Header.TabIndex = 2
        Me.Header.Text = "Latin Verb Master"
        Me.Header.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Enabled = true
        Me.Timer2.Interval = 500
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuSound, Me.mnuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(504, 24)
        Me.MenuStrip1.TabIndex = 3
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
        'TestMC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.ClientSize = New System.Drawing.Size(504, 587)
        Me.Controls.Add(Me.MainFrame)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.KeyPreview = true
        Me.Location = New System.Drawing.Point(0, 24)
        Me.Name = "TestMC"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Latin Verb Ending Tester"
        Me.MainFrame.ResumeLayout(false)
        Me.CoverFrame.ResumeLayout(false)
        Me.Frame1.ResumeLayout(false)
        Me.LangIconPanel1.ResumeLayout(false)
        Me.LangIconPanel2.ResumeLayout(false)
        CType(Me.LangIcon,System.ComponentModel.ISupportInitialize).EndInit
        Me.Frame2.ResumeLayout(false)
        Me.Frame2.PerformLayout
        Me.Frame3.ResumeLayout(false)
        Me.MenuStrip1.ResumeLayout(false)
        Me.MenuStrip1.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Public WithEvents Rating As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LangIconPanel1 As System.Windows.Forms.Panel
    Friend WithEvents LangIconPanel2 As System.Windows.Forms.Panel
    Public WithEvents LangIcon As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Shape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSound As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMidi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearch As System.Windows.Forms.ToolStripMenuItem
End Class
