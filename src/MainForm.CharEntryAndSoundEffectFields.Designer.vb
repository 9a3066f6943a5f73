Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Designer-generated code "

    ''' <summary>
    ''' Declaring these fields WithEvents lets handlers attach through Handles clauses in any part
    ''' of this partial class. Renaming a field means renaming every Handles clause that names it,
    ''' or the project stops compiling. Friend access lets any code in the same assembly reach these
    ''' controls, not only this form.
    ''' </summary>
    Friend WithEvents GO_Char6ImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents GO_Char5ImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents GO_Char5ImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents GO_Char4ImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents GO_Char4ImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents QuakeEffectField As System.Windows.Forms.GroupBox
    Friend WithEvents LoseQuakeEffectCheck As System.Windows.Forms.CheckBox
    Friend WithEvents WinQuakeEffectCheck As System.Windows.Forms.CheckBox
    Friend WithEvents QuakeBlinkLabel2 As System.Windows.Forms.Label
    Friend WithEvents QuakeBlinkCmb As System.Windows.Forms.ComboBox
    Friend WithEvents QuakeBlinkLabel1 As System.Windows.Forms.Label
    Friend WithEvents MC_SEField As System.Windows.Forms.GroupBox
    Friend WithEvents TypeMissSESetBtn As System.Windows.Forms.Button
    Friend WithEvents TypeMissSETxt As System.Windows.Forms.TextBox
    Friend WithEvents TypeMissSELabel As System.Windows.Forms.Label
    Friend WithEvents LoseSESetBtn As System.Windows.Forms.Button
    Friend WithEvents LoseSETxt As System.Windows.Forms.TextBox
    Friend WithEvents LoseSELabel As System.Windows.Forms.Label
    Friend WithEvents WinSESetBtn As System.Windows.Forms.Button
    Friend WithEvents WinSETxt As System.Windows.Forms.TextBox
    Friend WithEvents WinSELabel As System.Windows.Forms.Label
    Friend WithEvents ClickSESetBtn As System.Windows.Forms.Button
    Friend WithEvents ClickSETxt As System.Windows.Forms.TextBox
    Friend WithEvents ClickSELabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The number in this prefix is shared across this whole group of preview boxes.
    ''' </summary>
    Friend WithEvents MC1_LimitBarPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC1_C_NamePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC1_P_NamePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC1_C_LifeGaugePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC1_P_LifeGaugePic As System.Windows.Forms.PictureBox
    Friend WithEvents MC1_C_LifeGaugeBgPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC1_P_LifeGaugeBgPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC1_InputWndPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC1_MainPic As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Entries one to six each span a name box, a set button, a number label and a requirement box.
    ''' A slot added or removed must be added or removed in each of these families to keep the rows
    ''' aligned.
    ''' </summary>
    Friend WithEvents CharEntryField As System.Windows.Forms.GroupBox
    Friend WithEvents EntryReqLabel As System.Windows.Forms.Label
    Friend WithEvents EntryReq6Txt As System.Windows.Forms.TextBox
    Friend WithEvents EntryReq5Txt As System.Windows.Forms.TextBox
    Friend WithEvents EntryReq4Txt As System.Windows.Forms.TextBox
    Friend WithEvents EntryReq3Txt As System.Windows.Forms.TextBox
    Friend WithEvents EntryReq2Txt As System.Windows.Forms.TextBox
    Friend WithEvents EntryReq1Txt As System.Windows.Forms.TextBox
    Friend WithEvents EntryCharNameLabel As System.Windows.Forms.Label
    Friend WithEvents EntryChar6SetBtn As System.Windows.Forms.Button
    Friend WithEvents EntryCharName6Txt As System.Windows.Forms.TextBox
    Friend WithEvents EntryNo6Label As System.Windows.Forms.Label
    Friend WithEvents EntryChar5SetBtn As System.Windows.Forms.Button
    Friend WithEvents EntryCharName5Txt As System.Windows.Forms.TextBox
    Friend WithEvents EntryNo5Label As System.Windows.Forms.Label
    Friend WithEvents EntryChar4SetBtn As System.Windows.Forms.Button
    Friend WithEvents EntryCharName4Txt As System.Windows.Forms.TextBox
    Friend WithEvents EntryNo4Label As System.Windows.Forms.Label
    Friend WithEvents EntryChar3SetBtn As System.Windows.Forms.Button
    Friend WithEvents EntryCharName3Txt As System.Windows.Forms.TextBox
    Friend WithEvents EntryNo3Label As System.Windows.Forms.Label
    Friend WithEvents EntryChar2SetBtn As System.Windows.Forms.Button
    Friend WithEvents EntryCharName2Txt As System.Windows.Forms.TextBox
    Friend WithEvents EntryNo2Label As System.Windows.Forms.Label
    Friend WithEvents EntryChar1SetBtn As System.Windows.Forms.Button
    Friend WithEvents EntryCharName1Txt As System.Windows.Forms.TextBox
    Friend WithEvents EntryNo1Label As System.Windows.Forms.Label
    Friend WithEvents ExtraModeField As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Windows Forms makes RadioButtons that share one parent container mutually exclusive, so the
    ''' three extra modes exclude each other only while they sit in the same container.
    ''' </summary>
    Friend WithEvents ExtraMode3 As System.Windows.Forms.RadioButton
    Friend WithEvents ExtraMode2 As System.Windows.Forms.RadioButton
    Friend WithEvents ExtraMode1 As System.Windows.Forms.RadioButton
    Friend WithEvents PlayModeField As System.Windows.Forms.GroupBox

#End Region

End Class
