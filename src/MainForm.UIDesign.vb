' Declares a Windows Forms window's controls as Friend WithEvents fields: color and image pickers,
' style combo boxes, player inputs and effect preview radio buttons. Being WithEvents lets methods
' handle their events through Handles clauses, and reassigning a field moves those handlers to the
' new control. Nothing here creates or places a control, so each field is Nothing until assigned.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any event handler that reads these fields before they are assigned gets Nothing, so controls
    ''' must be built before handlers can fire.
    ''' </summary>
    Friend WithEvents CountDownPic As System.Windows.Forms.PictureBox
    Friend WithEvents InputWndField As System.Windows.Forms.GroupBox
    Friend WithEvents IPW_BgColorField As System.Windows.Forms.GroupBox
    Friend WithEvents IPW_BgColorOptCheck As System.Windows.Forms.CheckBox
    Friend WithEvents IPW_BgColorSetBtn As System.Windows.Forms.Button
    Friend WithEvents IPW_BgColorTransparentSetBtn As System.Windows.Forms.Button
    Friend WithEvents IPW_BgColorLabel As System.Windows.Forms.Label
    Friend WithEvents IPW_FrameImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents IPW_FrameImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents IPW_FrameImgLabel As System.Windows.Forms.Label
    Friend WithEvents MW_ShadowOptCheck As System.Windows.Forms.CheckBox
    Friend WithEvents MW_ShadowColorField As System.Windows.Forms.GroupBox
    Friend WithEvents MW_ShadowColorSetBtn As System.Windows.Forms.Button
    Friend WithEvents MW_ShadowColorLabel As System.Windows.Forms.Label
    Friend WithEvents LimitBarField As System.Windows.Forms.GroupBox
    Friend WithEvents LimitBarBorderStyleFiled As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Like the other ComboBoxes here, SelectedIndex is -1 while nothing is chosen, so code reading
    ''' a style from it must handle that case.
    ''' </summary>
    Friend WithEvents LimitBarBorderStyleCmb As System.Windows.Forms.ComboBox
    Friend WithEvents LimitBarColorField As System.Windows.Forms.GroupBox
    Friend WithEvents LimitBarColorSetBtn As System.Windows.Forms.Button
    Friend WithEvents LimitBarColorLabel As System.Windows.Forms.Label
    Friend WithEvents LifeGaugeField As System.Windows.Forms.GroupBox
    Friend WithEvents LifeBorderStyleFiled As System.Windows.Forms.GroupBox
    Friend WithEvents LifeBorderStyleCmb As System.Windows.Forms.ComboBox
    Friend WithEvents LifeColorField As System.Windows.Forms.GroupBox
    Friend WithEvents LifeColorSetBtn As System.Windows.Forms.Button
    Friend WithEvents LifeColorLabel As System.Windows.Forms.Label
    Friend WithEvents LifeBgColorField As System.Windows.Forms.GroupBox
    Friend WithEvents LifeBgColorOptCheck As System.Windows.Forms.CheckBox
    Friend WithEvents LifeBgColorSetBtn As System.Windows.Forms.Button
    Friend WithEvents LifeBgColorTransparentSetBtn As System.Windows.Forms.Button
    Friend WithEvents LifeBgColorLabel As System.Windows.Forms.Label
    Friend WithEvents LifeFontField As System.Windows.Forms.GroupBox
    Friend WithEvents MC_DummyField6 As System.Windows.Forms.GroupBox
    Friend WithEvents LifeFontStyle As System.Windows.Forms.GroupBox
    Friend WithEvents LifeFontStyleCmb As System.Windows.Forms.ComboBox
    Friend WithEvents PlayerSettingField As System.Windows.Forms.GroupBox
    Friend WithEvents P_LifeLabel2 As System.Windows.Forms.Label
    ''' <summary>
    ''' P_LifeTxt is a NumericUpDown despite its suffix, so its value comes from the Decimal Value
    ''' property and is held inside the control's Minimum and Maximum, not parsed from text.
    ''' </summary>
    Friend WithEvents P_LifeTxt As System.Windows.Forms.NumericUpDown
    Friend WithEvents P_LifeLabel1 As System.Windows.Forms.Label
    Friend WithEvents P_NameTxt As System.Windows.Forms.TextBox
    Friend WithEvents P_NameLabel As System.Windows.Forms.Label
    Friend WithEvents P_LifeModeField As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' P_LifeMode1 and P_LifeMode2 form one either-or choice only while they share a parent
    ''' container, since WinForms makes RadioButtons with the same parent mutually exclusive.
    ''' </summary>
    Friend WithEvents P_LifeMode2 As System.Windows.Forms.RadioButton
    Friend WithEvents P_LifeMode1 As System.Windows.Forms.RadioButton
    Friend WithEvents P_LifeOptionField As System.Windows.Forms.GroupBox
    Friend WithEvents P_LifeOptCmb As System.Windows.Forms.ComboBox
    Friend WithEvents P_LifeOptLabel As System.Windows.Forms.Label
    Friend WithEvents P_LifeImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents P_LifeImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents P_LifeImgLabel As System.Windows.Forms.Label
    Friend WithEvents EffectField As System.Windows.Forms.GroupBox
    Friend WithEvents MC_DummyField7 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The GO_Char ImgPrev RadioButtons likewise allow one checked preview per parent container;
    ''' checking one clears the others with the same parent and raises CheckedChanged on both.
    ''' </summary>
    Friend WithEvents GO_Char6ImgPrev As System.Windows.Forms.RadioButton
    Friend WithEvents GO_Char5ImgPrev As System.Windows.Forms.RadioButton
    Friend WithEvents GO_Char4ImgPrev As System.Windows.Forms.RadioButton
    Friend WithEvents GO_Char6ImgSetBtn As System.Windows.Forms.Button
End Class
