''' <summary>
''' Shows the extra (album) screen from a ProjectSetting at the editor's ScreenScale, laid out as
''' the extra tab (SetGameFormCtrlProperty in MainForm.ScreenSizeLayout.vb): the background image over the
''' background colour, the thumbnails nine to a page in rows of three, the page label and the
''' previous/next links in their colours, with ExtraBGM playing. The thumbnails are those of the
''' registered characters in entry order, as the build writes them (MainForm.BuildGameSetting.vb). In a preview
''' no event has been seen yet, so every thumbnail still shows the blind image, grey when
''' Thumbnail_MonoEffect is set, as DrawThumbnailPic draws them, and no event starts from one.
''' </summary>
Public Class ExtraPrevForm
    Private ScreenScale As Single
    Private ps As ProjectSetting
    Private ms As MciSound   'サウンドクラスのインスタンス保持
    Private ThumbnailPic() As PictureBox 'サムネイル表示用コントロール配列変数
    Private ThumbnailCount As Integer 'サムネイルの総数
    Private PageCount As Integer      'ページ数
    Private PageIndex As Integer      '表示中のページのインデックス

    Public Sub New(ByVal _ScreenScale As Single, ByVal _ps As ProjectSetting)

        ' この呼び出しは、Windows フォーム デザイナに必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        ScreenScale = _ScreenScale
        ps = _ps
    End Sub

    'プレビューフォームロード時
    Private Sub ExtraPrevForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientSize = New Size(ps.Resol_Width, ps.Resol_Height)
        ThumbnailPic = New PictureBox() {ThumbnailPic1, ThumbnailPic2, ThumbnailPic3, _
                                         ThumbnailPic4, ThumbnailPic5, ThumbnailPic6, _
                                         ThumbnailPic7, ThumbnailPic8, ThumbnailPic9}
        ' Inside ExtraBgPic the transparent back colours of the thumbnails and labels show the
        ' background picture.
        ExtraBgPic.Controls.AddRange(ThumbnailPic)
        ExtraBgPic.Controls.Add(SelectPageLabel)
        ExtraBgPic.Controls.Add(PrevPageLinkLabel)
        ExtraBgPic.Controls.Add(NextPageLinkLabel)
        '背景色と背景画像
        ExtraBgPic.BackColor = Color.FromArgb(ps.ExtraBgColor_A, ps.ExtraBgColor_R, ps.ExtraBgColor_G, ps.ExtraBgColor_B)
        PictureDraw.PrevLoadPicture(ExtraBgPic, ps.ExtraBgImg)
        '文字色
        SelectPageLabel.ForeColor = Color.FromArgb(ps.SelectPageColor_A, ps.SelectPageColor_R, ps.SelectPageColor_G, ps.SelectPageColor_B)
        PrevPageLinkLabel.ForeColor = Color.FromArgb(ps.LinkColor_A, ps.LinkColor_R, ps.LinkColor_G, ps.LinkColor_B)
        NextPageLinkLabel.ForeColor = PrevPageLinkLabel.ForeColor
        'サムネイルのサイズと配置（おまけタブと同じ）
        Dim ThumbnailSizeWH As Size
        Dim ThumbnailPosXY As Point
        Dim ThumbnailPosSpaceX As Integer
        Select Case ps.ScreenRatio
            Case 0 '===========ニコマ==========
                ThumbnailSizeWH = New Size(105 * ScreenScale, 105 * ScreenScale)
                ThumbnailPosXY = New Point(60 * ScreenScale, 60 * ScreenScale)
                ThumbnailPosSpaceX = 22 * ScreenScale
            Case 1 ''===========ワイド==========
                ThumbnailSizeWH = New Size(140 * ScreenScale, 105 * ScreenScale)
                ThumbnailPosXY = New Point(80 * ScreenScale, 60 * ScreenScale)
                ThumbnailPosSpaceX = 30 * ScreenScale
        End Select
        For i As Integer = 0 To ThumbnailPic.Length - 1
            ThumbnailPic(i).Size = ThumbnailSizeWH
            If i Mod 3 = 0 Then
                If i > 0 Then
                    ThumbnailPosXY.Y = ThumbnailPosXY.Y + ThumbnailSizeWH.Height + CInt(20 * ScreenScale)
                End If
                ThumbnailPic(i).Location = ThumbnailPosXY
            Else
                ThumbnailPic(i).Location = New Point(ThumbnailPic(i - 1).Left + ThumbnailSizeWH.Width + ThumbnailPosSpaceX, ThumbnailPosXY.Y)
            End If
        Next
        SelectPageLabel.Font = New Font("MS UI Gothic", CInt(9 * ScreenScale), FontStyle.Bold)
        PrevPageLinkLabel.Font = New Font("MS UI Gothic", CInt(9 * ScreenScale), FontStyle.Regular)
        NextPageLinkLabel.Font = New Font("MS UI Gothic", CInt(9 * ScreenScale), FontStyle.Regular)
        PrevPageLinkLabel.Location = New Point(ps.Resol_Width / 2.8 - (PrevPageLinkLabel.Width / 2), 439 * ScreenScale)
        NextPageLinkLabel.Location = New Point(ps.Resol_Width - ps.Resol_Width / 2.8 - (NextPageLinkLabel.Width / 2), 439 * ScreenScale)
        '目隠しイメージ（モノトーン表示の場合はグレースケール）を全てのサムネイルに設定
        PictureDraw.PrevLoadPicture(ThumbnailPic(0), ps.BlindImg)
        If ps.Thumbnail_MonoEffect = True Then
            ThumbnailPic(0).Image = PictureDraw.MonotoneEffect(ThumbnailPic(0).Image, 0)
        End If
        For i As Integer = 1 To ThumbnailPic.Length - 1
            ThumbnailPic(i).Image = ThumbnailPic(0).Image
        Next
        '登録されているキャラクターのサムネイル数（"<画像 :ラベル>,<画像 :ラベル>" 形式）
        ThumbnailCount = 0
        For i As Integer = 0 To ps.EntryCount - 1
            If CType(ps.EntrySetting(i).Remove(1), Integer) > 0 And ps.ThumbnailSetting(i) <> "" Then
                ThumbnailCount += Split(ps.ThumbnailSetting(i), ">,<").Length
            End If
        Next
        ' Nine to a page; with no thumbnail one empty page is shown, "1 / 1".
        PageCount = (ThumbnailCount + ThumbnailPic.Length - 1) \ ThumbnailPic.Length
        If PageCount = 0 Then PageCount = 1
        PageIndex = 0
        DrawThumbnailPage()
        ms = New MciSound(ps)
        ms.BGM_Play(ps.ExtraBGM, True)
    End Sub

    '表示中のページのサムネイル、ページ表示、リンクを設定する処理
    Private Sub DrawThumbnailPage()
        For i As Integer = 0 To ThumbnailPic.Length - 1
            ThumbnailPic(i).Visible = (PageIndex * ThumbnailPic.Length + i < ThumbnailCount)
        Next
        SelectPageLabel.Text = PageIndex + 1 & " / " & PageCount
        ' The label's width follows its text, so it is centred again on each page.
        SelectPageLabel.Location = New Point(ps.Resol_Width / 2 - (SelectPageLabel.Width / 2), 439 * ScreenScale)
        PrevPageLinkLabel.Visible = (PageIndex > 0)
        NextPageLinkLabel.Visible = (PageIndex < PageCount - 1)
    End Sub

    '前のページへ
    Private Sub PrevPageLinkLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrevPageLinkLabel.Click
        ms.SE_Play(ps.ExtraSE)
        PageIndex -= 1
        DrawThumbnailPage()
    End Sub

    '次のページへ
    Private Sub NextPageLinkLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NextPageLinkLabel.Click
        ms.SE_Play(ps.ExtraSE)
        PageIndex += 1
        DrawThumbnailPage()
    End Sub

    'フォームキーダウン時処理
    Private Sub ExtraPrevForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close() 'キーがESCの場合終了
    End Sub

    'プレビューフォームのクローズ時
    Private Sub ExtraPrevForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ms.BGM_Stop() : ms.SE_Stop()
    End Sub

End Class
