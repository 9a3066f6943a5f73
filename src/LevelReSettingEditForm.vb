''' <summary>
''' A modal dialog for editing a question name and two integer time settings. The caller sets the
''' three properties before showing it, and Load copies them into the controls. OK copies the
''' control values back, sets OkBtnClickFlag and closes, while Cancel just closes, so the caller
''' should check the flag before using the values. The name can also be picked through a nested
''' DefQuestionSetForm dialog.
''' </summary>
Public Class LevelReSettingEditForm

    Private _QuestionName As String
    Private _TypeMissSubTime As Integer
    Private _InputLimitTime As Integer
    Private _OkBtnClickFlag As Boolean

    Public Property QuestionName() As String
        Get
            Return _QuestionName
        End Get
        Set(ByVal Value As String)
            _QuestionName = Value
        End Set
    End Property


    Public Property TypeMissSubTime() As Integer
        Get
            Return _TypeMissSubTime
        End Get
        Set(ByVal Value As Integer)
            _TypeMissSubTime = Value
        End Set
    End Property

    Public Property InputLimitTime() As Integer
        Get
            Return _InputLimitTime
        End Get
        Set(ByVal Value As Integer)
            _InputLimitTime = Value
        End Set
    End Property

    Public ReadOnly Property OkBtnClickFlag() As Boolean
        Get
            Return _OkBtnClickFlag
        End Get
    End Property

    Private Sub LevelReSettingEditForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reset on every load so a reused instance never reports an earlier OK.
        _OkBtnClickFlag = False

        Me.QuestionNameTxt.Text = _QuestionName
        Me.TypeMissSubTimeTxt.Value = _TypeMissSubTime
        Me.InputLimitTimeTxt.Value = _InputLimitTime

    End Sub

    Private Sub QuestionNameSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionNameSetBtn.Click
        Dim configFormClass As New DefQuestionSetForm
        configFormClass.QuestionName = _QuestionName
        configFormClass.ShowDialog()

        ' The nested choice is taken only on its OK, and it updates _QuestionName at once, so the
        ' field changes even if this dialog is later cancelled.
        If configFormClass.OkBtnClickFlag Then
            _QuestionName = configFormClass.QuestionName
            QuestionNameTxt.Text = configFormClass.QuestionName
        End If

        configFormClass.Dispose()
    End Sub

    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        ' Reading the text box here lets a hand-typed name override one set through the nested
        ' dialog.
        _QuestionName = QuestionNameTxt.Text
        ' Convert.ToInt32 rounds any fractional control value to the nearest integer.
        _TypeMissSubTime = Convert.ToInt32(TypeMissSubTimeTxt.Value)
        _InputLimitTime = Convert.ToInt32(InputLimitTimeTxt.Value)
        ' The flag is set before Close, so the caller sees it after ShowDialog returns.
        _OkBtnClickFlag = True
        Me.Close()
    End Sub

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        ' The flag stays False, which tells the caller to ignore the properties.
        Me.Close()
    End Sub

End Class
