' Resizes and repositions the form's game-screen preview controls when a screen size is picked,
' and keeps the numeric input limits in step with the new resolution. A size handler stores the
' scale, margins, font size and resolution, then calls CtrlResetting. CtrlResetting resizes the
' panels and lays out the MC_ template controls through SetGameFormCtrlProperty and
' SetLifeCtrlProperty, which copy that geometry to each entry's controls. It then adjusts the
' input maximums and redraws the images. PanelResize updates only widths and left positions, and
' SetPosMaximum updates only the horizontal limits and clamps pictures to them. The shared state
' is ps, ScreenScale, the margin fields and ScrSizeSettingFlag, which is True while CtrlResetting
' or SetPosMaximum runs; a True IfSettingFlag skips every redraw block.
Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' 画像の左位置を入力欄の最大値に収まるよう補正する
    ''' </summary>
    ''' <param name="pName">位置を補正する画像</param>
    ''' <param name="LeftPosTxt">画像の左位置の入力欄</param>
    Private Sub PosCorrection(ByVal pName As PictureBox, ByVal LeftPosTxt As NumericUpDown)

        ' The largest Left at which the whole picture still fits under the input's Maximum, e.g.
        ' Maximum 640 and Width 100 give 540. The Maximum must already hold its new value when
        ' this runs.
        Dim MaxLeft As Integer = CInt(LeftPosTxt.Maximum - pName.Width)

        ' Clamp to 0..MaxLeft. If the picture is wider than Maximum, MaxLeft is negative: the
        ' first test moves Left below zero and the second then sets it to 0, so 0 wins.
        If pName.Left > MaxLeft Then
            pName.Left = MaxLeft
        End If
        If pName.Left < 0 Then
            pName.Left = 0
        End If

        ' Write the clamped position back so the input shows where the picture really is.
        LeftPosTxt.Value = pName.Left

    End Sub

    ''' <summary>
    ''' Only widths and horizontal positions follow ps.Resol_Width here; heights and tops are
    ''' untouched. Each MC_ control is set first and then serves as the template whose width or Left
    ''' the loop below copies to the matching per-entry control.
    ''' </summary>
    Private Sub PanelResize()

        'パネルのサイズ変更
        T_ImagePanel.Width = ps.Resol_Width
        CS_ImagePanel.Width = ps.Resol_Width
        MC_ImagePanel.Width = ps.Resol_Width
        EX_ImagePanel.Width = ps.Resol_Width
        GO_ImagePanel.Width = ps.Resol_Width

        Dim ThumbnailSizeW As Integer
        Dim ThumbnailSpace As Integer

        '==============プレイヤーライフゲージ幅================
        '=============コンティニュー回数パネルサイズ==========

        If ps.P_LifeMode = 0 Then


            ' Two gauges side by side, each W/2 - 55·s wide. The C_ gauge starts at width + 95·s,
            ' so its right edge lands at W - 15·s, mirroring the 15·s left margin of the P_ gauge.
            ' At 640 wide and scale 1 this gives width 265, C_ Left 360 and right edge 625. Double
            ' results are rounded when stored in the Integer Width.
            MC_P_LifeGaugeBgPic.Width = ps.Resol_Width / 2 - (55 * ScreenScale)
            MC_P_LifeGaugePic.Width = MC_P_LifeGaugeBgPic.Width
            MC_P_NamePic.Width = MC_P_LifeGaugeBgPic.Width

            MC_C_LifeGaugeBgPic.Width = MC_P_LifeGaugeBgPic.Width
            MC_C_LifeGaugePic.Width = MC_C_LifeGaugeBgPic.Width
            MC_C_NamePic.Width = MC_C_LifeGaugeBgPic.Width

            MC_C_LifeGaugeBgPic.Left = MC_C_LifeGaugeBgPic.Width + (95 * ScreenScale)
            MC_C_NamePic.Left = MC_C_LifeGaugeBgPic.Left

        Else

            ' One gauge spans the screen less 15·s on each side. The count image is one life icon
            ' narrower because it starts right after icon 0, using that icon's current width.
            MC_C_LifeGaugeBgPic.Width = ps.Resol_Width - (30 * ScreenScale)
            MC_C_LifeGaugePic.Width = MC_C_LifeGaugeBgPic.Width

            MC_LifeCountPic.Width = MC_C_LifeGaugeBgPic.Width - MC_LifePic(0).Width

        End If

        '==========MC_メッセージ関連の幅=========
        '==========MC_メッセージウィンドウパネルサイズ==========
        'MC_メッセージウィンドウパネルサイズ
        MC_InputWndPic.Width = ps.Resol_Width - (60 * ScreenScale)

        ' Without a face box the window keeps a 12·s margin on both sides. With one it stops 120·s
        ' short, leaving room for the 88·s face box placed at W - 100·s.
        If ps.FacePic_UnEnabled Then
            MC_MsgWndPic.Width = ps.Resol_Width - (24 * ScreenScale)
        Else
            MC_MsgWndPic.Width = ps.Resol_Width - (120 * ScreenScale)
        End If

        'MC_メッセージウィンドウ　顔グラフィック枠パネル
        MC_FacePic.Left = ps.Resol_Width - (100 * ScreenScale)

        Dim ThumbnailPosX As Integer

        ' Three thumbnails per row. There is no Case Else, so any other ScreenRatio leaves all
        ' three values at 0 and every thumbnail gets width 0 at Left 0.
        Select Case ps.ScreenRatio
            Case 0 '===========ニコマ==========
                ThumbnailSizeW = 105 * ScreenScale

                ThumbnailPosX = 60 * ScreenScale

                ThumbnailSpace = 22 * ScreenScale

            Case 1 ''===========ワイド==========
                ThumbnailSizeW = 140 * ScreenScale

                ThumbnailPosX = 80 * ScreenScale

                ThumbnailSpace = 30 * ScreenScale

        End Select


        For i As Integer = 0 To ThumbnailPic.Length - 1
            ThumbnailPic(i).Width = ThumbnailSizeW
        Next

        ' Indices 0, 3, 6… start a row at ThumbnailPosX, and the others follow the previous
        ' thumbnail by its width plus the gap. Wide at scale 1 gives Lefts 80, 250 and 420, ending
        ' at 560 and leaving 80 on a 640 screen. Row tops come only from SetGameFormCtrlProperty.
        For i As Integer = 0 To ThumbnailPic.Length - 1
            If i Mod 3 = 0 Then
                ThumbnailPic(i).Left = ThumbnailPosX
            Else
                ThumbnailPic(i).Left = ThumbnailPic(i - 1).Left + ThumbnailSizeW + ThumbnailSpace
            End If
        Next

        ' The page label is centered. The previous and next links are centered on W/2.8 and its
        ' mirror W - W/2.8, about 229 and 411 at 640 wide.
        SelectPageLabel.Left = ps.Resol_Width / 2 - (SelectPageLabel.Width / 2)
        PrevPageLinkLabel.Left = ps.Resol_Width / 2.8 - (PrevPageLinkLabel.Width / 2)
        NextPageLinkLabel.Left = ps.Resol_Width - ps.Resol_Width / 2.8 - (NextPageLinkLabel.Width / 2)

        ' Per-entry controls copy the template values, so the template assignments above must come
        ' first. The arrays are indexed 0..EntryCount-1.
        For i As Integer = 0 To ps.EntryCount - 1

            ImagePanel(i).Width = ps.Resol_Width

            If ps.P_LifeMode = 0 Then
                P_LifeGaugeBgPic(i).Width = MC_P_LifeGaugeBgPic.Width
                P_LifeGaugePic(i).Width = MC_P_LifeGaugePic.Width
                P_NamePic(i).Width = MC_P_NamePic.Width

                C_LifeGaugeBgPic(i).Width = MC_C_LifeGaugeBgPic.Width
                C_LifeGaugePic(i).Width = MC_C_LifeGaugePic.Width
                C_NamePic(i).Width = MC_C_NamePic.Width

                C_LifeGaugeBgPic(i).Left = MC_C_LifeGaugeBgPic.Left
                C_NamePic(i).Left = MC_C_NamePic.Left
            Else
                C_LifeGaugeBgPic(i).Width = MC_C_LifeGaugeBgPic.Width
                C_LifeGaugePic(i).Width = MC_C_LifeGaugePic.Width
                LifeCountPic(i).Width = MC_LifeCountPic.Width
            End If

            InputWndPic(i).Width = MC_InputWndPic.Width

            'メッセージウィンドウの幅
            MsgWndPic(i).Width = MC_MsgWndPic.Width

            '顔グラフィック枠パネルの左座標
            FacePic(i).Left = MC_FacePic.Left

        Next

        If IfSettingFlag = False Then '設定変更モードでない場合は以下を実行(モード変更以外でこのルーチンを読んでいる場合に実行)

            ImageCopy(TempTittlePic, TittlePic)
            ImageCopy(TempSelectBgPic, SelectBgPic)
            ImageCopy(TempExtraBgPic, ExtraBgPic)
            ImageCopy(TempGameOverPic, GameOverPic)

            If ps.P_LifeMode = 0 Then
                DrawCharName(MC_P_NamePic, ps.P_Name)
                DrawCharName(MC_C_NamePic, "")
            Else
                DrawLifeCount("×" & ps.P_Life)
            End If

            md_MsgWnd.DrawMsgStr("メッセージを表示します。")

            For i As Integer = 0 To ps.EntryCount - 1

                ImageCopy(TempMainPic(i), MainPic(i))

                If ps.P_LifeMode = 0 Then
                    ' Takes the image just drawn into MC_P_NamePic, so that drawing must come
                    ' before this loop. C_ names differ per entry, so each one is drawn
                    ' separately.
                    P_NamePic(i).Image = MC_P_NamePic.Image
                    DrawCharName(C_NamePic(i), ps.C_Name(i))
                End If

                MsgWndPic(i).Image = MC_MsgWndPic.Image

            Next

            DrawThumbnailPic()

        End If

    End Sub


    ''' <summary>
    ''' CheckedChanged fires when the option is cleared as well as when it is set, and the Checked
    ''' test acts only on the newly selected size. Scale 1 is the base: 480 high, and 480 wide for
    ''' ScreenRatio 0, otherwise 640 wide.
    ''' </summary>
    Private Sub ScreenSize1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScreenSize1.CheckedChanged

        If ScreenSize1.Checked Then
            ps.ScreenSize = 0

            ScreenScale = 1

            md_InfoWnd.MW_Margin = 12
            md_MsgWnd.MW_Margin = 12
            IPW_Margin = 12
            _FontSize = 10

            If ps.ScreenRatio = 0 Then
                ps.Resol_Width = 480
                ps.Resol_Height = 480
            Else
                ps.Resol_Width = 640
                ps.Resol_Height = 480
            End If

            ' CtrlResetting reads ScreenScale, the margins, _FontSize and the resolution, so all
            ' of them must be stored before this call.
            CtrlResetting()

        End If

    End Sub

    Private Sub ScreenSize2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScreenSize2.CheckedChanged

        If ScreenSize2.Checked Then
            ps.ScreenSize = 1

            ' 1.25 times the base: 480 becomes 600, 640 becomes 800 and margin 12 becomes 15. Font
            ' 10 × 1.25 = 12.5 is set as 13.
            ScreenScale = 1.25

            md_InfoWnd.MW_Margin = 15
            md_MsgWnd.MW_Margin = 15
            IPW_Margin = 15
            _FontSize = 13

            If ps.ScreenRatio = 0 Then
                ps.Resol_Width = 600
                ps.Resol_Height = 600
            Else
                ps.Resol_Width = 800
                ps.Resol_Height = 600
            End If

            CtrlResetting()

        End If

    End Sub

    Private Sub ScreenSize3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScreenSize3.CheckedChanged

        If ScreenSize3.Checked Then
            ps.ScreenSize = 2

            ' 1.6 times the base: 480 becomes 768 and 640 becomes 1024. Margin 12 × 1.6 = 19.2 is
            ' kept as 19, and font 10 × 1.6 = 16.
            ScreenScale = 1.6

            md_InfoWnd.MW_Margin = 19
            md_MsgWnd.MW_Margin = 19
            IPW_Margin = 19
            _FontSize = 16

            If ps.ScreenRatio = 0 Then
                ps.Resol_Width = 768
                ps.Resol_Height = 768
            Else
                ps.Resol_Width = 1024
                ps.Resol_Height = 768
            End If

            CtrlResetting()

        End If

    End Sub

    Private Sub CtrlResetting()

        Dim OriginalScreenHeight As Integer
        Dim AxisY As Double

        ' The old height is read before any panel is resized, so AxisY is the new/old ratio; 480
        ' to 600 gives 1.25.
        OriginalScreenHeight = T_ImagePanel.Height
        AxisY = ps.Resol_Height / OriginalScreenHeight

        ' True for the whole body and reset to False at the end.
        ScrSizeSettingFlag = True

        'ゲーム画面の大きさ変更
        T_ImagePanel.Size = New Size(ps.Resol_Width, ps.Resol_Height)
        CS_ImagePanel.Size = New Size(ps.Resol_Width, ps.Resol_Height)
        MC_ImagePanel.Size = New Size(ps.Resol_Width, ps.Resol_Height)
        EX_ImagePanel.Size = New Size(ps.Resol_Width, ps.Resol_Height)
        GO_ImagePanel.Size = New Size(ps.Resol_Width, ps.Resol_Height)

        For i As Integer = 0 To ps.EntryCount - 1
            ImagePanel(i).Size = New Size(ps.Resol_Width, ps.Resol_Height)
        Next

        ' Layout must be recomputed before the maximums, because SetUserCtrlMaximum derives the
        ' countdown limits from MC_InputWndPic's new size.
        SetGameFormCtrlProperty()

        'クライアント領域の大きさによるユーザーコントロールの位置の補正（元の大きさと比較する)
        'クライアント領域が大きく＝1以上ならば

        If ps.Resol_Height > OriginalScreenHeight Then

            ' When growing, the maximums are raised before SetUserCtrlProperty runs with AxisY;
            ' when shrinking, that call runs first and the maximums are lowered afterwards. A
            ' NumericUpDown rejects a Value above its Maximum. Equal heights, such as 480×480 to
            ' 640×480, run neither branch, so no limits change here.
            SetUserCtrlMaximum()
            SetUserCtrlProperty(AxisY)
        ElseIf ps.Resol_Height < OriginalScreenHeight Then
            'クライアント領域が小さく＝1以下ならば
            SetUserCtrlProperty(AxisY)
            SetUserCtrlMaximum()
        End If

        If IfSettingFlag = False Then '設定変更モードでない場合は以下を実行(モード変更以外でこのルーチンを読んでいる場合に実行)

            'タイトルフォーム関連
            ImageCopy(TempTittlePic, TittlePic)
            DrawStartBtnPic()
            DrawExitBtnPic()
            ImageCopy(ExtraPic, ExtraBtnPic)


            ImageCopy(TempSelectBgPic, SelectBgPic)
            SelectForm_ImgReDraw()

            ImageCopy(TempExtraBgPic, ExtraBgPic)

            DrawThumbnailPic()

            ImageCopy(TempGameOverPic, GameOverPic)

            'メッセージウィンドウに使用するフォントをセット

            md_InfoWnd.fnt = New Font(_FontFamily, _FontSize, ps.IW_FontStyle)
            ' Both window fonts are rebuilt with the _FontSize that the size handler stored.
            md_MsgWnd.fnt = New Font(_FontFamily, _FontSize, ps.MW_FontStyle)

            ' Redraws the info window with the message at ps.InfoMsgPrevIndex.
            md_InfoWnd.DrawMsgStr(md_InfoWnd.CarriageReturnConv(ps.InfoMsg(ps.InfoMsgPrevIndex)))
            md_MsgWnd.DrawMsgStr("メッセージを表示します。")

            If ps.P_LifeMode = 0 Then
                DrawCharName(MC_P_NamePic, ps.P_Name)
                DrawCharName(MC_C_NamePic, "")
            Else
                DrawLifeCount("×" & ps.P_Life)
                ' Nine life icons, indices 0..8, the same ones laid out in SetLifeCtrlProperty.
                For i As Integer = 0 To 8
                    ImageCopy(TempLifePic, MC_LifePic(i))
                Next
            End If

            '外部エントリー欄
            If ps.IPW_Prev = 0 Then
                ' An IPW_Prev of 0 previews the entry text; any other value shows the countdown
                ' effect.
                DrawInputWndStr()
            Else
                DrawCountDownEffect()
            End If

            For i As Integer = 0 To ps.EntryCount - 1

                ImageCopy(TempMainPic(i), MainPic(i))
                ImageCopy(TempFacePic(i), FacePic(i))


                If ps.P_LifeMode = 0 Then
                    ' Reuses the template name image drawn above, so those DrawCharName calls must
                    ' run first.
                    P_NamePic(i).Image = MC_P_NamePic.Image
                    DrawCharName(C_NamePic(i), ps.C_Name(i))
                Else
                    For j As Integer = 0 To 8
                        ImageCopy(TempLifePic, LifePic(i, j))
                    Next
                End If

                MsgWndPic(i).Image = MC_MsgWndPic.Image

            Next

        End If

        ' Cleared only here; an exception above would leave it True.
        ScrSizeSettingFlag = False

    End Sub

    ''' <summary>
    ''' Lays out the MC_ message area and thumbnails, copies them to each entry, then positions the
    ''' page labels; every offset is base pixels times ScreenScale.
    ''' </summary>
    Private Sub SetGameFormCtrlProperty()

        SetLifeCtrlProperty()

        'メッセージウィンドウ関連
        '「ゲーム画面の外部入力エントリー欄」
        MC_InputWndPic.Size = New Size(ps.Resol_Width - 60 * ScreenScale, 75 * ScreenScale)

        ' Centered horizontally: W/2 - (W - 60·s)/2 places the left edge at 30·s.
        MC_InputWndPic.Location = New Point(ps.Resol_Width / 2 - (MC_InputWndPic.Width / 2), 200 * ScreenScale)

        If ps.FacePic_UnEnabled Then
            MC_MsgWndPic.Size = New Size((ps.Resol_Width - 24 * ScreenScale), 88 * ScreenScale)
        Else
            MC_MsgWndPic.Size = New Size((ps.Resol_Width - 120 * ScreenScale), 88 * ScreenScale)
        End If

        MC_MsgWndPic.Location = New Point(12 * ScreenScale, 380 * ScreenScale)
        'MC_メッセージウィンドウの位置(テキスト表示部)


        '顔グラフィック枠
        MC_FacePic.Size = New Size(88 * ScreenScale, 88 * ScreenScale)
        ' At 640 wide and scale 1 the text window spans 12..532 and the face box 540..628, an 8 px
        ' gap with a 12 px right margin.
        MC_FacePic.Location = New Point(ps.Resol_Width - 100 * ScreenScale, 380 * ScreenScale)

        For i As Integer = 0 To ps.EntryCount - 1
            InputWndPic(i).Size = MC_InputWndPic.Size
            InputWndPic(i).Location = MC_InputWndPic.Location
            MsgWndPic(i).Size = MC_MsgWndPic.Size
            MsgWndPic(i).Location = MC_MsgWndPic.Location
            FacePic(i).Size = MC_FacePic.Size
            FacePic(i).Location = MC_FacePic.Location
        Next

        'サムネイルのサイズ
        Dim ThumbnailSizeWH As Size
        'サムネイルの配置位置
        Dim ThumbnailPosXY As Point
        'サムネイルの間隔
        Dim ThumbnailPosSpaceX As Integer

        ' There is no Case Else, so other ScreenRatio values leave the size, start point and gap
        ' empty.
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

        For p As Integer = 0 To ThumbnailPic.Length - 1
            ThumbnailPic(p).Size = New Size(ThumbnailSizeWH.Width, ThumbnailSizeWH.Height)

        Next

        ' Rows of three. Each new row after the first moves Y down by the thumbnail height plus
        ' 20·s, giving row tops 60, 185 and 310 at scale 1. The others sit right of the previous
        ' thumbnail on the same Y.
        For i As Integer = 0 To ThumbnailPic.Length - 1
            If i Mod 3 = 0 Then
                If i > 0 Then
                    ThumbnailPosXY.Y = ThumbnailPosXY.Y + ThumbnailSizeWH.Height + CInt(20 * ScreenScale)
                End If
                ThumbnailPic(i).Location = New Point(ThumbnailPosXY.X, ThumbnailPosXY.Y)
            Else
                ThumbnailPic(i).Location = New Point(ThumbnailPic(i - 1).Left + ThumbnailSizeWH.Width + ThumbnailPosSpaceX, ThumbnailPosXY.Y)
            End If
        Next

        ' 9·s rounds to 9, 11 or 14 for the three scales.
        SelectPageLabel.Font = New Font("MS UI Gothic", CInt(9 * ScreenScale), FontStyle.Bold)
        PrevPageLinkLabel.Font = New Font("MS UI Gothic", CInt(9 * ScreenScale), FontStyle.Regular)
        NextPageLinkLabel.Font = New Font("MS UI Gothic", CInt(9 * ScreenScale), FontStyle.Regular)

        ' Positions use each label's Width as it stands after the font change, and Y is 439·s.
        SelectPageLabel.Location = New Point(ps.Resol_Width / 2 - (SelectPageLabel.Width / 2), 439 * ScreenScale)
        PrevPageLinkLabel.Location = New Point(ps.Resol_Width / 2.8 - (PrevPageLinkLabel.Width / 2), 439 * ScreenScale)
        NextPageLinkLabel.Location = New Point(ps.Resol_Width - ps.Resol_Width / 2.8 - (NextPageLinkLabel.Width / 2), 439 * ScreenScale)

    End Sub


    ''' <summary>
    ''' Lays out the life display on the template controls for ps.P_LifeMode and copies it to each
    ''' entry. Mode 0 uses two gauges with names; any other mode uses one wide gauge, nine icons and
    ''' a count image.
    ''' </summary>
    Private Sub SetLifeCtrlProperty()

        Dim index, j As Integer

        If ps.P_LifeMode = 0 Then

            MC_P_LifeGaugeBgPic.Size = New Size((ps.Resol_Width / 2) - (55 * ScreenScale), 18 * ScreenScale)
            MC_P_LifeGaugePic.Size = MC_P_LifeGaugeBgPic.Size
            MC_P_NamePic.Size = MC_P_LifeGaugeBgPic.Size
            MC_P_LifeGaugeBgPic.Location = New Point(15 * ScreenScale, 20 * ScreenScale)
            ' The name row sits 2·s below the gauge: 20 + 18 + 2 = 40 at scale 1.
            MC_P_NamePic.Location = New Point(MC_P_LifeGaugeBgPic.Left, MC_P_LifeGaugeBgPic.Top + MC_P_LifeGaugeBgPic.Height + CInt(2 * ScreenScale))

            MC_C_LifeGaugeBgPic.Size = MC_P_LifeGaugeBgPic.Size
            MC_C_LifeGaugePic.Size = MC_C_LifeGaugeBgPic.Size
            MC_C_NamePic.Size = MC_C_LifeGaugeBgPic.Size
            ' Left reads the width just assigned, so the size must be set first.
            MC_C_LifeGaugeBgPic.Location = New Point(MC_C_LifeGaugeBgPic.Width + 95 * ScreenScale, 20 * ScreenScale)
            MC_C_NamePic.Location = New Point(MC_C_LifeGaugeBgPic.Left, MC_P_NamePic.Top)

        Else

            MC_C_LifeGaugeBgPic.Size = New Size(ps.Resol_Width - 30 * ScreenScale, 18 * ScreenScale)
            MC_C_LifeGaugePic.Size = MC_C_LifeGaugeBgPic.Size
            MC_C_LifeGaugeBgPic.Location = New Point(15 * ScreenScale, 20 * ScreenScale)
            MC_LifePic(0).Size = New Size(15 * ScreenScale, 15 * ScreenScale)
            MC_LifePic(0).Location = New Point(15 * ScreenScale, MC_C_LifeGaugeBgPic.Top + MC_C_LifeGaugeBgPic.Height + 8 * ScreenScale)

            ' Each icon steps by its width plus 5·s, giving Lefts 15, 35 … 175 at scale 1.
            For j = 1 To 8
                MC_LifePic(j).Size = MC_LifePic(0).Size
                MC_LifePic(j).Location = New Point(MC_LifePic(j - 1).Left + MC_LifePic(j).Width + 5 * ScreenScale, MC_LifePic(0).Top)
            Next

            ' Starts right after icon 0, at 30·s, and is one icon narrower than the gauge, so its
            ' right edge meets the gauge's at W - 15·s.
            MC_LifeCountPic.Size = New Size(MC_C_LifeGaugeBgPic.Width - MC_LifePic(0).Width, MC_LifePic(0).Height)
            MC_LifeCountPic.Location = New Point(MC_LifePic(0).Left + MC_LifePic(0).Width, MC_LifePic(0).Top)

        End If

        For index = 0 To ps.EntryCount - 1

            If ps.P_LifeMode = 0 Then

                P_LifeGaugeBgPic(index).Size = MC_P_LifeGaugeBgPic.Size
                P_LifeGaugePic(index).Size = MC_P_LifeGaugePic.Size
                P_NamePic(index).Size = MC_P_NamePic.Size
                P_LifeGaugeBgPic(index).Location = MC_P_LifeGaugeBgPic.Location
                P_NamePic(index).Location = MC_P_NamePic.Location

                C_LifeGaugeBgPic(index).Size = MC_C_LifeGaugeBgPic.Size
                C_LifeGaugePic(index).Size = MC_C_LifeGaugePic.Size
                C_NamePic(index).Size = MC_C_NamePic.Size
                C_LifeGaugeBgPic(index).Location = MC_C_LifeGaugeBgPic.Location
                C_NamePic(index).Location = MC_C_NamePic.Location

            Else

                C_LifeGaugeBgPic(index).Size = MC_C_LifeGaugeBgPic.Size
                C_LifeGaugePic(index).Size = MC_C_LifeGaugePic.Size
                C_LifeGaugeBgPic(index).Location = MC_C_LifeGaugeBgPic.Location

                ' LifePic is indexed by entry and then by icon 0..8.
                For j = 0 To 8
                    LifePic(index, j).Size = MC_LifePic(j).Size
                    LifePic(index, j).Location = MC_LifePic(j).Location
                Next

                LifeCountPic(index).Size = MC_LifeCountPic.Size
                LifeCountPic(index).Location = MC_LifeCountPic.Location

            End If

        Next

    End Sub

    ''' <summary>
    ''' Every position and size input gets the resolution width as the horizontal limit and the
    ''' height as the vertical limit.
    ''' </summary>
    Private Sub SetUserCtrlMaximum()

        'ゲーム画面播出位置
        StartBtnLeftTxt.Maximum = ps.Resol_Width
        StartBtnTopTxt.Maximum = ps.Resol_Height
        ExitBtnLeftTxt.Maximum = ps.Resol_Width
        ExitBtnTopTxt.Maximum = ps.Resol_Height
        ExtraBtnLeftTxt.Maximum = ps.Resol_Width
        ExtraBtnTopTxt.Maximum = ps.Resol_Height
        T_BtnWidthTxt.Maximum = ps.Resol_Width
        T_BtnHeightTxt.Maximum = ps.Resol_Height

        For i As Integer = 0 To ps.EntryCount - 1
            SelectBtnLeftTxt(i).Maximum = ps.Resol_Width
            SelectBtnTopTxt(i).Maximum = ps.Resol_Height
        Next
        SelectBtnWidthTxt.Maximum = ps.Resol_Width
        SelectBtnHeightTxt.Maximum = ps.Resol_Height

        'コンティニューフォーム関連
        InfoImgLeftTxt.Maximum = ps.Resol_Width
        InfoImgTopTxt.Maximum = ps.Resol_Height
        InfoImgWidthTxt.Maximum = ps.Resol_Width
        InfoImgHeightTxt.Maximum = ps.Resol_Height

        'エキストラ画面関連
        DecidImgLeftTxt.Maximum = ps.Resol_Width
        DecidImgTopTxt.Maximum = ps.Resol_Height
        DecidImgWidthTxt.Maximum = ps.Resol_Width
        DecidImgHeightTxt.Maximum = ps.Resol_Height

        '   メッセージウィンドウの位置
        InfoWndLeftTxt.Maximum = ps.Resol_Width
        InfoWndTopTxt.Maximum = ps.Resol_Height
        InfoWndWidthTxt.Maximum = ps.Resol_Width
        InfoWndHeightTxt.Maximum = ps.Resol_Height

        ' The countdown limits are the input window's inner area: 580 - 24 = 556 by 75 - 24 = 51
        ' at 640 wide and scale 1.
        CountDownImgWidthTxt.Maximum = MC_InputWndPic.Width - IPW_Margin * 2
        CountDownImgHeightTxt.Maximum = MC_InputWndPic.Height - IPW_Margin * 2

        ' Half the screen width.
        StandImgWidthTxt.Maximum = CInt(ps.Resol_Width / 2)
        StandImgHeightTxt.Maximum = ps.Resol_Height

    End Sub

    ''' <summary>
    ''' Applies Value only to the horizontal limits and leaves the vertical ones as they are. Unless
    ''' IfSettingFlag is True, it then pulls pictures back inside the new limits and redraws them.
    ''' </summary>
    Private Sub SetPosMaximum(ByVal Value As Integer)

        ScrSizeSettingFlag = True

        'ゲーム画面播出位置
        StartBtnLeftTxt.Maximum = Value
        ExitBtnLeftTxt.Maximum = Value
        ExtraBtnLeftTxt.Maximum = Value
        T_BtnWidthTxt.Maximum = Value

        For i As Integer = 0 To ps.EntryCount - 1
            SelectBtnLeftTxt(i).Maximum = Value
        Next
        SelectBtnWidthTxt.Maximum = Value

        'コンティニューフォーム関連
        InfoImgLeftTxt.Maximum = Value
        InfoImgWidthTxt.Maximum = Value

        'エキストラ画面関連
        DecidImgLeftTxt.Maximum = Value
        DecidImgWidthTxt.Maximum = Value

        'メッセージウィンドウの位置
        InfoWndLeftTxt.Maximum = Value
        InfoWndWidthTxt.Maximum = Value

        ' Still taken from MC_InputWndPic rather than from Value.
        CountDownImgWidthTxt.Maximum = MC_InputWndPic.Width - IPW_Margin * 2

        ' CInt rounds halves to even, so Value 641 gives 320.
        StandImgWidthTxt.Maximum = CInt(Value / 2)

        If IfSettingFlag = False Then '設定変更モードでない場合は以下を実行(モード変更以外でこのルーチンを読んでいる場合に実行)

            ' PosCorrection reads the Maximum assigned above, so the limits must be set before
            ' these calls.
            PosCorrection(StartBtnPic, StartBtnLeftTxt)
            PosCorrection(ExitBtnPic, ExitBtnLeftTxt)
            PosCorrection(ExtraBtnPic, ExtraBtnLeftTxt)

            For i As Integer = 0 To ps.EntryCount - 1
                PosCorrection(SelectBtnPic(i), SelectBtnLeftTxt(i))
            Next

            'コンティニューフォーム関連
            PosCorrection(CharInfoPic, InfoImgLeftTxt)

            'エキストラ画面関連
            PosCorrection(CharDecidPic, DecidImgLeftTxt)
            '   メッセージウィンドウの位置
            PosCorrection(InfoWndBgPic, InfoWndLeftTxt)

            'タイトルフォーム関連
            DrawStartBtnPic()
            DrawExitBtnPic()
            'エキストラ画面関連
            ImageCopy(ExtraPic, ExtraBtnPic)

            SelectForm_ImgReDraw()


            If ps.IPW_Prev = 0 Then
                DrawInputWndStr()
            Else
                DrawCountDownEffect()
            End If

            md_InfoWnd.DrawMsgStr(md_InfoWnd.CarriageReturnConv(ps.InfoMsg(ps.InfoMsgPrevIndex)))

        End If

        ' Cleared only here, as in CtrlResetting.
        ScrSizeSettingFlag = False

    End Sub

End Class
