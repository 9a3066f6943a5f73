Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Public CountDownTextPrev() As RadioButton
    Public CountDownImgPrev() As RadioButton
    Public InfoImgPrev() As RadioButton
    Public DecidImgPrev() As RadioButton
    Public InfoMsgPrev() As RadioButton
    Public CountDownTextTxt() As TextBox
    Public CountDownImgTxt() As TextBox
    Public SelectBtnImgTxt() As TextBox
    Public Ro_SelectBtnImgTxt() As TextBox
    Public InfoImgTxt() As TextBox
    Public DecidImgTxt() As TextBox
    Public InfoMsgTxt() As TextBox
    Public InfoVoiceTxt() As TextBox
    Public C_NameTxt() As TextBox
    Public DefaultImgTxt() As TextBox
    Public DefFaceImgTxt() As TextBox
    Public MainBGMTxt() As TextBox
    Public WinImgTxt() As TextBox
    Public LoseImgTxt() As TextBox
    Public WinFaceImgTxt() As TextBox
    Public LoseFaceImgTxt() As TextBox
    Public CountDownImgSetBtn() As Button
    Public SelectBtnImgSetBtn() As Button
    Public Ro_SelectBtnImgSetBtn() As Button
    Public InfoImgSetBtn() As Button
    Public DecidImgSetBtn() As Button
    Public InfoVoiceSetBtn() As Button
    Public ThumbnailAddBtn() As Button
    Public ThumbnailEditBtn() As Button
    Public ThumbnailDelBtn() As Button
    Public ThumbnailUpBtn() As Button
    Public ThumbnailDownBtn() As Button
    Public DefaultImgSetBtn() As Button
    Public DefFaceImgSetBtn() As Button
    Public MainBGMSetBtn() As Button
    Public DefQuestionSetBtn() As Button
    Public WinImgSetBtn() As Button
    Public LoseImgSetBtn() As Button
    Public WinFaceImgSetBtn() As Button
    Public LoseFaceImgSetBtn() As Button
    Public WinEventReqAddBtn() As Button
    Public WinEventReqEditBtn() As Button
    Public WinEventReqDelBtn() As Button
    Public LoseEventReqAddBtn() As Button
    Public LoseEventReqEditBtn() As Button
    Public LoseEventReqDelBtn() As Button
    Public GamePrevBtn() As Button
    Public EventAddBtn() As Button
    Public EventUpBtn() As Button
    Public EventDownBtn() As Button
    Public RouteSetBtn() As Button
    Public LabelAddBtn() As Button
    Public LabelUpBtn() As Button
    Public LabelDownBtn() As Button
    Public ScriptAddBtn() As Button
    Public ScriptUpBtn() As Button
    Public ScriptDownBtn() As Button
    Public EventPrevBtn() As Button
    Public GO_CharImgSetBtn() As Button
    Public SelectBtnLeftTxt() As NumericUpDown
    Public SelectBtnTopTxt() As NumericUpDown
    Public C_LifeTxt() As NumericUpDown
    Public TypeMissSubTimeTxt() As NumericUpDown
    Public InputLimitTimeTxt() As NumericUpDown
    Public SelectPic() As PictureBox
    Public InfoVoiceLabel() As Label
    Public DefFaceImgLabel() As Label
    Public WinFaceImgLabel() As Label
    Public LoseFaceImgLabel() As Label
    Public ThumbnailMoveField() As GroupBox
    Public WinVoiceField() As GroupBox
    Public LoseVoiceField() As GroupBox
    Public ImagePanel() As Panel
    Public MainFormTabPage() As TabPage
    Public SelectBtnTabPage() As TabPage
    Public ThumbnailTabPage() As TabPage
    Public EventEditTabPage() As TabPage
    Friend TempMainPic() As PictureBox
    Friend TempFacePic() As PictureBox
    Public WinMsgTxt(,) As TextBox
    Public LoseMsgTxt(,) As TextBox
    Public WinVoiceTxt(,) As TextBox
    Public LoseVoiceTxt(,) As TextBox
    Public WinVoiceSetBtn(,) As Button
    Public LoseVoiceSetBtn(,) As Button

    Public md_InfoWnd, md_MsgWnd As MsgDraw
    Private _FontSize As Integer
    Private IPW_Margin As Integer
    Public ScreenScale As Single
    Private IsDragging As Boolean
    Private DiffPoint As Point

    Private Sub MakeControlArray()
    End Sub

    Private Sub SelectBtnPic_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
    End Sub

End Class
