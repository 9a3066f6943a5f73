' Drives the character-select screen editor: its handlers copy each checkbox, radio, button and
' numeric choice into the shared settings object ps, then rebuild the preview pictures. Rendering
' runs in a fixed order. DrawSelectBtnPic paints every visible selection button into
' TempSelectBtnPic in z-order. DrawCharInfoPic, DrawCharDecidPic and DrawInfoWndBgPic then cut
' their own rectangles out of that image, so the boxes on top appear to show what lies beneath
' them. Z-order edits keep ps.SelectBtn_ZOrder a ranking from 0 to EntryCount-1 and rebuild
' TempSelectBtn_ZOrder, the reverse map the painter walks. Many handlers exit or skip drawing
' while IfSettingFlag is True, and skip redrawing while ScrSizeSettingFlag is True.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Multiplies every screen-layout numeric box by Ratio, for example 0.5 when the screen shrinks
    ''' to half. Positions are scaled as they are, while sizes pass through ModDec so they never
    ''' fall under 1: a width of 1 times 0.5 gives 0.5 and is stored as 1. Each assignment that
    ''' changes a value raises ValueChanged. For the selection button and info image boxes, the
    ''' handlers in this class then copy the value into ps and move or resize the preview.
    ''' </summary>
    Private Sub SetUserCtrlProperty(ByVal Ratio As Double)
        'このサブルーチンは、ユーザーコントロールプロパティを設定します。

        If IfSettingFlag = True Then Exit Sub

        'ユーザーコントロール「スタートボタン」の位置。
        StartBtnLeftTxt.Value = StartBtnLeftTxt.Value * Ratio
        StartBtnTopTxt.Value = StartBtnTopTxt.Value * Ratio

        'ユーザーコントロール「終了ボタン」の位置。
        ExitBtnLeftTxt.Value = ExitBtnLeftTxt.Value * Ratio
        ExitBtnTopTxt.Value = ExitBtnTopTxt.Value * Ratio

        'ユーザーコントロール「エキストラボタン」の位置。
        ExtraBtnLeftTxt.Value = ExtraBtnLeftTxt.Value * Ratio
        ExtraBtnTopTxt.Value = ExtraBtnTopTxt.Value * Ratio

        'ユーザーコントロール「タイトルボタン」のサイズ。
        T_BtnWidthTxt.Value = ModDec(T_BtnWidthTxt.Value * Ratio)     '幅。
        T_BtnHeightTxt.Value = ModDec(T_BtnHeightTxt.Value * Ratio)        '高さ。

        Dim i As Integer
        ' Only the first EntryCount buttons are scaled. Their positions are scaled before the
        ' shared button size below, so the edge checks in SelectBtnLeftTxt_ValueChanged and
        ' SelectBtnTopTxt_ValueChanged compare against the size that is still unscaled.
        For i = 0 To ps.EntryCount - 1
            'ユーザーコントロール「キャラ選択ボタン」の位置。
            SelectBtnLeftTxt(i).Value = SelectBtnLeftTxt(i).Value * Ratio
            SelectBtnTopTxt(i).Value = SelectBtnTopTxt(i).Value * Ratio
        Next

        'ユーザーコントロール「キャラ選択ボタン」のサイズ。
        SelectBtnWidthTxt.Value = ModDec(SelectBtnWidthTxt.Value * Ratio)     '幅。
        SelectBtnHeightTxt.Value = ModDec(SelectBtnHeightTxt.Value * Ratio)        '高さ。

        'ユーザーコントロール「情報エリア」の位置。
        InfoImgLeftTxt.Value = InfoImgLeftTxt.Value * Ratio           '左上を原点とするX軸座標値。
        InfoImgTopTxt.Value = InfoImgTopTxt.Value * Ratio           '左上を原点とするY軸座標値。

        'ユーザーコントロール「情報エリア」のサイズ。
        InfoImgWidthTxt.Value = ModDec(InfoImgWidthTxt.Value * Ratio)      '幅。
        InfoImgHeightTxt.Value = ModDec(InfoImgHeightTxt.Value * Ratio)     '高さ。

        'ユーザーコントロール「決定ボタン」の位置。
        DecidImgLeftTxt.Value = DecidImgLeftTxt.Value * Ratio         '左上を原点とするX軸座標値。
        DecidImgTopTxt.Value = DecidImgTopTxt.Value * Ratio          '左上を原点とするY軸座標値。

        'ユーザーコントロール「決定ボタン」のサイズ。
        DecidImgWidthTxt.Value = ModDec(DecidImgWidthTxt.Value * Ratio)     '幅。
        DecidImgHeightTxt.Value = ModDec(DecidImgHeightTxt.Value * Ratio)    '高さ。

        'ユーザーコントロール「情報ウィンドウ」の位置。
        InfoWndLeftTxt.Value = InfoWndLeftTxt.Value * Ratio           '左上を原点とするX軸座標値。
        InfoWndTopTxt.Value = InfoWndTopTxt.Value * Ratio           '左上を原点とするY軸座標値。

        'ユーザーコントロール「情報ウィンドウ」のサイズ。
        InfoWndWidthTxt.Value = ModDec(InfoWndWidthTxt.Value * Ratio)      '幅。
        InfoWndHeightTxt.Value = ModDec(InfoWndHeightTxt.Value * Ratio)     '高さ。


        'ユーザーコントロール「カウントダウンイメージ」のサイズ。
        CountDownImgWidthTxt.Value = ModDec(CountDownImgWidthTxt.Value * Ratio)   '幅。
        CountDownImgHeightTxt.Value = ModDec(CountDownImgHeightTxt.Value * Ratio)  '高さ。

        'ユーザーコントロール「キャラスタンドのサイズ」。
        StandImgWidthTxt.Value = ModDec(StandImgWidthTxt.Value * Ratio)       '幅。
        StandImgHeightTxt.Value = ModDec(StandImgHeightTxt.Value * Ratio)      '高さ。

    End Sub

    ''' <summary>
    ''' Returns a scaled size as a Decimal for a NumericUpDown, raising anything below 1 to 1 so a
    ''' shrink never gives a zero or negative size. Values of 1 or more, fractions such as 12.5
    ''' included, pass through unchanged.
    ''' </summary>
    Private Function ModDec(ByVal Value As Double) As Decimal
        If Value < 1 Then Value = 1
        Return Value
    End Function

    ''' <summary>
    ''' Only records the flag in ps; no preview is redrawn for this option.
    ''' </summary>
    Private Sub SelectForm_UnEnabledCheck_CheckedChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectForm_UnEnabledCheck.CheckedChanged
        '選択画面を描画しない。

        ps.SelectForm_UnEnabled = SelectForm_UnEnabledCheck.Checked
    End Sub

    Private Sub InfoPic_UnEnabledCheck_CheckedChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoPic_UnEnabledCheck.CheckedChanged
        '情報エリア非表示（キャラの情報を表示しない）

        ps.InfoPic_UnEnabled = InfoPic_UnEnabledCheck.Checked

        ' Hiding the info area still redraws the info-window background when that window is shown,
        ' because DrawInfoWndBgPic then leaves the info and decision images out of its backdrop.
        If ps.InfoPic_UnEnabled = True Then
            If IfSettingFlag = False Then
                If InfoWnd_UnEnabledCheck.Checked = False Then DrawInfoWndBgPic() '情報ウィンドウ背景。
            End If

            CharInfoPic.Visible = False
            CharDecidPic.Visible = False
            ' InfoGraphicsField is disabled together with the pictures, so its settings cannot be
            ' edited while the area is hidden.
            InfoGraphicsField.Enabled = False
        Else
            '情報エリア。
            If IfSettingFlag = False Then
                If InfoImgPrevMode1.Checked = True Then
                    DrawCharInfoPic()
                Else
                    DrawCharDecidPic()
                End If

                '情報ウィンドウ背景。
                If InfoWnd_UnEnabledCheck.Checked = False Then DrawInfoWndBgPic()
            End If

            ' Visibility follows ps.InfoImgPrevMode, which the mode radio handlers set to 0 for
            ' the info image and 1 for the decision image. The drawing above follows the
            ' InfoImgPrevMode1 radio directly.
            If ps.InfoImgPrevMode = 0 Then
                CharInfoPic.Visible = True
            ElseIf ps.InfoImgPrevMode = 1 Then
                CharDecidPic.Visible = True
            End If

            InfoGraphicsField.Enabled = True
        End If
    End Sub

    Private Sub InfoWnd_UnEnabledCheck_CheckedChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoWnd_UnEnabledCheck.CheckedChanged
        '情報ウィンドウ非表示（キャラの名前、経歴、戦績を表示しない）

        ps.InfoWnd_UnEnabled = InfoWnd_UnEnabledCheck.Checked

        ' Hiding only hides the background picture and disables its settings group. Showing
        ' redraws it first, outside settings loading, so it matches the current buttons and info
        ' image.
        If ps.InfoWnd_UnEnabled = True Then
            InfoWndBgPic.Visible = False
            InfoWndField.Enabled = False
        Else
            '情報ウィンドウ背景。
            If IfSettingFlag = False Then DrawInfoWndBgPic()
            InfoWndBgPic.Visible = True
            InfoWndField.Enabled = True

        End If
    End Sub

    Private Sub SelectBtn_MonoEffectCheck_CheckedChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectBtn_MonoEffectCheck.CheckedChanged
        'キャラ選択ボタンをモノトーン（グレースケール）効果で表示する。

        ps.SelectBtn_MonoEffect = SelectBtn_MonoEffectCheck.Checked

        ' The grayscale switch changes every button image, and the info pictures and window
        ' background are cut from the button composite. All three are therefore rebuilt, composite
        ' first.
        If IfSettingFlag = False Then
            'キャラ選択ボタン。
            DrawSelectBtnPic()

            '情報エリア。
            If InfoPic_UnEnabledCheck.Checked = False Then
                If InfoImgPrevMode1.Checked = True Then
                    DrawCharInfoPic()
                Else
                    DrawCharDecidPic()
                End If
            End If

            '情報ウィンドウ背景。
            If InfoWnd_UnEnabledCheck.Checked = False Then DrawInfoWndBgPic()
        End If
    End Sub

    ''' <summary>
    ''' Only records the flag in ps; the preview is not redrawn here.
    ''' </summary>
    Private Sub SelectBtn_UnVisibleCheck_CheckedChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectBtn_UnVisibleCheck.CheckedChanged
        'キャラ選択ボタンを表示しない（デフォルトボタンのみ表示）

        ps.SelectBtn_UnVisible = SelectBtn_UnVisibleCheck.Checked
    End Sub

    ''' <summary>
    ''' The value returned by ImgFileOpenDrawing, which is also given the current setting, is stored
    ''' in ps.SelectBgImg. ImageCopy is then called from TempSelectBgPic to SelectBgPic.
    ''' </summary>
    Private Sub SelectBgImgSetBtn_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectBgImgSetBtn.Click
        'キャラ選択背景イメージ。

        ps.SelectBgImg = ImgFileOpenDrawing(SelectBgImgTxt, TempSelectBgPic, SelectBgPic, ps.SelectBgImg, False)
        ImageCopy(TempSelectBgPic, SelectBgPic)
    End Sub

    ''' <summary>
    ''' Only an OK result changes anything. The four ARGB channels are stored separately in ps, and
    ''' the same colour is shown on the sample label and the background preview.
    ''' </summary>
    Private Sub SelectBgColorSetBtn_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectBgColorSetBtn.Click
        'キャラ選択背景色。

        If ColorDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ps.SelectBgColor_A = ColorDialog.Color.A
            ps.SelectBgColor_R = ColorDialog.Color.R
            ps.SelectBgColor_G = ColorDialog.Color.G
            ps.SelectBgColor_B = ColorDialog.Color.B
            SelectBgColorLabel.BackColor = ColorDialog.Color
            SelectBgPic.BackColor = ColorDialog.Color
        End If
    End Sub

    ''' <summary>
    ''' Alpha 0 makes the colour fully transparent whatever the RGB channels hold; they are set to
    ''' white, so the stored colour is transparent white.
    ''' </summary>
    Private Sub SelectBgColorTransparentSetBtn_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectBgColorTransparentSetBtn.Click
        '背景色を透明に設定する。

        ps.SelectBgColor_A = 0
        ps.SelectBgColor_R = 255
        ps.SelectBgColor_G = 255
        ps.SelectBgColor_B = 255
        ' FromArgb rebuilds the colour from the stored channels, so the label and preview show
        ' exactly what ps holds.
        SelectBgColorLabel.BackColor = System.Drawing.Color.FromArgb(ps.SelectBgColor_A, ps.SelectBgColor_R, ps.SelectBgColor_G, ps.SelectBgColor_B)
        SelectBgPic.BackColor = SelectBgColorLabel.BackColor
    End Sub

    ''' <summary>
    ''' SourceControl is the picture box the context menu was opened on; its Tag holds the button
    ''' number, converted here to Short.
    ''' </summary>
    Private Sub 最前面へ移動ToolStripMenuItem_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 最前面へ移動ToolStripMenuItem.Click
        'Zオーダー（視覚の奥行）を前に移動する。

        Dim Ctrl As PictureBox = ContextMenuStrip.SourceControl
        Dim i As Short = Ctrl.Tag

        'Zオーダーを操作
        SelectBtn_BringToFront(i)
    End Sub

    Private Sub 最背面へ移動ToolStripMenuItem_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 最背面へ移動ToolStripMenuItem.Click
        'Zオーダー（視覚の奥行）を後ろに移動する。

        Dim Ctrl As PictureBox = ContextMenuStrip.SourceControl
        Dim i As Short = Ctrl.Tag

        'Zオーダーを操作
        SelectBtn_SendToBack(i)
    End Sub

    ''' <summary>
    ''' Moves button CharIndex to the top rank, EntryCount-1, and shifts every rank above its old
    ''' one down by one, so the ranks stay a permutation of 0 to EntryCount-1. Example with four
    ''' buttons ranked 0,1,2,3 and CharIndex 1: button 1 becomes 3, and buttons 2 and 3 drop to 1
    ''' and 2, giving 0,3,1,2. A button already on top causes no change and no redraw.
    ''' </summary>
    Private Sub SelectBtn_BringToFront(ByVal CharIndex As Integer)
        'Zオーダー（視覚の奥行）を前に移動する。

        Dim index2 As Integer

        'コントロールの現在のzオーダー
        Dim cur_idx As Integer

        'コントロールの現在のzオーダーを検索
        cur_idx = ps.SelectBtn_ZOrder(CharIndex)

        '現在位置が最上部以外ならば
        If cur_idx < ps.EntryCount - 1 Then

            '他のコントロールのzオーダーを整理
            For index2 = 0 To ps.EntryCount - 1
                If index2 = CharIndex Then
                    ps.SelectBtn_ZOrder(index2) = ps.EntryCount - 1
                Else
                    If ps.SelectBtn_ZOrder(index2) > cur_idx Then _
                    ps.SelectBtn_ZOrder(index2) -= 1
                End If
            Next

            'Zオーダーを操作
            SelectBtn_CtrlReArrange()
        End If
    End Sub

    ''' <summary>
    ''' Works like SelectBtn_BringToFront in the other direction: button CharIndex takes rank 0 and
    ''' every rank below its old one rises by one. Example with ranks 0,1,2,3 and CharIndex 2:
    ''' button 2 becomes 0, and buttons 0 and 1 rise to 1 and 2, giving 1,2,0,3. A button already at
    ''' rank 0 is left alone.
    ''' </summary>
    Private Sub SelectBtn_SendToBack(ByVal CharIndex As Integer)
        'Zオーダー（視覚の奥行）を後ろに移動する。

        Dim index2 As Integer

        'コントロールの現在のzオーダー
        Dim cur_idx As Integer

        'コントロールの現在のzオーダーを検索
        cur_idx = ps.SelectBtn_ZOrder(CharIndex)

        '現在位置が最下部以外ならば
        If cur_idx > 0 Then

            '他のコントロールのzオーダーを整理
            For index2 = 0 To ps.EntryCount - 1
                If index2 = CharIndex Then
                    ps.SelectBtn_ZOrder(index2) = 0
                Else
                    If ps.SelectBtn_ZOrder(index2) < cur_idx Then _
                    ps.SelectBtn_ZOrder(index2) += 1
                End If
            Next

            'Zオーダーを操作
            SelectBtn_CtrlReArrange()
        End If
    End Sub

    ''' <summary>
    ''' Applies ps.SelectBtn_ZOrder to the real controls and fills TempSelectBtn_ZOrder, which maps
    ''' a rank to a button number. Ranks are visited from highest to lowest and each matching button
    ''' is sent to the back, so the rank-0 button ends behind all the others and the top rank in
    ''' front. With ranks 0,3,1,2 the map becomes 0,2,3,1. The preview is then redrawn, because the
    ''' composite depends on this map.
    ''' </summary>
    Private Sub SelectBtn_CtrlReArrange()
        'ZOrder番号毎のコントロールの整理。

        Dim ctrl_z_number As Integer
        Dim ctrl_index As Integer

        'ZOrder番号毎のコントロールを整理
        For ctrl_z_number = ps.EntryCount - 1 To 0 Step -1
            For ctrl_index = 0 To ps.EntryCount - 1
                If ps.SelectBtn_ZOrder(ctrl_index) = ctrl_z_number Then
                    SelectBtnPic(ctrl_index).SendToBack()
                    TempSelectBtn_ZOrder(ctrl_z_number) = ctrl_index
                    ' Exit For stops at the first button holding this rank; in a valid permutation
                    ' exactly one button holds it.
                    Exit For
                End If
            Next
        Next

        '画像を描画。
        SelectForm_ImgReDraw()
    End Sub

    ''' <summary>
    ''' Rebuilds the whole preview in dependency order. The button composite comes first, because
    ''' the info picture and the window background both copy from TempSelectBtnPic.Image.
    ''' </summary>
    Private Sub SelectForm_ImgReDraw()
        'キャラセレクト画面の画像を再描画する。

        'キャラ選択ボタン。
        DrawSelectBtnPic()

        '情報エリア。
        If InfoPic_UnEnabledCheck.Checked = False Then
            If InfoImgPrevMode1.Checked = True Then
                DrawCharInfoPic()
            Else
                DrawCharDecidPic()
            End If
        End If

        '情報ウィンドウ背景。
        If InfoWnd_UnEnabledCheck.Checked = False Then DrawInfoWndBgPic()
    End Sub

    ''' <summary>
    ''' Paints the buttons into a fresh bitmap on TempSelectBtnPic, walking TempSelectBtn_ZOrder
    ''' from rank 0 upward so higher ranks are drawn over lower ones. Buttons for which
    ''' CharBtnVisible is False are skipped. CompoundPic first rebuilds each visible button's own
    ''' picture from the composite as painted so far, giving it the buttons beneath as a backdrop.
    ''' The button's image is then drawn onto the composite at the button's position and size.
    ''' </summary>
    Private Sub DrawSelectBtnPic()
        'キャラ選択ボタンを描画する。

        Dim g As System.Drawing.Graphics
        Dim i As Integer

        With TempSelectBtnPic
            .Refresh()
            .Image = New System.Drawing.Bitmap(.Width, .Height)
            g = System.Drawing.Graphics.FromImage(.Image)

            'キャラ選択ボタンのイメージを表示する。
            For i = 0 To ps.EntryCount - 1
                With SelectBtnPic(TempSelectBtn_ZOrder(i))
                    If CharBtnVisible(TempSelectBtn_ZOrder(i)) Then
                        ' The on-screen button copies the border style of its source box
                        ' SelectPic, which carries the transparent or opaque setting.
                        If SelectPic(TempSelectBtn_ZOrder(i)).BorderStyle = System.Windows.Forms.BorderStyle.None Then
                            .BorderStyle = System.Windows.Forms.BorderStyle.None
                        Else
                            .BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
                        End If

                        ' With the grayscale option on, both CompoundPic and the composite receive
                        ' the result of PictureDraw.MonotoneEffect on the source image instead of
                        ' the image itself.
                        If SelectBtn_MonoEffectCheck.Checked = True Then
                            CompoundPic(SelectBtnPic(TempSelectBtn_ZOrder(i)), PictureDraw.MonotoneEffect(SelectPic(TempSelectBtn_ZOrder(i)).Image, 0), TempSelectBtnPic.Image)
                            g.DrawImage(PictureDraw.MonotoneEffect(SelectPic(TempSelectBtn_ZOrder(i)).Image, 0), .Left, .Top, .Width, .Height)
                        Else
                            CompoundPic(SelectBtnPic(TempSelectBtn_ZOrder(i)), SelectPic(TempSelectBtn_ZOrder(i)).Image, TempSelectBtnPic.Image)
                            g.DrawImage(SelectPic(TempSelectBtn_ZOrder(i)).Image, .Left, .Top, .Width, .Height)
                        End If
                    End If
                End With
            Next

            g.Dispose()
        End With
    End Sub

    ''' <summary>
    ''' Gives picture box p its own backdrop. It draws the region of TempImg under p's Left, Top,
    ''' Width and Height at 0,0 in a new bitmap, then stretches Img over it. Example: for a 64 by 48
    ''' box at 100,50, pixels 100 to 163 across and 50 to 97 down of TempImg form the backdrop. The
    ''' region is taken from p's own bounds, so TempImg must share the coordinate space of p's
    ''' parent.
    ''' </summary>
    Private Sub CompoundPic(ByVal p As PictureBox, ByVal Img As Image, ByVal TempImg As Image)
        'キャラ選択ボタンの画像を合成する。

        With p
            .Refresh()
            .Image = New System.Drawing.Bitmap(.Width, .Height)
            Dim g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(.Image)

            Dim r As System.Drawing.Rectangle = New System.Drawing.Rectangle(.Left, .Top, .Width, .Height)
            g.DrawImage(TempImg, 0, 0, r, System.Drawing.GraphicsUnit.Pixel)

            g.DrawImage(Img, 0, 0, .Width, .Height)

            g.Dispose()
        End With
    End Sub

    ''' <summary>
    ''' Builds the info preview the same way as CompoundPic: the region of the button composite
    ''' under CharInfoPic, then InfoPic's image stretched over it. TempSelectBtnPic.Image must
    ''' already hold a current composite, so DrawSelectBtnPic has to run first whenever the buttons
    ''' changed.
    ''' </summary>
    Private Sub DrawCharInfoPic()
        '選択されたキャラの情報イメージ。

        With CharInfoPic
            .Refresh()
            .Image = New System.Drawing.Bitmap(.Width, .Height)
            Dim g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(.Image)

            '透過・非透過情報を設定する。
            If InfoPic.BorderStyle = System.Windows.Forms.BorderStyle.None Then
                .BorderStyle = System.Windows.Forms.BorderStyle.None
            Else
                .BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            End If

            Dim r As System.Drawing.Rectangle = New System.Drawing.Rectangle(.Left, .Top, .Width, .Height)
            g.DrawImage(TempSelectBtnPic.Image, 0, 0, r, System.Drawing.GraphicsUnit.Pixel)

            g.DrawImage(InfoPic.Image, 0, 0, .Width, .Height)

            g.Dispose()
        End With
    End Sub

    ''' <summary>
    ''' Same steps as DrawCharInfoPic, but lays DecidPic's image over the backdrop on CharDecidPic.
    ''' </summary>
    Private Sub DrawCharDecidPic()
        '決定された時のキャラの情報。

        With CharDecidPic
            .Refresh()
            .Image = New System.Drawing.Bitmap(.Width, .Height)
            Dim g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(.Image)

            '透過・非透過情報を設定する。
            If DecidPic.BorderStyle = System.Windows.Forms.BorderStyle.None Then
                .BorderStyle = System.Windows.Forms.BorderStyle.None
            Else
                .BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            End If

            Dim r As System.Drawing.Rectangle = New System.Drawing.Rectangle(.Left, .Top, .Width, .Height)
            g.DrawImage(TempSelectBtnPic.Image, 0, 0, r, System.Drawing.GraphicsUnit.Pixel)

            g.DrawImage(DecidPic.Image, 0, 0, .Width, .Height)

            g.Dispose()
        End With
    End Sub

    ''' <summary>
    ''' Builds the info-window background in two passes. First, TempInfoWndBgPic gets the whole
    ''' button composite stretched to its size. Unless the info area is hidden, it also gets the
    ''' info or decision image at that preview's on-screen rectangle, chosen by the InfoImgPrevMode1
    ''' radio. Second, InfoWndBgPic takes the region of that image under its own bounds, so the
    ''' window appears to sit over the buttons and the info picture.
    ''' </summary>
    Private Sub DrawInfoWndBgPic()
        '情報ウィンドウ背景を描画する。

        With TempInfoWndBgPic
            .Refresh()
            .Image = New System.Drawing.Bitmap(.Width, .Height)
            Dim g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(.Image)

            If InfoPic_UnEnabledCheck.Checked = False Then
                If InfoImgPrevMode1.Checked = True Then
                    g.DrawImage(TempSelectBtnPic.Image, 0, 0, .Width, .Height)
                    g.DrawImage(InfoPic.Image, CharInfoPic.Left, CharInfoPic.Top, CharInfoPic.Width, CharInfoPic.Height)
                Else
                    g.DrawImage(TempSelectBtnPic.Image, 0, 0, .Width, .Height)
                    g.DrawImage(DecidPic.Image, CharDecidPic.Left, CharDecidPic.Top, CharDecidPic.Width, CharDecidPic.Height)
                End If
            Else
                g.DrawImage(TempSelectBtnPic.Image, 0, 0, .Width, .Height)
            End If

            g.Dispose()
        End With

        With InfoWndBgPic
            .Refresh()
            .Image = New System.Drawing.Bitmap(.Width, .Height)
            Dim g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(.Image)

            ' The source rectangle is InfoWndBgPic's own position, the same cut-out rule used for
            ' the button and info pictures.
            Dim r As System.Drawing.Rectangle = New System.Drawing.Rectangle(.Left, .Top, .Width, .Height)
            g.DrawImage(TempInfoWndBgPic.Image, 0, 0, r, System.Drawing.GraphicsUnit.Pixel)

            g.Dispose()
        End With
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it is attached at run time; the sending button's Tag holds the
    ''' entry number. The chosen image is stored for that entry, loaded through ImgFileOpenDrawing
    ''' with SelectPic and SelectBtnPic, and the whole preview is rebuilt, because the composite and
    ''' everything cut from it include this button.
    ''' </summary>
    Private Sub SelectBtnImgSetBtn_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs)
        'キャラ選択ボタンイメージ。（デフォルトボタン以外）

        Dim i As Short = CType(sender, Button).Tag

        ps.SelectBtnImg(i) = ImgFileOpenDrawing(SelectBtnImgTxt(i), SelectPic(i), SelectBtnPic(i), ps.SelectBtnImg(i), True)

        SelectForm_ImgReDraw()
    End Sub

    ''' <summary>
    ''' Only stores the rollover image setting for the entry. The rollover image is not drawn into
    ''' the preview, so nothing is redrawn.
    ''' </summary>
    Private Sub Ro_SelectBtnImgSetBtn_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs)
        'ロールオーバーキャラ選択ボタンイメージ。（デフォルトボタン以外）

        Dim i As Short = CType(sender, Button).Tag

        ps.Ro_SelectBtnImg(i) = ImgFileOpen(Ro_SelectBtnImgTxt(i), ps.Ro_SelectBtnImg(i))
    End Sub

    Private Sub SelectBtnLeftTxt_ValueChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs)
        'キャラ選択ボタンの位置。

        'Tag: ボタンNo。

        Dim i As Short = CType(sender, NumericUpDown).Tag

        If IfSettingFlag = True Then Exit Sub

        ' The button moves only if its right edge, Left plus the button width, stays within the
        ' box's Maximum. Otherwise the value is stepped down by one, which raises this handler
        ' again, so it keeps stepping until the button fits: with Maximum 640 and width 100,
        ' entering 545 ends at 540. ps.SelectBtn_Point is updated only for a value that fits.
        If SelectBtnLeftTxt(i).Value + SelectBtnPic(i).Width <= SelectBtnLeftTxt(i).Maximum Then
            ps.SelectBtn_Point(i).X = SelectBtnLeftTxt(i).Value
            SelectBtnPic(i).Left = ps.SelectBtn_Point(i).X        'ボタンの左上座標を指定。
        Else
            SelectBtnLeftTxt(i).Value = SelectBtnLeftTxt(i).Value - 1
        End If

        ' Redrawing is skipped while ScrSizeSettingFlag is True, so changing many values at once
        ' does not repaint for each one.
        If ScrSizeSettingFlag = False Then SelectForm_ImgReDraw() '画像を描画。
    End Sub

    Private Sub SelectBtnTopTxt_ValueChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs)
        'キャラ選択ボタンの位置。

        'Tag: ボタンNo。

        Dim i As Short = CType(sender, NumericUpDown).Tag

        If IfSettingFlag = True Then Exit Sub

        ' Same bound rule vertically: Top plus the button height must not pass Maximum, or the
        ' value steps down by one until it fits.
        If SelectBtnTopTxt(i).Value + SelectBtnPic(i).Height <= SelectBtnTopTxt(i).Maximum Then
            ps.SelectBtn_Point(i).Y = SelectBtnTopTxt(i).Value
            SelectBtnPic(i).Top = ps.SelectBtn_Point(i).Y        'ボタンの左上座標を指定。
        Else
            SelectBtnTopTxt(i).Value = SelectBtnTopTxt(i).Value - 1
        End If

        If ScrSizeSettingFlag = False Then SelectForm_ImgReDraw() '画像を描画。
    End Sub

    ''' <summary>
    ''' Starts a drag on a left click and records the grab point inside the button; IsDragging and
    ''' DiffPoint are shared with the CharInfoPic drag handlers.
    ''' </summary>
    Private Sub SelectBtnPic_MouseDown( _
    ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        'EventConnectSettingで全ボタンに繋ぎ込まれる。

        If e.Button = Windows.Forms.MouseButtons.Left Then
            IsDragging = True
            DiffPoint = New Point(e.X, e.Y)  'ボタン内でつかんだ位置。
        End If
    End Sub

    Private Sub SelectBtnPic_MouseUp( _
    ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        'Tag: ボタンNo。

        Dim i As Short = CType(sender, PictureBox).Tag

        ' On release the drag ends and MoveDraggingControl receives the button and its two
        ' position boxes. The tab page for this button is then selected and its Left box focused.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            IsDragging = False
            MoveDraggingControl(SelectBtnPic(i), SelectBtnLeftTxt(i), SelectBtnTopTxt(i))

            'マウスを離したときに、タブページを設定し、ユーザーコントロールフォーカスに設定する。
            SelectBtnTab.SelectedTab = SelectBtnTabPage(i)
            SelectBtnLeftTxt(i).Focus()
        End If
    End Sub

    Private Sub SelectBtnPic_MouseMove( _
    ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        'Tag: ボタンNo。

        Dim i As Short = CType(sender, PictureBox).Tag

        ' New location = current location + mouse position inside the control - grab point, which
        ' keeps the grabbed spot under the cursor. Example: a button at 100,50 grabbed at 10,5,
        ' with the mouse now at 14,8 inside it, moves to 104,53.
        If IsDragging = True Then
            Dim p As New Point
            p = SelectBtnPic(i).Location
            Dim s As New Size(e.X, e.Y)
            Dim NewPoint As Point = p + s
            Dim s2 As New Size(DiffPoint)
            p = NewPoint - s2
            SelectBtnPic(i).Location = p      '位置を設定する。
        End If
    End Sub

    ''' <summary>
    ''' Exits until MeStartingFlag is True, and while IfSettingFlag is True. One width in
    ''' ps.SelectBtn_Size serves all entries: each button is resized and LeftPosCorrection is called
    ''' with it and its Left box. The preview is then redrawn unless ScrSizeSettingFlag is True.
    ''' </summary>
    Private Sub SelectBtnWidthTxt_ValueChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectBtnWidthTxt.ValueChanged
        'キャラ選択ボタンのサイズ。

        If MeStartingFlag = False Or IfSettingFlag = True Then Exit Sub

        ps.SelectBtn_Size.Width = SelectBtnWidthTxt.Value          '幅。
        For i As Integer = 0 To ps.EntryCount - 1
            SelectBtnPic(i).Width = ps.SelectBtn_Size.Width        'ボタンの幅を設定。
            LeftPosCorrection(SelectBtnPic(i), SelectBtnLeftTxt(i))
        Next

        If ScrSizeSettingFlag = False Then SelectForm_ImgReDraw()    '画像を描画。
    End Sub

    ''' <summary>
    ''' Height version of SelectBtnWidthTxt_ValueChanged, calling TopPosCorrection for each button.
    ''' </summary>
    Private Sub SelectBtnHeightTxt_ValueChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectBtnHeightTxt.ValueChanged
        'キャラ選択ボタンのサイズ。

        If MeStartingFlag = False Or IfSettingFlag = True Then Exit Sub

        ps.SelectBtn_Size.Height = SelectBtnHeightTxt.Value         '高さ。
        For i As Integer = 0 To ps.EntryCount - 1
            SelectBtnPic(i).Height = ps.SelectBtn_Size.Height       'ボタンの高さを設定。
            TopPosCorrection(SelectBtnPic(i), SelectBtnTopTxt(i))
        Next

        If ScrSizeSettingFlag = False Then SelectForm_ImgReDraw()   '画像を描画。
    End Sub

    ''' <summary>
    ''' Every switch between the mode radios raises CheckedChanged on both, so each handler acts
    ''' only for the radio that became checked. Mode 0 shows the info image preview and hides the
    ''' decision preview. When the info area is hidden, only ps.InfoImgPrevMode changes.
    ''' </summary>
    Private Sub InfoImgPrevMode1_CheckedChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoImgPrevMode1.CheckedChanged
        '情報イメージ（キャラの情報）を使用する。

        If InfoImgPrevMode1.Checked = True Then
            ps.InfoImgPrevMode = 0
            If InfoPic_UnEnabledCheck.Checked = False Then
                CharInfoPic.Visible = True
                CharDecidPic.Visible = False

                If IfSettingFlag = False Then
                    DrawCharInfoPic()

                    '情報ウィンドウ背景。
                    If InfoWnd_UnEnabledCheck.Checked = False Then DrawInfoWndBgPic()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mode 1 version: shows the decision preview, hides the info preview, and redraws outside
    ''' settings loading.
    ''' </summary>
    Private Sub InfoImgPrevMode2_CheckedChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoImgPrevMode2.CheckedChanged
        '情報イメージ（決定された時のキャラの情報）を使用する。

        If InfoImgPrevMode2.Checked = True Then
            ps.InfoImgPrevMode = 1
            If InfoPic_UnEnabledCheck.Checked = False Then
                CharInfoPic.Visible = False
                CharDecidPic.Visible = True

                If IfSettingFlag = False Then
                    DrawCharDecidPic()

                    '情報ウィンドウ背景。
                    If InfoWnd_UnEnabledCheck.Checked = False Then DrawInfoWndBgPic()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picks which entry's info image is previewed, acting only for the radio that became checked.
    ''' The index is stored, InfoPic is sized through SetPictureBoxSize and loaded with the image.
    ''' The visible preview is rebuilt only when the info area is shown in mode 0 and settings are
    ''' not loading.
    ''' </summary>
    Private Sub InfoImgPrev_CheckedChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs)
        '情報イメージのチェック。

        'Tag: ボタンNo。

        Dim i As Short = CType(sender, RadioButton).Tag

        If InfoImgPrev(i).Checked = True Then
            ps.InfoImgPrevIndex = i    'どのボタンが押されたかを指定する。

            'サイズを合わせる。
            SetPictureBoxSize(InfoPic, CharInfoPic, ps.InfoImg(i))

            'プレビュー画像を読み込む。
            PictureDraw.LoadPicture(InfoPic, ps.InfoImg(i), True)

            If IfSettingFlag = False And InfoPic_UnEnabledCheck.Checked = False And InfoImgPrevMode1.Checked = True Then
                '目的の情報イメージ。
                DrawCharInfoPic()

                '情報ウィンドウ背景。
                If InfoWnd_UnEnabledCheck.Checked = False Then DrawInfoWndBgPic()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the chosen info image for entry i. InfoPic is reloaded only when i is the entry being
    ''' previewed. The info picture and window background are redrawn whenever the info area is
    ''' shown in mode 0; IfSettingFlag is not checked here.
    ''' </summary>
    Private Sub InfoImgSetBtn_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs)
        '情報イメージ（キャラの情報）

        'Tag: ボタンNo。

        Dim i As Short = CType(sender, Button).Tag

        ps.InfoImg(i) = ImgFileOpen(InfoImgTxt(i), ps.InfoImg(i))

        If ps.InfoImgPrevIndex = i Then
            'サイズを合わせる。
            SetPictureBoxSize(InfoPic, CharInfoPic, ps.InfoImg(i))

            'プレビュー画像を読み込む。
            PictureDraw.LoadPicture(InfoPic, ps.InfoImg(i), True)
        End If

        If InfoPic_UnEnabledCheck.Checked = False And InfoImgPrevMode1.Checked = True Then
            '目的の情報イメージ。
            DrawCharInfoPic()

            '情報ウィンドウ背景。
            If InfoWnd_UnEnabledCheck.Checked = False Then DrawInfoWndBgPic()
        End If
    End Sub

    Private Sub InfoImgLeftTxt_ValueChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoImgLeftTxt.ValueChanged
        '情報イメージ（キャラの情報）の位置。

        If IfSettingFlag = True Then Exit Sub

        ' Same bound rule as the button Left box, applied to CharInfoPic: a value whose right edge
        ' passes Maximum steps down by one until it fits. Only mode 0 shows CharInfoPic, so the
        ' redraw below is limited to that case.
        If InfoImgLeftTxt.Value + CharInfoPic.Width <= InfoImgLeftTxt.Maximum Then
            ps.InfoImg_Point.X = InfoImgLeftTxt.Value
            CharInfoPic.Left = ps.InfoImg_Point.X        '左上座標を指定。
        Else
            InfoImgLeftTxt.Value = InfoImgLeftTxt.Value - 1
        End If

        If ScrSizeSettingFlag = False Then
            If InfoPic_UnEnabledCheck.Checked = False And InfoImgPrevMode1.Checked = True Then
                DrawCharInfoPic()                                        '目的の情報イメージ。
                If InfoWnd_UnEnabledCheck.Checked = False Then DrawInfoWndBgPic() '情報ウィンドウ背景。
            End If
        End If
    End Sub

    Private Sub InfoImgTopTxt_ValueChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoImgTopTxt.ValueChanged
        '情報イメージ（キャラの情報）の位置。

        If IfSettingFlag = True Then Exit Sub

        ' Vertical version of the same bound rule for CharInfoPic.
        If InfoImgTopTxt.Value + CharInfoPic.Height <= InfoImgTopTxt.Maximum Then
            ps.InfoImg_Point.Y = InfoImgTopTxt.Value
            CharInfoPic.Top = ps.InfoImg_Point.Y        '左上座標を指定。
        Else
            InfoImgTopTxt.Value = InfoImgTopTxt.Value - 1
        End If

        If ScrSizeSettingFlag = False Then
            If InfoPic_UnEnabledCheck.Checked = False And InfoImgPrevMode1.Checked = True Then
                DrawCharInfoPic()                                        '目的の情報イメージ。
                If InfoWnd_UnEnabledCheck.Checked = False Then DrawInfoWndBgPic() '情報ウィンドウ背景。
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts a drag of the info preview, sharing IsDragging and DiffPoint with the button drag
    ''' handlers.
    ''' </summary>
    Private Sub CharInfoPic_MouseDown( _
    ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CharInfoPic.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            IsDragging = True
            DiffPoint = New Point(e.X, e.Y)  '画像内でつかんだ位置。
        End If
    End Sub

    Private Sub CharInfoPic_MouseUp( _
    ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CharInfoPic.MouseUp

        ' Ends the drag, hands CharInfoPic and its position boxes to MoveDraggingControl, then
        ' focuses the Left box.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            IsDragging = False
            MoveDraggingControl(CharInfoPic, InfoImgLeftTxt, InfoImgTopTxt)

            'マウスを離したときに、ユーザーコントロールフォーカスに設定する。
            InfoImgLeftTxt.Focus()
        End If
    End Sub

    Private Sub CharInfoPic_MouseMove( _
    ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CharInfoPic.MouseMove

        ' Same grab-point arithmetic as SelectBtnPic_MouseMove.
        If IsDragging = True Then
            Dim p As New Point
            p = CharInfoPic.Location
            Dim s As New Size(e.X, e.Y)
            Dim NewPoint As Point = p + s
            Dim s2 As New Size(DiffPoint)
            p = NewPoint - s2
            CharInfoPic.Location = p      '位置を設定する。
        End If
    End Sub

    ''' <summary>
    ''' Stores the width in ps, applies it to CharInfoPic and calls LeftPosCorrection with its Left
    ''' box. It then redraws when the info area is shown in mode 0 and ScrSizeSettingFlag is False.
    ''' </summary>
    Private Sub InfoImgWidthTxt_ValueChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoImgWidthTxt.ValueChanged
        '情報イメージ（キャラの情報）のサイズ。

        If MeStartingFlag = False Or IfSettingFlag = True Then Exit Sub

        ps.InfoImg_Size.Width = InfoImgWidthTxt.Value      '幅。
        CharInfoPic.Width = ps.InfoImg_Size.Width      'ボタンの幅を設定。
        LeftPosCorrection(CharInfoPic, InfoImgLeftTxt)

        If ScrSizeSettingFlag = False Then
            If InfoPic_UnEnabledCheck.Checked = False And InfoImgPrevMode1.Checked = True Then
                DrawCharInfoPic()                                        '目的の情報イメージ。
                If InfoWnd_UnEnabledCheck.Checked = False Then DrawInfoWndBgPic() '情報ウィンドウ背景。
            End If
        End If
    End Sub

    ''' <summary>
    ''' Height version, calling TopPosCorrection with the Top box.
    ''' </summary>
    Private Sub InfoImgHeightTxt_ValueChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoImgHeightTxt.ValueChanged
        '情報イメージ（キャラの情報）のサイズ。

        If MeStartingFlag = False Or IfSettingFlag = True Then Exit Sub

        ps.InfoImg_Size.Height = InfoImgHeightTxt.Value     '高さ。
        CharInfoPic.Height = ps.InfoImg_Size.Height     'ボタンの高さを設定。
        TopPosCorrection(CharInfoPic, InfoImgTopTxt)

        If ScrSizeSettingFlag = False Then
            If InfoPic_UnEnabledCheck.Checked = False And InfoImgPrevMode1.Checked = True Then
                DrawCharInfoPic()                                        '目的の情報イメージ。
                If InfoWnd_UnEnabledCheck.Checked = False Then DrawInfoWndBgPic() '情報ウィンドウ背景。
            End If
        End If
    End Sub

    ''' <summary>
    ''' Decision-image version of InfoImgPrev_CheckedChanged: stores the previewed entry, then sizes
    ''' and loads DecidPic. It redraws only in mode 1, with the info area shown and settings not
    ''' loading.
    ''' </summary>
    Private Sub DecidImgPrev_CheckedChanged( _
    ByVal sender As System.Object, ByVal e As System.EventArgs)
        '決定ボタンイメージのチェック。

        'Tag: ボタンNo。

        Dim i As Short = CType(sender, RadioButton).Tag

        If DecidImgPrev(i).Checked = True Then
            ps.DecidImgPrevIndex = i    'どのボタンが押されたかを指定する。

            'サイズを合わせる。
            SetPictureBoxSize(DecidPic, CharDecidPic, ps.DecidImg(i))

            'プレビュー画像を読み込む。
            PictureDraw.LoadPicture(DecidPic, ps.DecidImg(i), True)

            If IfSettingFlag = False And InfoPic_UnEnabledCheck.Checked = False And InfoImgPrevMode2.Checked = True Then
                '目的の情報イメージ。
                DrawCharDecidPic()

                '情報ウィンドウ背景。
                If InfoWnd_UnEnabledCheck.Checked = False Then DrawInfoWndBgPic()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Decision-image version of InfoImgSetBtn_Click: DecidPic is reloaded only for the previewed
    ''' entry, while the mode 1 redraw happens whatever IfSettingFlag holds.
    ''' </summary>
    Private Sub DecidImgSetBtn_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs)
        '決定イメージ。

        'Tag: ボタンNo。

        Dim i As Short = CType(sender, Button).Tag

        ps.DecidImg(i) = ImgFileOpen(DecidImgTxt(i), ps.DecidImg(i))

        If ps.DecidImgPrevIndex = i Then
            'サイズを合わせる。
            SetPictureBoxSize(DecidPic, CharDecidPic, ps.DecidImg(i))

            'プレビュー画像を読み込む。
            PictureDraw.LoadPicture(DecidPic, ps.DecidImg(i), True)
        End If

        If InfoPic_UnEnabledCheck.Checked = False And InfoImgPrevMode2.Checked = True Then
            '目的の情報イメージ。
            DrawCharDecidPic()

            '情報ウィンドウ背景。
            If InfoWnd_UnEnabledCheck.Checked = False Then DrawInfoWndBgPic()
        End If
    End Sub

End Class
