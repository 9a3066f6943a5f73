''' <summary>
''' Dialog for choosing one sound file (BGM, sound effect or voice). FilePath carries the path in
''' and out, "Nothing" meaning no file. Callers read OkBtnClickFlag after the dialog closes.
''' </summary>
Public Class SoundSetForm

    '変数定義
    Private _FilePath As String = "Nothing"
    Private _OkBtnClickFlag As Boolean

    '外部アクセス用プロパティー
    Public Property FilePath() As String
        Get
            Return _FilePath
        End Get
        Set(ByVal value As String)
            _FilePath = value
        End Set
    End Property

    Public ReadOnly Property OkBtnClickFlag() As Boolean
        Get
            Return _OkBtnClickFlag
        End Get
    End Property

    ''' <summary>
    ''' _Mode is 0 for the editor's pages and 1 for event scripts (the dialog is the same for
    ''' both); _Caption is the window title ("サウンド設定" or "ボイス設定"); _Filter is the file
    ''' dialog's filter.
    ''' </summary>
    Public Sub New(ByVal _Mode As Integer, ByVal _Caption As String, ByVal _Filter As String)
        ' この呼び出しは、 Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.Text = _Caption
        SoundOpenFileDialog.Filter = _Filter
    End Sub

    Private Sub SoundSetForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '各変数の初期化
        _OkBtnClickFlag = False
        If _FilePath <> "Nothing" Then
            FilePathTxt.Text = _FilePath
        End If
    End Sub

    Private Sub FileRefBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileRefBtn.Click
        ' The filter chosen last time is offered again, and the one chosen now is kept in aps.
        SoundOpenFileDialog.FilterIndex = MainForm.aps.SoundFilterIndex
        SoundOpenFileDialog.FileName = ""
        If SoundOpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            MainForm.aps.SoundFilterIndex = SoundOpenFileDialog.FilterIndex
            FilePathTxt.Text = SoundOpenFileDialog.FileName.Replace("/", "\")
        End If
    End Sub

    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        If FilePathTxt.Text = "" Then
            MessageBox.Show("サウンドファイルを指定して下さい", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If My.Computer.FileSystem.FileExists(FilePathTxt.Text) = False Then
            MessageBox.Show("指定ファイルが存在しません" & vbCrLf & "ファイルパス：" & FilePathTxt.Text, "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        _FilePath = FilePathTxt.Text
        _OkBtnClickFlag = True
        Me.Close()
    End Sub

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        ' The flag stays False and FilePath keeps the value it was given.
        Me.Close()
    End Sub

End Class
