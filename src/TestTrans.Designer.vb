<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestTrans
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TestTrans))
		Me.MainFrame = New System.Windows.Forms.Panel
		Me.CoverFrame = New System.Windows.Forms.Panel
		Me.Loading = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.LangIcon = New System.Windows.Forms.PictureBox
		Me.TestInfo2 = New System.Windows.Forms.Label
		Me.TestInfo1 = New System.Windows.Forms.Label
		Me.TestInfo0 = New System.Windows.Forms.Label
		Me.TestInfo2a = New System.Windows.Forms.Label
		Me.TestInfo1a = New System.Windows.Forms.Label
		Me.TestInfo0a = New System.Windows.Forms.Label
		Me.TestInfo3a = New System.Windows.Forms.Label
		Me.TestInfo4a = New System.Windows.Forms.Label
		Me.TestInfo3 = New System.Windows.Forms.Label
		Me.TestInfo4 = New System.Windows.Forms.Label
		Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me.Shape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.AnswerClearLast = New System.Windows.Forms.Button
		Me.AnswerClearAll = New System.Windows.Forms.Button
		Me.Answer1b = New System.Windows.Forms.Label
		Me.AnswerBox = New System.Windows.Forms.TextBox
		Me.Frame10 = New System.Windows.Forms.GroupBox
		Me._VPart_30 = New System.Windows.Forms.Button
		Me._VPart_31 = New System.Windows.Forms.Button
		Me._VPart_29 = New System.Windows.Forms.Button
		Me.Instructions = New System.Windows.Forms.Label
		Me._VPart_36 = New System.Windows.Forms.Button
		Me._VPart_35 = New System.Windows.Forms.Button
		Me._VPart_34 = New System.Windows.Forms.Button
		Me._VPart_33 = New System.Windows.Forms.Button
		Me._VPart_32 = New System.Windows.Forms.Button
		Me._VPart_24 = New System.Windows.Forms.Button
		Me._VPart_28 = New System.Windows.Forms.Button
		Me._VPart_9 = New System.Windows.Forms.Button
		Me._VPart_8 = New System.Windows.Forms.Button
		Me._VPart_27 = New System.Windows.Forms.Button
		Me._VPart_26 = New System.Windows.Forms.Button
		Me._VPart_25 = New System.Windows.Forms.Button
		Me._VPart_23 = New System.Windows.Forms.Button
		Me._VPart_22 = New System.Windows.Forms.Button
		Me._VPart_21 = New System.Windows.Forms.Button
		Me._VPart_20 = New System.Windows.Forms.Button
		Me._VPart_19 = New System.Windows.Forms.Button
		Me._VPart_18 = New System.Windows.Forms.Button
		Me._VPart_17 = New System.Windows.Forms.Button
		Me._VPart_16 = New System.Windows.Forms.Button
		Me._VPart_10 = New System.Windows.Forms.Button
		Me._VPart_15 = New System.Windows.Forms.Button
		Me._VPart_14 = New System.Windows.Forms.Button
		Me._VPart_13 = New System.Windows.Forms.Button
		Me._VPart_12 = New System.Windows.Forms.Button
		Me._VPart_11 = New System.Windows.Forms.Button
		Me._VPart_7 = New System.Windows.Forms.Button
		Me._VPart_6 = New System.Windows.Forms.Button
		Me._VPart_5 = New System.Windows.Forms.Button
		Me._VPart_4 = New System.Windows.Forms.Button
		Me._VPart_3 = New System.Windows.Forms.Button
		Me._VPart_2 = New System.Windows.Forms.Button
		Me._VPart_1 = New System.Windows.Forms.Button
		Me._VPart_0 = New System.Windows.Forms.Button
		Me.Frame3 = New System.Windows.Forms.Panel
		Me.Quit = New System.Windows.Forms.Button
		Me.HelpVerb = New System.Windows.Forms.Button
		Me.LastScore = New System.Windows.Forms.Label
		Me.Score1 = New System.Windows.Forms.Label
		Me.Score2 = New System.Windows.Forms.Label
		Me.Score2a = New System.Windows.Forms.Label
		Me.Percent = New System.Windows.Forms.Label
		Me.Score1a = New System.Windows.Forms.Label
		Me.Total2 = New System.Windows.Forms.Label
		Me.Total1 = New System.Windows.Forms.Label
		Me.LastTotal = New System.Windows.Forms.Label
		Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me.Rating = New Microsoft.VisualBasic.PowerPacks.OvalShape
		Me.OK = New System.Windows.Forms.Button
		Me.Question = New System.Windows.Forms.RichTextBox
		Me.CaretHider = New System.Windows.Forms.TextBox
		Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me.Shape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.Shape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.Shape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.QNum1 = New System.Windows.Forms.Label
		Me.TimeLeft1 = New System.Windows.Forms.Label
		Me.TimeLeft2 = New System.Windows.Forms.Label
		Me.TimeLeft1a = New System.Windows.Forms.Label
		Me.QNum2 = New System.Windows.Forms.Label
		Me.QNum1a = New System.Windows.Forms.Label
		Me.Header = New System.Windows.Forms.Label
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me.HeadBorder = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
		Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
		Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
		Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuSound = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuMidi = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuWave = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuSearch = New System.Windows.Forms.ToolStripMenuItem
		Me.MainFrame.SuspendLayout()
		Me.CoverFrame.SuspendLayout()
		Me.Frame1.SuspendLayout()
		CType(Me.LangIcon, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Frame2.SuspendLayout()
		Me.Frame10.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.MenuStrip1.SuspendLayout()
		Me.SuspendLayout()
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
		Me.MainFrame.Size = New System.Drawing.Size(544, 691)
		Me.MainFrame.TabIndex = 0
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
		Me.CoverFrame.Size = New System.Drawing.Size(544, 693)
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
		Me.Frame1.Location = New System.Drawing.Point(8, 582)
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
		Me.LangIcon.Image = Global.LatinVerb.My.Resources.Resources.imgLATIN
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
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.Color.Blue
		Me.Frame2.Controls.Add(Me.AnswerClearLast)
		Me.Frame2.Controls.Add(Me.AnswerClearAll)
		Me.Frame2.Controls.Add(Me.Answer1b)
		Me.Frame2.Controls.Add(Me.AnswerBox)
		Me.Frame2.Controls.Add(Me.Frame10)
		Me.Frame2.Controls.Add(Me.Frame3)
		Me.Frame2.Controls.Add(Me.OK)
		Me.Frame2.Controls.Add(Me.Question)
		Me.Frame2.Controls.Add(Me.CaretHider)
		Me.Frame2.Controls.Add(Me.ShapeContainer3)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(8, 96)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(529, 483)
		Me.Frame2.TabIndex = 1
		Me.Frame2.TabStop = False
		'
		'AnswerClearLast
		'
		Me.AnswerClearLast.BackColor = System.Drawing.Color.Maroon
		Me.AnswerClearLast.Cursor = System.Windows.Forms.Cursors.Default
		Me.AnswerClearLast.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AnswerClearLast.ForeColor = System.Drawing.Color.White
		Me.AnswerClearLast.Location = New System.Drawing.Point(444, 219)
		Me.AnswerClearLast.Name = "AnswerClearLast"
		Me.AnswerClearLast.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AnswerClearLast.Size = New System.Drawing.Size(80, 25)
		Me.AnswerClearLast.TabIndex = 106
		Me.AnswerClearLast.Text = "Clear Last"
		Me.AnswerClearLast.UseVisualStyleBackColor = False
		'
		'AnswerClearAll
		'
		Me.AnswerClearAll.BackColor = System.Drawing.Color.Maroon
		Me.AnswerClearAll.Cursor = System.Windows.Forms.Cursors.Default
		Me.AnswerClearAll.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AnswerClearAll.ForeColor = System.Drawing.Color.White
		Me.AnswerClearAll.Location = New System.Drawing.Point(444, 196)
		Me.AnswerClearAll.Name = "AnswerClearAll"
		Me.AnswerClearAll.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AnswerClearAll.Size = New System.Drawing.Size(80, 25)
		Me.AnswerClearAll.TabIndex = 105
		Me.AnswerClearAll.Text = "Clear All"
		Me.AnswerClearAll.UseVisualStyleBackColor = False
		'
		'Answer1b
		'
		Me.Answer1b.BackColor = System.Drawing.Color.White
		Me.Answer1b.Cursor = System.Windows.Forms.Cursors.Default
		Me.Answer1b.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Answer1b.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Answer1b.Location = New System.Drawing.Point(16, 139)
		Me.Answer1b.Name = "Answer1b"
		Me.Answer1b.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Answer1b.Size = New System.Drawing.Size(497, 32)
		Me.Answer1b.TabIndex = 71
		Me.Answer1b.Text = "???"
		Me.Answer1b.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'AnswerBox
		'
		Me.AnswerBox.AcceptsReturn = True
		Me.AnswerBox.BackColor = System.Drawing.Color.Cyan
		Me.AnswerBox.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.AnswerBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AnswerBox.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AnswerBox.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AnswerBox.Location = New System.Drawing.Point(16, 83)
		Me.AnswerBox.MaxLength = 0
		Me.AnswerBox.Name = "AnswerBox"
		Me.AnswerBox.ReadOnly = True
		Me.AnswerBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AnswerBox.Size = New System.Drawing.Size(497, 28)
		Me.AnswerBox.TabIndex = 16
		Me.AnswerBox.Text = "Answer"
		Me.AnswerBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Frame10
		'
		Me.Frame10.BackColor = System.Drawing.Color.Blue
		Me.Frame10.Controls.Add(Me._VPart_30)
		Me.Frame10.Controls.Add(Me._VPart_31)
		Me.Frame10.Controls.Add(Me._VPart_29)
		Me.Frame10.Controls.Add(Me.Instructions)
		Me.Frame10.Controls.Add(Me._VPart_36)
		Me.Frame10.Controls.Add(Me._VPart_35)
		Me.Frame10.Controls.Add(Me._VPart_34)
		Me.Frame10.Controls.Add(Me._VPart_33)
		Me.Frame10.Controls.Add(Me._VPart_32)
		Me.Frame10.Controls.Add(Me._VPart_24)
		Me.Frame10.Controls.Add(Me._VPart_28)
		Me.Frame10.Controls.Add(Me._VPart_9)
		Me.Frame10.Controls.Add(Me._VPart_8)
		Me.Frame10.Controls.Add(Me._VPart_27)
		Me.Frame10.Controls.Add(Me._VPart_26)
		Me.Frame10.Controls.Add(Me._VPart_25)
		Me.Frame10.Controls.Add(Me._VPart_23)
		Me.Frame10.Controls.Add(Me._VPart_22)
		Me.Frame10.Controls.Add(Me._VPart_21)
		Me.Frame10.Controls.Add(Me._VPart_20)
		Me.Frame10.Controls.Add(Me._VPart_19)
		Me.Frame10.Controls.Add(Me._VPart_18)
		Me.Frame10.Controls.Add(Me._VPart_17)
		Me.Frame10.Controls.Add(Me._VPart_16)
		Me.Frame10.Controls.Add(Me._VPart_10)
		Me.Frame10.Controls.Add(Me._VPart_15)
		Me.Frame10.Controls.Add(Me._VPart_14)
		Me.Frame10.Controls.Add(Me._VPart_13)
		Me.Frame10.Controls.Add(Me._VPart_12)
		Me.Frame10.Controls.Add(Me._VPart_11)
		Me.Frame10.Controls.Add(Me._VPart_7)
		Me.Frame10.Controls.Add(Me._VPart_6)
		Me.Frame10.Controls.Add(Me._VPart_5)
		Me.Frame10.Controls.Add(Me._VPart_4)
		Me.Frame10.Controls.Add(Me._VPart_3)
		Me.Frame10.Controls.Add(Me._VPart_2)
		Me.Frame10.Controls.Add(Me._VPart_1)
		Me.Frame10.Controls.Add(Me._VPart_0)
		Me.Frame10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame10.Location = New System.Drawing.Point(10, 185)
		Me.Frame10.Name = "Frame10"
		Me.Frame10.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame10.Size = New System.Drawing.Size(432, 182)
		Me.Frame10.TabIndex = 38
		Me.Frame10.TabStop = False
		'
		'_VPart_30
		'
		Me._VPart_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_30.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_30.Location = New System.Drawing.Point(57, 107)
		Me._VPart_30.Name = "_VPart_30"
		Me._VPart_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_30.Size = New System.Drawing.Size(60, 25)
		Me._VPart_30.TabIndex = 106
		Me._VPart_30.Text = "does"
		Me._VPart_30.UseVisualStyleBackColor = False
		'
		'_VPart_31
		'
		Me._VPart_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_31.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_31.Location = New System.Drawing.Point(57, 130)
		Me._VPart_31.Name = "_VPart_31"
		Me._VPart_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_31.Size = New System.Drawing.Size(60, 25)
		Me._VPart_31.TabIndex = 105
		Me._VPart_31.Text = "did"
		Me._VPart_31.UseVisualStyleBackColor = False
		'
		'_VPart_29
		'
		Me._VPart_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_29.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_29.Location = New System.Drawing.Point(57, 83)
		Me._VPart_29.Name = "_VPart_29"
		Me._VPart_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_29.Size = New System.Drawing.Size(60, 25)
		Me._VPart_29.TabIndex = 104
		Me._VPart_29.Text = "do"
		Me._VPart_29.UseVisualStyleBackColor = False
		'
		'Instructions
		'
		Me.Instructions.BackColor = System.Drawing.Color.Blue
		Me.Instructions.Cursor = System.Windows.Forms.Cursors.Default
		Me.Instructions.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Instructions.ForeColor = System.Drawing.Color.Yellow
		Me.Instructions.Location = New System.Drawing.Point(295, 140)
		Me.Instructions.Name = "Instructions"
		Me.Instructions.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Instructions.Size = New System.Drawing.Size(132, 31)
		Me.Instructions.TabIndex = 103
		Me.Instructions.Text = "Select in the right order to translate."
		Me.Instructions.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_VPart_36
		'
		Me._VPart_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._VPart_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_36.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_36.Location = New System.Drawing.Point(290, 107)
		Me._VPart_36.Name = "_VPart_36"
		Me._VPart_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_36.Size = New System.Drawing.Size(138, 25)
		Me._VPart_36.TabIndex = 102
		Me._VPart_36.Text = "taken"
		Me._VPart_36.UseVisualStyleBackColor = False
		'
		'_VPart_35
		'
		Me._VPart_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._VPart_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_35.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_35.Location = New System.Drawing.Point(290, 83)
		Me._VPart_35.Name = "_VPart_35"
		Me._VPart_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_35.Size = New System.Drawing.Size(138, 25)
		Me._VPart_35.TabIndex = 101
		Me._VPart_35.Text = "took"
		Me._VPart_35.UseVisualStyleBackColor = False
		'
		'_VPart_34
		'
		Me._VPart_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._VPart_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_34.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_34.Location = New System.Drawing.Point(290, 59)
		Me._VPart_34.Name = "_VPart_34"
		Me._VPart_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_34.Size = New System.Drawing.Size(138, 25)
		Me._VPart_34.TabIndex = 100
		Me._VPart_34.Text = "taking"
		Me._VPart_34.UseVisualStyleBackColor = False
		'
		'_VPart_33
		'
		Me._VPart_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._VPart_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_33.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_33.Location = New System.Drawing.Point(290, 35)
		Me._VPart_33.Name = "_VPart_33"
		Me._VPart_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_33.Size = New System.Drawing.Size(138, 25)
		Me._VPart_33.TabIndex = 99
		Me._VPart_33.Text = "takes"
		Me._VPart_33.UseVisualStyleBackColor = False
		'
		'_VPart_32
		'
		Me._VPart_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._VPart_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_32.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_32.Location = New System.Drawing.Point(290, 11)
		Me._VPart_32.Name = "_VPart_32"
		Me._VPart_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_32.Size = New System.Drawing.Size(138, 25)
		Me._VPart_32.TabIndex = 98
		Me._VPart_32.Text = "take"
		Me._VPart_32.UseVisualStyleBackColor = False
		'
		'_VPart_24
		'
		Me._VPart_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._VPart_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_24.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_24.Location = New System.Drawing.Point(115, 11)
		Me._VPart_24.Name = "_VPart_24"
		Me._VPart_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_24.Size = New System.Drawing.Size(58, 25)
		Me._VPart_24.TabIndex = 97
		Me._VPart_24.Text = "will"
		Me._VPart_24.UseVisualStyleBackColor = False
		'
		'_VPart_28
		'
		Me._VPart_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._VPart_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_28.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_28.Location = New System.Drawing.Point(229, 83)
		Me._VPart_28.Name = "_VPart_28"
		Me._VPart_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_28.Size = New System.Drawing.Size(62, 25)
		Me._VPart_28.TabIndex = 96
		Me._VPart_28.Text = "fit to"
		Me._VPart_28.UseVisualStyleBackColor = False
		'
		'_VPart_9
		'
		Me._VPart_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._VPart_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_9.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_9.Location = New System.Drawing.Point(229, 130)
		Me._VPart_9.Name = "_VPart_9"
		Me._VPart_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_9.Size = New System.Drawing.Size(62, 25)
		Me._VPart_9.TabIndex = 95
		Me._VPart_9.Text = "(p)"
		Me._VPart_9.UseVisualStyleBackColor = False
		'
		'_VPart_8
		'
		Me._VPart_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._VPart_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_8.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_8.Location = New System.Drawing.Point(229, 107)
		Me._VPart_8.Name = "_VPart_8"
		Me._VPart_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_8.Size = New System.Drawing.Size(62, 25)
		Me._VPart_8.TabIndex = 94
		Me._VPart_8.Text = "(s)"
		Me._VPart_8.UseVisualStyleBackColor = False
		'
		'_VPart_27
		'
		Me._VPart_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._VPart_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_27.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_27.Location = New System.Drawing.Point(229, 153)
		Me._VPart_27.Name = "_VPart_27"
		Me._VPart_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_27.Size = New System.Drawing.Size(62, 25)
		Me._VPart_27.TabIndex = 93
		Me._VPart_27.Text = "!"
		Me._VPart_27.UseVisualStyleBackColor = False
		'
		'_VPart_26
		'
		Me._VPart_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._VPart_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_26.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_26.Location = New System.Drawing.Point(229, 59)
		Me._VPart_26.Name = "_VPart_26"
		Me._VPart_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_26.Size = New System.Drawing.Size(62, 25)
		Me._VPart_26.TabIndex = 92
		Me._VPart_26.Text = "about to"
		Me._VPart_26.UseVisualStyleBackColor = False
		'
		'_VPart_25
		'
		Me._VPart_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._VPart_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_25.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_25.Location = New System.Drawing.Point(229, 35)
		Me._VPart_25.Name = "_VPart_25"
		Me._VPart_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_25.Size = New System.Drawing.Size(62, 25)
		Me._VPart_25.TabIndex = 91
		Me._VPart_25.Text = "to"
		Me._VPart_25.UseVisualStyleBackColor = False
		'
		'_VPart_23
		'
		Me._VPart_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_23.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_23.Location = New System.Drawing.Point(172, 153)
		Me._VPart_23.Name = "_VPart_23"
		Me._VPart_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_23.Size = New System.Drawing.Size(58, 25)
		Me._VPart_23.TabIndex = 90
		Me._VPart_23.Text = "having"
		Me._VPart_23.UseVisualStyleBackColor = False
		'
		'_VPart_22
		'
		Me._VPart_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_22.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_22.Location = New System.Drawing.Point(172, 130)
		Me._VPart_22.Name = "_VPart_22"
		Me._VPart_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_22.Size = New System.Drawing.Size(58, 25)
		Me._VPart_22.TabIndex = 89
		Me._VPart_22.Text = "had"
		Me._VPart_22.UseVisualStyleBackColor = False
		'
		'_VPart_21
		'
		Me._VPart_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_21.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_21.Location = New System.Drawing.Point(172, 107)
		Me._VPart_21.Name = "_VPart_21"
		Me._VPart_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_21.Size = New System.Drawing.Size(58, 25)
		Me._VPart_21.TabIndex = 88
		Me._VPart_21.Text = "has"
		Me._VPart_21.UseVisualStyleBackColor = False
		'
		'_VPart_20
		'
		Me._VPart_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_20.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_20.Location = New System.Drawing.Point(172, 83)
		Me._VPart_20.Name = "_VPart_20"
		Me._VPart_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_20.Size = New System.Drawing.Size(58, 25)
		Me._VPart_20.TabIndex = 87
		Me._VPart_20.Text = "have"
		Me._VPart_20.UseVisualStyleBackColor = False
		'
		'_VPart_19
		'
		Me._VPart_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_19.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_19.Location = New System.Drawing.Point(172, 59)
		Me._VPart_19.Name = "_VPart_19"
		Me._VPart_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_19.Size = New System.Drawing.Size(58, 25)
		Me._VPart_19.TabIndex = 86
		Me._VPart_19.Text = "been"
		Me._VPart_19.UseVisualStyleBackColor = False
		'
		'_VPart_18
		'
		Me._VPart_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_18.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_18.Location = New System.Drawing.Point(172, 35)
		Me._VPart_18.Name = "_VPart_18"
		Me._VPart_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_18.Size = New System.Drawing.Size(58, 25)
		Me._VPart_18.TabIndex = 85
		Me._VPart_18.Text = "being"
		Me._VPart_18.UseVisualStyleBackColor = False
		'
		'_VPart_17
		'
		Me._VPart_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_17.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_17.Location = New System.Drawing.Point(115, 35)
		Me._VPart_17.Name = "_VPart_17"
		Me._VPart_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_17.Size = New System.Drawing.Size(58, 25)
		Me._VPart_17.TabIndex = 84
		Me._VPart_17.Text = "be"
		Me._VPart_17.UseVisualStyleBackColor = False
		'
		'_VPart_16
		'
		Me._VPart_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._VPart_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_16.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_16.Location = New System.Drawing.Point(229, 11)
		Me._VPart_16.Name = "_VPart_16"
		Me._VPart_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_16.Size = New System.Drawing.Size(62, 25)
		Me._VPart_16.TabIndex = 83
		Me._VPart_16.Text = "might"
		Me._VPart_16.UseVisualStyleBackColor = False
		'
		'_VPart_10
		'
		Me._VPart_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_10.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_10.Location = New System.Drawing.Point(115, 59)
		Me._VPart_10.Name = "_VPart_10"
		Me._VPart_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_10.Size = New System.Drawing.Size(58, 25)
		Me._VPart_10.TabIndex = 67
		Me._VPart_10.Text = "am"
		Me._VPart_10.UseVisualStyleBackColor = False
		'
		'_VPart_15
		'
		Me._VPart_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me._VPart_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_15.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_15.Location = New System.Drawing.Point(172, 11)
		Me._VPart_15.Name = "_VPart_15"
		Me._VPart_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_15.Size = New System.Drawing.Size(58, 25)
		Me._VPart_15.TabIndex = 82
		Me._VPart_15.Text = "may"
		Me._VPart_15.UseVisualStyleBackColor = False
		'
		'_VPart_14
		'
		Me._VPart_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_14.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_14.Location = New System.Drawing.Point(115, 153)
		Me._VPart_14.Name = "_VPart_14"
		Me._VPart_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_14.Size = New System.Drawing.Size(58, 25)
		Me._VPart_14.TabIndex = 81
		Me._VPart_14.Text = "were"
		Me._VPart_14.UseVisualStyleBackColor = False
		'
		'_VPart_13
		'
		Me._VPart_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_13.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_13.Location = New System.Drawing.Point(115, 130)
		Me._VPart_13.Name = "_VPart_13"
		Me._VPart_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_13.Size = New System.Drawing.Size(58, 25)
		Me._VPart_13.TabIndex = 80
		Me._VPart_13.Text = "was"
		Me._VPart_13.UseVisualStyleBackColor = False
		'
		'_VPart_12
		'
		Me._VPart_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_12.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_12.Location = New System.Drawing.Point(115, 107)
		Me._VPart_12.Name = "_VPart_12"
		Me._VPart_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_12.Size = New System.Drawing.Size(58, 25)
		Me._VPart_12.TabIndex = 79
		Me._VPart_12.Text = "is"
		Me._VPart_12.UseVisualStyleBackColor = False
		'
		'_VPart_11
		'
		Me._VPart_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_11.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_11.Location = New System.Drawing.Point(115, 83)
		Me._VPart_11.Name = "_VPart_11"
		Me._VPart_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_11.Size = New System.Drawing.Size(58, 25)
		Me._VPart_11.TabIndex = 78
		Me._VPart_11.Text = "are"
		Me._VPart_11.UseVisualStyleBackColor = False
		'
		'_VPart_7
		'
		Me._VPart_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_7.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_7.Location = New System.Drawing.Point(57, 59)
		Me._VPart_7.Name = "_VPart_7"
		Me._VPart_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_7.Size = New System.Drawing.Size(60, 25)
		Me._VPart_7.TabIndex = 75
		Me._VPart_7.Text = "they"
		Me._VPart_7.UseVisualStyleBackColor = False
		'
		'_VPart_6
		'
		Me._VPart_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_6.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_6.Location = New System.Drawing.Point(57, 35)
		Me._VPart_6.Name = "_VPart_6"
		Me._VPart_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_6.Size = New System.Drawing.Size(60, 25)
		Me._VPart_6.TabIndex = 74
		Me._VPart_6.Text = "you (p)"
		Me._VPart_6.UseVisualStyleBackColor = False
		'
		'_VPart_5
		'
		Me._VPart_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_5.Location = New System.Drawing.Point(57, 11)
		Me._VPart_5.Name = "_VPart_5"
		Me._VPart_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_5.Size = New System.Drawing.Size(60, 25)
		Me._VPart_5.TabIndex = 73
		Me._VPart_5.Text = "we"
		Me._VPart_5.UseVisualStyleBackColor = False
		'
		'_VPart_4
		'
		Me._VPart_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_4.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_4.Location = New System.Drawing.Point(5, 107)
		Me._VPart_4.Name = "_VPart_4"
		Me._VPart_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_4.Size = New System.Drawing.Size(54, 25)
		Me._VPart_4.TabIndex = 72
		Me._VPart_4.Text = "it"
		Me._VPart_4.UseVisualStyleBackColor = False
		'
		'_VPart_3
		'
		Me._VPart_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_3.Location = New System.Drawing.Point(5, 83)
		Me._VPart_3.Name = "_VPart_3"
		Me._VPart_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_3.Size = New System.Drawing.Size(54, 25)
		Me._VPart_3.TabIndex = 71
		Me._VPart_3.Text = "she"
		Me._VPart_3.UseVisualStyleBackColor = False
		'
		'_VPart_2
		'
		Me._VPart_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_2.Location = New System.Drawing.Point(5, 59)
		Me._VPart_2.Name = "_VPart_2"
		Me._VPart_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_2.Size = New System.Drawing.Size(54, 25)
		Me._VPart_2.TabIndex = 70
		Me._VPart_2.Text = "he"
		Me._VPart_2.UseVisualStyleBackColor = False
		'
		'_VPart_1
		'
		Me._VPart_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_1.Location = New System.Drawing.Point(5, 35)
		Me._VPart_1.Name = "_VPart_1"
		Me._VPart_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_1.Size = New System.Drawing.Size(54, 25)
		Me._VPart_1.TabIndex = 69
		Me._VPart_1.Text = "you (s)"
		Me._VPart_1.UseVisualStyleBackColor = False
		'
		'_VPart_0
		'
		Me._VPart_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._VPart_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._VPart_0.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VPart_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._VPart_0.Location = New System.Drawing.Point(5, 11)
		Me._VPart_0.Name = "_VPart_0"
		Me._VPart_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VPart_0.Size = New System.Drawing.Size(54, 25)
		Me._VPart_0.TabIndex = 68
		Me._VPart_0.Text = "I"
		Me._VPart_0.UseVisualStyleBackColor = False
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
		Me.Frame3.Location = New System.Drawing.Point(4, 378)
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
		Me.OK.Location = New System.Drawing.Point(453, 267)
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
		Me.Question.Size = New System.Drawing.Size(497, 32)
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
		'ShapeContainer3
		'
		Me.ShapeContainer3.Location = New System.Drawing.Point(0, 13)
		Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer3.Name = "ShapeContainer3"
		Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Shape3, Me.Shape2, Me.Shape4})
		Me.ShapeContainer3.Size = New System.Drawing.Size(529, 470)
		Me.ShapeContainer3.TabIndex = 70
		Me.ShapeContainer3.TabStop = False
		'
		'Shape3
		'
		Me.Shape3.BackColor = System.Drawing.Color.Cyan
		Me.Shape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me.Shape3.BorderColor = System.Drawing.Color.Red
		Me.Shape3.BorderWidth = 2
		Me.Shape3.CornerRadius = 6
		Me.Shape3.FillColor = System.Drawing.Color.Black
		Me.Shape3.Location = New System.Drawing.Point(8, 60)
		Me.Shape3.Name = "Shape3"
		Me.Shape3.Size = New System.Drawing.Size(513, 49)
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
		Me.Shape4.Location = New System.Drawing.Point(8, 117)
		Me.Shape4.Name = "Shape4"
		Me.Shape4.Size = New System.Drawing.Size(513, 49)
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
		'ShapeContainer1
		'
		Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer1.Name = "ShapeContainer1"
		Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.HeadBorder})
		Me.ShapeContainer1.Size = New System.Drawing.Size(544, 691)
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
		'Timer1
		'
		Me.Timer1.Interval = 1000
		'
		'Timer2
		'
		Me.Timer2.Enabled = True
		Me.Timer2.Interval = 500
		'
		'MenuStrip1
		'
		Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuSound, Me.mnuHelp})
		Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
		Me.MenuStrip1.Name = "MenuStrip1"
		Me.MenuStrip1.Size = New System.Drawing.Size(544, 24)
		Me.MenuStrip1.TabIndex = 1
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
		'TestTrans
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.Blue
		Me.ClientSize = New System.Drawing.Size(544, 715)
		Me.Controls.Add(Me.MainFrame)
		Me.Controls.Add(Me.MenuStrip1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.KeyPreview = True
		Me.Name = "TestTrans"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Latin Verb Ending Tester"
		Me.MainFrame.ResumeLayout(False)
		Me.CoverFrame.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		CType(Me.LangIcon, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		Me.Frame10.ResumeLayout(False)
		Me.Frame3.ResumeLayout(False)
		Me.MenuStrip1.ResumeLayout(False)
		Me.MenuStrip1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
    Public WithEvents MainFrame As System.Windows.Forms.Panel
    Public WithEvents CoverFrame As System.Windows.Forms.Panel
    Public WithEvents Loading As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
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
    Public WithEvents TestInfo4 As System.Windows.Forms.Label
    Public WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Public WithEvents Shape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Frame10 As System.Windows.Forms.GroupBox
    Public WithEvents Frame3 As System.Windows.Forms.Panel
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
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Public WithEvents Rating As Microsoft.VisualBasic.PowerPacks.OvalShape
    Public WithEvents OK As System.Windows.Forms.Button
    Public WithEvents Question As System.Windows.Forms.RichTextBox
    Public WithEvents CaretHider As System.Windows.Forms.TextBox
    Public WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Public WithEvents Shape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents Shape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents QNum1 As System.Windows.Forms.Label
    Public WithEvents TimeLeft1 As System.Windows.Forms.Label
    Public WithEvents TimeLeft2 As System.Windows.Forms.Label
    Public WithEvents TimeLeft1a As System.Windows.Forms.Label
    Public WithEvents QNum2 As System.Windows.Forms.Label
    Public WithEvents QNum1a As System.Windows.Forms.Label
    Public WithEvents Header As System.Windows.Forms.Label
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Public WithEvents HeadBorder As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents _VPart_0 As System.Windows.Forms.Button
    Public WithEvents _VPart_10 As System.Windows.Forms.Button
    Public WithEvents _VPart_1 As System.Windows.Forms.Button
    Public WithEvents _VPart_7 As System.Windows.Forms.Button
    Public WithEvents _VPart_6 As System.Windows.Forms.Button
    Public WithEvents _VPart_5 As System.Windows.Forms.Button
    Public WithEvents _VPart_4 As System.Windows.Forms.Button
    Public WithEvents _VPart_3 As System.Windows.Forms.Button
    Public WithEvents _VPart_2 As System.Windows.Forms.Button
    Public WithEvents _VPart_15 As System.Windows.Forms.Button
    Public WithEvents _VPart_14 As System.Windows.Forms.Button
    Public WithEvents _VPart_13 As System.Windows.Forms.Button
    Public WithEvents _VPart_12 As System.Windows.Forms.Button
    Public WithEvents _VPart_11 As System.Windows.Forms.Button
    Public WithEvents Shape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents AnswerBox As System.Windows.Forms.TextBox
    Public WithEvents _VPart_16 As System.Windows.Forms.Button
    Public WithEvents _VPart_22 As System.Windows.Forms.Button
    Public WithEvents _VPart_21 As System.Windows.Forms.Button
    Public WithEvents _VPart_20 As System.Windows.Forms.Button
    Public WithEvents _VPart_19 As System.Windows.Forms.Button
    Public WithEvents _VPart_18 As System.Windows.Forms.Button
    Public WithEvents _VPart_17 As System.Windows.Forms.Button
    Public WithEvents _VPart_23 As System.Windows.Forms.Button
    Public WithEvents _VPart_28 As System.Windows.Forms.Button
    Public WithEvents _VPart_9 As System.Windows.Forms.Button
    Public WithEvents _VPart_8 As System.Windows.Forms.Button
    Public WithEvents _VPart_27 As System.Windows.Forms.Button
    Public WithEvents _VPart_26 As System.Windows.Forms.Button
    Public WithEvents _VPart_25 As System.Windows.Forms.Button
    Public WithEvents _VPart_24 As System.Windows.Forms.Button
    Public WithEvents _VPart_32 As System.Windows.Forms.Button
    Public WithEvents _VPart_36 As System.Windows.Forms.Button
    Public WithEvents _VPart_35 As System.Windows.Forms.Button
    Public WithEvents _VPart_34 As System.Windows.Forms.Button
    Public WithEvents _VPart_33 As System.Windows.Forms.Button
    Public WithEvents Instructions As System.Windows.Forms.Label
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Timer2 As System.Windows.Forms.Timer
    Public WithEvents Answer1b As System.Windows.Forms.Label
    Public WithEvents AnswerClearLast As System.Windows.Forms.Button
    Public WithEvents AnswerClearAll As System.Windows.Forms.Button
    Public WithEvents _VPart_31 As System.Windows.Forms.Button
    Public WithEvents _VPart_29 As System.Windows.Forms.Button
    Public WithEvents _VPart_30 As System.Windows.Forms.Button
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
