Partial Class SetUp
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetUp))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
		Me.HeadBorder = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
		Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuSearch = New System.Windows.Forms.ToolStripMenuItem()
		Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
		Me.mnuPurchase = New System.Windows.Forms.ToolStripMenuItem()
		Me._mnuLine2_1 = New System.Windows.Forms.ToolStripSeparator()
		Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
		Me.MainFrame = New System.Windows.Forms.Panel()
		Me.LoadVocabFrame = New System.Windows.Forms.GroupBox()
		Me.FileVLoaded1 = New System.Windows.Forms.Label()
		Me.FileVLoaded2 = New System.Windows.Forms.Label()
		Me.LoadFile = New System.Windows.Forms.Button()
		Me.LoadLabel = New System.Windows.Forms.Label()
		Me.StartTest = New System.Windows.Forms.Button()
		Me.ViewScores = New System.Windows.Forms.Button()
		Me.Frame2 = New System.Windows.Forms.GroupBox()
		Me.UserName3 = New System.Windows.Forms.TextBox()
		Me.UserName1 = New System.Windows.Forms.Label()
		Me.UserName2 = New System.Windows.Forms.Label()
		Me.SettingsFrame = New System.Windows.Forms.GroupBox()
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me._TensSel_5 = New System.Windows.Forms.CheckBox()
		Me._TensSel_1 = New System.Windows.Forms.CheckBox()
		Me._TensSel_0 = New System.Windows.Forms.CheckBox()
		Me._TensSel_2 = New System.Windows.Forms.CheckBox()
		Me._TensSel_3 = New System.Windows.Forms.CheckBox()
		Me._TensSel_4 = New System.Windows.Forms.CheckBox()
		Me.HelpTense = New System.Windows.Forms.Button()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Frame8 = New System.Windows.Forms.GroupBox()
		Me._MoodSel_4 = New System.Windows.Forms.CheckBox()
		Me.HelpMood = New System.Windows.Forms.Button()
		Me._MoodSel_2 = New System.Windows.Forms.CheckBox()
		Me._MoodSel_1 = New System.Windows.Forms.CheckBox()
		Me._MoodSel_0 = New System.Windows.Forms.CheckBox()
		Me._VoicSel_2 = New System.Windows.Forms.CheckBox()
		Me._VoicSel_1 = New System.Windows.Forms.CheckBox()
		Me._VoicSel_0 = New System.Windows.Forms.CheckBox()
		Me._MoodSel_3 = New System.Windows.Forms.CheckBox()
		Me._MoodSel_5 = New System.Windows.Forms.CheckBox()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.Frame3 = New System.Windows.Forms.GroupBox()
		Me._ConjSel_7 = New System.Windows.Forms.CheckBox()
		Me._ConjSel_6 = New System.Windows.Forms.CheckBox()
		Me._ConjSel_5 = New System.Windows.Forms.CheckBox()
		Me._ConjSel_4 = New System.Windows.Forms.CheckBox()
		Me._ConjSel_3 = New System.Windows.Forms.CheckBox()
		Me._ConjSel_2 = New System.Windows.Forms.CheckBox()
		Me._ConjSel_1 = New System.Windows.Forms.CheckBox()
		Me._ConjSel_0 = New System.Windows.Forms.CheckBox()
		Me.HelpConj = New System.Windows.Forms.Button()
		Me._ConjSel_8 = New System.Windows.Forms.CheckBox()
		Me._ConjSel_9 = New System.Windows.Forms.CheckBox()
		Me._ConjSel_10 = New System.Windows.Forms.CheckBox()
		Me._ConjSel_11 = New System.Windows.Forms.CheckBox()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Frame7 = New System.Windows.Forms.GroupBox()
		Me.MascSel = New System.Windows.Forms.CheckBox()
		Me.ReviewSelection = New System.Windows.Forms.Button()
		Me.ViewSelection = New System.Windows.Forms.Button()
		Me.VocabSel = New System.Windows.Forms.TextBox()
		Me.ParaSel = New System.Windows.Forms.CheckBox()
		Me.ContentList = New System.Windows.Forms.ComboBox()
		Me._LangSel_0 = New System.Windows.Forms.RadioButton()
		Me._LangSel_1 = New System.Windows.Forms.RadioButton()
		Me.HelpVerb = New System.Windows.Forms.Button()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.PresetFrame = New System.Windows.Forms.GroupBox()
		Me._Preset_8 = New System.Windows.Forms.Button()
		Me._Preset_0 = New System.Windows.Forms.Button()
		Me._Preset_1 = New System.Windows.Forms.Button()
		Me._Preset_2 = New System.Windows.Forms.Button()
		Me._Preset_3 = New System.Windows.Forms.Button()
		Me._Preset_4 = New System.Windows.Forms.Button()
		Me._Preset_5 = New System.Windows.Forms.Button()
		Me._Preset_6 = New System.Windows.Forms.Button()
		Me._Preset_7 = New System.Windows.Forms.Button()
		Me.HelpPreset = New System.Windows.Forms.Button()
		Me.Frame4 = New System.Windows.Forms.GroupBox()
		Me._TestSel_4 = New System.Windows.Forms.RadioButton()
		Me._TestSel_3 = New System.Windows.Forms.RadioButton()
		Me._TestSel_1 = New System.Windows.Forms.RadioButton()
		Me._TestSel_0 = New System.Windows.Forms.RadioButton()
		Me._TestSel_2 = New System.Windows.Forms.RadioButton()
		Me.Frame6 = New System.Windows.Forms.GroupBox()
		Me._NumQSel_2 = New System.Windows.Forms.RadioButton()
		Me._NumQSel_1 = New System.Windows.Forms.RadioButton()
		Me._NumQSel_0 = New System.Windows.Forms.RadioButton()
		Me.Frame5 = New System.Windows.Forms.GroupBox()
		Me._TimeSel_1 = New System.Windows.Forms.RadioButton()
		Me._TimeSel_0 = New System.Windows.Forms.RadioButton()
		Me._TimeSel_2 = New System.Windows.Forms.RadioButton()
		Me.Frame9 = New System.Windows.Forms.GroupBox()
		Me.HighlightOn = New System.Windows.Forms.CheckBox()
		Me.MusicOn = New System.Windows.Forms.CheckBox()
		Me.SoundOn = New System.Windows.Forms.CheckBox()
		Me.LicenceExpiry = New System.Windows.Forms.Label()
		Me.DemoInfo = New System.Windows.Forms.Label()
		Me.Header = New System.Windows.Forms.Label()
		Me.Author = New System.Windows.Forms.Label()
		Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
		Me.MainMenu1.SuspendLayout()
		Me.MainFrame.SuspendLayout()
		Me.LoadVocabFrame.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.SettingsFrame.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.Frame8.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame7.SuspendLayout()
		Me.PresetFrame.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame6.SuspendLayout()
		Me.Frame5.SuspendLayout()
		Me.Frame9.SuspendLayout()
		Me.SuspendLayout()
		'
		'ShapeContainer1
		'
		Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer1.Name = "ShapeContainer1"
		Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.HeadBorder})
		Me.ShapeContainer1.Size = New System.Drawing.Size(608, 616)
		Me.ShapeContainer1.TabIndex = 93
		Me.ShapeContainer1.TabStop = False
		'
		'HeadBorder
		'
		Me.HeadBorder.BackColor = System.Drawing.Color.Yellow
		Me.HeadBorder.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me.HeadBorder.BorderColor = System.Drawing.Color.Red
		Me.HeadBorder.BorderWidth = 2
		Me.HeadBorder.CornerRadius = 7
		Me.HeadBorder.FillColor = System.Drawing.Color.Yellow
		Me.HeadBorder.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
		Me.HeadBorder.Location = New System.Drawing.Point(8, 8)
		Me.HeadBorder.Name = "HeadBorder"
		Me.HeadBorder.Size = New System.Drawing.Size(593, 61)
		'
		'MainMenu1
		'
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuHelp})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(608, 24)
		Me.MainMenu1.TabIndex = 1
		'
		'mnuFile
		'
		Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExit})
		Me.mnuFile.Name = "mnuFile"
		Me.mnuFile.Size = New System.Drawing.Size(37, 20)
		Me.mnuFile.Text = "&File"
		'
		'mnuExit
		'
		Me.mnuExit.Name = "mnuExit"
		Me.mnuExit.Size = New System.Drawing.Size(93, 22)
		Me.mnuExit.Text = "E&xit"
		'
		'mnuHelp
		'
		Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSearch, Me.ToolStripSeparator1, Me.mnuPurchase, Me._mnuLine2_1, Me.mnuAbout})
		Me.mnuHelp.Name = "mnuHelp"
		Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
		Me.mnuHelp.Text = "&Help"
		'
		'mnuSearch
		'
		Me.mnuSearch.Name = "mnuSearch"
		Me.mnuSearch.Size = New System.Drawing.Size(226, 22)
		Me.mnuSearch.Text = "&Search For Help On ..."
		'
		'ToolStripSeparator1
		'
		Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
		Me.ToolStripSeparator1.Size = New System.Drawing.Size(223, 6)
		'
		'mnuPurchase
		'
		Me.mnuPurchase.Name = "mnuPurchase"
		Me.mnuPurchase.Size = New System.Drawing.Size(226, 22)
		Me.mnuPurchase.Text = "&Latin Verb Master full version"
		'
		'_mnuLine2_1
		'
		Me._mnuLine2_1.Name = "_mnuLine2_1"
		Me._mnuLine2_1.Size = New System.Drawing.Size(223, 6)
		'
		'mnuAbout
		'
		Me.mnuAbout.Name = "mnuAbout"
		Me.mnuAbout.Size = New System.Drawing.Size(226, 22)
		Me.mnuAbout.Text = "&About Latin Verb Master"
		'
		'MainFrame
		'
		Me.MainFrame.BackColor = System.Drawing.Color.Cyan
		Me.MainFrame.Controls.Add(Me.LoadVocabFrame)
		Me.MainFrame.Controls.Add(Me.StartTest)
		Me.MainFrame.Controls.Add(Me.ViewScores)
		Me.MainFrame.Controls.Add(Me.Frame2)
		Me.MainFrame.Controls.Add(Me.SettingsFrame)
		Me.MainFrame.Controls.Add(Me.Frame4)
		Me.MainFrame.Controls.Add(Me.Frame6)
		Me.MainFrame.Controls.Add(Me.Frame5)
		Me.MainFrame.Controls.Add(Me.Frame9)
		Me.MainFrame.Controls.Add(Me.LicenceExpiry)
		Me.MainFrame.Controls.Add(Me.DemoInfo)
		Me.MainFrame.Controls.Add(Me.Header)
		Me.MainFrame.Controls.Add(Me.Author)
		Me.MainFrame.Controls.Add(Me.ShapeContainer1)
		Me.MainFrame.Cursor = System.Windows.Forms.Cursors.Default
		Me.MainFrame.Dock = System.Windows.Forms.DockStyle.Fill
		Me.MainFrame.ForeColor = System.Drawing.SystemColors.ControlText
		Me.MainFrame.Location = New System.Drawing.Point(0, 24)
		Me.MainFrame.Name = "MainFrame"
		Me.MainFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MainFrame.Size = New System.Drawing.Size(608, 616)
		Me.MainFrame.TabIndex = 0
		'
		'LoadVocabFrame
		'
		Me.LoadVocabFrame.BackColor = System.Drawing.Color.Cyan
		Me.LoadVocabFrame.Controls.Add(Me.FileVLoaded1)
		Me.LoadVocabFrame.Controls.Add(Me.FileVLoaded2)
		Me.LoadVocabFrame.Controls.Add(Me.LoadFile)
		Me.LoadVocabFrame.Controls.Add(Me.LoadLabel)
		Me.LoadVocabFrame.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LoadVocabFrame.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.LoadVocabFrame.Location = New System.Drawing.Point(8, 80)
		Me.LoadVocabFrame.Name = "LoadVocabFrame"
		Me.LoadVocabFrame.Padding = New System.Windows.Forms.Padding(0)
		Me.LoadVocabFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LoadVocabFrame.Size = New System.Drawing.Size(593, 85)
		Me.LoadVocabFrame.TabIndex = 83
		Me.LoadVocabFrame.TabStop = False
		Me.LoadVocabFrame.Text = "Load verb file"
		'
		'FileVLoaded1
		'
		Me.FileVLoaded1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FileVLoaded1.ForeColor = System.Drawing.Color.Magenta
		Me.FileVLoaded1.Location = New System.Drawing.Point(8, 59)
		Me.FileVLoaded1.Name = "FileVLoaded1"
		Me.FileVLoaded1.Size = New System.Drawing.Size(93, 21)
		Me.FileVLoaded1.TabIndex = 9
		Me.FileVLoaded1.Text = "File loaded :"
		Me.FileVLoaded1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'FileVLoaded2
		'
		Me.FileVLoaded2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FileVLoaded2.ForeColor = System.Drawing.Color.Magenta
		Me.FileVLoaded2.Location = New System.Drawing.Point(104, 59)
		Me.FileVLoaded2.Name = "FileVLoaded2"
		Me.FileVLoaded2.Size = New System.Drawing.Size(481, 21)
		Me.FileVLoaded2.TabIndex = 8
		Me.FileVLoaded2.Text = "(None)"
		Me.FileVLoaded2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LoadFile
		'
		Me.LoadFile.BackColor = System.Drawing.Color.Blue
		Me.LoadFile.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LoadFile.ForeColor = System.Drawing.Color.White
		Me.LoadFile.Location = New System.Drawing.Point(445, 14)
		Me.LoadFile.Name = "LoadFile"
		Me.LoadFile.Size = New System.Drawing.Size(144, 39)
		Me.LoadFile.TabIndex = 7
		Me.LoadFile.Text = "Load Verb File"
		Me.LoadFile.UseVisualStyleBackColor = False
		'
		'LoadLabel
		'
		Me.LoadLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LoadLabel.ForeColor = System.Drawing.Color.Blue
		Me.LoadLabel.Location = New System.Drawing.Point(6, 22)
		Me.LoadLabel.Name = "LoadLabel"
		Me.LoadLabel.Size = New System.Drawing.Size(323, 24)
		Me.LoadLabel.TabIndex = 6
		Me.LoadLabel.Text = "To use Latin Verb Master, first load a verb file."
		Me.LoadLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'StartTest
		'
		Me.StartTest.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.StartTest.Cursor = System.Windows.Forms.Cursors.Default
		Me.StartTest.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.StartTest.ForeColor = System.Drawing.SystemColors.ControlText
		Me.StartTest.Location = New System.Drawing.Point(442, 569)
		Me.StartTest.Name = "StartTest"
		Me.StartTest.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartTest.Size = New System.Drawing.Size(156, 36)
		Me.StartTest.TabIndex = 82
		Me.StartTest.Text = "Start Test"
		Me.StartTest.UseVisualStyleBackColor = False
		'
		'ViewScores
		'
		Me.ViewScores.BackColor = System.Drawing.Color.Green
		Me.ViewScores.Cursor = System.Windows.Forms.Cursors.Default
		Me.ViewScores.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ViewScores.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ViewScores.Location = New System.Drawing.Point(8, 569)
		Me.ViewScores.Name = "ViewScores"
		Me.ViewScores.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ViewScores.Size = New System.Drawing.Size(156, 36)
		Me.ViewScores.TabIndex = 81
		Me.ViewScores.Text = "View Scores"
		Me.ViewScores.UseVisualStyleBackColor = False
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.Color.Cyan
		Me.Frame2.Controls.Add(Me.UserName3)
		Me.Frame2.Controls.Add(Me.UserName1)
		Me.Frame2.Controls.Add(Me.UserName2)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(8, 505)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(593, 52)
		Me.Frame2.TabIndex = 77
		Me.Frame2.TabStop = False
		'
		'UserName3
		'
		Me.UserName3.AcceptsReturn = True
		Me.UserName3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.UserName3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.UserName3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UserName3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.UserName3.Location = New System.Drawing.Point(112, 16)
		Me.UserName3.MaxLength = 20
		Me.UserName3.Name = "UserName3"
		Me.UserName3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UserName3.Size = New System.Drawing.Size(465, 26)
		Me.UserName3.TabIndex = 78
		Me.UserName3.Text = "Text1"
		'
		'UserName1
		'
		Me.UserName1.BackColor = System.Drawing.Color.Cyan
		Me.UserName1.Cursor = System.Windows.Forms.Cursors.Default
		Me.UserName1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UserName1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.UserName1.Location = New System.Drawing.Point(8, 20)
		Me.UserName1.Name = "UserName1"
		Me.UserName1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UserName1.Size = New System.Drawing.Size(97, 23)
		Me.UserName1.TabIndex = 80
		Me.UserName1.Text = "Your name :"
		'
		'UserName2
		'
		Me.UserName2.BackColor = System.Drawing.Color.Cyan
		Me.UserName2.Cursor = System.Windows.Forms.Cursors.Default
		Me.UserName2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UserName2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.UserName2.Location = New System.Drawing.Point(112, 20)
		Me.UserName2.Name = "UserName2"
		Me.UserName2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UserName2.Size = New System.Drawing.Size(465, 23)
		Me.UserName2.TabIndex = 79
		Me.UserName2.Text = "Network"
		'
		'SettingsFrame
		'
		Me.SettingsFrame.BackColor = System.Drawing.Color.Cyan
		Me.SettingsFrame.Controls.Add(Me.Frame1)
		Me.SettingsFrame.Controls.Add(Me.Frame8)
		Me.SettingsFrame.Controls.Add(Me.Frame3)
		Me.SettingsFrame.Controls.Add(Me.Frame7)
		Me.SettingsFrame.Controls.Add(Me.PresetFrame)
		Me.SettingsFrame.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SettingsFrame.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.SettingsFrame.Location = New System.Drawing.Point(8, 173)
		Me.SettingsFrame.Name = "SettingsFrame"
		Me.SettingsFrame.Padding = New System.Windows.Forms.Padding(0)
		Me.SettingsFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SettingsFrame.Size = New System.Drawing.Size(593, 257)
		Me.SettingsFrame.TabIndex = 17
		Me.SettingsFrame.TabStop = False
		Me.SettingsFrame.Text = "Set test criteria"
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.Color.Cyan
		Me.Frame1.Controls.Add(Me._TensSel_5)
		Me.Frame1.Controls.Add(Me._TensSel_1)
		Me.Frame1.Controls.Add(Me._TensSel_0)
		Me.Frame1.Controls.Add(Me._TensSel_2)
		Me.Frame1.Controls.Add(Me._TensSel_3)
		Me.Frame1.Controls.Add(Me._TensSel_4)
		Me.Frame1.Controls.Add(Me.HelpTense)
		Me.Frame1.Controls.Add(Me.Label5)
		Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Frame1.Location = New System.Drawing.Point(176, 15)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(313, 53)
		Me.Frame1.TabIndex = 56
		Me.Frame1.TabStop = False
		'
		'_TensSel_5
		'
		Me._TensSel_5.BackColor = System.Drawing.Color.Cyan
		Me._TensSel_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._TensSel_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TensSel_5.ForeColor = System.Drawing.Color.Blue
		Me._TensSel_5.Location = New System.Drawing.Point(226, 30)
		Me._TensSel_5.Name = "_TensSel_5"
		Me._TensSel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TensSel_5.Size = New System.Drawing.Size(85, 19)
		Me._TensSel_5.TabIndex = 58
		Me._TensSel_5.Text = "Pluperfect"
		Me._TensSel_5.UseVisualStyleBackColor = False
		'
		'_TensSel_1
		'
		Me._TensSel_1.BackColor = System.Drawing.Color.Cyan
		Me._TensSel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._TensSel_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TensSel_1.ForeColor = System.Drawing.Color.Blue
		Me._TensSel_1.Location = New System.Drawing.Point(136, 13)
		Me._TensSel_1.Name = "_TensSel_1"
		Me._TensSel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TensSel_1.Size = New System.Drawing.Size(65, 17)
		Me._TensSel_1.TabIndex = 62
		Me._TensSel_1.Text = "Future"
		Me._TensSel_1.UseVisualStyleBackColor = False
		'
		'_TensSel_0
		'
		Me._TensSel_0.BackColor = System.Drawing.Color.Cyan
		Me._TensSel_0.Checked = True
		Me._TensSel_0.CheckState = System.Windows.Forms.CheckState.Checked
		Me._TensSel_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._TensSel_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TensSel_0.ForeColor = System.Drawing.Color.Blue
		Me._TensSel_0.Location = New System.Drawing.Point(56, 14)
		Me._TensSel_0.Name = "_TensSel_0"
		Me._TensSel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TensSel_0.Size = New System.Drawing.Size(81, 17)
		Me._TensSel_0.TabIndex = 63
		Me._TensSel_0.Text = "Present"
		Me._TensSel_0.UseVisualStyleBackColor = False
		'
		'_TensSel_2
		'
		Me._TensSel_2.BackColor = System.Drawing.Color.Cyan
		Me._TensSel_2.Checked = True
		Me._TensSel_2.CheckState = System.Windows.Forms.CheckState.Checked
		Me._TensSel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._TensSel_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TensSel_2.ForeColor = System.Drawing.Color.Blue
		Me._TensSel_2.Location = New System.Drawing.Point(226, 13)
		Me._TensSel_2.Name = "_TensSel_2"
		Me._TensSel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TensSel_2.Size = New System.Drawing.Size(81, 19)
		Me._TensSel_2.TabIndex = 61
		Me._TensSel_2.Text = "Imperfect"
		Me._TensSel_2.UseVisualStyleBackColor = False
		'
		'_TensSel_3
		'
		Me._TensSel_3.BackColor = System.Drawing.Color.Cyan
		Me._TensSel_3.Checked = True
		Me._TensSel_3.CheckState = System.Windows.Forms.CheckState.Checked
		Me._TensSel_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._TensSel_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TensSel_3.ForeColor = System.Drawing.Color.Blue
		Me._TensSel_3.Location = New System.Drawing.Point(56, 30)
		Me._TensSel_3.Name = "_TensSel_3"
		Me._TensSel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TensSel_3.Size = New System.Drawing.Size(69, 17)
		Me._TensSel_3.TabIndex = 60
		Me._TensSel_3.Text = "Perfect"
		Me._TensSel_3.UseVisualStyleBackColor = False
		'
		'_TensSel_4
		'
		Me._TensSel_4.BackColor = System.Drawing.Color.Cyan
		Me._TensSel_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._TensSel_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TensSel_4.ForeColor = System.Drawing.Color.Blue
		Me._TensSel_4.Location = New System.Drawing.Point(136, 30)
		Me._TensSel_4.Name = "_TensSel_4"
		Me._TensSel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TensSel_4.Size = New System.Drawing.Size(107, 17)
		Me._TensSel_4.TabIndex = 59
		Me._TensSel_4.Text = "Fut. Perfect"
		Me._TensSel_4.UseVisualStyleBackColor = False
		'
		'HelpTense
		'
		Me.HelpTense.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.HelpTense.Cursor = System.Windows.Forms.Cursors.Default
		Me.HelpTense.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HelpTense.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpTense.Location = New System.Drawing.Point(8, 29)
		Me.HelpTense.Name = "HelpTense"
		Me.HelpTense.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpTense.Size = New System.Drawing.Size(21, 21)
		Me.HelpTense.TabIndex = 57
		Me.HelpTense.Text = "?"
		Me.HelpTense.UseVisualStyleBackColor = False
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.Cyan
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label5.Location = New System.Drawing.Point(8, 14)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(57, 17)
		Me.Label5.TabIndex = 64
		Me.Label5.Text = "Tense"
		'
		'Frame8
		'
		Me.Frame8.BackColor = System.Drawing.Color.Cyan
		Me.Frame8.Controls.Add(Me._MoodSel_4)
		Me.Frame8.Controls.Add(Me.HelpMood)
		Me.Frame8.Controls.Add(Me._MoodSel_2)
		Me.Frame8.Controls.Add(Me._MoodSel_1)
		Me.Frame8.Controls.Add(Me._MoodSel_0)
		Me.Frame8.Controls.Add(Me._VoicSel_2)
		Me.Frame8.Controls.Add(Me._VoicSel_1)
		Me.Frame8.Controls.Add(Me._VoicSel_0)
		Me.Frame8.Controls.Add(Me._MoodSel_3)
		Me.Frame8.Controls.Add(Me._MoodSel_5)
		Me.Frame8.Controls.Add(Me.Label9)
		Me.Frame8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Frame8.Location = New System.Drawing.Point(176, 64)
		Me.Frame8.Name = "Frame8"
		Me.Frame8.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame8.Size = New System.Drawing.Size(313, 67)
		Me.Frame8.TabIndex = 65
		Me.Frame8.TabStop = False
		'
		'_MoodSel_4
		'
		Me._MoodSel_4.BackColor = System.Drawing.Color.Cyan
		Me._MoodSel_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._MoodSel_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MoodSel_4.ForeColor = System.Drawing.Color.Blue
		Me._MoodSel_4.Location = New System.Drawing.Point(226, 29)
		Me._MoodSel_4.Name = "_MoodSel_4"
		Me._MoodSel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._MoodSel_4.Size = New System.Drawing.Size(81, 19)
		Me._MoodSel_4.TabIndex = 67
		Me._MoodSel_4.Text = "Participle"
		Me._MoodSel_4.UseVisualStyleBackColor = False
		'
		'HelpMood
		'
		Me.HelpMood.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.HelpMood.Cursor = System.Windows.Forms.Cursors.Default
		Me.HelpMood.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HelpMood.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpMood.Location = New System.Drawing.Point(8, 37)
		Me.HelpMood.Name = "HelpMood"
		Me.HelpMood.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpMood.Size = New System.Drawing.Size(21, 21)
		Me.HelpMood.TabIndex = 75
		Me.HelpMood.Text = "?"
		Me.HelpMood.UseVisualStyleBackColor = False
		'
		'_MoodSel_2
		'
		Me._MoodSel_2.BackColor = System.Drawing.Color.Cyan
		Me._MoodSel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._MoodSel_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MoodSel_2.ForeColor = System.Drawing.Color.Blue
		Me._MoodSel_2.Location = New System.Drawing.Point(136, 46)
		Me._MoodSel_2.Name = "_MoodSel_2"
		Me._MoodSel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._MoodSel_2.Size = New System.Drawing.Size(87, 19)
		Me._MoodSel_2.TabIndex = 74
		Me._MoodSel_2.Text = "Imperative"
		Me._MoodSel_2.UseVisualStyleBackColor = False
		'
		'_MoodSel_1
		'
		Me._MoodSel_1.BackColor = System.Drawing.Color.Cyan
		Me._MoodSel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._MoodSel_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MoodSel_1.ForeColor = System.Drawing.Color.Blue
		Me._MoodSel_1.Location = New System.Drawing.Point(136, 29)
		Me._MoodSel_1.Name = "_MoodSel_1"
		Me._MoodSel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._MoodSel_1.Size = New System.Drawing.Size(92, 19)
		Me._MoodSel_1.TabIndex = 73
		Me._MoodSel_1.Text = "Subjunctive"
		Me._MoodSel_1.UseVisualStyleBackColor = False
		'
		'_MoodSel_0
		'
		Me._MoodSel_0.BackColor = System.Drawing.Color.Cyan
		Me._MoodSel_0.Checked = True
		Me._MoodSel_0.CheckState = System.Windows.Forms.CheckState.Checked
		Me._MoodSel_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._MoodSel_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MoodSel_0.ForeColor = System.Drawing.Color.Blue
		Me._MoodSel_0.Location = New System.Drawing.Point(136, 13)
		Me._MoodSel_0.Name = "_MoodSel_0"
		Me._MoodSel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._MoodSel_0.Size = New System.Drawing.Size(81, 17)
		Me._MoodSel_0.TabIndex = 72
		Me._MoodSel_0.Text = "Indicative"
		Me._MoodSel_0.UseVisualStyleBackColor = False
		'
		'_VoicSel_2
		'
		Me._VoicSel_2.BackColor = System.Drawing.Color.Cyan
		Me._VoicSel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._VoicSel_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VoicSel_2.ForeColor = System.Drawing.Color.Blue
		Me._VoicSel_2.Location = New System.Drawing.Point(56, 46)
		Me._VoicSel_2.Name = "_VoicSel_2"
		Me._VoicSel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VoicSel_2.Size = New System.Drawing.Size(81, 19)
		Me._VoicSel_2.TabIndex = 71
		Me._VoicSel_2.Text = "Deponent"
		Me._VoicSel_2.UseVisualStyleBackColor = False
		'
		'_VoicSel_1
		'
		Me._VoicSel_1.BackColor = System.Drawing.Color.Cyan
		Me._VoicSel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._VoicSel_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VoicSel_1.ForeColor = System.Drawing.Color.Blue
		Me._VoicSel_1.Location = New System.Drawing.Point(56, 30)
		Me._VoicSel_1.Name = "_VoicSel_1"
		Me._VoicSel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VoicSel_1.Size = New System.Drawing.Size(71, 17)
		Me._VoicSel_1.TabIndex = 70
		Me._VoicSel_1.Text = "Passive"
		Me._VoicSel_1.UseVisualStyleBackColor = False
		'
		'_VoicSel_0
		'
		Me._VoicSel_0.BackColor = System.Drawing.Color.Cyan
		Me._VoicSel_0.Checked = True
		Me._VoicSel_0.CheckState = System.Windows.Forms.CheckState.Checked
		Me._VoicSel_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._VoicSel_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._VoicSel_0.ForeColor = System.Drawing.Color.Blue
		Me._VoicSel_0.Location = New System.Drawing.Point(56, 13)
		Me._VoicSel_0.Name = "_VoicSel_0"
		Me._VoicSel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._VoicSel_0.Size = New System.Drawing.Size(65, 17)
		Me._VoicSel_0.TabIndex = 69
		Me._VoicSel_0.Text = "Active"
		Me._VoicSel_0.UseVisualStyleBackColor = False
		'
		'_MoodSel_3
		'
		Me._MoodSel_3.BackColor = System.Drawing.Color.Cyan
		Me._MoodSel_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._MoodSel_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MoodSel_3.ForeColor = System.Drawing.Color.Blue
		Me._MoodSel_3.Location = New System.Drawing.Point(226, 13)
		Me._MoodSel_3.Name = "_MoodSel_3"
		Me._MoodSel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._MoodSel_3.Size = New System.Drawing.Size(73, 17)
		Me._MoodSel_3.TabIndex = 68
		Me._MoodSel_3.Text = "Infinitive"
		Me._MoodSel_3.UseVisualStyleBackColor = False
		'
		'_MoodSel_5
		'
		Me._MoodSel_5.BackColor = System.Drawing.Color.Cyan
		Me._MoodSel_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._MoodSel_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._MoodSel_5.ForeColor = System.Drawing.Color.Blue
		Me._MoodSel_5.Location = New System.Drawing.Point(226, 47)
		Me._MoodSel_5.Name = "_MoodSel_5"
		Me._MoodSel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._MoodSel_5.Size = New System.Drawing.Size(83, 17)
		Me._MoodSel_5.TabIndex = 66
		Me._MoodSel_5.Text = "Gerundive"
		Me._MoodSel_5.UseVisualStyleBackColor = False
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.Cyan
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label9.Location = New System.Drawing.Point(8, 13)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(41, 20)
		Me.Label9.TabIndex = 76
		Me.Label9.Text = "Other"
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.Color.Cyan
		Me.Frame3.Controls.Add(Me._ConjSel_7)
		Me.Frame3.Controls.Add(Me._ConjSel_6)
		Me.Frame3.Controls.Add(Me._ConjSel_5)
		Me.Frame3.Controls.Add(Me._ConjSel_4)
		Me.Frame3.Controls.Add(Me._ConjSel_3)
		Me.Frame3.Controls.Add(Me._ConjSel_2)
		Me.Frame3.Controls.Add(Me._ConjSel_1)
		Me.Frame3.Controls.Add(Me._ConjSel_0)
		Me.Frame3.Controls.Add(Me.HelpConj)
		Me.Frame3.Controls.Add(Me._ConjSel_8)
		Me.Frame3.Controls.Add(Me._ConjSel_9)
		Me.Frame3.Controls.Add(Me._ConjSel_10)
		Me.Frame3.Controls.Add(Me._ConjSel_11)
		Me.Frame3.Controls.Add(Me.Label2)
		Me.Frame3.Controls.Add(Me.Label3)
		Me.Frame3.Controls.Add(Me.Label4)
		Me.Frame3.Controls.Add(Me.Label6)
		Me.Frame3.Controls.Add(Me.Label7)
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(8, 15)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(161, 116)
		Me.Frame3.TabIndex = 37
		Me.Frame3.TabStop = False
		'
		'_ConjSel_7
		'
		Me._ConjSel_7.BackColor = System.Drawing.Color.Cyan
		Me._ConjSel_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._ConjSel_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ConjSel_7.ForeColor = System.Drawing.Color.Blue
		Me._ConjSel_7.Location = New System.Drawing.Point(92, 13)
		Me._ConjSel_7.Name = "_ConjSel_7"
		Me._ConjSel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ConjSel_7.Size = New System.Drawing.Size(41, 17)
		Me._ConjSel_7.TabIndex = 50
		Me._ConjSel_7.Text = "eo"
		Me._ConjSel_7.UseVisualStyleBackColor = False
		'
		'_ConjSel_6
		'
		Me._ConjSel_6.BackColor = System.Drawing.Color.Cyan
		Me._ConjSel_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._ConjSel_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ConjSel_6.ForeColor = System.Drawing.Color.Blue
		Me._ConjSel_6.Location = New System.Drawing.Point(92, 30)
		Me._ConjSel_6.Name = "_ConjSel_6"
		Me._ConjSel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ConjSel_6.Size = New System.Drawing.Size(73, 17)
		Me._ConjSel_6.TabIndex = 49
		Me._ConjSel_6.Text = "possum"
		Me._ConjSel_6.UseVisualStyleBackColor = False
		'
		'_ConjSel_5
		'
		Me._ConjSel_5.BackColor = System.Drawing.Color.Cyan
		Me._ConjSel_5.Checked = True
		Me._ConjSel_5.CheckState = System.Windows.Forms.CheckState.Checked
		Me._ConjSel_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._ConjSel_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ConjSel_5.ForeColor = System.Drawing.Color.Blue
		Me._ConjSel_5.Location = New System.Drawing.Point(38, 94)
		Me._ConjSel_5.Name = "_ConjSel_5"
		Me._ConjSel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ConjSel_5.Size = New System.Drawing.Size(53, 17)
		Me._ConjSel_5.TabIndex = 48
		Me._ConjSel_5.Text = "sum"
		Me._ConjSel_5.UseVisualStyleBackColor = False
		'
		'_ConjSel_4
		'
		Me._ConjSel_4.BackColor = System.Drawing.Color.Cyan
		Me._ConjSel_4.Checked = True
		Me._ConjSel_4.CheckState = System.Windows.Forms.CheckState.Checked
		Me._ConjSel_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._ConjSel_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ConjSel_4.ForeColor = System.Drawing.Color.Blue
		Me._ConjSel_4.Location = New System.Drawing.Point(38, 78)
		Me._ConjSel_4.Name = "_ConjSel_4"
		Me._ConjSel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ConjSel_4.Size = New System.Drawing.Size(43, 17)
		Me._ConjSel_4.TabIndex = 47
		Me._ConjSel_4.Text = "4/3"
		Me._ConjSel_4.UseVisualStyleBackColor = False
		'
		'_ConjSel_3
		'
		Me._ConjSel_3.BackColor = System.Drawing.Color.Cyan
		Me._ConjSel_3.Checked = True
		Me._ConjSel_3.CheckState = System.Windows.Forms.CheckState.Checked
		Me._ConjSel_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._ConjSel_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ConjSel_3.ForeColor = System.Drawing.Color.Blue
		Me._ConjSel_3.Location = New System.Drawing.Point(38, 62)
		Me._ConjSel_3.Name = "_ConjSel_3"
		Me._ConjSel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ConjSel_3.Size = New System.Drawing.Size(41, 17)
		Me._ConjSel_3.TabIndex = 46
		Me._ConjSel_3.Text = "4"
		Me._ConjSel_3.UseVisualStyleBackColor = False
		'
		'_ConjSel_2
		'
		Me._ConjSel_2.BackColor = System.Drawing.Color.Cyan
		Me._ConjSel_2.Checked = True
		Me._ConjSel_2.CheckState = System.Windows.Forms.CheckState.Checked
		Me._ConjSel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._ConjSel_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ConjSel_2.ForeColor = System.Drawing.Color.Blue
		Me._ConjSel_2.Location = New System.Drawing.Point(38, 46)
		Me._ConjSel_2.Name = "_ConjSel_2"
		Me._ConjSel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ConjSel_2.Size = New System.Drawing.Size(37, 17)
		Me._ConjSel_2.TabIndex = 45
		Me._ConjSel_2.Text = "3"
		Me._ConjSel_2.UseVisualStyleBackColor = False
		'
		'_ConjSel_1
		'
		Me._ConjSel_1.BackColor = System.Drawing.Color.Cyan
		Me._ConjSel_1.Checked = True
		Me._ConjSel_1.CheckState = System.Windows.Forms.CheckState.Checked
		Me._ConjSel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._ConjSel_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ConjSel_1.ForeColor = System.Drawing.Color.Blue
		Me._ConjSel_1.Location = New System.Drawing.Point(38, 30)
		Me._ConjSel_1.Name = "_ConjSel_1"
		Me._ConjSel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ConjSel_1.Size = New System.Drawing.Size(37, 17)
		Me._ConjSel_1.TabIndex = 44
		Me._ConjSel_1.Text = "2"
		Me._ConjSel_1.UseVisualStyleBackColor = False
		'
		'_ConjSel_0
		'
		Me._ConjSel_0.BackColor = System.Drawing.Color.Cyan
		Me._ConjSel_0.Checked = True
		Me._ConjSel_0.CheckState = System.Windows.Forms.CheckState.Checked
		Me._ConjSel_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._ConjSel_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ConjSel_0.ForeColor = System.Drawing.Color.Blue
		Me._ConjSel_0.Location = New System.Drawing.Point(38, 13)
		Me._ConjSel_0.Name = "_ConjSel_0"
		Me._ConjSel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ConjSel_0.Size = New System.Drawing.Size(37, 17)
		Me._ConjSel_0.TabIndex = 43
		Me._ConjSel_0.Text = "1"
		Me._ConjSel_0.UseVisualStyleBackColor = False
		'
		'HelpConj
		'
		Me.HelpConj.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.HelpConj.Cursor = System.Windows.Forms.Cursors.Default
		Me.HelpConj.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HelpConj.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpConj.Location = New System.Drawing.Point(8, 87)
		Me.HelpConj.Name = "HelpConj"
		Me.HelpConj.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpConj.Size = New System.Drawing.Size(21, 21)
		Me.HelpConj.TabIndex = 42
		Me.HelpConj.Text = "?"
		Me.HelpConj.UseVisualStyleBackColor = False
		'
		'_ConjSel_8
		'
		Me._ConjSel_8.BackColor = System.Drawing.Color.Cyan
		Me._ConjSel_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._ConjSel_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ConjSel_8.ForeColor = System.Drawing.Color.Blue
		Me._ConjSel_8.Location = New System.Drawing.Point(92, 46)
		Me._ConjSel_8.Name = "_ConjSel_8"
		Me._ConjSel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ConjSel_8.Size = New System.Drawing.Size(49, 17)
		Me._ConjSel_8.TabIndex = 41
		Me._ConjSel_8.Text = "fero"
		Me._ConjSel_8.UseVisualStyleBackColor = False
		'
		'_ConjSel_9
		'
		Me._ConjSel_9.BackColor = System.Drawing.Color.Cyan
		Me._ConjSel_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._ConjSel_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ConjSel_9.ForeColor = System.Drawing.Color.Blue
		Me._ConjSel_9.Location = New System.Drawing.Point(92, 62)
		Me._ConjSel_9.Name = "_ConjSel_9"
		Me._ConjSel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ConjSel_9.Size = New System.Drawing.Size(49, 17)
		Me._ConjSel_9.TabIndex = 40
		Me._ConjSel_9.Text = "volo"
		Me._ConjSel_9.UseVisualStyleBackColor = False
		'
		'_ConjSel_10
		'
		Me._ConjSel_10.BackColor = System.Drawing.Color.Cyan
		Me._ConjSel_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._ConjSel_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ConjSel_10.ForeColor = System.Drawing.Color.Blue
		Me._ConjSel_10.Location = New System.Drawing.Point(92, 78)
		Me._ConjSel_10.Name = "_ConjSel_10"
		Me._ConjSel_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ConjSel_10.Size = New System.Drawing.Size(53, 17)
		Me._ConjSel_10.TabIndex = 39
		Me._ConjSel_10.Text = "nolo"
		Me._ConjSel_10.UseVisualStyleBackColor = False
		'
		'_ConjSel_11
		'
		Me._ConjSel_11.BackColor = System.Drawing.Color.Cyan
		Me._ConjSel_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._ConjSel_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ConjSel_11.ForeColor = System.Drawing.Color.Blue
		Me._ConjSel_11.Location = New System.Drawing.Point(92, 94)
		Me._ConjSel_11.Name = "_ConjSel_11"
		Me._ConjSel_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ConjSel_11.Size = New System.Drawing.Size(55, 17)
		Me._ConjSel_11.TabIndex = 38
		Me._ConjSel_11.Text = "malo"
		Me._ConjSel_11.UseVisualStyleBackColor = False
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Cyan
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label2.Location = New System.Drawing.Point(8, 11)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(9, 17)
		Me.Label2.TabIndex = 54
		Me.Label2.Text = "C"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Cyan
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label3.Location = New System.Drawing.Point(8, 24)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(9, 17)
		Me.Label3.TabIndex = 53
		Me.Label3.Text = "o"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.Cyan
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label4.Location = New System.Drawing.Point(8, 36)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(9, 13)
		Me.Label4.TabIndex = 52
		Me.Label4.Text = "n"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.Cyan
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label6.Location = New System.Drawing.Point(8, 50)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(9, 17)
		Me.Label6.TabIndex = 51
		Me.Label6.Text = "j"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.Cyan
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label7.Location = New System.Drawing.Point(8, 60)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(9, 13)
		Me.Label7.TabIndex = 55
		Me.Label7.Text = "."
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Frame7
		'
		Me.Frame7.BackColor = System.Drawing.Color.Cyan
		Me.Frame7.Controls.Add(Me.MascSel)
		Me.Frame7.Controls.Add(Me.ReviewSelection)
		Me.Frame7.Controls.Add(Me.ViewSelection)
		Me.Frame7.Controls.Add(Me.VocabSel)
		Me.Frame7.Controls.Add(Me.ParaSel)
		Me.Frame7.Controls.Add(Me.ContentList)
		Me.Frame7.Controls.Add(Me._LangSel_0)
		Me.Frame7.Controls.Add(Me._LangSel_1)
		Me.Frame7.Controls.Add(Me.HelpVerb)
		Me.Frame7.Controls.Add(Me.Label1)
		Me.Frame7.Controls.Add(Me.Label8)
		Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame7.Location = New System.Drawing.Point(8, 136)
		Me.Frame7.Name = "Frame7"
		Me.Frame7.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame7.Size = New System.Drawing.Size(481, 111)
		Me.Frame7.TabIndex = 28
		Me.Frame7.TabStop = False
		'
		'MascSel
		'
		Me.MascSel.BackColor = System.Drawing.Color.Cyan
		Me.MascSel.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.MascSel.Cursor = System.Windows.Forms.Cursors.Default
		Me.MascSel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MascSel.ForeColor = System.Drawing.Color.Blue
		Me.MascSel.Location = New System.Drawing.Point(240, 27)
		Me.MascSel.Name = "MascSel"
		Me.MascSel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MascSel.Size = New System.Drawing.Size(117, 19)
		Me.MascSel.TabIndex = 61
		Me.MascSel.Text = "Masculine only"
		Me.MascSel.UseVisualStyleBackColor = False
		'
		'ReviewSelection
		'
		Me.ReviewSelection.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.ReviewSelection.Cursor = System.Windows.Forms.Cursors.Default
		Me.ReviewSelection.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ReviewSelection.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ReviewSelection.Location = New System.Drawing.Point(175, 80)
		Me.ReviewSelection.Name = "ReviewSelection"
		Me.ReviewSelection.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ReviewSelection.Size = New System.Drawing.Size(113, 21)
		Me.ReviewSelection.TabIndex = 60
		Me.ReviewSelection.Text = "Review Selection"
		Me.ReviewSelection.UseVisualStyleBackColor = False
		'
		'ViewSelection
		'
		Me.ViewSelection.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.ViewSelection.Cursor = System.Windows.Forms.Cursors.Default
		Me.ViewSelection.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ViewSelection.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ViewSelection.Location = New System.Drawing.Point(71, 80)
		Me.ViewSelection.Name = "ViewSelection"
		Me.ViewSelection.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ViewSelection.Size = New System.Drawing.Size(101, 21)
		Me.ViewSelection.TabIndex = 59
		Me.ViewSelection.Text = "View Selection"
		Me.ViewSelection.UseVisualStyleBackColor = False
		'
		'VocabSel
		'
		Me.VocabSel.AcceptsReturn = True
		Me.VocabSel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.VocabSel.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VocabSel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VocabSel.ForeColor = System.Drawing.SystemColors.WindowText
		Me.VocabSel.Location = New System.Drawing.Point(72, 11)
		Me.VocabSel.MaxLength = 0
		Me.VocabSel.Name = "VocabSel"
		Me.VocabSel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VocabSel.Size = New System.Drawing.Size(161, 21)
		Me.VocabSel.TabIndex = 34
		'
		'ParaSel
		'
		Me.ParaSel.BackColor = System.Drawing.Color.Cyan
		Me.ParaSel.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.ParaSel.Cursor = System.Windows.Forms.Cursors.Default
		Me.ParaSel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ParaSel.ForeColor = System.Drawing.Color.Blue
		Me.ParaSel.Location = New System.Drawing.Point(240, 11)
		Me.ParaSel.Name = "ParaSel"
		Me.ParaSel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ParaSel.Size = New System.Drawing.Size(117, 19)
		Me.ParaSel.TabIndex = 33
		Me.ParaSel.Text = "Paradigms only"
		Me.ParaSel.UseVisualStyleBackColor = False
		'
		'ContentList
		'
		Me.ContentList.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.ContentList.Cursor = System.Windows.Forms.Cursors.Default
		Me.ContentList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ContentList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ContentList.ForeColor = System.Drawing.Color.Blue
		Me.ContentList.Location = New System.Drawing.Point(72, 48)
		Me.ContentList.Name = "ContentList"
		Me.ContentList.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ContentList.Size = New System.Drawing.Size(369, 23)
		Me.ContentList.Sorted = True
		Me.ContentList.TabIndex = 32
		'
		'_LangSel_0
		'
		Me._LangSel_0.BackColor = System.Drawing.Color.Cyan
		Me._LangSel_0.Checked = True
		Me._LangSel_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._LangSel_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LangSel_0.ForeColor = System.Drawing.Color.Blue
		Me._LangSel_0.Location = New System.Drawing.Point(368, 11)
		Me._LangSel_0.Name = "_LangSel_0"
		Me._LangSel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LangSel_0.Size = New System.Drawing.Size(105, 19)
		Me._LangSel_0.TabIndex = 31
		Me._LangSel_0.TabStop = True
		Me._LangSel_0.Text = "Latin - English"
		Me._LangSel_0.UseVisualStyleBackColor = False
		'
		'_LangSel_1
		'
		Me._LangSel_1.BackColor = System.Drawing.Color.Cyan
		Me._LangSel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._LangSel_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LangSel_1.ForeColor = System.Drawing.Color.Blue
		Me._LangSel_1.Location = New System.Drawing.Point(368, 27)
		Me._LangSel_1.Name = "_LangSel_1"
		Me._LangSel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._LangSel_1.Size = New System.Drawing.Size(105, 19)
		Me._LangSel_1.TabIndex = 30
		Me._LangSel_1.TabStop = True
		Me._LangSel_1.Text = "English - Latin"
		Me._LangSel_1.UseVisualStyleBackColor = False
		'
		'HelpVerb
		'
		Me.HelpVerb.BackColor = System.Drawing.Color.Yellow
		Me.HelpVerb.Cursor = System.Windows.Forms.Cursors.Default
		Me.HelpVerb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HelpVerb.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpVerb.Location = New System.Drawing.Point(453, 50)
		Me.HelpVerb.Name = "HelpVerb"
		Me.HelpVerb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpVerb.Size = New System.Drawing.Size(21, 21)
		Me.HelpVerb.TabIndex = 29
		Me.HelpVerb.Text = "?"
		Me.HelpVerb.UseVisualStyleBackColor = False
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.Cyan
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.Blue
		Me.Label1.Location = New System.Drawing.Point(8, 13)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(64, 17)
		Me.Label1.TabIndex = 36
		Me.Label1.Text = "Verb lists"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.Cyan
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.Color.Blue
		Me.Label8.Location = New System.Drawing.Point(8, 44)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(57, 33)
		Me.Label8.TabIndex = 35
		Me.Label8.Text = "Verb list contents"
		'
		'PresetFrame
		'
		Me.PresetFrame.BackColor = System.Drawing.Color.Cyan
		Me.PresetFrame.Controls.Add(Me._Preset_8)
		Me.PresetFrame.Controls.Add(Me._Preset_0)
		Me.PresetFrame.Controls.Add(Me._Preset_1)
		Me.PresetFrame.Controls.Add(Me._Preset_2)
		Me.PresetFrame.Controls.Add(Me._Preset_3)
		Me.PresetFrame.Controls.Add(Me._Preset_4)
		Me.PresetFrame.Controls.Add(Me._Preset_5)
		Me.PresetFrame.Controls.Add(Me._Preset_6)
		Me.PresetFrame.Controls.Add(Me._Preset_7)
		Me.PresetFrame.Controls.Add(Me.HelpPreset)
		Me.PresetFrame.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PresetFrame.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.PresetFrame.Location = New System.Drawing.Point(496, 17)
		Me.PresetFrame.Name = "PresetFrame"
		Me.PresetFrame.Padding = New System.Windows.Forms.Padding(0)
		Me.PresetFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PresetFrame.Size = New System.Drawing.Size(89, 230)
		Me.PresetFrame.TabIndex = 18
		Me.PresetFrame.TabStop = False
		Me.PresetFrame.Text = "Presets"
		'
		'_Preset_8
		'
		Me._Preset_8.BackColor = System.Drawing.Color.Yellow
		Me._Preset_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Preset_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Preset_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Preset_8.Location = New System.Drawing.Point(4, 197)
		Me._Preset_8.Name = "_Preset_8"
		Me._Preset_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Preset_8.Size = New System.Drawing.Size(83, 24)
		Me._Preset_8.TabIndex = 28
		Me._Preset_8.Text = "All"
		Me._Preset_8.UseVisualStyleBackColor = False
		'
		'_Preset_0
		'
		Me._Preset_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me._Preset_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Preset_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Preset_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Preset_0.Location = New System.Drawing.Point(4, 36)
		Me._Preset_0.Name = "_Preset_0"
		Me._Preset_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Preset_0.Size = New System.Drawing.Size(83, 24)
		Me._Preset_0.TabIndex = 27
		Me._Preset_0.Text = "None"
		Me._Preset_0.UseVisualStyleBackColor = False
		'
		'_Preset_1
		'
		Me._Preset_1.BackColor = System.Drawing.Color.Yellow
		Me._Preset_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Preset_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Preset_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Preset_1.Location = New System.Drawing.Point(4, 56)
		Me._Preset_1.Name = "_Preset_1"
		Me._Preset_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Preset_1.Size = New System.Drawing.Size(83, 24)
		Me._Preset_1.TabIndex = 26
		Me._Preset_1.Text = "Beginner"
		Me._Preset_1.UseVisualStyleBackColor = False
		'
		'_Preset_2
		'
		Me._Preset_2.BackColor = System.Drawing.Color.Yellow
		Me._Preset_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Preset_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Preset_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Preset_2.Location = New System.Drawing.Point(4, 76)
		Me._Preset_2.Name = "_Preset_2"
		Me._Preset_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Preset_2.Size = New System.Drawing.Size(83, 24)
		Me._Preset_2.TabIndex = 25
		Me._Preset_2.Text = "C.E. Level 1"
		Me._Preset_2.UseVisualStyleBackColor = False
		'
		'_Preset_3
		'
		Me._Preset_3.BackColor = System.Drawing.Color.Yellow
		Me._Preset_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Preset_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Preset_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Preset_3.Location = New System.Drawing.Point(4, 96)
		Me._Preset_3.Name = "_Preset_3"
		Me._Preset_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Preset_3.Size = New System.Drawing.Size(83, 24)
		Me._Preset_3.TabIndex = 24
		Me._Preset_3.Text = "C.E. Level 2"
		Me._Preset_3.UseVisualStyleBackColor = False
		'
		'_Preset_4
		'
		Me._Preset_4.BackColor = System.Drawing.Color.Yellow
		Me._Preset_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Preset_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Preset_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Preset_4.Location = New System.Drawing.Point(4, 116)
		Me._Preset_4.Name = "_Preset_4"
		Me._Preset_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Preset_4.Size = New System.Drawing.Size(83, 24)
		Me._Preset_4.TabIndex = 23
		Me._Preset_4.Text = "C.E. Level 3"
		Me._Preset_4.UseVisualStyleBackColor = False
		'
		'_Preset_5
		'
		Me._Preset_5.BackColor = System.Drawing.Color.Yellow
		Me._Preset_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Preset_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Preset_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Preset_5.Location = New System.Drawing.Point(4, 136)
		Me._Preset_5.Name = "_Preset_5"
		Me._Preset_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Preset_5.Size = New System.Drawing.Size(83, 24)
		Me._Preset_5.TabIndex = 22
		Me._Preset_5.Text = "Com. Schol."
		Me._Preset_5.UseVisualStyleBackColor = False
		'
		'_Preset_6
		'
		Me._Preset_6.BackColor = System.Drawing.Color.Yellow
		Me._Preset_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Preset_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Preset_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Preset_6.Location = New System.Drawing.Point(4, 156)
		Me._Preset_6.Name = "_Preset_6"
		Me._Preset_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Preset_6.Size = New System.Drawing.Size(83, 24)
		Me._Preset_6.TabIndex = 21
		Me._Preset_6.Text = "G.C.S.E. (F)"
		Me._Preset_6.UseVisualStyleBackColor = False
		'
		'_Preset_7
		'
		Me._Preset_7.BackColor = System.Drawing.Color.Yellow
		Me._Preset_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Preset_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Preset_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Preset_7.Location = New System.Drawing.Point(4, 176)
		Me._Preset_7.Name = "_Preset_7"
		Me._Preset_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Preset_7.Size = New System.Drawing.Size(83, 24)
		Me._Preset_7.TabIndex = 20
		Me._Preset_7.Text = "G.C.S.E. (H)"
		Me._Preset_7.UseVisualStyleBackColor = False
		'
		'HelpPreset
		'
		Me.HelpPreset.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.HelpPreset.Cursor = System.Windows.Forms.Cursors.Default
		Me.HelpPreset.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HelpPreset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.HelpPreset.Location = New System.Drawing.Point(66, 14)
		Me.HelpPreset.Name = "HelpPreset"
		Me.HelpPreset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpPreset.Size = New System.Drawing.Size(21, 21)
		Me.HelpPreset.TabIndex = 19
		Me.HelpPreset.Text = "?"
		Me.HelpPreset.UseVisualStyleBackColor = False
		'
		'Frame4
		'
		Me.Frame4.BackColor = System.Drawing.Color.Cyan
		Me.Frame4.Controls.Add(Me._TestSel_4)
		Me.Frame4.Controls.Add(Me._TestSel_3)
		Me.Frame4.Controls.Add(Me._TestSel_1)
		Me.Frame4.Controls.Add(Me._TestSel_0)
		Me.Frame4.Controls.Add(Me._TestSel_2)
		Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame4.Location = New System.Drawing.Point(8, 437)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Size = New System.Drawing.Size(237, 63)
		Me.Frame4.TabIndex = 12
		Me.Frame4.TabStop = False
		'
		'_TestSel_4
		'
		Me._TestSel_4.BackColor = System.Drawing.Color.Cyan
		Me._TestSel_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._TestSel_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TestSel_4.ForeColor = System.Drawing.Color.Blue
		Me._TestSel_4.Location = New System.Drawing.Point(4, 43)
		Me._TestSel_4.Name = "_TestSel_4"
		Me._TestSel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TestSel_4.Size = New System.Drawing.Size(69, 17)
		Me._TestSel_4.TabIndex = 17
		Me._TestSel_4.TabStop = True
		Me._TestSel_4.Text = "Click in"
		Me._TestSel_4.UseVisualStyleBackColor = False
		'
		'_TestSel_3
		'
		Me._TestSel_3.BackColor = System.Drawing.Color.Cyan
		Me._TestSel_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._TestSel_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TestSel_3.ForeColor = System.Drawing.Color.Blue
		Me._TestSel_3.Location = New System.Drawing.Point(124, 26)
		Me._TestSel_3.Name = "_TestSel_3"
		Me._TestSel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TestSel_3.Size = New System.Drawing.Size(109, 19)
		Me._TestSel_3.TabIndex = 16
		Me._TestSel_3.TabStop = True
		Me._TestSel_3.Text = "Principal Parts"
		Me._TestSel_3.UseVisualStyleBackColor = False
		'
		'_TestSel_1
		'
		Me._TestSel_1.BackColor = System.Drawing.Color.Cyan
		Me._TestSel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._TestSel_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TestSel_1.ForeColor = System.Drawing.Color.Blue
		Me._TestSel_1.Location = New System.Drawing.Point(4, 26)
		Me._TestSel_1.Name = "_TestSel_1"
		Me._TestSel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TestSel_1.Size = New System.Drawing.Size(65, 19)
		Me._TestSel_1.TabIndex = 15
		Me._TestSel_1.TabStop = True
		Me._TestSel_1.Text = "Type in"
		Me._TestSel_1.UseVisualStyleBackColor = False
		'
		'_TestSel_0
		'
		Me._TestSel_0.BackColor = System.Drawing.Color.Cyan
		Me._TestSel_0.Checked = True
		Me._TestSel_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._TestSel_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TestSel_0.ForeColor = System.Drawing.Color.Blue
		Me._TestSel_0.Location = New System.Drawing.Point(4, 10)
		Me._TestSel_0.Name = "_TestSel_0"
		Me._TestSel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TestSel_0.Size = New System.Drawing.Size(113, 19)
		Me._TestSel_0.TabIndex = 14
		Me._TestSel_0.TabStop = True
		Me._TestSel_0.Text = "Multiple choice"
		Me._TestSel_0.UseVisualStyleBackColor = False
		'
		'_TestSel_2
		'
		Me._TestSel_2.BackColor = System.Drawing.Color.Cyan
		Me._TestSel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._TestSel_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TestSel_2.ForeColor = System.Drawing.Color.Blue
		Me._TestSel_2.Location = New System.Drawing.Point(124, 10)
		Me._TestSel_2.Name = "_TestSel_2"
		Me._TestSel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TestSel_2.Size = New System.Drawing.Size(61, 19)
		Me._TestSel_2.TabIndex = 13
		Me._TestSel_2.TabStop = True
		Me._TestSel_2.Text = "Parse"
		Me._TestSel_2.UseVisualStyleBackColor = False
		'
		'Frame6
		'
		Me.Frame6.BackColor = System.Drawing.Color.Cyan
		Me.Frame6.Controls.Add(Me._NumQSel_2)
		Me.Frame6.Controls.Add(Me._NumQSel_1)
		Me.Frame6.Controls.Add(Me._NumQSel_0)
		Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame6.Location = New System.Drawing.Point(248, 437)
		Me.Frame6.Name = "Frame6"
		Me.Frame6.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame6.Size = New System.Drawing.Size(108, 63)
		Me.Frame6.TabIndex = 8
		Me.Frame6.TabStop = False
		'
		'_NumQSel_2
		'
		Me._NumQSel_2.BackColor = System.Drawing.Color.Cyan
		Me._NumQSel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._NumQSel_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._NumQSel_2.ForeColor = System.Drawing.Color.Blue
		Me._NumQSel_2.Location = New System.Drawing.Point(4, 42)
		Me._NumQSel_2.Name = "_NumQSel_2"
		Me._NumQSel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NumQSel_2.Size = New System.Drawing.Size(97, 19)
		Me._NumQSel_2.TabIndex = 11
		Me._NumQSel_2.TabStop = True
		Me._NumQSel_2.Text = "Unlimited"
		Me._NumQSel_2.UseVisualStyleBackColor = False
		'
		'_NumQSel_1
		'
		Me._NumQSel_1.BackColor = System.Drawing.Color.Cyan
		Me._NumQSel_1.Checked = True
		Me._NumQSel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._NumQSel_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._NumQSel_1.ForeColor = System.Drawing.Color.Blue
		Me._NumQSel_1.Location = New System.Drawing.Point(4, 26)
		Me._NumQSel_1.Name = "_NumQSel_1"
		Me._NumQSel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NumQSel_1.Size = New System.Drawing.Size(101, 19)
		Me._NumQSel_1.TabIndex = 10
		Me._NumQSel_1.TabStop = True
		Me._NumQSel_1.Text = "20 questions"
		Me._NumQSel_1.UseVisualStyleBackColor = False
		'
		'_NumQSel_0
		'
		Me._NumQSel_0.BackColor = System.Drawing.Color.Cyan
		Me._NumQSel_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._NumQSel_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._NumQSel_0.ForeColor = System.Drawing.Color.Blue
		Me._NumQSel_0.Location = New System.Drawing.Point(4, 10)
		Me._NumQSel_0.Name = "_NumQSel_0"
		Me._NumQSel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._NumQSel_0.Size = New System.Drawing.Size(101, 19)
		Me._NumQSel_0.TabIndex = 9
		Me._NumQSel_0.TabStop = True
		Me._NumQSel_0.Text = "10 questions"
		Me._NumQSel_0.UseVisualStyleBackColor = False
		'
		'Frame5
		'
		Me.Frame5.BackColor = System.Drawing.Color.Cyan
		Me.Frame5.Controls.Add(Me._TimeSel_1)
		Me.Frame5.Controls.Add(Me._TimeSel_0)
		Me.Frame5.Controls.Add(Me._TimeSel_2)
		Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5.Location = New System.Drawing.Point(360, 437)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5.Size = New System.Drawing.Size(107, 63)
		Me.Frame5.TabIndex = 4
		Me.Frame5.TabStop = False
		'
		'_TimeSel_1
		'
		Me._TimeSel_1.BackColor = System.Drawing.Color.Cyan
		Me._TimeSel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._TimeSel_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TimeSel_1.ForeColor = System.Drawing.Color.Blue
		Me._TimeSel_1.Location = New System.Drawing.Point(4, 26)
		Me._TimeSel_1.Name = "_TimeSel_1"
		Me._TimeSel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeSel_1.Size = New System.Drawing.Size(97, 19)
		Me._TimeSel_1.TabIndex = 7
		Me._TimeSel_1.TabStop = True
		Me._TimeSel_1.Text = "Timed (easy)"
		Me._TimeSel_1.UseVisualStyleBackColor = False
		'
		'_TimeSel_0
		'
		Me._TimeSel_0.BackColor = System.Drawing.Color.Cyan
		Me._TimeSel_0.Checked = True
		Me._TimeSel_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._TimeSel_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TimeSel_0.ForeColor = System.Drawing.Color.Blue
		Me._TimeSel_0.Location = New System.Drawing.Point(4, 10)
		Me._TimeSel_0.Name = "_TimeSel_0"
		Me._TimeSel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeSel_0.Size = New System.Drawing.Size(97, 19)
		Me._TimeSel_0.TabIndex = 6
		Me._TimeSel_0.TabStop = True
		Me._TimeSel_0.Text = "Untimed"
		Me._TimeSel_0.UseVisualStyleBackColor = False
		'
		'_TimeSel_2
		'
		Me._TimeSel_2.BackColor = System.Drawing.Color.Cyan
		Me._TimeSel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._TimeSel_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TimeSel_2.ForeColor = System.Drawing.Color.Blue
		Me._TimeSel_2.Location = New System.Drawing.Point(4, 42)
		Me._TimeSel_2.Name = "_TimeSel_2"
		Me._TimeSel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TimeSel_2.Size = New System.Drawing.Size(97, 19)
		Me._TimeSel_2.TabIndex = 5
		Me._TimeSel_2.TabStop = True
		Me._TimeSel_2.Text = "Timed (hard)"
		Me._TimeSel_2.UseVisualStyleBackColor = False
		'
		'Frame9
		'
		Me.Frame9.BackColor = System.Drawing.Color.Cyan
		Me.Frame9.Controls.Add(Me.HighlightOn)
		Me.Frame9.Controls.Add(Me.MusicOn)
		Me.Frame9.Controls.Add(Me.SoundOn)
		Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame9.Location = New System.Drawing.Point(471, 437)
		Me.Frame9.Name = "Frame9"
		Me.Frame9.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame9.Size = New System.Drawing.Size(130, 63)
		Me.Frame9.TabIndex = 1
		Me.Frame9.TabStop = False
		'
		'HighlightOn
		'
		Me.HighlightOn.BackColor = System.Drawing.Color.Cyan
		Me.HighlightOn.Checked = True
		Me.HighlightOn.CheckState = System.Windows.Forms.CheckState.Checked
		Me.HighlightOn.Cursor = System.Windows.Forms.Cursors.Default
		Me.HighlightOn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HighlightOn.ForeColor = System.Drawing.Color.Blue
		Me.HighlightOn.Location = New System.Drawing.Point(6, 42)
		Me.HighlightOn.Name = "HighlightOn"
		Me.HighlightOn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HighlightOn.Size = New System.Drawing.Size(123, 19)
		Me.HighlightOn.TabIndex = 91
		Me.HighlightOn.Text = "Highlight endings"
		Me.HighlightOn.UseVisualStyleBackColor = False
		'
		'MusicOn
		'
		Me.MusicOn.BackColor = System.Drawing.Color.Cyan
		Me.MusicOn.Cursor = System.Windows.Forms.Cursors.Default
		Me.MusicOn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MusicOn.ForeColor = System.Drawing.Color.Blue
		Me.MusicOn.Location = New System.Drawing.Point(6, 10)
		Me.MusicOn.Name = "MusicOn"
		Me.MusicOn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MusicOn.Size = New System.Drawing.Size(61, 17)
		Me.MusicOn.TabIndex = 3
		Me.MusicOn.Text = "Music"
		Me.MusicOn.UseVisualStyleBackColor = False
		'
		'SoundOn
		'
		Me.SoundOn.BackColor = System.Drawing.Color.Cyan
		Me.SoundOn.Checked = True
		Me.SoundOn.CheckState = System.Windows.Forms.CheckState.Checked
		Me.SoundOn.Cursor = System.Windows.Forms.Cursors.Default
		Me.SoundOn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SoundOn.ForeColor = System.Drawing.Color.Blue
		Me.SoundOn.Location = New System.Drawing.Point(6, 26)
		Me.SoundOn.Name = "SoundOn"
		Me.SoundOn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SoundOn.Size = New System.Drawing.Size(63, 17)
		Me.SoundOn.TabIndex = 2
		Me.SoundOn.Text = "Sound"
		Me.SoundOn.UseVisualStyleBackColor = False
		'
		'LicenceExpiry
		'
		Me.LicenceExpiry.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.LicenceExpiry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.LicenceExpiry.Cursor = System.Windows.Forms.Cursors.Default
		Me.LicenceExpiry.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LicenceExpiry.ForeColor = System.Drawing.Color.Red
		Me.LicenceExpiry.Location = New System.Drawing.Point(8, 619)
		Me.LicenceExpiry.Name = "LicenceExpiry"
		Me.LicenceExpiry.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LicenceExpiry.Size = New System.Drawing.Size(591, 21)
		Me.LicenceExpiry.TabIndex = 92
		Me.LicenceExpiry.Text = "The time limit for use of this software expires in 30 days."
		Me.LicenceExpiry.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'DemoInfo
		'
		Me.DemoInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.DemoInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.DemoInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.DemoInfo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DemoInfo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DemoInfo.Location = New System.Drawing.Point(20, 21)
		Me.DemoInfo.Name = "DemoInfo"
		Me.DemoInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DemoInfo.Size = New System.Drawing.Size(81, 35)
		Me.DemoInfo.TabIndex = 90
		Me.DemoInfo.Text = "Demo Version"
		Me.DemoInfo.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Header
		'
		Me.Header.BackColor = System.Drawing.Color.Yellow
		Me.Header.Cursor = System.Windows.Forms.Cursors.Default
		Me.Header.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Header.ForeColor = System.Drawing.Color.Blue
		Me.Header.Location = New System.Drawing.Point(16, 9)
		Me.Header.Name = "Header"
		Me.Header.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Header.Size = New System.Drawing.Size(577, 37)
		Me.Header.TabIndex = 89
		Me.Header.Text = "Latin Verb Master"
		Me.Header.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Author
		'
		Me.Author.BackColor = System.Drawing.Color.Yellow
		Me.Author.Cursor = System.Windows.Forms.Cursors.Default
		Me.Author.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Author.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Author.Location = New System.Drawing.Point(16, 49)
		Me.Author.Name = "Author"
		Me.Author.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Author.Size = New System.Drawing.Size(577, 17)
		Me.Author.TabIndex = 88
		Me.Author.Text = "© Jane Doe (29.08.00)"
		Me.Author.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'SetUp
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(608, 640)
		Me.Controls.Add(Me.MainFrame)
		Me.Controls.Add(Me.MainMenu1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.ForeColor = System.Drawing.Color.Black
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.KeyPreview = True
		Me.Name = "SetUp"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Latin Verb Ending Tester Setup"
		Me.MainMenu1.ResumeLayout(False)
		Me.MainMenu1.PerformLayout()
		Me.MainFrame.ResumeLayout(False)
		Me.LoadVocabFrame.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		Me.SettingsFrame.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.Frame8.ResumeLayout(False)
		Me.Frame3.ResumeLayout(False)
		Me.Frame7.ResumeLayout(False)
		Me.Frame7.PerformLayout()
		Me.PresetFrame.ResumeLayout(False)
		Me.Frame4.ResumeLayout(False)
		Me.Frame6.ResumeLayout(False)
		Me.Frame5.ResumeLayout(False)
		Me.Frame9.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
