''' <summary>
''' A dialog that edits two image file paths, the main image and the face image, for the event code
''' given to the constructor. Load trims the event code for the window title and shows the file name
''' of each path taken from the properties. Each Set button runs ImgFileOpen, which opens an
''' ImageSetForm on the current path and stores the path that form returns in the matching field.
''' The Set buttons change the fields right away, and Cancel does not undo them, so the caller
''' should trust MainImgFilePath and FaceImgFilePath only when OkBtnClickFlag is True.
''' </summary>
Public Class ImgReSettingEditForm
    ' ========================================================================
    '   宣言
    ' ========================================================================
    ' メインイメージファイル
    Private _MainImgFilePath As String
    Public Property MainImgFilePath() As String
        Get
            Return Me._MainImgFilePath
        End Get
        Set(ByVal value As String)
            Me._MainImgFilePath = value
        End Set
    End Property

    ' フェイスイメージファイル
    Private _FaceImgFilePath As String
    Public Property FaceImgFilePath() As String
        Get
            Return Me._FaceImgFilePath
        End Get
        Set(ByVal value As String)
            Me._FaceImgFilePath = value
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

    ' ========================================================================
    '   コンストラクタ
    '   @argv イベントコード
    ' ========================================================================
    Public Sub New(ByVal _EventCode As String)
        MyBase.New()
        Me.InitializeComponent()
        Me.EventCode = _EventCode
    End Sub

    ' ========================================================================
    '   フォームロード時に実行される
    ' ========================================================================
    Private Sub ImgReSettingEditForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These two lines drop the first and last characters, so "xABCx" becomes "ABC". The code
        ' needs at least two characters: a single character leaves an empty string, and Remove(-1)
        ' then throws.
        Me.EventCode = Me.EventCode.Substring(1)
        Me.EventCode = Me.EventCode.Remove(Me.EventCode.Length - 1)

        ' The title is the trimmed code followed by "設定".
        Me.Text = Me.EventCode & "設定"

        Me._OkBtnClickFlag = False

        ' イメージファイル名をテキストボックスに表示する
        Me.MainImgTxt.Text = MainForm.GetFileName(Me._MainImgFilePath, True)
        Me.FaceImgTxt.Text = MainForm.GetFileName(Me._FaceImgFilePath, True)
    End Sub

    ' ========================================================================
    '   メインイメージ - [設定...] ボタンがクリックされたら実行される
    ' ========================================================================
    Private Sub MainImgSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainImgSetBtn.Click
        ' The returned path replaces the stored one, whichever button closed the inner dialog.
        Me._MainImgFilePath = Me.ImgFileOpen(Me.MainImgTxt, Me._MainImgFilePath)
    End Sub

    ' ========================================================================
    '   フェイスイメージ - [設定...] ボタンがクリックされたら実行される
    ' ========================================================================
    Private Sub FaceImgSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FaceImgSetBtn.Click
        Me._FaceImgFilePath = Me.ImgFileOpen(Me.FaceImgTxt, Me._FaceImgFilePath)
    End Sub

    ' ========================================================================
    '   イメージ設定フォームを表示する
    ' ========================================================================
    Private Function ImgFileOpen(ByVal tName As TextBox, ByVal FilePath As String) As String

        ' イメージ指定フォームの作成
        Dim fm As ImageSetForm = New ImageSetForm(0, False, "JPEG(*.jpg;*.jpeg)|*.jpg;*.jpeg|GIF(*.gif)|*.gif|PNG(*.png)|*.png|ﾋﾞｯﾄﾏｯﾌﾟ(*.bmp)|*.bmp|すべてのファイル|*.jpg;*.jpeg;*.gif;*.png;*.bmp")

        ' プロパティにイメージファイルのパスをセット
        fm.FilePath = FilePath

        ' 設定フォームを表示
        fm.ShowDialog()

        ' The text box changes only when the inner dialog ends with OK. The path returned below,
        ' however, is whatever fm.FilePath holds after the dialog closes.
        If fm.OkBtnClickFlag Then
            tName.Text = MainForm.GetFileName(fm.FilePath, True)
        End If

        ' The path is read into a local variable before Dispose, so the value is taken while the
        ' form is still live.
        Dim result As String = fm.FilePath
        fm.Dispose()
        Return result
    End Function

    ' ========================================================================
    '   OKボタンがクリックされた場合に実行される
    ' ========================================================================
    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        ' OK is the only place the flag becomes True, and it is the caller's signal to use the two
        ' path properties.
        Me._OkBtnClickFlag = True
        Me.Close()
    End Sub

    ' ========================================================================
    '   キャンセルボタンがクリックされた場合に実行される
    ' ========================================================================
    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        ' The flag stays False, but any path already changed by a Set button remains in its field.
        Me.Close()
    End Sub

End Class
