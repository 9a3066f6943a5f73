''' <summary>
''' Dialog for the three messages (each with an optional voice file) of a 【入力成功時メッセージ】 or
''' 【入力失敗時メッセージ】 line. OkBtnClickFlag tells whether the entries were confirmed.
''' </summary>
Public Class MsgReSettingEditForm
    ' ========================================================================
    '   宣言
    ' ========================================================================
    ' メッセージ（3つ）
    Private _Msg(2) As String
    Public Property Msg(ByVal Index As Integer) As String
        Get
            Return Me._Msg(Index)
        End Get
        Set(ByVal value As String)
            Me._Msg(Index) = value
        End Set
    End Property

    ' 音声ファイル（3つ、未設定は "Nothing"）
    Private _Voice(2) As String
    Public Property Voice(ByVal Index As Integer) As String
        Get
            Return Me._Voice(Index)
        End Get
        Set(ByVal value As String)
            Me._Voice(Index) = value
        End Set
    End Property

    ' OKボタンがクリックされたらTrue,それ以外ならFalse
    Private _OkBtnClickFlag As Boolean
    Public ReadOnly Property OkBtnClickFlag() As Boolean
        Get
            Return Me._OkBtnClickFlag
        End Get
    End Property

    ' イベントコード
    Private EventCode As String

    ' メッセージと音声のテキストボックス（コントロール配列）
    Private MsgTxt() As TextBox
    Private VoiceTxt() As TextBox

    ' ========================================================================
    '   コンストラクタ
    '   @argv イベントコード
    ' ========================================================================
    Public Sub New(ByVal _EventCode As String)
        MyBase.New()
        Me.InitializeComponent()
        Me.EventCode = _EventCode
        Me.MsgTxt = New TextBox() {Me.MsgTxt1, Me.MsgTxt2, Me.MsgTxt3}
        Me.VoiceTxt = New TextBox() {Me.VoiceTxt1, Me.VoiceTxt2, Me.VoiceTxt3}
    End Sub

    ' ========================================================================
    '   フォームロード時に実行される
    ' ========================================================================
    Private Sub MsgReSettingEditForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title is the code without its 【】 followed by "設定".
        Me.Text = Me.EventCode.Substring(1, Me.EventCode.Length - 2) & "設定"

        Me._OkBtnClickFlag = False

        For i As Integer = 0 To 2
            Me.MsgTxt(i).Text = Me._Msg(i)
            Me.VoiceTxt(i).Text = MainForm.GetFileName(Me._Voice(i), True)
        Next

        ' The trial version has no voices (the main form hides its voice fields too).
        If MainForm.ActivationFlag = False Then
            Me.VoiceField.Visible = False
            Me.OkBtn.Top = Me.VoiceField.Top
            Me.CancelBtn.Top = Me.VoiceField.Top
            Me.ClientSize = New Size(Me.ClientSize.Width, Me.OkBtn.Bottom + 10)
        End If
    End Sub

    ' ========================================================================
    '   音声 - [設定...] ボタンがクリックされたら実行される
    ' ========================================================================
    Private Sub VoiceSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VoiceSetBtn1.Click, VoiceSetBtn2.Click, VoiceSetBtn3.Click
        ' The button's Tag holds the message index 0 to 2.
        Dim i As Integer = CInt(CType(sender, Button).Tag)

        ' サウンド指定フォームの作成
        Dim fm As SoundSetForm = New SoundSetForm(0, "ボイス設定", "WAV(*.wav)|*.wav|MP3(*.mp3)|*.mp3|すべてのファイル|*.wav;*.mp3")
        fm.FilePath = Me._Voice(i)
        fm.ShowDialog()

        If fm.OkBtnClickFlag Then
            Me._Voice(i) = fm.FilePath
            Me.VoiceTxt(i).Text = MainForm.GetFileName(fm.FilePath, True)
        End If

        fm.Dispose()
    End Sub

    ' ========================================================================
    '   OKボタンがクリックされた場合に実行される
    ' ========================================================================
    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        Dim AllText As String = Me.MsgTxt1.Text & vbLf & Me.MsgTxt2.Text & vbLf & Me.MsgTxt3.Text
        Dim ErrStr As String = ""

        ' Empty messages are allowed. "$$" ends a script line, >,< separates the messages and ":
        ' a message from its voice.
        If AllText.IndexOf("$$") > -1 Then
            ErrStr = ErrStr & "【$$】"
        End If

        If AllText.IndexOf(">,<") > -1 Then
            ErrStr = ErrStr & "【>,<】"
        End If

        If AllText.IndexOf(""":") > -1 Then
            ErrStr = ErrStr & "【"":】"
        End If

        If ErrStr <> "" Then
            MessageBox.Show("テキストに使用不可の並び文字（または記号）" & ErrStr & "が含まれています", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        For i As Integer = 0 To 2
            Me._Msg(i) = Me.MsgTxt(i).Text
        Next
        Me._OkBtnClickFlag = True
        Me.Close()
    End Sub

    ' ========================================================================
    '   キャンセルボタンがクリックされた場合に実行される
    ' ========================================================================
    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        ' The flag stays False, but voices already picked remain in the properties.
        Me.Close()
    End Sub

End Class
