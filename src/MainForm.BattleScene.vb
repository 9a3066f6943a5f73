' Copies the settings controls for the countdown effect, the win/lose screen effects, each
' character entry and the event-condition tables into the shared parameter object ps. Most
' handlers skip that write while IfSettingFlag is True, and the numeric ones also wait for
' MeStartingFlag. Handlers for control arrays are shared by every slot and read the slot from the
' sender's Tag, either a number or an "i_j" string. Countdown changes go to DrawCountDownEffect,
' which rebuilds one preview bitmap and hands it to every entry's input-window picture while
' ps.IPW_Prev is 1. Event conditions are kept as one string of "<life,event>,<life,event>" items
' that LoadEventReq splits into a grid, and the add, edit and delete helpers rebuild that string
' from the grid rows.
Imports System.Drawing.Text.PrivateFontCollection
Imports System.Drawing.FontFamily

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "MainForm部品イベント処理（フォームロード処理の後に記述すること）"


    ''' <summary>
    ''' タイミング設定（カウントダウン演出のテキスト表示）ラジオボタンのチェックが変わった時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>チェックが入った時に、タイミング設定パラメータを木状態に反映</remarks>
    Private Sub CountDownEffect2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountDownEffect2.CheckedChanged
        ' CheckedChanged fires for the button being unchecked too, so only the newly checked
        ' button does the work; enabling the pages happens even while IfSettingFlag is set, so the
        ' UI matches a loaded setting.
        If CountDownEffect2.Checked = True Then
            'テキスト設定ページを使用可にする
            CountDownTextField.Enabled = True
            '画像設定ページを使用不可にする
            CountDownImgField.Enabled = False

            'カウントダウンテキスト表示の場合は、表示間隔設定も使用可にする
            CountDownIntervalLabel1.Enabled = True
            ' The interval settings apply to both the text mode and the image mode, so both radio
            ' handlers enable them.
            CountDownIntervalTxt.Enabled = True
            CountDownIntervalLabel2.Enabled = True

            'ゲームステッチングがセットされていないなら、パラメータに反映
            If IfSettingFlag = False Then
                'タイミングパラメータに反映
                ps.CountDownEffect = 1

                'プレヴューON中なら、変更したパラメータを反映したプレビューにする
                If ps.IPW_Prev = 1 Then
                    ' ps.CountDownEffect = 1 selects the text branch of DrawCountDownEffect.
                    Call DrawCountDownEffect()
                End If
            End If

        End If
    End Sub


    ''' <summary>
    ''' タイミング設定（カウントダウン演出の画像表示）ラジオボタンのチェックが変わった時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>チェックが入った時に、タイミング設定パラメータを木状態に反映</remarks>
    Private Sub CountDownEffect3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountDownEffect3.CheckedChanged
        ' Mirrors CountDownEffect2_CheckedChanged but stores 2, which DrawCountDownEffect treats
        ' as image mode.
        If CountDownEffect3.Checked = True Then
            '文字設定ページを使用不可にする
            CountDownTextField.Enabled = False
            '画像設定ページを使用可にする
            CountDownImgField.Enabled = True

            'カウントダウン画像表示の場合は、表示間隔設定も使用可にする
            CountDownIntervalLabel1.Enabled = True
            CountDownIntervalTxt.Enabled = True
            CountDownIntervalLabel2.Enabled = True

            'ゲームステッチングがセットされていないなら、パラメータに反映
            If IfSettingFlag = False Then
                'タイミングパラメータに反映
                ps.CountDownEffect = 2

                'プレヴューON中なら、変更したパラメータを反映したプレビューにする
                If ps.IPW_Prev = 1 Then
                    ' Redraw only when the preview is on; otherwise ps holds the new mode until
                    ' the next draw.
                    Call DrawCountDownEffect()
                End If
            End If


        End If
    End Sub

    ''' <summary>
    ''' カウントダウンテキストプレヴューラジオボタンのチェックが変わる時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CountDownTextPrev_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shared handler for the CountDownTextPrev array, with no Handles clause; Tag holds the
        ' slot index, converted implicitly to Int16.
        Dim i As Int16 = DirectCast(sender, RadioButton).Tag

        ' Only the newly checked radio records its index, so ps.CountDownTextPrevIndex always
        ' names exactly one slot.
        If CountDownTextPrev(i).Checked = True And IfSettingFlag = False Then
            ps.CountDownTextPrevIndex = i

            'プレヴューON中なら、変更したパラメータを反映したプレビューにする
            If ps.IPW_Prev = 1 Then
                Call DrawCountDownEffect()
            End If
        End If
    End Sub

    ''' <summary>
    ''' カウントダウンテキストテキストボックスのテキストが変更された時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CountDownTextTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Tag of each CountDownTextTxt box is its slot index, which also indexes ps.CountDownText.
        Dim i As Int16 = DirectCast(sender, TextBox).Tag

        If IfSettingFlag = False Then
            'テキストに使用不可の並び文字【>,<】が使われているかを検出する
            Dim CT_igai_Pos As Int32 = CountDownTextTxt(i).Text.IndexOf(">,<")

            ' Only the first occurrence is removed here. Assigning Text raises TextChanged again,
            ' so a second occurrence is handled by that nested call, which also shows its own
            ' warning. For example, "A>,<B" becomes "AB".
            If CT_igai_Pos > -1 Then
                '入力されたテキストから並び文字【>,<】を削除する処理
                CountDownTextTxt(i).Text = CountDownTextTxt(i).Text.Remove(CT_igai_Pos, 3)

                MessageBox.Show("テキストに使用不可の並び文字【>,<】が含まれていたため、" & ControlChars.CrLf & "削除しました", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            ' The stored text is read back from the box after any removal, so ps never receives
            ' the separator.
            ps.CountDownText(i) = CountDownTextTxt(i).Text

            'プレヴューON中なら、変更したパラメータを反映したプレビューにする
            If ps.IPW_Prev = 1 And ps.CountDownTextPrevIndex = i Then
                Call DrawCountDownEffect()
            End If
        End If
    End Sub

    ''' <summary>
    ''' カウントダウン画像プレヴューラジオボタンのチェックが変わる時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CountDownImgPrev_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Tag is the image slot index, which indexes both CountDownImgPrev and ps.CountDownImg.
        Dim i As Int16 = DirectCast(sender, RadioButton).Tag

        If CountDownImgPrev(i).Checked = True And IfSettingFlag = False Then
            ps.CountDownImgPrevIndex = i

            ' The picture must be loaded before drawing, because the image branch of
            ' DrawCountDownEffect draws CountDownPic.Image.
            Call LoadCountDownImg(ps.CountDownImg(i))  'カウントダウン画像読込み

            'プレヴューON中なら、変更したパラメータを反映したプレビューにする
            If ps.IPW_Prev = 1 Then
                Call DrawCountDownEffect()
            End If
        End If
    End Sub

    ''' <summary>
    ''' カウントダウン演出画像セットボタンがクリックされた時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CountDownImgSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Unlike the text handlers, this writes ps with no IfSettingFlag check, since it runs only
        ' on a button click.
        Dim i As Int16 = DirectCast(sender, Button).Tag

        ' ImgFileOpen receives the current path and its display box; its return value replaces the
        ' stored path for this slot.
        ps.CountDownImg(i) = ImgFileOpen(CountDownImgTxt(i), ps.CountDownImg(i))  '任意の画像選択ダイヤログを開く

        ' Only the slot that is currently previewed needs its picture reloaded; other slots are
        ' loaded when their preview radio is checked.
        If ps.CountDownImgPrevIndex = i Then
            Call LoadCountDownImg(ps.CountDownImg(i))

            'プレヴューON中なら、変更したパラメータを反映したプレビューにする
            If ps.IPW_Prev = 1 Then
                Call DrawCountDownEffect()
            End If
        End If
    End Sub

    ''' <summary>
    ''' カウントダウン画像を読み込み、PictureBoxにセットする処理
    ''' </summary>
    ''' <param name="FilePath">読み込む画像のフルパス</param>
    ''' <remarks></remarks>
    Private Sub LoadCountDownImg(ByVal FilePath As String)
        ' The string "Nothing" marks an unset image; in that case the box just takes the
        ' configured countdown size.
        If FilePath <> "Nothing" Then
            '透過情報を外して絶対パスに
            Dim Path As String = FilePath
            ' A trailing ",true" flag on the stored path is cut off with Remove, which drops
            ' everything from the last match onward, so "x.png,true" becomes "x.png".
            Dim Flag As Int32 = Path.LastIndexOf(",true")
            If Flag > -1 Then
                Path = FilePath.Remove(Flag)
            End If

            Try    '例外を取得するためにトライキャッチを記述
                ' Backslashes in the stored path become the platform directory separator before
                ' the file is opened.
                Dim Img As Image = Drawing.Image.FromFile(Path.Replace("\"c, IO.Path.DirectorySeparatorChar)) '画像を実態のない状態のImateクラスに読み込む

                'ピクチャーボックスのサイズをロードした画像と同一に
                CountDownPic.Size = New Size(Img.Width, Img.Height)
                ' The image is opened only to read its size; disposing it right away releases the
                ' file before LoadPicture opens it again.
                Img.Dispose()   '読み込んだイメージを開放する
            Catch ex As Exception
                '画像読込み時に例外発生（大抵はファイルが無い時）

                'ピクチャーボックスのサイズを、カウントダウン画像サイズに合わせる
                CountDownPic.Size = ps.CountDownImg_Size
            End Try
        Else
            ' Any load failure leaves the box at ps.CountDownImg_Size, the same as the unset case.
            CountDownPic.Size = ps.CountDownImg_Size
        End If

        ' LoadPicture receives the original FilePath with any ",true" flag intact; only the size
        ' check used the stripped path.
        Call PictureDraw.LoadPicture(CountDownPic, FilePath, True)
    End Sub

    ''' <summary>
    ''' カウントダウン演出のプレヴュー描画処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DrawCountDownEffect()
        'キャラクター入力画面のピクチャーボックス
        With MC_InputWndPic
            ' The old Image is captured before a new Bitmap replaces it, and it is disposed only
            ' at the end, after every entry picture has been pointed at the new one.
            .Refresh()
            Dim OldImg As Image = .Image
            ' A fresh Bitmap of the box's current size is drawn on each call, starting from the
            ' input-window frame image.
            .Image = New Bitmap(.Size.Width, .Size.Height)  '画像インスタンス生成

            '描画するグラフィックの設定
            Dim g As Graphics = Graphics.FromImage(.Image)

            '入力画面の背景画像をバックに描画
            g.DrawImage(IPW_FramePic.Image, 0, 0, .Width, .Height)

            Dim i As Int32



            ' CountDownEffect 1 draws text and 2 draws an image; any other value leaves only the
            ' frame.
            If ps.CountDownEffect = 1 Then  'テキスト表示の場合
                'フォントインスタンス生成　MC_InputWndPicにサイズはフォームロード時に設定済み
                Dim MC_InputWnd_Font As New Font(_FontFamily, _FontSize, FontStyle.Bold)

                '画面に表示する時に使う色を、パラメータのカラーコードと同一のARGBの指定で定義
                Dim MC_FontColor As Color = Color.FromArgb(ps.IPW_FontColor_A, ps.IPW_FontColor_R, ps.IPW_FontColor_G, ps.IPW_FontColor_B)
                ' Colours are built from the separate ARGB channel fields in ps; the shadow is
                ' drawn only when IPW_ShadowOpt is True.
                Dim MC_ShadowColor As Color = Color.FromArgb(ps.IPW_ShadowColor_A, ps.IPW_ShadowColor_R, ps.IPW_ShadowColor_G, ps.IPW_ShadowColor_B)

                '描画するカウントダウン文字列
                Dim CDText As String = ps.CountDownText(ps.CountDownTextPrevIndex)

                '描画する文字列寸法
                Dim CDTextSize As Size = TextRenderer.MeasureText(g, CDText, MC_InputWnd_Font, New Size, TextFormatFlags.NoPrefix)

                ' For an empty string, " " is measured to get a real line height, then the width
                ' is forced to 0 so the vertical centring still works.
                If CDText = "" Then 'テキストが無ければ
                    CDTextSize = TextRenderer.MeasureText(g, " ", MC_InputWnd_Font, New Size, TextFormatFlags.NoPrefix)
                    CDTextSize.Width = 0
                End If

                ' The field is the box minus IPW_Margin on each side; text must be narrower than
                ' this to be centred.
                Dim TextField As New Drawing.Size(.Width - IPW_Margin * 2, .Height - IPW_Margin * 2) 'テキストを乗せるフィールド

                ' The row height adds 4 pixels scaled by ScreenScale; e.g. a text height of 20
                ' with ScreenScale 1 gives 24, and in a 100-pixel box Y = 50 - 12 = 38.
                Dim EntryRowHeight As Int32 = CDTextSize.Height + CInt(4 * ScreenScale) 'テキストの存在するエントリーの行の高さ
                Dim DrawN As Drawing.Point

                '行の高さを利用してテキスト描画開始位置計算(中央寄せ)
                DrawN.Y = (.Height / 2) - (EntryRowHeight / 2)

                'テキストの長さがピクチャーボックスに収まるなら描画位置(中央寄せ)を求める
                If CDTextSize.Width < TextField.Width Then  'テキストの長さがフィールドよりも短い
                    ' Horizontal centring; e.g. a box 300 wide with text 100 wide gives X = 150 -
                    ' 50 = 100. The Double result is converted to Integer using VB rounding.
                    DrawN.X = (.Width / 2) - (CDTextSize.Width / 2)
                Else
                    ' Text at least as wide as the field starts at the left margin and is passed
                    ' through ModificationStr with the field width before drawing.
                    DrawN.X = IPW_Margin
                    CDText = ModificationStr(g, MC_InputWnd_Font, CDText, TextField.Width)
                End If

                'シャドウオプション有りなら
                If ps.IPW_ShadowOpt = True Then
                    'シャドウを描画
                    TextRenderer.DrawText(g, CDText, MC_InputWnd_Font, New Point(DrawN.X + 1, DrawN.Y + 1), MC_ShadowColor, TextFormatFlags.NoPrefix)
                End If

                'テキストの表示
                TextRenderer.DrawText(g, CDText, MC_InputWnd_Font, DrawN, MC_FontColor, TextFormatFlags.NoPrefix)

                ' The Font is created per call and disposed here, after both DrawText calls.
                MC_InputWnd_Font.Dispose()

            ElseIf ps.CountDownEffect = 2 Then  '画像表示の場合

                ' The image is centred using the configured CountDownImg_Size, not the size of the
                ' loaded file.
                Dim CDImgLeftTop As New Drawing.Point(MC_InputWndPic.Width / 2 - ps.CountDownImg_Size.Width / 2, MC_InputWndPic.Height / 2 - ps.CountDownImg_Size.Height / 2)

                ' With no image set, a 1-pixel black rectangle of the configured size stands in as
                ' a placeholder.
                If ps.CountDownImg(ps.CountDownImgPrevIndex) = "Nothing" Then
                    Dim GraBorderPen As New Pen(Color.Black, 1) '黒色の枠クレヨン準備

                    g.DrawRectangle(GraBorderPen, CDImgLeftTop.X, CDImgLeftTop.Y, ps.CountDownImg_Size.Width, ps.CountDownImg_Size.Height)

                    GraBorderPen.Dispose()
                Else
                    'カウントダウン画像の描画
                    g.DrawImage(CountDownPic.Image, CDImgLeftTop.X, CDImgLeftTop.Y, ps.CountDownImg_Size.Width, ps.CountDownImg_Size.Height)
                End If
            End If

            ' The Graphics object is released before the bitmap is handed to other controls.
            g.Dispose()

            '各キャラクター入力ウィンドウピクチャーボックスを更新
            For i = 0 To ps.EntryCount - 1
                ' Every entry's input-window picture receives the same Bitmap instance, not a
                ' copy, so all previews show one shared image.
                InputWndPic(i).Image = MC_InputWndPic.Image
            Next

            '前回のプレヴュー画像を開放する
            If OldImg IsNot Nothing Then
                ' The previous bitmap is disposed only after no entry picture still refers to it.
                OldImg.Dispose()
            End If

        End With
    End Sub

#Region "カウントダウン演出の画像選択"

    ''' <summary>
    ''' タイミング設定（画像設定ページのカウントダウン画像サイズ幅設定テキストボックス）を変更し終わった時、パラメータに反映
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CountDownImgWidthTxt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountDownImgWidthTxt.ValueChanged
        ' MeStartingFlag must already be True, so ValueChanged events raised while the form is
        ' being set up are ignored.
        If MeStartingFlag = True And IfSettingFlag = False Then
            ' The width is written to ps even when ScrSizeSettingFlag is set; that flag only
            ' suppresses the redraw.
            ps.CountDownImg_Size.Width = Convert.ToInt32(CountDownImgWidthTxt.Value)

            'ゲームステッチングがセットされていないなら、パラメータに反映
            If ScrSizeSettingFlag = False Then

                'プレヴューON中なら、変更したパラメータを反映したプレビューにする
                If ps.IPW_Prev = 1 Then
                    Call DrawCountDownEffect()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' タイミング設定（画像設定ページのカウントダウン画像サイズ高さテキストボックス）を変更し終わった時、パラメータに反映
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CountDownImgHeightTxt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountDownImgHeightTxt.ValueChanged
        If MeStartingFlag = True And IfSettingFlag = False Then
            ' Same rules as the width handler: store the height, then redraw only if
            ' ScrSizeSettingFlag is False and the preview is on.
            ps.CountDownImg_Size.Height = Convert.ToInt32(CountDownImgHeightTxt.Value)

            'ゲームステッチングがセットされていないなら、パラメータに反映
            If ScrSizeSettingFlag = False Then

                'プレヴューON中なら、変更したパラメータを反映したプレビューにする
                If ps.IPW_Prev = 1 Then
                    Call DrawCountDownEffect()
                End If
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' 「カウントダウン演出の表示間隔」が変更された時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CountDownIntervalTxt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountDownIntervalTxt.ValueChanged
        If MeStartingFlag = True And IfSettingFlag = False Then
            ' The interval affects no preview, so this value is stored without redrawing.
            ps.CountDownInterval = Convert.ToInt32(CountDownIntervalTxt.Value)
        End If
    End Sub

#Region "クイズの勝敗時の効果関連"

    ''' <summary>
    ''' 正解時の画面揺れ演出が有効になっている時、チェックボックの状態をパラメータに反映
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub WinQuakeEffectCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinQuakeEffectCheck.CheckedChanged
        If IfSettingFlag = False Then
            'ゲームセッティングを通常モードでロードする場合
            ps.WinQuakeEffect = WinQuakeEffectCheck.Checked
        End If
    End Sub

    ''' <summary>
    ''' 不正解時の画面揺れ演出が有効になっている時、チェックボックの状態をパラメータに反映
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub LoseQuakeEffectCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoseQuakeEffectCheck.CheckedChanged
        ' Same pattern as the win handler, for the lose-side effect flag.
        If IfSettingFlag = False Then
            'ゲームセッティングを通常モードでロードする場合
            ps.LoseQuakeEffect = LoseQuakeEffectCheck.Checked
        End If
    End Sub


    ''' <summary>
    ''' 「点滅速度」リストのアイテムが変わった時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub QuakeBlinkCmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuakeBlinkCmb.SelectedIndexChanged
        ' The stored value is the list index plus 2: index 0 gives 2 and index 3 gives 5, while no
        ' selection (-1) gives 1.
        If IfSettingFlag = False Then
            'パラメータに反映
            ps.QuakeBlink = QuakeBlinkCmb.SelectedIndex + 2
        End If
    End Sub

#End Region


#Region "キャラクター設定関連"

    ''' <summary>
    ''' キャラクター設定（基本ページのスタンド画像の大きさ(幅)）を変更し終わった時、パラメータに反映
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub StandImgWidthTxt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StandImgWidthTxt.ValueChanged
        If MeStartingFlag = True And IfSettingFlag = False Then
            ' Stand image sizes are only stored; nothing in this file redraws from them.
            ps.StandImg_Size.Width = Convert.ToInt32(StandImgWidthTxt.Value)
        End If
    End Sub
    ''' <summary>
    ''' キャラクター設定（基本ページのスタンド画像の大きさ(高さ)）を変更し終わった時、パラメータに反映
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub StandImgHeightTxt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StandImgHeightTxt.ValueChanged
        If MeStartingFlag = True And IfSettingFlag = False Then
            ps.StandImg_Size.Height = Convert.ToInt32(StandImgHeightTxt.Value)
        End If
    End Sub

    ''' <summary>
    ''' キャラクター設定（基本ページの「押下時効果音」）の変更ボタンがクリックされた時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ClickSESetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClickSESetBtn.Click
        '任意のサウンドファイルを選択するダイヤログを開く
        ps.ClickSE = SoundFileOpen(ClickSETxt, ps.ClickSE, "サウンド設定")
    End Sub

    ''' <summary>
    ''' キャラクター設定（基本ページの「正解時効果音」）の変更ボタンがクリックされた時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub WinSESetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinSESetBtn.Click
        '任意のサウンドファイルを選択するダイヤログを開く
        ps.WinSE = SoundFileOpen(WinSETxt, ps.WinSE, "サウンド設定")
    End Sub
    ''' <summary>
    ''' キャラクター設定（基本ページの「不正解時効果音」）の変更ボタンがクリックされた時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub LoseSESetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoseSESetBtn.Click
        '任意のサウンドファイルを選択するダイヤログを開く
        ps.LoseSE = SoundFileOpen(LoseSETxt, ps.LoseSE, "サウンド設定")
    End Sub
    ''' <summary>
    ''' キャラクター設定（基本ページの「タイプミス効果音」）の変更ボタンがクリックされた時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TypeMissSESetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypeMissSESetBtn.Click
        '任意のサウンドファイルを選択するダイヤログを開く
        ps.TypeMissSE = SoundFileOpen(TypeMissSETxt, ps.TypeMissSE, "サウンド設定")
    End Sub

    ''' <summary>
    ''' キャラクター名テキストボックスのテキストが変わった時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub C_NameTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Tag is the entry index shared by C_NameTxt, EntryCharNameTxt, C_NamePic and ps.C_Name.
        Dim i As Int16 = DirectCast(sender, TextBox).Tag

        If IfSettingFlag = False Then
            ps.C_Name(i) = C_NameTxt(i).Text

            '入力画面タブにコピー
            EntryCharNameTxt(i).Text = ps.C_Name(i)

            '名前描画処理
            Call DrawCharName(C_NamePic(i), ps.C_Name(i))
        End If
    End Sub

    ''' <summary>
    ''' キャラクター寿命テキストボックスの値が変わった時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub C_LifeTxt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Tag of each NumericUpDown is the entry index; the Decimal value is converted to Int32
        ' before it is stored.
        Dim i As Int16 = DirectCast(sender, NumericUpDown).Tag

        If IfSettingFlag = False Then
            ps.C_Life(i) = Convert.ToInt32(C_LifeTxt(i).Value)
        End If
    End Sub

    ''' <summary>
    ''' キャラクター設定（基本ページのエントリーの基本画像の「変更」ボタンがクリックされた時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DefaultImgSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Int16 = DirectCast(sender, Button).Tag

        ' The image is drawn into TempMainPic first, and ImageCopy then moves it into MainPic; the
        ' two calls must stay in this order.
        ps.DefaultImg(i) = ImgFileOpenDrawing(DefaultImgTxt(i), TempMainPic(i), MainPic(i), ps.DefaultImg(i), False)   '任意の画像選択ダイヤログを開く

        'テンポラリーピクチャーからピクチャーボックスに画像を転送
        ImageCopy(TempMainPic(i), MainPic(i))
    End Sub

    ''' <summary>
    ''' キャラクター設定（基本ページのエントリーのデフォルト表情の「変更」ボタンがクリックされた時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DefFaceImgSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Int16 = DirectCast(sender, Button).Tag

        ' Same temp-then-copy sequence as the default image, for the face picture.
        ps.DefFaceImg(i) = ImgFileOpenDrawing(DefFaceImgTxt(i), TempFacePic(i), FacePic(i), ps.DefFaceImg(i), False)   '任意の画像選択ダイヤログを開く

        'テンポラリーピクチャーからピクチャーボックスに画像を転送
        ImageCopy(TempFacePic(i), FacePic(i))
    End Sub

    ''' <summary>
    ''' キャラクター設定（基本ページのエントリーのBGMの「変更」ボタンがクリックされた時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MainBGMSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Int16 = DirectCast(sender, Button).Tag
        '任意のサウンドファイルを選択するダイヤログを開く
        ps.MainBGM(i) = SoundFileOpen(MainBGMTxt(i), ps.MainBGM(i), "サウンド設定")
    End Sub

    ''' <summary>
    ''' キャラクター設定（基本ページのエントリーのデフォルト問題の「デフォルト問題の設定」）がクリックされた時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DefQuestionSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Int16 = DirectCast(sender, Button).Tag

        ' The dialog is given the current default question name and returns a new one only when OK
        ' was clicked.
        Dim S As New DefQuestionSetForm    'デフォルト問題選択＆ゲームスタートフォームのインスタンスを生成

        'ゲームセットパラメータの設定(fs.QuestionSettingのデータはフォームロード時に読み込み済み)
        S.QuestionName = ps.DefQuestion(i)

        ' ShowDialog blocks until the form closes, so OkBtnClickFlag is final when it is read.
        S.ShowDialog()

        ' Cancelling leaves both ps.DefQuestion and the text box unchanged.
        If S.OkBtnClickFlag = True Then
            ps.DefQuestion(i) = S.QuestionName

            DefQuestionTxt(i).Text = S.QuestionName
        End If

        ' A form shown with ShowDialog is not disposed on close, so it is disposed here.
        S.Dispose()
    End Sub

    ''' <summary>
    ''' キャラクター設定（基本ページのタイプミスマイナス時間の中の 文字数の値が変わった時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TypeMissSubTimeTxt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Int16 = DirectCast(sender, NumericUpDown).Tag

        If IfSettingFlag = False Then
            ' Stored only outside IfSettingFlag, like the other per-entry numbers.
            ps.TypeMissSubTime(i) = Convert.ToInt32(TypeMissSubTimeTxt(i).Value)
        End If
    End Sub

    ''' <summary>
    ''' キャラクター設定（基本ページの入力制限時間の文字数の値が変わった時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub InputLimitTimeTxt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Int16 = DirectCast(sender, NumericUpDown).Tag

        If IfSettingFlag = False Then
            ' Same pattern, for the per-entry input time limit.
            ps.InputLimitTime(i) = Convert.ToInt32(InputLimitTimeTxt(i).Value)
        End If
    End Sub

    #Region "正解関連の処理"

    ''' <summary>
    ''' 「正解時の背景を変える」の「変更」ボタンがクリックされた時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub WinImgSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Int16 = DirectCast(sender, Button).Tag

        ' Win and lose background and face image buttons only store the chosen path; they do not
        ' preview it.
        ps.WinImg(i) = ImgFileOpen(WinImgTxt(i), ps.WinImg(i))   '任意の画像選択ダイヤログを開く
    End Sub

    ''' <summary>
    ''' 「正解時のキャラクター表情を変える」の「変更」ボタンがクリックされた時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub WinFaceImgSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Int16 = DirectCast(sender, Button).Tag

        ps.WinfaceImg(i) = ImgFileOpen(WinFaceImgTxt(i), ps.WinfaceImg(i))   '任意の画像選択ダイヤログを開く
    End Sub


    ''' <summary>
    ''' 「正解時のキャラクター決め台詞を変える」のテキストボックスのテキストが変わった時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub WinMsgTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' WinMsgTxt_TagにクエスチョンIndexとTextBoxIndexを使用してTag設定
        'i =  ps.QuestionListの該当Index 
        'j =  ps.QuestionList(i).Questionの該当Index
        Dim i, j, k As Int32
        Dim S As String

        ' Tag is a string "i_j"; e.g. "2_5" gives k = 1, i = 2, j = 5. The Tag must contain "_",
        ' because the Remove call on the next lines needs a non-negative position.
        S = DirectCast(sender, TextBox).Tag

        k = S.IndexOf("_")          'アンダースコアの位置を取得
        ' Remove(k) keeps the text before the underscore, and the implicit conversion turns it
        ' into Int32.
        i = S.Remove(k)             'アンダースコアを除いて取得
        j = S.Substring(k + 1)      'アンダースコアの後ろを取得


        ' The Tag is parsed even while IfSettingFlag is set, but ps is only written when the flag
        ' is False.
        If IfSettingFlag = False Then
            'テキストに使用不可の並び文字【>,<】が使われているかを検出する
            Dim WinMsg_igai_Pos As Int32 = WinMsgTxt(i, j).Text.IndexOf(">,<")

            ' The same first-occurrence separator removal as the countdown text, re-entering
            ' through TextChanged for any further occurrence.
            If WinMsg_igai_Pos > -1 Then
                '入力されたテキストから並び文字【>,<】を削除する処理
                WinMsgTxt(i, j).Text = WinMsgTxt(i, j).Text.Remove(WinMsg_igai_Pos, 3)

                MessageBox.Show("テキストに使用不可の並び文字【>,<】が含まれていたため、" & ControlChars.CrLf & "削除しました", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            ' ps.WinMsg is a jagged array indexed [i][j], while the text boxes form a 2-D array
            ' indexed (i, j).
            ps.WinMsg(i)(j) = WinMsgTxt(i, j).Text
        End If

    End Sub

    ''' <summary>
    ''' 「正解時ボイス」の「変更」がクリックされた時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub WinVoiceSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i, j, k As Int32
        Dim S As String

        ' Voice buttons use the same "i_j" Tag format as the message boxes.
        S = DirectCast(sender, Button).Tag

        k = S.IndexOf("_")          'アンダースコアの位置を取得
        i = S.Remove(k)             'アンダースコアを除いて取得
        j = S.Substring(k + 1)      'アンダースコアの後ろを取得

        ' Voice dialogs use a different title from the sound-effect dialogs but the same helper.
        ps.WinVoice(i)(j) = SoundFileOpen(WinVoiceTxt(i, j), ps.WinVoice(i)(j), "ボイス設定")
    End Sub


#End Region

    ''' <summary>
    ''' 「不正解時の背景を変える」の「変更」ボタンがクリックされた時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub LoseImgSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Int16 = DirectCast(sender, Button).Tag

        ps.LoseImg(i) = ImgFileOpen(LoseImgTxt(i), ps.LoseImg(i))   '任意の画像選択ダイヤログを開く
    End Sub

    ''' <summary>
    ''' 「不正解時のキャラクター表情を変える」の「変更」ボタンがクリックされた時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub LoseFaceImgSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Int16 = DirectCast(sender, Button).Tag

        ps.LoseFaceImg(i) = ImgFileOpen(LoseFaceImgTxt(i), ps.LoseFaceImg(i))   '任意の画像選択ダイヤログを開く
    End Sub


    ''' <summary>
    ''' 「不正解時のキャラクター決め台詞を変える」のテキストボックスのテキストが変わった時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub LoseMsgTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' LoseMsgTxt_TagにクエスチョンIndexとTextBoxIndexを使用してTag設定
        'i =  ps.QuestionListの該当Index 
        'j =  ps.QuestionList(i).Questionの該当Index
        Dim i, j, k As Int32
        Dim S As String

        ' Same "i_j" Tag parsing as WinMsgTxt_TextChanged, indexing LoseMsgTxt and ps.LoseMsg.
        S = DirectCast(sender, TextBox).Tag

        k = S.IndexOf("_")          'アンダースコアの位置を取得
        i = S.Remove(k)             'アンダースコアを除いて取得
        j = S.Substring(k + 1)      'アンダースコアの後ろを取得


        If IfSettingFlag = False Then
            'テキストに使用不可の並び文字【>,<】が使われているかを検出する
            Dim LoseMsg_igai_Pos As Int32 = LoseMsgTxt(i, j).Text.IndexOf(">,<")

            If LoseMsg_igai_Pos > -1 Then
                '入力されたテキストから並び文字【>,<】を削除する処理
                LoseMsgTxt(i, j).Text = LoseMsgTxt(i, j).Text.Remove(LoseMsg_igai_Pos, 3)

                MessageBox.Show("テキストに使用不可の並び文字【>,<】が含まれていたため、" & ControlChars.CrLf & "削除しました", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            ' The lose message is stored after separator removal, like the win message.
            ps.LoseMsg(i)(j) = LoseMsgTxt(i, j).Text
        End If

    End Sub


    ''' <summary>
    ''' 「不正解時ボイス」の「変更」がクリックされた時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub LoseVoiceSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i, j, k As Int32
        Dim S As String

        S = DirectCast(sender, Button).Tag

        k = S.IndexOf("_")          'アンダースコアの位置を取得
        i = S.Remove(k)             'アンダースコアを除いて取得
        j = S.Substring(k + 1)      'アンダースコアの後ろを取得

        ' The chosen path replaces ps.LoseVoice at [i][j]; the display box is LoseVoiceTxt(i, j).
        ps.LoseVoice(i)(j) = SoundFileOpen(LoseVoiceTxt(i, j), ps.LoseVoice(i)(j), "ボイス設定")
    End Sub

#Region "イベント呼び出し条件関連の処理"

    ''' <summary>
    ''' Rebuilds the grid from a condition string. Column 0 holds the life value, column 1 its
    ''' display text and column 2 the event name. The edit and delete buttons are enabled only when
    ''' there is more than one row.
    ''' </summary>
    Private Sub LoadEventReq(ByVal EventReqList As DataGridView, ByVal EventReq As String, ByVal EventReqEditBtn As Button, ByVal EventReqDelBtn As Button)
        Dim EventReq_End As Boolean = False
        Dim Check_Pos As Int32

        'イベント発生条件の表示を行うリストを空にする
        EventReqList.Rows.Clear()

        '前後の不要な括弧を削除
        EventReq = EventReq.Substring(1)
        ' The string must start with "<" and end with ">", which are removed here; e.g.
        ' "<5,A>,<0,B>" becomes "5,A>,<0,B".
        EventReq = EventReq.Remove(EventReq.Length - 1)

        While EventReq_End = False
            '条件を1個分切り出し
            Check_Pos = EventReq.IndexOf(">,<")

            ' Each pass cuts the leading item off at ">,<" and keeps the rest after skipping the 3
            ' separator characters.
            If Check_Pos > -1 Then  'CheckPosに値が返って来た＝切り出しに成功
                Dim AddItem As String
                Dim Life As Int32
                Dim AddNo As Int32

                'アイテム追加
                AddItem = EventReq.Remove(Check_Pos)

                'アイテム文字列の解析
                EventReq = EventReq.Substring(Check_Pos + 3)
                ' Within an item the first comma divides life from event name, so the event name
                ' may itself contain commas.
                Check_Pos = AddItem.IndexOf(",")

                ' The text before the comma is converted implicitly to Int32; a non-numeric life
                ' makes this conversion throw.
                Life = AddItem.Remove(Check_Pos)

                'アイテム分解結果を代入
                AddNo = EventReqList.Rows.Add

                EventReqList(0, AddNo).Value = Life

                ' Positive lives display as "N以下"; zero or negative values display as the bare
                ' number.
                If Life > 0 Then
                    EventReqList(1, AddNo).Value = CStr(Life) & "以下"
                Else
                    EventReqList(1, AddNo).Value = Life
                End If

                EventReqList(2, AddNo).Value = AddItem.Substring(Check_Pos + 1)

            Else    '最後の切り出し(最後は【>,<】無し)
                Dim AddItem As String
                Dim Life As Int32
                Dim AddNo As Int32

                'アイテム追加
                Check_Pos = EventReq.IndexOf(",")

                Life = EventReq.Remove(Check_Pos)

                'アイテム分解結果を代入
                AddNo = EventReqList.Rows.Add

                EventReqList(0, AddNo).Value = Life

                If Life > 0 Then
                    EventReqList(1, AddNo).Value = CStr(Life) & "以下"
                Else
                    EventReqList(1, AddNo).Value = Life
                End If

                EventReqList(2, AddNo).Value = EventReq.Substring(Check_Pos + 1)


                EventReq_End = True
            End If
        End While


        ' A single row means only the ending or game-over row exists, per the branch comments, and
        ' those rows cannot be edited or deleted.
        If EventReqList.RowCount > 1 Then  'エンディング・ゲームオーバーに、それ以外の条件が入っている
            EventReqEditBtn.Enabled = True
            EventReqDelBtn.Enabled = True
        Else    'エンディングかゲームオーバーのみ
            EventReqEditBtn.Enabled = False
            EventReqDelBtn.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Adds one condition through EventReqEditForm, opened with mode 0, and returns the rebuilt
    ''' string. If the dialog is cancelled, the input string is returned unchanged.
    ''' </summary>
    Private Function AddEventReq(ByVal CharIndex As Int16, ByVal LifeValue As Int32, _
    ByVal EventReqList As DataGridView, ByVal EventReq As String, _
    ByVal EventReqEditBtn As Button, ByVal EventReqDelBtn As Button) As String

        Dim AddString As String = ""

        Dim EventReqEdit As New EventReqEditForm(CharIndex, EventReqList, ps, 0)

        '寿命値に指定されている値を初期値にセット
        EventReqEdit.EventReq_Life = LifeValue
        '発生イベントには何も指定しない
        EventReqEdit.EventReq_EventName = ""

        EventReqEdit.ShowDialog()


        If EventReqEdit.OkBtnClickFlag = True Then
            Dim AddNo As Int32

            'アイテム分解結果を代入
            AddNo = EventReqList.Rows.Add

            ' Rows added here always use the "以下" display, even for a zero life.
            EventReqList(0, AddNo).Value = EventReqEdit.EventReq_Life
            EventReqList(1, AddNo).Value = CStr(EventReqEdit.EventReq_Life) & "以下"
            EventReqList(2, AddNo).Value = EventReqEdit.EventReq_EventName

            EventReqList.CurrentCell = EventReqList(1, AddNo)
            ' Rows are sorted by life, descending, so the rebuilt string lists conditions from
            ' highest life to lowest.
            EventReqList.Sort(EventReqList.Columns(0), System.ComponentModel.ListSortDirection.Descending)

            Dim j As Int32

            For j = 0 To EventReqList.RowCount - 1
                ' Each row is written as "life,event>,<".
                AddString &= CStr(EventReqList(0, j).Value) & "," & CStr(EventReqList(2, j).Value) & ">,<"
            Next

            ' Removing the last 2 characters keeps the final ">"; e.g. "5,A>,<0,B>,<" becomes
            ' "<5,A>,<0,B>", the format LoadEventReq expects.
            EventReq = "<" & AddString.Remove(AddString.Length - 2)

            ' After an add there are at least two rows, so editing and deleting are turned on.
            EventReqEditBtn.Enabled = True
            EventReqDelBtn.Enabled = True
        End If

        EventReqEdit.Dispose()

        Return EventReq

    End Function
    ''' <summary>
    ''' Edits the row of the current cell through EventReqEditForm, opened with mode 1. The grid
    ''' must have a current cell.
    ''' </summary>
    Private Function EditEventReq(ByVal CharIndex As Int16, _
        ByVal EventReqList As DataGridView, ByVal EventReq As String) As String

        Dim EditingRow As Int32 = EventReqList.CurrentCell.RowIndex     '現在のイベント条件テーブルの行インデックス
        Dim AddString As String = ""

        ' Rows whose event is "エンディング" or "ゲームオーバー" are fixed; only an information message is
        ' shown for them.
        If CStr(EventReqList(2, EditingRow).Value) <> "エンディング" And CStr(EventReqList(2, EditingRow).Value) <> "ゲームオーバー" Then

            Dim EventReqEdit As New EventReqEditForm(CharIndex, EventReqList, ps, 1)

            '現在のイベント条件テーブルの値を、変更前の値としてフォームに受け渡す
            EventReqEdit.EventReq_Life = EventReqList(0, EditingRow).Value
            ' The row's current values seed the dialog so the user edits them rather than starting
            ' blank.
            EventReqEdit.EventReq_EventName = EventReqList(2, EditingRow).Value

            EventReqEdit.ShowDialog()


            If EventReqEdit.OkBtnClickFlag = True Then
                'アイテム分解結果を代入

                EventReqList(0, EditingRow).Value = EventReqEdit.EventReq_Life
                EventReqList(1, EditingRow).Value = CStr(EventReqEdit.EventReq_Life) & "以下"
                EventReqList(2, EditingRow).Value = EventReqEdit.EventReq_EventName

                ' The grid is re-sorted after the edit because the life value may have changed,
                ' then the string is rebuilt the same way as in AddEventReq.
                EventReqList.Sort(EventReqList.Columns(0), System.ComponentModel.ListSortDirection.Descending)

                Dim j As Int32

                For j = 0 To EventReqList.RowCount - 1
                    AddString &= CStr(EventReqList(0, j).Value) & "," & CStr(EventReqList(2, j).Value) & ">,<"
                Next

                EventReq = "<" & AddString.Remove(AddString.Length - 2)
            End If

            EventReqEdit.Dispose()

        Else
            MessageBox.Show("このイベント発生条件は編集出来ません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        ' The original string comes back if the row is fixed or the dialog was cancelled.
        Return EventReq

    End Function
    ''' <summary>
    ''' Deletes the current row unless it is a fixed ending or game-over row, rebuilds the string,
    ''' and resets the button states.
    ''' </summary>
    Private Function DeleteEventReq(ByVal EventReqList As DataGridView, ByVal EventReq As String, _
        ByVal EventReqEditBtn As Button, ByVal EventReqDelBtn As Button) As String

        Dim DeletingRow As Int32 = EventReqList.CurrentCell.RowIndex     '現在のイベント条件テーブルの行インデックス
        Dim AddString As String = ""
        Dim RowNo As Int32

        If CStr(EventReqList(2, DeletingRow).Value) <> "エンディング" And CStr(EventReqList(2, DeletingRow).Value) <> "ゲームオーバー" Then
            ' The row is removed before rebuilding, so the string reflects the remaining rows in
            ' their current order; no re-sort is needed.
            EventReqList.Rows.RemoveAt(DeletingRow)

            For RowNo = 0 To EventReqList.RowCount - 1
                AddString &= CStr(EventReqList(0, RowNo).Value) & "," & CStr(EventReqList(2, RowNo).Value) & ">,<"
            Next

            EventReq = "<" & AddString.Remove(AddString.Length - 2)

            ' Same button rule as LoadEventReq: editing and deleting stay enabled only while more
            ' than one row remains.
            If EventReqList.RowCount > 1 Then  'エンディング・ゲームオーバーに、それ以外の条件が入っている
                EventReqEditBtn.Enabled = True
                EventReqDelBtn.Enabled = True
            Else    'エンディングかゲームオーバーのみ
                EventReqEditBtn.Enabled = False
                EventReqDelBtn.Enabled = False
            End If
        Else
            MessageBox.Show("このイベント発生条件は削除出来ません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        Return EventReq

    End Function
    Private Sub WinEventReqAddBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Win condition handlers take the entry index from Tag and write the returned string back
        ' to ps.WinEventReq.
        Dim i As Int16 = DirectCast(sender, Button).Tag

        ' The current value of the entry's life box seeds the new condition's life.
        ps.WinEventReq(i) = AddEventReq(i, C_LifeTxt(i).Value, WinEventReqList(i), ps.WinEventReq(i), WinEventReqEditBtn(i), WinEventReqDelBtn(i))

    End Sub
    Private Sub WinEventReqList_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Double-clicking the grid and clicking the edit button both go through EditEventReq.
        Dim i As Int16 = DirectCast(sender, DataGridView).Tag

        ps.WinEventReq(i) = EditEventReq(i, WinEventReqList(i), ps.WinEventReq(i))
    End Sub

    Private Sub WinEventReqEditBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Int16 = DirectCast(sender, Button).Tag

        ps.WinEventReq(i) = EditEventReq(i, WinEventReqList(i), ps.WinEventReq(i))

    End Sub

    Private Sub WinEventReqDelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Int16 = DirectCast(sender, Button).Tag

        ' Deletion also needs the entry's edit and delete buttons so their enabled state can be
        ' updated.
        ps.WinEventReq(i) = DeleteEventReq(WinEventReqList(i), ps.WinEventReq(i), WinEventReqEditBtn(i), WinEventReqDelBtn(i))
    End Sub
    Private Sub LoseEventReqAddBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Int16 = DirectCast(sender, Button).Tag

        ' Lose conditions are seeded from the single P_LifeTxt box, not from the entry's own life
        ' box.
        ps.LoseEventReq(i) = AddEventReq(i, P_LifeTxt.Value, LoseEventReqList(i), ps.LoseEventReq(i), LoseEventReqEditBtn(i), LoseEventReqDelBtn(i))
    End Sub
    Private Sub LoseEventReqList_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Int16 = DirectCast(sender, DataGridView).Tag

        ' The lose-side list uses the same edit path as the win side, writing the result back to
        ' ps.LoseEventReq.
        ps.LoseEventReq(i) = EditEventReq(i, LoseEventReqList(i), ps.LoseEventReq(i))
    End Sub
    Private Sub LoseEventReqEditBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Int16 = DirectCast(sender, Button).Tag

        ps.LoseEventReq(i) = EditEventReq(i, LoseEventReqList(i), ps.LoseEventReq(i))
    End Sub
#End Region

#End Region

#End Region
End Class
