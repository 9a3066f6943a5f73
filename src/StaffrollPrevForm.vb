''' <summary>
''' Plays the staff roll from a ProjectSetting as the game's ending shows it: the preview image
''' (StaffrollPrevImg) stays for one PageTimer interval and fades to sepia (StaffrollMode 0) or to
''' black (1); then the pages of StaffrollMsg, as ReplaceTo in MainForm.QuestionSets.vb stores them (pages
''' split at "<p>", lines at "<br>"), follow one per interval over it while StaffrollBGM plays.
''' </summary>
Public Class StaffrollPrevForm
    Private ps As ProjectSetting
    Private ms As MciSound   'サウンドクラスのインスタンス保持
    Private Staffroll_Font As Font 'スタッフロールのフォントを保持するフィールド
    Private StaffrollPage() As String 'ページ単位のスタッフロール文字列を保持する配列変数
    Private PageIndex As Integer      '表示中のページのインデックス（-1 はフェードアウト前）
    Private BgImg As Image            'フェードアウト後の背景画像を保持するフィールド

    Public Sub New(ByVal _ps As ProjectSetting)

        ' この呼び出しは、Windows フォーム デザイナに必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        ps = _ps
    End Sub

    'プレビューフォームロード時
    Private Sub StaffrollPrevForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientSize = New Size(ps.Resol_Width, ps.Resol_Height)
        ' Font size follows the screen height as in GamePrevForm: 480 gives 10 pt, 600 gives 13 pt
        ' and anything else 16 pt.
        Dim FontSize As Integer
        If ps.Resol_Height = 480 Then
            FontSize = 10
        ElseIf ps.Resol_Height = 600 Then
            FontSize = 13
        Else
            FontSize = 16
        End If
        Staffroll_Font = New Font("MS UI Gothic", FontSize, FontStyle.Bold)
        ' Split (not String.Split) gives one empty page for an empty or unset text.
        StaffrollPage = Split(ps.StaffrollMsg, "<p>")
        ms = New MciSound(ps)
        '背景画像の読み込み（"Nothing" の場合は透明のまま）
        PictureDraw.PrevLoadPicture(StaffrollPic, ps.StaffrollPrevImg)
        ms.BGM_Play(ps.StaffrollBGM, True)
        ' The image stays for one interval; the first tick fades it and shows the first page.
        PageIndex = -1
        PageTimer.Enabled = True
    End Sub

    'ページ送りのタイマーイベント
    Private Sub PageTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageTimer.Tick
        ' The last page stays for one interval too; the next tick ends the preview.
        If PageIndex = -1 Then
            ' FadeOut draws on the screen and disposes the image it is given, so it gets a copy.
            ' The faded result is kept as the background of every page.
            PictureDraw.FadeOut(StaffrollPic, New Bitmap(StaffrollPic.Image), ps.StaffrollMode)
            If ps.StaffrollMode = 0 Then
                BgImg = PictureDraw.MonotoneEffect(StaffrollPic.Image, 1)
            Else
                PictureDraw.DrawBackColor(StaffrollPic)
                BgImg = StaffrollPic.Image
            End If
            PageIndex = 0
            DrawStaffrollPage()
        ElseIf PageIndex < StaffrollPage.Length - 1 Then
            PageIndex += 1
            DrawStaffrollPage()
        Else
            PageTimer.Enabled = False
            ms.BGM_Stop()
            MessageBox.Show("プレビュー終了", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        End If
    End Sub

    '現在のページを背景の上に中央揃えで描画する処理
    Private Sub DrawStaffrollPage()
        With StaffrollPic
            .Refresh()
            .Image = New Bitmap(.Width, .Height)
            Dim g As Graphics = Graphics.FromImage(.Image)
            g.Clear(Color.Black)
            g.DrawImage(BgImg, 0, 0, .Width, .Height)
            Dim s As String = StaffrollPage(PageIndex).Replace("<br>", ControlChars.CrLf)
            Dim flags As TextFormatFlags = TextFormatFlags.NoPrefix Or TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter
            ' White text over a gray copy 1 px down and right, as DrawStrPic in GamePrevForm.
            TextRenderer.DrawText(g, s, Staffroll_Font, New Rectangle(1, 1, .Width, .Height), Color.Gray, flags)
            TextRenderer.DrawText(g, s, Staffroll_Font, New Rectangle(0, 0, .Width, .Height), Color.White, flags)
            g.Dispose()
        End With
    End Sub

    'フォームキーダウン時処理
    Private Sub StaffrollPrevForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close() 'キーがESCの場合終了
    End Sub

    'プレビューフォームのクローズ時
    Private Sub StaffrollPrevForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        PageTimer.Enabled = False
        ms.BGM_Stop()
        Staffroll_Font.Dispose()
    End Sub

End Class
