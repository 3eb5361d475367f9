Partial Friend Class SetUp
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents VocabSel As System.Windows.Forms.TextBox
	Public WithEvents ParaSel As System.Windows.Forms.CheckBox
	Public WithEvents ContentList As System.Windows.Forms.ComboBox
	Public WithEvents _LangSel_0 As System.Windows.Forms.RadioButton
	Public WithEvents _LangSel_1 As System.Windows.Forms.RadioButton
	Public WithEvents HelpVerb As System.Windows.Forms.Button
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Frame7 As System.Windows.Forms.GroupBox
	Public WithEvents _Preset_0 As System.Windows.Forms.Button
	Public WithEvents _Preset_1 As System.Windows.Forms.Button
	Public WithEvents _Preset_2 As System.Windows.Forms.Button
	Public WithEvents _Preset_3 As System.Windows.Forms.Button
	Public WithEvents _Preset_4 As System.Windows.Forms.Button
	Public WithEvents _Preset_5 As System.Windows.Forms.Button
	Public WithEvents _Preset_6 As System.Windows.Forms.Button
	Public WithEvents _Preset_7 As System.Windows.Forms.Button
	Public WithEvents HelpPreset As System.Windows.Forms.Button
	Public WithEvents PresetFrame As System.Windows.Forms.GroupBox
	Public WithEvents SettingsFrame As System.Windows.Forms.GroupBox
	Public WithEvents _TestSel_3 As System.Windows.Forms.RadioButton
	Public WithEvents _TestSel_1 As System.Windows.Forms.RadioButton
	Public WithEvents _TestSel_0 As System.Windows.Forms.RadioButton
	Public WithEvents _TestSel_2 As System.Windows.Forms.RadioButton
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents _NumQSel_2 As System.Windows.Forms.RadioButton
	Public WithEvents _NumQSel_1 As System.Windows.Forms.RadioButton
	Public WithEvents _NumQSel_0 As System.Windows.Forms.RadioButton
	Public WithEvents Frame6 As System.Windows.Forms.GroupBox
	Public WithEvents _TimeSel_1 As System.Windows.Forms.RadioButton
	Public WithEvents _TimeSel_0 As System.Windows.Forms.RadioButton
	Public WithEvents _TimeSel_2 As System.Windows.Forms.RadioButton
	Public WithEvents Frame5 As System.Windows.Forms.GroupBox
	Public WithEvents HighlightOn As System.Windows.Forms.CheckBox
	Public WithEvents MusicOn As System.Windows.Forms.CheckBox
	Public WithEvents SoundOn As System.Windows.Forms.CheckBox
	Public WithEvents Frame9 As System.Windows.Forms.GroupBox
	Public WithEvents LicenceExpiry As System.Windows.Forms.Label
	Public WithEvents DemoInfo As System.Windows.Forms.Label
	Public WithEvents Header As System.Windows.Forms.Label
	Public WithEvents Author As System.Windows.Forms.Label
	Public WithEvents HeadBorder As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents MainFrame As System.Windows.Forms.Panel
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
#End Region 
End Class
