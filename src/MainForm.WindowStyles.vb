' Partial class of the settings form holding the handlers for the info window, message window and
' input window tabs. Each handler follows the same path: it writes the new value into the settings
' object ps, updates the preview pictures, then redraws through md_InfoWnd, md_MsgWnd,
' DrawCharDecidPic, DrawInfoWndBgPic, DrawInputWndStr or DrawCountDownEffect. Several form-wide
' flags gate this: while IfSettingFlag is set most handlers return before touching ps, while
' ScrSizeSettingFlag is set position and size handlers skip redrawing, and the size handlers also
' wait for MeStartingFlag. Dragging shares IsDragging and DiffPoint, which MouseDown sets,
' MouseMove reads and MouseUp clears. On the message and input tabs a master picture
' (MC_MsgWndPic, MC_InputWndPic) is styled first and its colour or image is then copied to each of
' the ps.EntryCount per-entry pictures.
Partial Public Class MainForm
    Inherits Form

#Region "「情報ウィンドウ」タブ関連処理"
    '「決定キー画像（左）」値変更時処理
    Private Sub DecidImgLeftTxt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecidImgLeftTxt.ValueChanged
        ' While IfSettingFlag is set the handler leaves ps.DecidImg_Point, the picture position
        ' and the preview exactly as they are.
        If IfSettingFlag Then Exit Sub

        ' A left value is accepted only if the picture's right edge stays within the input's
        ' Maximum: with Maximum 640 and a picture 100 wide, 540 is the largest accepted value,
        ' since 540 + 100 = 640.
        If DecidImgLeftTxt.Value + CharDecidPic.Width <= DecidImgLeftTxt.Maximum Then
            ps.DecidImg_Point.X = DecidImgLeftTxt.Value
            CharDecidPic.Left = ps.DecidImg_Point.X
        Else
            ' Decrementing the value re-raises ValueChanged, so the handler re-enters and steps
            ' down one at a time until the value fits: 545 becomes 544, then 543, and so on down
            ' to 540, where the first branch stores it.
            DecidImgLeftTxt.Value -= 1
        End If

        '画面拡大・縮小処理中ならチェックは中止する
        If ScrSizeSettingFlag Then Exit Sub

        '入力値問題無く、決定キー画像表示中でかつ
        'ダミーウィンドウを使わない場合
        If InfoPic_UnEnabledCheck.Checked = False And InfoImgPrevMode2.Checked = True Then
            ' Reached after either branch, so a rejected value is still followed by a redraw,
            ' using the position already held in ps.
            Call DrawCharDecidPic()  '決定キー画像を描画
            '情報ウィンドウを使わない場合
            If InfoWnd_UnEnabledCheck.Checked = False Then
                Call DrawInfoWndBgPic()  '情報ウィンドウ背景を描画
            End If
        End If

    End Sub

    '「決定キー画像（上）」値変更時処理
    Private Sub DecidImgTopTxt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecidImgTopTxt.ValueChanged
        ' While IfSettingFlag is set the vertical position is left unchanged.
        If IfSettingFlag Then Exit Sub

        ' Same bound as the left input, but using the picture height: with Maximum 480 and a
        ' height of 60, the largest accepted top is 420.
        If DecidImgTopTxt.Value + CharDecidPic.Height <= DecidImgTopTxt.Maximum Then
            ps.DecidImg_Point.Y = DecidImgTopTxt.Value
            CharDecidPic.Top = ps.DecidImg_Point.Y
        Else
            ' Re-enters this handler one step lower each time until the bottom edge fits inside
            ' Maximum.
            DecidImgTopTxt.Value -= 1
        End If

        '画面拡大・縮小処理中ならチェックは中止する
        If ScrSizeSettingFlag Then Exit Sub

        '入力値問題無く、決定キー画像表示中でかつ
        'ダミーウィンドウを使わない場合
        If InfoPic_UnEnabledCheck.Checked = False And InfoImgPrevMode2.Checked = True Then
            ' Only redrawn when the info picture is enabled and the second preview mode is
            ' selected.
            Call DrawCharDecidPic()  '決定キー画像を描画
            '情報ウィンドウを使わない場合
            If InfoWnd_UnEnabledCheck.Checked = False Then
                Call DrawInfoWndBgPic()  '情報ウィンドウ背景を描画
            End If
        End If

    End Sub

    '「決定キー画像」マウスボタンダウン処理（ドラッグ開始）
    Private Sub CharDecidPic_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CharDecidPic.MouseDown
        ' Only the left button starts a drag; DiffPoint holds the grab point in the picture's own
        ' coordinates, and every later MouseMove measures against it.
        If e.Button = MouseButtons.Left Then
            IsDragging = True
            DiffPoint = New Point(e.X, e.Y)  'つかんだ位置を覚えておく
        End If
    End Sub

    '「決定キー画像」マウスボタンアップ処理（ドラッグ中止）
    Private Sub CharDecidPic_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CharDecidPic.MouseUp
        If e.Button = MouseButtons.Left Then
            ' Cleared first, so any MouseMove that arrives after release no longer moves the
            ' picture.
            IsDragging = False
            ' MouseMove only moves the picture on screen, so the dropped position is handed to
            ' MoveDraggingControl together with the left and top inputs at release.
            Call MoveDraggingControl(CharDecidPic, DecidImgLeftTxt, DecidImgTopTxt) 'ドラッグ中のコントロールを移動
            DecidImgLeftTxt.Focus()
        End If
    End Sub

    '「決定キー画像」マウスムーブ処理
    Private Sub CharDecidPic_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CharDecidPic.MouseMove
        ' Without an active left-button drag, mouse movement over the picture does nothing.
        If IsDragging = False Then Exit Sub

        ' e.X and e.Y are relative to the picture, so subtracting the grab point gives how far the
        ' cursor has moved: grabbed at (10,5) and now at (14,3), the picture shifts by (+4,−2),
        ' which keeps the grab point under the cursor.
        CharDecidPic.Location = CharDecidPic.Location + New Size(e.X, e.Y) - New Size(DiffPoint)
    End Sub

    '「決定キー画像（幅）」値変更時処理
    Private Sub DecidImgWidthTxt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecidImgWidthTxt.ValueChanged
        ' Size inputs are ignored until MeStartingFlag is True, and also while IfSettingFlag is
        ' set.
        If MeStartingFlag = False Or IfSettingFlag = True Then Exit Sub
        ps.DecidImg_Size.Width = DecidImgWidthTxt.Value
        ' The new width is applied to CharDecidPic before the left-position correction runs, so
        ' the correction checks the bound against the new width.
        CharDecidPic.Width = ps.DecidImg_Size.Width

        '決定キー入力左値補正
        Call LeftPosCorrection(CharDecidPic, DecidImgLeftTxt)

        '画面拡大・縮小処理中ならチェックは中止する
        If ScrSizeSettingFlag Then Exit Sub

        '入力値問題無く、決定キー画像表示中でかつ
        'ダミーウィンドウを使わない場合
        If InfoPic_UnEnabledCheck.Checked = False And InfoImgPrevMode2.Checked = True Then
            ' Skipped while ScrSizeSettingFlag is set; otherwise the same redraw condition as the
            ' position handlers applies.
            Call DrawCharDecidPic()  '決定キー画像を描画
            '情報ウィンドウを使わない場合
            If InfoWnd_UnEnabledCheck.Checked = False Then
                Call DrawInfoWndBgPic()  '情報ウィンドウ背景を描画
            End If
        End If

    End Sub

    '「決定キー画像（高さ）」値変更時処理
    Private Sub DecidImgHeightTxt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecidImgHeightTxt.ValueChanged
        ' Same start and setting guards as the width handler.
        If MeStartingFlag = False Or IfSettingFlag = True Then Exit Sub
        ps.DecidImg_Size.Height = DecidImgHeightTxt.Value
        ' The height is applied before the top-position correction, so the bottom-edge bound is
        ' checked with the new height.
        CharDecidPic.Height = ps.DecidImg_Size.Height

        '決定キー入力上値補正
        Call TopPosCorrection(CharDecidPic, DecidImgTopTxt)

        '画面拡大・縮小処理中ならチェックは中止する
        If ScrSizeSettingFlag Then Exit Sub

        '入力値問題無く、決定キー画像表示中でかつ
        'ダミーウィンドウを使わない場合
        If InfoPic_UnEnabledCheck.Checked = False And InfoImgPrevMode2.Checked = True Then
            Call DrawCharDecidPic()  '決定キー画像を描画
            '情報ウィンドウを使わない場合
            If InfoWnd_UnEnabledCheck.Checked = False Then
                Call DrawInfoWndBgPic()  '情報ウィンドウ背景を描画
            End If
        End If

    End Sub

    '「フレーム画像設定」ボタンクリック時処理
    Private Sub IW_FrameImgSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IW_FrameImgSetBtn.Click
        ' ImgFileOpenDrawing takes the text box, the frame preview, the target picture and the
        ' current path, and its return value replaces ps.IW_FrameImg.
        ps.IW_FrameImg = ImgFileOpenDrawing(IW_FrameImgTxt, IW_FramePic, InfoWndBgPic, ps.IW_FrameImg, True)
        ' Redraws whichever message is selected for preview (ps.InfoMsgPrevIndex) so that it
        ' appears with the new frame.
        md_InfoWnd.DrawMsgStr(md_InfoWnd.CarriageReturnConv(ps.InfoMsg(ps.InfoMsgPrevIndex)))
    End Sub

    '「アドレス（左）」値変更時処理
    Private Sub InfoWndLeftTxt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoWndLeftTxt.ValueChanged
        If IfSettingFlag Then Exit Sub

        ' Same right-edge bound as the key image, but measured on InfoWndBgPic, the outer picture
        ' that is actually moved.
        If InfoWndLeftTxt.Value + InfoWndBgPic.Width <= InfoWndLeftTxt.Maximum Then
            ps.InfoWnd_Point.X = InfoWndLeftTxt.Value
            InfoWndBgPic.Left = ps.InfoWnd_Point.X
        Else
            InfoWndLeftTxt.Value -= 1
        End If

        '画面拡大・縮小処理中ならチェックは中止する
        If ScrSizeSettingFlag Then Exit Sub

        '入力値問題無く、情報ウィンドウ使用時なら
        If InfoWnd_UnEnabledCheck.Checked = False Then
            ' Only the background is redrawn here; the message text is redrawn by the size
            ' handlers.
            Call DrawInfoWndBgPic()  '情報ウィンドウ背景を描画
        End If

    End Sub

    '「アドレス（上）」値変更時処理
    Private Sub InfoWndTopTxt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoWndTopTxt.ValueChanged
        If IfSettingFlag Then Exit Sub

        ' Bottom-edge bound for the info window, using InfoWndBgPic.Height.
        If InfoWndTopTxt.Value + InfoWndBgPic.Height <= InfoWndTopTxt.Maximum Then
            ps.InfoWnd_Point.Y = InfoWndTopTxt.Value
            InfoWndBgPic.Top = ps.InfoWnd_Point.Y
        Else
            InfoWndTopTxt.Value -= 1
        End If

        '画面拡大・縮小処理中ならチェックは中止する
        If ScrSizeSettingFlag Then Exit Sub

        '入力値問題無く、情報ウィンドウ使用時なら
        If InfoWnd_UnEnabledCheck.Checked = False Then
            Call DrawInfoWndBgPic()  '情報ウィンドウ背景を描画
        End If

    End Sub

    '「情報ウィンドウＰＩＣ」マウスボタンダウン処理（ドラッグ開始）
    Private Sub InfoWndPic_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InfoWndPic.MouseDown
        ' Moving drags InfoWndBgPic, the parent; the offset is taken inside InfoWndPic, as in
        ' InfoWndPic_MouseMove.
        If e.Button = MouseButtons.Left Then
            IsDragging = True
            DiffPoint = New Point(e.X, e.Y)
        End If
    End Sub

    '「情報ウィンドウＰＩＣ」マウスボタンアップ処理（ドラッグ中止）
    Private Sub InfoWndPic_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InfoWndPic.MouseUp

        If e.Button = MouseButtons.Left Then
            IsDragging = False
            ' The parent InfoWndBgPic is handed over, not InfoWndPic, because that is the control
            ' MouseMove relocates.
            Call MoveDraggingControl(InfoWndBgPic, InfoWndLeftTxt, InfoWndTopTxt)  'ドラッグ中のコントロールを移動
            InfoWndLeftTxt.Focus()
        End If
    End Sub

    '「情報ウィンドウＰＩＣ」マウスムーブ処理
    Private Sub InfoWndPic_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InfoWndPic.MouseMove
        If IsDragging = False Then Exit Sub

        ' InfoWndPic moves together with its parent, so e stays relative to the same grab point
        ' and the parent follows the cursor. For example, grabbed at (20,8) with the cursor now at
        ' (25,8), the background moves 5 to the right.
        InfoWndBgPic.Location = InfoWndBgPic.Location + New Size(e.X, e.Y) - New Size(DiffPoint)
    End Sub

    '「幅」値変更時処理
    Private Sub InfoWndWidthTxt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoWndWidthTxt.ValueChanged
        ' Same start and setting guards as the other size inputs.
        If MeStartingFlag = False Or IfSettingFlag = True Then Exit Sub
        ps.InfoWnd_Size.Width = InfoWndWidthTxt.Value
        InfoWndBgPic.Width = ps.InfoWnd_Size.Width
        ' Background and inner picture are kept at the same width, so the inner picture always
        ' covers the whole background.
        InfoWndPic.Width = ps.InfoWnd_Size.Width   '「情報ウィンドウＰＩＣ」のサイズ変更

        '情報ウィンドウアドレス左値補正
        Call LeftPosCorrection(InfoWndBgPic, InfoWndLeftTxt)

        '画面拡大・縮小処理中ならチェックは中止する
        If ScrSizeSettingFlag Then Exit Sub

        '入力値問題無く情報ウィンドウメッセージが描画されていれば再描画
        md_InfoWnd.DrawMsgStr(md_InfoWnd.CarriageReturnConv(ps.InfoMsg(ps.InfoMsgPrevIndex)))

        '情報ウィンドウ背景が描画できる環境なら再描画
        If InfoWnd_UnEnabledCheck.Checked = False Then
            ' Runs after the message redraw above and only when the info window is in use, whereas
            ' the message itself is redrawn whatever that checkbox says.
            Call DrawInfoWndBgPic()  '情報ウィンドウ背景を描画
        End If

    End Sub

    '「高さ」値変更時処理
    Private Sub InfoWndHeightTxt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoWndHeightTxt.ValueChanged
        ' Height counterpart of the width handler, with the same guards.
        If MeStartingFlag = False Or IfSettingFlag = True Then Exit Sub
        ps.InfoWnd_Size.Height = InfoWndHeightTxt.Value
        InfoWndBgPic.Height = ps.InfoWnd_Size.Height
        ' Keeps the inner picture as tall as the background.
        InfoWndPic.Height = ps.InfoWnd_Size.Height   '「情報ウィンドウＰＩＣ」のサイズ変更

        '情報ウィンドウアドレス上値補正
        Call TopPosCorrection(InfoWndBgPic, InfoWndTopTxt)

        '画面拡大・縮小処理中ならチェックは中止する
        If ScrSizeSettingFlag Then Exit Sub

        '入力値問題無く情報ウィンドウメッセージが描画されていれば再描画
        md_InfoWnd.DrawMsgStr(md_InfoWnd.CarriageReturnConv(ps.InfoMsg(ps.InfoMsgPrevIndex)))


        '情報ウィンドウ背景が描画できる環境なら再描画
        If InfoWnd_UnEnabledCheck.Checked = False Then
            ' Background redraw, after the message, only when the info window is enabled.
            Call DrawInfoWndBgPic()  '情報ウィンドウ背景を描画
        End If

    End Sub

    '「情報ウィンドウ背景色設定」ボタンクリック時処理
    Private Sub IW_BgColorSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IW_BgColorSetBtn.Click
        ' Nothing is stored or redrawn if the dialog is cancelled.
        If ColorDialog.ShowDialog() = DialogResult.OK Then    'ダイアログ表示。戻り地がＯＫなら
            '各値格納
            ps.IW_BgColor_A = ColorDialog.Color.A
            ' All four channels, including the chosen alpha, are kept in ps, even though the
            ' semi-transparent preview below replaces the alpha.
            ps.IW_BgColor_R = ColorDialog.Color.R
            ps.IW_BgColor_G = ColorDialog.Color.G
            ps.IW_BgColor_B = ColorDialog.Color.B

            '各コントロールへ表示
            IW_BgColorLabel.BackColor = ColorDialog.Color

            ' With the transparency option on, the preview alpha is forced to 150: picking
            ' (255,10,20,30) shows (150,10,20,30), while the label keeps the colour exactly as
            ' picked.
            If ps.IW_BgColorOpt Then
                InfoWndPic.BackColor = Color.FromArgb(150, ps.IW_BgColor_R, ps.IW_BgColor_G, ps.IW_BgColor_B)
            Else
                ' Without the option, the preview uses the picked colour unchanged, alpha
                ' included.
                InfoWndPic.BackColor = IW_BgColorLabel.BackColor
            End If

        End If


    End Sub

    '「情報ウィンドウ背景色透過」ボタンクリック時処理
    Private Sub IW_BgColorTransparentSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IW_BgColorTransparentSetBtn.Click
        ' Alpha 0 with white marks the background as fully transparent; the option handler later
        ' treats alpha 0 as "no colour set".
        ps.IW_BgColor_A = 0
        ps.IW_BgColor_R = 255
        ps.IW_BgColor_G = 255
        ps.IW_BgColor_B = 255

        '各コントロールへ表示
        IW_BgColorLabel.BackColor = Color.FromArgb(ps.IW_BgColor_A, ps.IW_BgColor_R, ps.IW_BgColor_G, ps.IW_BgColor_B)
        ' The preview takes the transparent colour directly and ignores IW_BgColorOpt.
        InfoWndPic.BackColor = IW_BgColorLabel.BackColor


    End Sub

    '「情報ウィンドウ背景色（透過オプション）」チェック時処理
    Private Sub IW_BgColorOptCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IW_BgColorOptCheck.CheckedChanged
        If IfSettingFlag Then Exit Sub
        ' Stored before the colour is applied, so ps matches the checkbox even when the preview
        ' below is left unchanged.
        ps.IW_BgColorOpt = IW_BgColorOptCheck.Checked

        If ps.IW_BgColorOpt = True Then
            '透過色が設定されていればオプションの透過を適用する
            'ゲーム起動時は透過色が未設定なのでエラー対策
            If ps.IW_BgColor_A <> 0 Then
                ' Skipped when the stored alpha is 0, for example after the transparent button;
                ' the preview then stays fully transparent instead of turning into 150-alpha
                ' white.
                InfoWndPic.BackColor = Color.FromArgb(150, ps.IW_BgColor_R, ps.IW_BgColor_G, ps.IW_BgColor_B)
            End If
        Else
            ' Turning the option off restores the label's colour, which holds the full chosen
            ' alpha.
            InfoWndPic.BackColor = IW_BgColorLabel.BackColor
        End If

    End Sub

    '「文字色設定」ボタンクリック時処理
    Private Sub IW_FontColorSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IW_FontColorSetBtn.Click
        ' The redraw at the end of this handler runs whether or not the dialog was accepted.
        If ColorDialog.ShowDialog() = DialogResult.OK Then    'ダイアログ表示。戻り地がＯＫなら
            '各値格納
            ps.IW_FontColor_A = ColorDialog.Color.A
            ps.IW_FontColor_R = ColorDialog.Color.R
            ps.IW_FontColor_G = ColorDialog.Color.G
            ps.IW_FontColor_B = ColorDialog.Color.B

            '各コントロールへ表示
            IW_FontColorLabel.BackColor = ColorDialog.Color

            ' md_InfoWnd keeps its own copy of the colour, so assigning it here is what makes the
            ' next DrawMsgStr use it.
            md_InfoWnd.FontColor = ColorDialog.Color   'フォントオブジェクトへ色設定値を格納

        End If

        '入力値問題無く、まだ情報ウィンドウの描画が１度も
        '実施されていない場合この段階で文字は描画されない。
        md_InfoWnd.DrawMsgStr(md_InfoWnd.CarriageReturnConv(ps.InfoMsg(ps.InfoMsgPrevIndex)))

    End Sub

    Private Sub IW_FontStyleCmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IW_FontStyleCmb.SelectedIndexChanged
        If IfSettingFlag Then Exit Sub
        ' The combo index is passed straight on as the FontStyle, so the item order must follow
        ' the enum values: 0 Regular, 1 Bold, 2 Italic, 3 Bold plus Italic.
        ps.IW_FontStyle = IW_FontStyleCmb.SelectedIndex

        ' The old font is kept aside and disposed only after the new one is assigned, so
        ' md_InfoWnd never refers to a disposed font.
        Dim oldFnt As Font = md_InfoWnd.fnt
        md_InfoWnd.fnt = New Font(_FontFamily, _FontSize, ps.IW_FontStyle)
        If oldFnt IsNot Nothing Then oldFnt.Dispose()

        '入力値問題無く、まだ情報ウィンドウの描画が１度も
        '実施されていない場合この段階で文字は描画されない。
        md_InfoWnd.DrawMsgStr(md_InfoWnd.CarriageReturnConv(ps.InfoMsg(ps.InfoMsgPrevIndex)))


    End Sub

    '「フォントシャドウ色設定」ボタンクリック時処理
    Private Sub IW_ShadowColorSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IW_ShadowColorSetBtn.Click
        ' Only stores and shows the colour on OK; the redraw afterwards runs either way.
        If ColorDialog.ShowDialog() = DialogResult.OK Then    'ダイアログ表示。戻り地がＯＫなら
            '各値格納
            ps.IW_ShadowColor_A = ColorDialog.Color.A
            ps.IW_ShadowColor_R = ColorDialog.Color.R
            ps.IW_ShadowColor_G = ColorDialog.Color.G
            ps.IW_ShadowColor_B = ColorDialog.Color.B

            '各コントロールへ表示
            IW_ShadowColorLabel.BackColor = ColorDialog.Color

            ' Handing the colour to md_InfoWnd is what lets the next DrawMsgStr draw the shadow in
            ' it.
            md_InfoWnd.ShadowColor = ColorDialog.Color   'フォントオブジェクトへシャドウ色設定値を格納

        End If

        '入力値問題無く、まだ情報ウィンドウの描画が１度も
        '実施されていない場合この段階で文字は描画されない。
        md_InfoWnd.DrawMsgStr(md_InfoWnd.CarriageReturnConv(ps.InfoMsg(ps.InfoMsgPrevIndex)))

    End Sub

    '「フォントシャドウ描画オプション」チェック時処理
    Private Sub IW_ShadowOptCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IW_ShadowOptCheck.CheckedChanged
        If IfSettingFlag Then Exit Sub

        ' Kept in both ps and md_InfoWnd, because drawing reads the flag from md_InfoWnd.
        ps.IW_ShadowOpt = IW_ShadowOptCheck.Checked
        md_InfoWnd.ShadowOpt = ps.IW_ShadowOpt   '情報ウィンドウに反映

        '入力値問題無く、まだ情報ウィンドウの描画が１度も
        '実施されていない場合この段階で文字は描画されない。
        md_InfoWnd.DrawMsgStr(md_InfoWnd.CarriageReturnConv(ps.InfoMsg(ps.InfoMsgPrevIndex)))
    End Sub

    '「メッセージプレビュー」ラジオクリック時処理
    Private Sub InfoMsgPrev_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'クリックされたコントロールのインデックスを取得
        Dim ControlIndex As Int16 = CType(sender, RadioButton).Tag

        'クリックされたコントロールがチェックされていたら
        If InfoMsgPrev(ControlIndex).Checked Then
            ' The sender's Tag must hold its index into InfoMsgPrev. The button that is losing its
            ' check also raises this event, but only the newly checked one gets this far.
            ps.InfoMsgPrevIndex = ControlIndex
            md_InfoWnd.DrawMsgStr(md_InfoWnd.CarriageReturnConv(ps.InfoMsg(ControlIndex)))
        End If
    End Sub

    '「メッセージ」値変更時処理
    Private Sub InfoMsgTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        '変更されたコントロールのインデックスを取得
        Dim ControlIndex As Int16 = CType(sender, TextBox).Tag

        ' The index is read before this guard, but nothing uses it while IfSettingFlag is set.
        If IfSettingFlag Then Exit Sub

        '>,<の文字列があればエラー措置を行う
        Dim ErrPoint As Integer = InfoMsgTxt(ControlIndex).Text.IndexOf(">,<")

        ' Assigning Text re-raises TextChanged, so the handler runs again on the cleaned text;
        ' each pass removes one occurrence, and "a>,<b>,<c" becomes "abc" after two passes.
        If ErrPoint > -1 Then

            '該当の文字列を削除
            InfoMsgTxt(ControlIndex).Text = InfoMsgTxt(ControlIndex).Text.Remove(ErrPoint, 3)

            'メッセージボックスで注意
            MessageBox.Show("テキストに使用不可の並び文字【>,<】が含まれていたため、" & vbCrLf & _
                            "削除しました", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If


        ' Stored only after the forbidden sequence has been removed, passed through ReplaceCrLf
        ' before going into ps.
        ps.InfoMsg(ControlIndex) = ReplaceCrLf(InfoMsgTxt(ControlIndex).Text)

        ' Editing a message that is not currently previewed updates ps without redrawing.
        If ps.InfoMsgPrevIndex = ControlIndex Then
            md_InfoWnd.DrawMsgStr(md_InfoWnd.CarriageReturnConv(ps.InfoMsg(ControlIndex)))
        End If

    End Sub

    '「ＢＧＭ設定」ボタンクリック時処理
    Private Sub SelectBGMSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectBGMSetBtn.Click
        ' SoundFileOpen receives the text box, the current path and a dialog title, and its return
        ' value replaces ps.SelectBGM.
        ps.SelectBGM = SoundFileOpen(SelectBGMTxt, ps.SelectBGM, "サウンド設定")
    End Sub

    '「ＳＥ設定」ボタンクリック時処理
    Private Sub SelectSESetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectSESetBtn.Click
        ' Same pattern as the BGM button, storing into ps.SelectSE.
        ps.SelectSE = SoundFileOpen(SelectSETxt, ps.SelectSE, "サウンド設定")
    End Sub

    '「ボイス情報」ボタンクリック時処理
    Private Sub InfoVoiceSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'クリックされたコントロールのインデックスを取得
        Dim ControlIndex As Int16 = CType(sender, Button).Tag

        ' The button's Tag selects both the text box and the ps.InfoVoice slot that the result is
        ' written to.
        ps.InfoVoice(ControlIndex) = SoundFileOpen(InfoVoiceTxt(ControlIndex), ps.InfoVoice(ControlIndex), "ボイス設定")

    End Sub
#End Region

#Region "「メッセージウィンドウ」タブ関連処理"
    Private Sub FacePic_UnEnabledCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacePic_UnEnabledCheck.CheckedChanged
        ' Stored and applied before the IfSettingFlag check, so layout and visibility follow the
        ' checkbox even while settings are being applied; only the redraw further down is skipped.
        ps.FacePic_UnEnabled = FacePic_UnEnabledCheck.Checked
        If ps.FacePic_UnEnabled Then
            MC_FacePic.Visible = False
            ' Without a face, only a 24-unit margin is taken off the width: with Resol_Width 640
            ' and ScreenScale 1.5, the width is 640 − 36 = 604.
            MC_MsgWndPic.Width = ps.Resol_Width - CInt(24 * ScreenScale) '出力用メッセージの幅に反映

            Dim i As Integer
            '顔を表示しない場合
            For i = 0 To ps.EntryCount - 1
                FacePic(i).Visible = False
                MsgWndPic(i).Width = MC_MsgWndPic.Width                  '画面用メッセージの幅に反映

                ' The default, win and lose face-image inputs of this entry are greyed out while
                ' faces are hidden.
                Call SetFaceCtrlEnabled(i, False)
            Next i
        Else
            MC_FacePic.Visible = True
            ' With a face, a 120-unit strip is reserved: 640 − CInt(180) = 460 at ScreenScale 1.5.
            MC_MsgWndPic.Width = ps.Resol_Width - CInt(120 * ScreenScale) '出力用メッセージの幅に反映

            Dim i As Integer
            '顔を表示する場合
            For i = 0 To ps.EntryCount - 1
                FacePic(i).Visible = True
                MsgWndPic(i).Width = MC_MsgWndPic.Width                  '画面用メッセージの幅に反映

                Call SetFaceCtrlEnabled(i, True)

            Next i
        End If
        ' Layout is already done at this point; only the preview redraw is skipped while
        ' IfSettingFlag is set.
        If IfSettingFlag Then Exit Sub
        md_MsgWnd.DrawMsgStr("メッセージを表示します。")

        For i As Integer = 0 To ps.EntryCount - 1
            ' Runs after DrawMsgStr, so each entry picture takes MC_MsgWndPic's image as it stands
            ' after the redraw.
            MsgWndPic(i).Image = MC_MsgWndPic.Image   '画面用メッセージの背景画像に反映
        Next

    End Sub

    ''' <summary>
    ''' Switches the label, text box and set button of the default, win and lose face images for one
    ''' entry, nine controls in all.
    ''' </summary>
    Private Sub SetFaceCtrlEnabled(ByVal CharIndex As Int16, ByVal eValue As Boolean)
        DefFaceImgLabel(CharIndex).Enabled = eValue
        DefFaceImgTxt(CharIndex).Enabled = eValue
        DefFaceImgSetBtn(CharIndex).Enabled = eValue

        WinFaceImgLabel(CharIndex).Enabled = eValue
        WinFaceImgTxt(CharIndex).Enabled = eValue
        WinFaceImgSetBtn(CharIndex).Enabled = eValue

        LoseFaceImgLabel(CharIndex).Enabled = eValue
        LoseFaceImgTxt(CharIndex).Enabled = eValue
        LoseFaceImgSetBtn(CharIndex).Enabled = eValue
    End Sub

    Private Sub EventBGM_EnabledCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventBGM_EnabledCheck.CheckedChanged
        If IfSettingFlag Then Exit Sub
        ' Stored only outside IfSettingFlag; nothing else on the form reacts to it here.
        ps.EventBGM_Enabled = EventBGM_EnabledCheck.Checked
    End Sub

    Private Sub Life_UnVisibleCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Life_UnVisibleCheck.CheckedChanged
        If IfSettingFlag Then Exit Sub
        ' Same store-only pattern as the event BGM checkbox.
        ps.Life_UnVisible = Life_UnVisibleCheck.Checked
    End Sub

    Private Sub MW_FrameImgSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MW_FrameImgSetBtn.Click
        ' The frame image is drawn into MC_MsgWndPic, the master picture, and the returned path
        ' replaces ps.MW_FrameImg.
        ps.MW_FrameImg = ImgFileOpenDrawing(MW_FrameImgTxt, MW_FramePic, MC_MsgWndPic, ps.MW_FrameImg, True)
        md_MsgWnd.DrawMsgStr("メッセージを表示します。")

        For i As Integer = 0 To ps.EntryCount - 1
            ' Entries get the image only after the redraw above.
            MsgWndPic(i).Image = MC_MsgWndPic.Image   '画面用メッセージの背景画像に反映
        Next

    End Sub

    ''' <summary>
    ''' Message window counterpart of the info window colour button, with the result also copied to
    ''' every entry.
    ''' </summary>
    Private Sub MW_BgColorSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MW_BgColorSetBtn.Click
        If ColorDialog.ShowDialog() = DialogResult.OK Then    'ダイアログ表示。戻り地がＯＫなら
            '各値格納
            ps.MW_BgColor_A = ColorDialog.Color.A
            ps.MW_BgColor_R = ColorDialog.Color.R
            ps.MW_BgColor_G = ColorDialog.Color.G
            ps.MW_BgColor_B = ColorDialog.Color.B

            '各コントロールへ表示
            MW_BgColorLabel.BackColor = ColorDialog.Color

            If ps.MW_BgColorOpt Then
                ' The option forces alpha 150 on the master picture, whatever alpha was picked.
                MC_MsgWndPic.BackColor = Color.FromArgb(150, ps.MW_BgColor_R, ps.MW_BgColor_G, ps.MW_BgColor_B)
            Else
                MC_MsgWndPic.BackColor = MW_BgColorLabel.BackColor
            End If

            For i As Integer = 0 To ps.EntryCount - 1
                ' Entries copy the master's final colour, so they match whether or not the
                ' 150-alpha rule applied.
                MsgWndPic(i).BackColor = MC_MsgWndPic.BackColor
            Next

        End If

    End Sub

    Private Sub MW_BgColorTransparentSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MW_BgColorTransparentSetBtn.Click
        ' Alpha 0 white marks the colour as transparent; the option handler skips its 150-alpha
        ' path for this value.
        ps.MW_BgColor_A = 0
        ps.MW_BgColor_R = 255
        ps.MW_BgColor_G = 255
        ps.MW_BgColor_B = 255

        '各コントロールへ表示
        MW_BgColorLabel.BackColor = Color.FromArgb(ps.MW_BgColor_A, ps.MW_BgColor_R, ps.MW_BgColor_G, ps.MW_BgColor_B)
        MC_MsgWndPic.BackColor = MW_BgColorLabel.BackColor

        For i As Integer = 0 To ps.EntryCount - 1
            ' Copies the transparent colour to each entry picture.
            MsgWndPic(i).BackColor = MC_MsgWndPic.BackColor
        Next

    End Sub

    Private Sub MW_BgColorOptCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MW_BgColorOptCheck.CheckedChanged
        ' Ignored while IfSettingFlag is set.
        If IfSettingFlag Then Exit Sub

        ps.MW_BgColorOpt = MW_BgColorOptCheck.Checked
        If ps.MW_BgColorOpt = True Then
            '透過色が設定されていればオプションの透過を適用する
            'ゲーム起動時は透過色が未設定なのでエラー対策
            If ps.MW_BgColor_A <> 0 Then
                ' Not applied when alpha is 0, which leaves the master's current back colour in
                ' place.
                MC_MsgWndPic.BackColor = Color.FromArgb(150, ps.MW_BgColor_R, ps.MW_BgColor_G, ps.MW_BgColor_B)
            End If
        Else
            MC_MsgWndPic.BackColor = MW_BgColorLabel.BackColor
        End If

        For i As Integer = 0 To ps.EntryCount - 1
            ' Runs in every branch, so the entries take the master's colour even when the master
            ' itself did not change.
            MsgWndPic(i).BackColor = MC_MsgWndPic.BackColor
        Next

    End Sub

    ''' <summary>
    ''' Redraw and copy below run even when the dialog is cancelled.
    ''' </summary>
    Private Sub MW_FontColorSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MW_FontColorSetBtn.Click
        If ColorDialog.ShowDialog() = DialogResult.OK Then    'ダイアログ表示。戻り地がＯＫなら
            '各値格納
            ps.MW_FontColor_A = ColorDialog.Color.A
            ps.MW_FontColor_R = ColorDialog.Color.R
            ps.MW_FontColor_G = ColorDialog.Color.G
            ps.MW_FontColor_B = ColorDialog.Color.B

            '各コントロールへ表示
            MW_FontColorLabel.BackColor = ColorDialog.Color

            ' Hands the colour to md_MsgWnd so the following DrawMsgStr uses it.
            md_MsgWnd.FontColor = ColorDialog.Color   'フォントオブジェクトへ色設定値を格納

        End If

        md_MsgWnd.DrawMsgStr("メッセージを表示します。")

        For i As Integer = 0 To ps.EntryCount - 1
            ' Entries pick up the redrawn image.
            MsgWndPic(i).Image = MC_MsgWndPic.Image   '画面用メッセージの背景画像に反映
        Next

    End Sub

    Private Sub MW_FontStyleCmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MW_FontStyleCmb.SelectedIndexChanged
        If IfSettingFlag Then Exit Sub

        ' Same index-to-FontStyle mapping as the info window style combo.
        ps.MW_FontStyle = MW_FontStyleCmb.SelectedIndex

        Dim oldFnt As Font = md_MsgWnd.fnt
        ' The new font is assigned before the old one is disposed, as on the info window tab.
        md_MsgWnd.fnt = New Font(_FontFamily, _FontSize, ps.MW_FontStyle)
        If oldFnt IsNot Nothing Then oldFnt.Dispose()

        md_MsgWnd.DrawMsgStr("メッセージを表示します。")
        For i As Integer = 0 To ps.EntryCount - 1
            ' Each entry picture shows the redrawn master image.
            MsgWndPic(i).Image = MC_MsgWndPic.Image   '画面用メッセージの背景画像に反映
        Next

    End Sub

    '「フォントシャドウ色設定」ボタンクリック時処理
    Private Sub MW_ShadowColorSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MW_ShadowColorSetBtn.Click
        ' Stores the shadow colour only on OK; the redraw runs either way.
        If ColorDialog.ShowDialog() = DialogResult.OK Then    'ダイアログ表示。戻り地がＯＫなら
            '各値格納
            ps.MW_ShadowColor_A = ColorDialog.Color.A
            ps.MW_ShadowColor_R = ColorDialog.Color.R
            ps.MW_ShadowColor_G = ColorDialog.Color.G
            ps.MW_ShadowColor_B = ColorDialog.Color.B

            '各コントロールへ表示
            MW_ShadowColorLabel.BackColor = ColorDialog.Color

            ' md_MsgWnd keeps the shadow colour it draws with.
            md_MsgWnd.ShadowColor = ColorDialog.Color   'フォントオブジェクトへシャドウ色設定値を格納

        End If

        'メッセージウィンドウを再描画
        md_MsgWnd.DrawMsgStr("メッセージを表示します。")

        For i As Integer = 0 To ps.EntryCount - 1
            MsgWndPic(i).Image = MC_MsgWndPic.Image   '画面用メッセージの背景画像に反映
        Next

    End Sub

    '「フォントシャドウ描画オプション」チェック時処理
    Private Sub MW_ShadowOptCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MW_ShadowOptCheck.CheckedChanged
        If IfSettingFlag Then Exit Sub

        ' Mirrored into md_MsgWnd, which reads the flag when it draws.
        ps.MW_ShadowOpt = MW_ShadowOptCheck.Checked
        md_MsgWnd.ShadowOpt = ps.MW_ShadowOpt   'メッセージウィンドウに反映

        'メッセージウィンドウを再描画
        md_MsgWnd.DrawMsgStr("メッセージを表示します。")

        For i As Integer = 0 To ps.EntryCount - 1
            ' Entries pick up the redrawn image.
            MsgWndPic(i).Image = MC_MsgWndPic.Image   '画面用メッセージの背景画像に反映
        Next

    End Sub

    '「矩形色設定」ボタンクリック時処理
    Private Sub MW_RectColorSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MW_RectColorSetBtn.Click
        ' Only stored and shown on its label; no preview is redrawn.
        If ColorDialog.ShowDialog() = DialogResult.OK Then    'ダイアログ表示。戻り地がＯＫなら
            '各値格納
            ps.MW_RectColor_A = ColorDialog.Color.A
            ps.MW_RectColor_R = ColorDialog.Color.R
            ps.MW_RectColor_G = ColorDialog.Color.G
            ps.MW_RectColor_B = ColorDialog.Color.B

            '各コントロールへ表示
            MW_RectColorLabel.BackColor = ColorDialog.Color

        End If

    End Sub

#End Region

#Region "「入力ウィンドウ」タブ関連処理"

    Private Sub IPW_FrameImgSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPW_FrameImgSetBtn.Click
        ' The frame is drawn into MC_InputWndPic, and the returned path replaces ps.IPW_FrameImg.
        ps.IPW_FrameImg = ImgFileOpenDrawing(IPW_FrameImgTxt, IPW_FramePic, MC_InputWndPic, ps.IPW_FrameImg, True)

        ' IPW_Prev 0 selects the text preview; unlike the colour handlers, any other value redraws
        ' the countdown without checking CountDownEffect.
        If ps.IPW_Prev = 0 Then
            Call DrawInputWndStr()  '入力ウィンドウＰＩＣに文字を描画
        Else
            Call DrawCountDownEffect()  'カウントダウン表示
        End If
    End Sub

    ''' <summary>
    ''' Input window counterpart of the background colour button, copying the result to every entry.
    ''' </summary>
    Private Sub IPW_BgColorSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPW_BgColorSetBtn.Click
        If ColorDialog.ShowDialog() = DialogResult.OK Then    'ダイアログ表示。戻り地がＯＫなら
            '各値格納
            ps.IPW_BgColor_A = ColorDialog.Color.A
            ps.IPW_BgColor_R = ColorDialog.Color.R
            ps.IPW_BgColor_G = ColorDialog.Color.G
            ps.IPW_BgColor_B = ColorDialog.Color.B

            '各コントロールへ表示
            IPW_BgColorLabel.BackColor = ColorDialog.Color

            If ps.IPW_BgColorOpt Then
                ' The option forces alpha 150, as on the other tabs.
                MC_InputWndPic.BackColor = Color.FromArgb(150, ps.IPW_BgColor_R, ps.IPW_BgColor_G, ps.IPW_BgColor_B)
            Else
                MC_InputWndPic.BackColor = IPW_BgColorLabel.BackColor
            End If

            For i As Integer = 0 To ps.EntryCount - 1
                ' Each entry takes the master picture's final colour.
                InputWndPic(i).BackColor = MC_InputWndPic.BackColor
            Next


        End If
    End Sub

    Private Sub IPW_BgColorTransparentSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPW_BgColorTransparentSetBtn.Click
        ' Alpha 0 white marks the colour as transparent for the option check.
        ps.IPW_BgColor_A = 0
        ps.IPW_BgColor_R = 255
        ps.IPW_BgColor_G = 255
        ps.IPW_BgColor_B = 255

        '各コントロールへ表示
        IPW_BgColorLabel.BackColor = Color.FromArgb(ps.IPW_BgColor_A, ps.IPW_BgColor_R, ps.IPW_BgColor_G, ps.IPW_BgColor_B)
        MC_InputWndPic.BackColor = IPW_BgColorLabel.BackColor

        For i As Integer = 0 To ps.EntryCount - 1
            ' Entry pictures share the transparent colour.
            InputWndPic(i).BackColor = MC_InputWndPic.BackColor
        Next

    End Sub

    Private Sub IPW_BgColorOptCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPW_BgColorOptCheck.CheckedChanged
        ' Ignored while IfSettingFlag is set.
        If IfSettingFlag Then Exit Sub

        ps.IPW_BgColorOpt = IPW_BgColorOptCheck.Checked
        If ps.IPW_BgColorOpt = True Then
            '透過色が設定されていればオプションの透過を適用する
            'ゲーム起動時は透過色が未設定なのでエラー対策
            If ps.IPW_BgColor_A <> 0 Then
                ' Skipped when alpha is 0, which leaves the current colour on the master.
                MC_InputWndPic.BackColor = Color.FromArgb(150, ps.IPW_BgColor_R, ps.IPW_BgColor_G, ps.IPW_BgColor_B)
            End If
        Else
            MC_InputWndPic.BackColor = IPW_BgColorLabel.BackColor
        End If

        For i As Integer = 0 To ps.EntryCount - 1
            ' Runs in every branch to keep the entries in step with the master.
            InputWndPic(i).BackColor = MC_InputWndPic.BackColor
        Next

    End Sub

    ''' <summary>
    ''' Stores the basic text colour on OK; the preview refresh below runs either way.
    ''' </summary>
    Private Sub IPW_BasicColorSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPW_BasicColorSetBtn.Click
        If ColorDialog.ShowDialog() = DialogResult.OK Then    'ダイアログ表示。戻り地がＯＫなら
            '各値格納
            ps.IPW_FontColor_A = ColorDialog.Color.A
            ps.IPW_FontColor_R = ColorDialog.Color.R
            ps.IPW_FontColor_G = ColorDialog.Color.G
            ps.IPW_FontColor_B = ColorDialog.Color.B

            '各コントロールへ表示
            IPW_BasicColorLabel.BackColor = ColorDialog.Color

        End If

        ' Text preview for IPW_Prev 0; otherwise the countdown is redrawn only when
        ' CountDownEffect is 1, and neither is drawn in any other case.
        If ps.IPW_Prev = 0 Then
            Call DrawInputWndStr()  '入力ウィンドウＰＩＣに文字を描画
        ElseIf ps.CountDownEffect = 1 Then
            Call DrawCountDownEffect()  'カウントダウン表示
        End If

    End Sub

    ''' <summary>
    ''' Only stored and shown on its label; no preview is redrawn.
    ''' </summary>
    Private Sub IPW_TypeMissColorSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPW_TypeMissColorSetBtn.Click
        If ColorDialog.ShowDialog() = DialogResult.OK Then    'ダイアログ表示。戻り地がＯＫなら
            '各値格納
            ps.IPW_TypeMissColor_A = ColorDialog.Color.A
            ps.IPW_TypeMissColor_R = ColorDialog.Color.R
            ps.IPW_TypeMissColor_G = ColorDialog.Color.G
            ps.IPW_TypeMissColor_B = ColorDialog.Color.B

            '各コントロールへ表示
            IPW_TypeMissColorLabel.BackColor = ColorDialog.Color

        End If

    End Sub

    ''' <summary>
    ''' Store-and-label only, like the typing-miss colour.
    ''' </summary>
    Private Sub IPW_AfterColorSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPW_AfterColorSetBtn.Click
        If ColorDialog.ShowDialog() = DialogResult.OK Then    'ダイアログ表示。戻り地がＯＫなら
            '各値格納
            ps.IPW_AfterColor_A = ColorDialog.Color.A
            ps.IPW_AfterColor_R = ColorDialog.Color.R
            ps.IPW_AfterColor_G = ColorDialog.Color.G
            ps.IPW_AfterColor_B = ColorDialog.Color.B

            '各コントロールへ表示
            IPW_AfterColorLabel.BackColor = ColorDialog.Color

        End If

    End Sub


    ''' <summary>
    ''' Stores the shadow colour on OK, then refreshes the preview under the same rule as the basic
    ''' colour.
    ''' </summary>
    Private Sub IPW_ShadowColorSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPW_ShadowColorSetBtn.Click
        If ColorDialog.ShowDialog() = DialogResult.OK Then    'ダイアログ表示。戻り地がＯＫなら
            '各値格納
            ps.IPW_ShadowColor_A = ColorDialog.Color.A
            ps.IPW_ShadowColor_R = ColorDialog.Color.R
            ps.IPW_ShadowColor_G = ColorDialog.Color.G
            ps.IPW_ShadowColor_B = ColorDialog.Color.B

            '各コントロールへ表示
            IPW_ShadowColorLabel.BackColor = ColorDialog.Color

        End If

        If ps.IPW_Prev = 0 Then
            Call DrawInputWndStr()  '入力ウィンドウＰＩＣに文字を描画
        ElseIf ps.CountDownEffect = 1 Then
            Call DrawCountDownEffect()  'カウントダウン表示
        End If

    End Sub

    Private Sub IPW_ShadowOptCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPW_ShadowOptCheck.CheckedChanged
        ' Ignored while IfSettingFlag is set.
        If IfSettingFlag Then Exit Sub

        ' Only ps is updated here before the preview refresh below.
        ps.IPW_ShadowOpt = IPW_ShadowOptCheck.Checked

        If ps.IPW_Prev = 0 Then
            Call DrawInputWndStr()  '入力ウィンドウＰＩＣに文字を描画
        ElseIf ps.CountDownEffect = 1 Then
            Call DrawCountDownEffect()  'カウントダウン表示
        End If

    End Sub

#End Region

End Class
