Partial Class SetUp
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		IsClosing = False
		aL = New ArrayList()
		LatVocLst = New ArrayList()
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
	Public WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuPurchase As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents _mnuLine2_1 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	Public WithEvents LoadVocabFrame As System.Windows.Forms.GroupBox
	Public WithEvents StartTest As System.Windows.Forms.Button
	Public WithEvents ViewScores As System.Windows.Forms.Button
	Public WithEvents UserName3 As System.Windows.Forms.TextBox
	Public WithEvents UserName1 As System.Windows.Forms.Label
	Public WithEvents UserName2 As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents _TensSel_5 As System.Windows.Forms.CheckBox
	Public WithEvents _TensSel_1 As System.Windows.Forms.CheckBox
	Public WithEvents _TensSel_0 As System.Windows.Forms.CheckBox
	Public WithEvents _TensSel_2 As System.Windows.Forms.CheckBox
	Public WithEvents _TensSel_3 As System.Windows.Forms.CheckBox
	Public WithEvents _TensSel_4 As System.Windows.Forms.CheckBox
	Public WithEvents HelpTense As System.Windows.Forms.Button
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents _MoodSel_4 As System.Windows.Forms.CheckBox
	Public WithEvents HelpMood As System.Windows.Forms.Button
	Public WithEvents _MoodSel_2 As System.Windows.Forms.CheckBox
	Public WithEvents _MoodSel_1 As System.Windows.Forms.CheckBox
	Public WithEvents _MoodSel_0 As System.Windows.Forms.CheckBox
	Public WithEvents _VoicSel_2 As System.Windows.Forms.CheckBox
	Public WithEvents _VoicSel_1 As System.Windows.Forms.CheckBox
	Public WithEvents _VoicSel_0 As System.Windows.Forms.CheckBox
	Public WithEvents _MoodSel_3 As System.Windows.Forms.CheckBox
	Public WithEvents _MoodSel_5 As System.Windows.Forms.CheckBox
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Frame8 As System.Windows.Forms.GroupBox
	Public WithEvents _ConjSel_7 As System.Windows.Forms.CheckBox
	Public WithEvents _ConjSel_6 As System.Windows.Forms.CheckBox
	Public WithEvents _ConjSel_5 As System.Windows.Forms.CheckBox
	Public WithEvents _ConjSel_4 As System.Windows.Forms.CheckBox
	Public WithEvents _ConjSel_3 As System.Windows.Forms.CheckBox
	Public WithEvents _ConjSel_2 As System.Windows.Forms.CheckBox
	Public WithEvents _ConjSel_1 As System.Windows.Forms.CheckBox
	Public WithEvents _ConjSel_0 As System.Windows.Forms.CheckBox
	Public WithEvents HelpConj As System.Windows.Forms.Button
    Public WithEvents _ConjSel_8 As System.Windows.Forms.CheckBox
    Public WithEvents _ConjSel_9 As System.Windows.Forms.CheckBox
    Public WithEvents _ConjSel_10 As System.Windows.Forms.CheckBox
    Public WithEvents _ConjSel_11 As System.Windows.Forms.CheckBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
#End Region 
End Class
