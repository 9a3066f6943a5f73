''' <summary>
''' Collects a license key and checks it against My.User.Name through LicenseCheck.IsValidKey. OK
''' trims the entered text: empty text or a rejected key shows a warning and keeps the dialog open,
''' while an accepted key is stored in LicenseKey, ActivationFlag is set and the form closes. Load
''' clears the box and the flag but not LicenseKey, so after Cancel the flag is False while an
''' earlier accepted key remains.
''' </summary>
Public Class ActivationForm

    '変数定義
    Private _LicenseKey As String = ""
    Private _ActivationFlag As Boolean

    '外部アクセス用プロパティー
    ''' <summary>
    ''' The key of the last accepted activation; empty while no key has been accepted.
    ''' </summary>
    Public ReadOnly Property LicenseKey() As String
        Get
            Return _LicenseKey
        End Get
    End Property

    Public ReadOnly Property ActivationFlag() As Boolean
        Get
            Return _ActivationFlag
        End Get
    End Property

    Private Sub ActivationForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '各変数の初期化
        _ActivationFlag = False
        LicenseKeyTxt.Text = ""
    End Sub

    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        If LicenseKeyTxt.Text.Trim() = "" Then
            MessageBox.Show("ライセンスキーを入力してください", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf LicenseCheck.IsValidKey(My.User.Name, LicenseKeyTxt.Text.Trim()) Then
            _LicenseKey = LicenseKeyTxt.Text.Trim()
            _ActivationFlag = True
            Me.Close()
        Else
            MessageBox.Show("ライセンスキーが正しくありません", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        Me.Close()
    End Sub

End Class
