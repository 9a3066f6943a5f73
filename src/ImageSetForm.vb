''' <summary>
''' Dialog for choosing one image file. FilePath carries the path in and out, "Nothing" meaning no
''' file. A trailing ",true" asks for the top-left pixel's colour to be made transparent (as
''' PictureDraw reads it); for a stand image of a script (【立ち絵表示】) the position code ",0"
''' (centre), ",1" (left) or ",2" (right) follows it, e.g. "C:\img\a.png,true,1".
''' Callers read OkBtnClickFlag after the dialog closes.
''' </summary>
Public Class ImageSetForm

    '変数定義
    Private _FilePath As String = "Nothing"
    Private _OkBtnClickFlag As Boolean
    Private StandPosFlag As Boolean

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
    ''' _Mode is 0 for the editor's pages and 1 for event scripts; _StandFlag is True only for
    ''' 【立ち絵表示】, whose script value also carries the position. _Filter is the file dialog's
    ''' filter.
    ''' </summary>
    Public Sub New(ByVal _Mode As Integer, ByVal _StandFlag As Boolean, ByVal _Filter As String)
        ' この呼び出しは、 Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        StandPosFlag = (_Mode = 1 And _StandFlag)
        ImgOpenFileDialog.Filter = _Filter
    End Sub

    Private Sub ImageSetForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '各変数の初期化
        _OkBtnClickFlag = False
        StandPosField.Visible = StandPosFlag

        'パスから立ち位置と透過情報を取り出してコントロールに表示する
        If _FilePath <> "Nothing" And _FilePath <> "" Then
            Dim Path As String = _FilePath
            If StandPosFlag = True Then
                Dim CommaIndex As Integer = Path.LastIndexOf(",")
                If CommaIndex > -1 Then
                    Select Case Path.Substring(CommaIndex + 1)
                        Case "1"
                            LeftPos.Checked = True
                        Case "2"
                            RightPos.Checked = True
                        Case Else
                            CenterPos.Checked = True
                    End Select
                    Path = Path.Remove(CommaIndex)
                End If
            End If
            If Path.EndsWith(",true") Then
                TransparentChk.Checked = True
                Path = Path.Remove(Path.Length - 5)
            End If
            ' Setting Text raises TextChanged, which draws the preview.
            FilePathTxt.Text = Path
        End If
    End Sub

    Private Sub FileRefBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileRefBtn.Click
        ' The filter chosen last time is offered again, and the one chosen now is kept in aps.
        ImgOpenFileDialog.FilterIndex = MainForm.aps.ImgFilterIndex
        ImgOpenFileDialog.FileName = ""
        If ImgOpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            MainForm.aps.ImgFilterIndex = ImgOpenFileDialog.FilterIndex
            FilePathTxt.Text = ImgOpenFileDialog.FileName.Replace("/", "\")
        End If
    End Sub

    Private Sub FilePathTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilePathTxt.TextChanged
        DrawPreview()
    End Sub

    Private Sub TransparentChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransparentChk.CheckedChanged
        DrawPreview()
    End Sub

    'プレビューの描画
    Private Sub DrawPreview()
        If PrevPic.Image IsNot Nothing Then PrevPic.Image.Dispose()
        PrevPic.Image = Nothing
        If My.Computer.FileSystem.FileExists(FilePathTxt.Text) = False Then Exit Sub
        ' Read through a stream and copied, so the file is not held open (and Mono's GDI+ also
        ' accepts backslash paths this way). A file that is no image leaves the preview empty.
        Try
            Dim bmp As Bitmap
            Using fs As New System.IO.FileStream(FilePathTxt.Text, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                Using img As Image = Image.FromStream(fs)
                    bmp = New Bitmap(img)
                End Using
            End Using
            If TransparentChk.Checked = True Then
                bmp.MakeTransparent(bmp.GetPixel(0, 0))
            End If
            PrevPic.Image = bmp
        Catch ex As Exception
        End Try
    End Sub

    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        If FilePathTxt.Text = "" Then
            MessageBox.Show("イメージファイルを指定して下さい", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If My.Computer.FileSystem.FileExists(FilePathTxt.Text) = False Then
            MessageBox.Show("指定ファイルが存在しません" & vbCrLf & "ファイルパス：" & FilePathTxt.Text, "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        _FilePath = FilePathTxt.Text
        If TransparentChk.Checked = True Then
            _FilePath = _FilePath & ",true"
        End If
        If StandPosFlag = True Then
            If LeftPos.Checked = True Then
                _FilePath = _FilePath & ",1"
            ElseIf RightPos.Checked = True Then
                _FilePath = _FilePath & ",2"
            Else
                _FilePath = _FilePath & ",0"
            End If
        End If
        _OkBtnClickFlag = True
        Me.Close()
    End Sub

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        ' The flag stays False and FilePath keeps the value it was given.
        Me.Close()
    End Sub

End Class
