Partial Public Class MainForm
	Inherits System.Windows.Forms.Form
	
	#Region " Windows フォーム デザイナで生成されたコード "
	
	''' <summary>
	''' Handles clauses elsewhere bind to these fields by name, so renaming one means renaming every
	''' Handles reference to it. Assigning a new control to a WithEvents field moves those handlers
	''' from the old control to the new one.
	''' </summary>
	Friend WithEvents PlayMode2 As System.Windows.Forms.RadioButton
	Friend WithEvents PlayMode1 As System.Windows.Forms.RadioButton
	Friend WithEvents CountDownEffectField As System.Windows.Forms.GroupBox
	Friend WithEvents CountDownEffect3 As System.Windows.Forms.RadioButton
	Friend WithEvents CountDownEffect2 As System.Windows.Forms.RadioButton
	Friend WithEvents CountDownEffect1 As System.Windows.Forms.RadioButton
	Friend WithEvents CountDownIntervalLabel2 As System.Windows.Forms.Label
	''' <summary>
	''' NumericUpDown.Value is a Decimal kept within Minimum to Maximum, so code that needs a whole
	''' number must convert it.
	''' </summary>
	Friend WithEvents CountDownIntervalTxt As System.Windows.Forms.NumericUpDown
	Friend WithEvents CountDownIntervalLabel1 As System.Windows.Forms.Label
	Friend WithEvents CountDownTextField As System.Windows.Forms.GroupBox
	Friend WithEvents CountDownImgField As System.Windows.Forms.GroupBox
	Friend WithEvents CountDownImg1SetBtn As System.Windows.Forms.Button
	Friend WithEvents CountDownImgSizeField As System.Windows.Forms.GroupBox
	''' <summary>
	''' Height and width are separate inputs, so changing one never adjusts the other.
	''' </summary>
	Friend WithEvents CountDownImgHeightTxt As System.Windows.Forms.NumericUpDown
	Friend WithEvents CountDownImgWidthTxt As System.Windows.Forms.NumericUpDown
	Friend WithEvents CountDownImgHeightLabel As System.Windows.Forms.Label
	Friend WithEvents CountDownImgWidthLabel As System.Windows.Forms.Label
	Friend WithEvents IPW_PrevField As System.Windows.Forms.GroupBox
	Friend WithEvents QuestionSampleField As System.Windows.Forms.GroupBox
	Friend WithEvents QuestionSampleTxt As System.Windows.Forms.TextBox
	Friend WithEvents KanaSampleTxt As System.Windows.Forms.TextBox
	Friend WithEvents QuestionSampleLabel As System.Windows.Forms.Label
	Friend WithEvents KanaSampleLabel As System.Windows.Forms.Label
	Friend WithEvents IPW_Prev2 As System.Windows.Forms.RadioButton
	Friend WithEvents IPW_Prev1 As System.Windows.Forms.RadioButton
	Friend WithEvents IPW_FontField As System.Windows.Forms.GroupBox
	Friend WithEvents IPW_FontColorField As System.Windows.Forms.GroupBox
	Friend WithEvents IPW_AfterColorField As System.Windows.Forms.GroupBox
	Friend WithEvents IPW_AfterColorSetBtn As System.Windows.Forms.Button
	Friend WithEvents IPW_AfterColorLabel As System.Windows.Forms.Label
	Friend WithEvents IPW_TypeMissColorField As System.Windows.Forms.GroupBox
	Friend WithEvents IPW_TypeMissColorSetBtn As System.Windows.Forms.Button
	Friend WithEvents IPW_TypeMissColorLabel As System.Windows.Forms.Label
	Friend WithEvents IPW_BasicColorField As System.Windows.Forms.GroupBox
	Friend WithEvents IPW_BasicColorSetBtn As System.Windows.Forms.Button
	Friend WithEvents IPW_BasicColorLabel As System.Windows.Forms.Label
	Friend WithEvents IPW_ShadowOptCheck As System.Windows.Forms.CheckBox
	Friend WithEvents IPW_ShadowColorField As System.Windows.Forms.GroupBox
	Friend WithEvents IPW_ShadowColorSetBtn As System.Windows.Forms.Button
	Friend WithEvents IPW_ShadowColorLabel As System.Windows.Forms.Label
	Friend WithEvents IPW_OptionField As System.Windows.Forms.GroupBox
	Friend WithEvents Kana_UnEnabledCheck As System.Windows.Forms.CheckBox
	Friend WithEvents AlphaOptCheck As System.Windows.Forms.CheckBox
	Friend WithEvents QuestionIntervalLabel2 As System.Windows.Forms.Label
	''' <summary>
	''' Like the countdown interval, this is a Decimal and needs converting before use as a whole
	''' number.
	''' </summary>
	Friend WithEvents QuestionIntervalTxt As System.Windows.Forms.NumericUpDown
	Friend WithEvents QuestionIntervalLabel1 As System.Windows.Forms.Label
	''' <summary>
	''' SelectedIndex is -1 while nothing is chosen, so readers of this list must handle that case.
	''' </summary>
	Friend WithEvents RomanStyleCmb As System.Windows.Forms.ComboBox
	Friend WithEvents RomanStyleLabel As System.Windows.Forms.Label
	''' <summary>
	''' The same -1 rule for no selection applies to this list.
	''' </summary>
	Friend WithEvents InputOptCmb As System.Windows.Forms.ComboBox
	Friend WithEvents InputOptLabel As System.Windows.Forms.Label
	Friend WithEvents MC1_C_LifeLabel2 As System.Windows.Forms.Label
	Friend WithEvents MC1_C_LifeTxt As System.Windows.Forms.NumericUpDown
	Friend WithEvents MC1_C_LifeLabel1 As System.Windows.Forms.Label
	Friend WithEvents MC1_C_NameTxt As System.Windows.Forms.TextBox
	Friend WithEvents MC1_C_NameLabel As System.Windows.Forms.Label
	Friend WithEvents MC1_BGMSetBtn As System.Windows.Forms.Button
	#End Region
	
End Class
