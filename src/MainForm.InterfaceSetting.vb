' Copies the project settings held in ps into this form's controls and refreshes the preview
' pictures built from them. The settings are read through one With block, section by section:
' screen and title, entry status, selection and information screens, message and input windows,
' life gauges, countdown, per-entry results and events, extra menu, game over, staff roll and
' romanization options. Order matters because later steps reuse earlier ones. The MC_ preview
' pictures get their colours and images before the per-entry loop copies them to each entry's
' controls, and the input-window preview is drawn only after its samples and countdown image are
' loaded. IfSettingFlag stays True from the first control assignment until the last.
Option Explicit On

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    Private Sub InterfaceSetting()

        ' Raised before any control is touched and lowered only at the very end, so it is True
        ' during every assignment below; it is cleared only when the procedure completes normally.
        IfSettingFlag = True
        Dim theEntry As Integer                    '//問題のエントリーIDのインデックス
        Dim i1 As Integer                       '//一時的なインデックス

#Region "プロジェクト設定"
        With ps
            '画面サイズ
            If .ScreenSize = 0 Then
                ' A stored size of 0 picks the first radio, 1 the second, and any other value,
                ' negatives included, the third.
                ScreenSize1.Checked = True
            ElseIf .ScreenSize = 1 Then
                ScreenSize2.Checked = True
            Else
                ScreenSize3.Checked = True
            End If
            '画面解像度
            If .ScreenRatio = 0 Then
                ' Only 0 selects the first ratio; every other stored value selects the second.
                ScreenRatio1.Checked = True
            Else
                ScreenRatio2.Checked = True
            End If
            'ゲームタイトル
            GameTittleTxt.Text = .GameTittle
            'タイトル背景画像設定
            TittleImgTxt.Text = GetFileName(.TittleImg, True)
            PRImgTxt.Text = GetFileName(.PRImg, True)
            'ゲームアイコン
            DrawIconImage(.IconImg)
            'ゲームタイトル画像
            ImageDraw(TempTittlePic, TittlePic, .TittleImg, False)
            'タイトルBGM
            TittleBGMTxt.Text = GetFileName(.TittleBGM, True)
            TittleSETxt.Text = GetFileName(.TittleSE, True)
            '登録状況
            For theEntry = 0 To .EntryCount - 1
                EntryCharNameTxt(theEntry).Text = .C_Name(theEntry)
                '//エントリーの登録状況の判定
                i1 = .EntrySetting(theEntry).IndexOf(",")
                ' Only statuses 0, 1 and 2 are handled; any other number matches no Case, so that
                ' entry's status label, button flag and character controls keep whatever they held
                ' before.
                Select Case CInt(.EntrySetting(theEntry).Remove(i1))
                    Case 0  '//「未登録」の場合
                        EntryReqTxt(theEntry).ForeColor = Color.Red
                        EntryReqTxt(theEntry).Text = "未登録"
                        '//エントリー情報ボタンを無効にフラグを立てる
                        CharBtnVisible(theEntry) = False
                        '//その他キャラクター情報を無効にする
                        SetCharCtrlEnabled(theEntry, False)

                    Case 1  '//初期登録済の場合
                        EntryReqTxt(theEntry).ForeColor = Color.Black
                        EntryReqTxt(theEntry).Text = "初期登録"
                        '//エントリー情報ボタンを有効にフラグを立てる
                        CharBtnVisible(theEntry) = True
                        '//その他キャラクター情報を有効にする
                        SetCharCtrlEnabled(theEntry, True)

                    ' Initial and added registrations enable the same controls and differ only in
                    ' label text and colour.
                    Case 2  '//追加登録済の場合
                        EntryReqTxt(theEntry).ForeColor = Color.Green
                        EntryReqTxt(theEntry).Text = "追加登録"
                        '//エントリー情報ボタンを有効にフラグを立てる
                        CharBtnVisible(theEntry) = True
                        '//その他キャラクター情報を有効にする
                        SetCharCtrlEnabled(theEntry, True)

                End Select
            Next

            'プレイモード
            If .PlayMode = 0 Then
                ' PlayMode 0 picks the first radio; any other value picks the second.
                PlayMode1.Checked = True
            Else
                PlayMode2.Checked = True
            End If
            'エキストラモード
            If .ExtraMode = 0 Then
                ' ExtraMode follows the same three-way rule as the screen size: 0, 1, anything
                ' else.
                ExtraMode1.Checked = True
            ElseIf .ExtraMode = 1 Then
                ExtraMode2.Checked = True
            Else
                ExtraMode3.Checked = True
            End If
            'タイトル画面関連設定の画像関連
            StartBtnImgTxt.Text = GetFileName(.StartBtnImg, True)
            Ro_StartBtnImgTxt.Text = GetFileName(.Ro_StartBtnImg, True)
            StartBtnLeftTxt.Value = .StartBtn_Point.X
            StartBtnTopTxt.Value = .StartBtn_Point.Y
            ' Start, exit and extra buttons each keep their own position but share the single
            ' TittleBtn_Size, so changing that size moves all three previews at once.
            T_BtnWidthTxt.Value = .TittleBtn_Size.Width
            T_BtnHeightTxt.Value = .TittleBtn_Size.Height
            ' The preview picture gets the same point and size as the numeric boxes, so the
            ' preview starts in step with the values shown.
            StartBtnPic.Location = .StartBtn_Point
            StartBtnPic.Size = .TittleBtn_Size
            SetPictureBoxSize(StartPic, StartBtnPic, .StartBtnImg)
            PictureDraw.LoadPicture(StartPic, .StartBtnImg, True)

            ExitBtnImgTxt.Text = GetFileName(.ExitBtnImg, True)
            Ro_ExitBtnImgTxt.Text = GetFileName(.Ro_ExitBtnImg, True)
            ExitBtnLeftTxt.Value = .ExitBtn_Point.X
            ExitBtnTopTxt.Value = .ExitBtn_Point.Y
            ExitBtnPic.Location = .ExitBtn_Point
            ExitBtnPic.Size = .TittleBtn_Size
            SetPictureBoxSize(ExitPic, ExitBtnPic, .ExitBtnImg)
            PictureDraw.LoadPicture(ExitPic, .ExitBtnImg, True)

            ExtraBtnImgTxt.Text = GetFileName(.ExtraBtnImg, True)
            Ro_ExtraBtnImgTxt.Text = GetFileName(.Ro_ExtraBtnImg, True)
            ExtraBtnLeftTxt.Value = .ExtraBtn_Point.X
            ExtraBtnTopTxt.Value = .ExtraBtn_Point.Y
            ExtraBtnPic.Location = .ExtraBtn_Point
            ExtraBtnPic.Size = .TittleBtn_Size
            ' The extra button is drawn with ImageDraw instead of the SetPictureBoxSize and
            ' LoadPicture pair used for start and exit.
            ImageDraw(ExtraPic, ExtraBtnPic, .ExtraBtnImg, True)
            '画像追加メソッドを呼び出し
            DrawStartBtnPic()
            ' Both redraws run only after the start and exit positions, the shared size and the
            ' images are all set.
            DrawExitBtnPic()
            'ボリューム
            BGM_VolControl.Value = CInt(.BGMVolume / 100)
            SE_VolControl.Value = CInt(.SEVolume / 100)
            Voice_VolControl.Value = CInt(.VoiceVolume / 100)
            VoiceOptCheck.Checked = .VoiceOpt
            MsgSpeedControl.Value = CInt(.MsgSpeed / 10)
            '選択画面・インフォメーション画面関連設定
            SelectForm_UnEnabledCheck.Checked = .SelectForm_UnEnabled
            InfoPic_UnEnabledCheck.Checked = .InfoPic_UnEnabled
            InfoWnd_UnEnabledCheck.Checked = .InfoWnd_UnEnabled
            SelectBtn_MonoEffectCheck.Checked = .SelectBtn_MonoEffect
            SelectBtn_UnVisibleCheck.Checked = .SelectBtn_UnVisible
            SelectBgImgTxt.Text = GetFileName(.SelectBgImg, True)
            ImageDraw(TempSelectBgPic, SelectBgPic, .SelectBgImg, True)
            ' Each colour is rebuilt from four stored components that must each lie in 0 to 255,
            ' or Color.FromArgb throws.
            SelectBgColorLabel.BackColor = Color.FromArgb(.SelectBgColor_A, _
                .SelectBgColor_R, .SelectBgColor_G, .SelectBgColor_B)

            ' The background preview takes the colour just placed on the label, alpha included.
            SelectBgPic.BackColor = SelectBgColorLabel.BackColor
            SelectBtnWidthTxt.Value = .SelectBtn_Size.Width
            SelectBtnHeightTxt.Value = .SelectBtn_Size.Height
            '選択キャラクター
            For theEntry = 0 To ps.EntryCount - 1
                ' Each entry has its own images, position, message and voice, but every selection
                ' button shares SelectBtn_Size.
                SelectBtnImgTxt(theEntry).Text = GetFileName(.SelectBtnImg(theEntry), True)
                Ro_SelectBtnImgTxt(theEntry).Text = GetFileName(.Ro_SelectBtnImg(theEntry), True)
                SelectBtnLeftTxt(theEntry).Value = .SelectBtn_Point(theEntry).X
                SelectBtnTopTxt(theEntry).Value = .SelectBtn_Point(theEntry).Y
                SelectBtnPic(theEntry).Location = New Point(.SelectBtn_Point(theEntry).X, .SelectBtn_Point(theEntry).Y)
                SelectBtnPic(theEntry).Size = New Size(.SelectBtn_Size.Width, .SelectBtn_Size.Height)
                SetPictureBoxSize(SelectPic(theEntry), SelectBtnPic(theEntry), .SelectBtnImg(theEntry))
                PictureDraw.LoadPicture(SelectPic(theEntry), .SelectBtnImg(theEntry), True)

                InfoImgTxt(theEntry).Text = GetFileName(.InfoImg(theEntry), True)
                DecidImgTxt(theEntry).Text = GetFileName(.DecidImg(theEntry), True)
                ' The raw message is shown here and is overwritten further down with its <br>
                ' markers turned into line breaks.
                InfoMsgTxt(theEntry).Text = .InfoMsg(theEntry)
                InfoVoiceTxt(theEntry).Text = GetFileName(.InfoVoice(theEntry), True)
            Next

            'キャラクター情報
            If .InfoImgPrevMode = 0 Then
                ' InfoImgPrevMode 0 picks the first radio, any other value the second.
                InfoImgPrevMode1.Checked = True
            Else
                InfoImgPrevMode2.Checked = True
            End If
            InfoImgLeftTxt.Value = .InfoImg_Point.X
            InfoImgTopTxt.Value = .InfoImg_Point.Y
            InfoImgWidthTxt.Value = .InfoImg_Size.Width
            InfoImgHeightTxt.Value = .InfoImg_Size.Height
            CharInfoPic.Location = New Point(.InfoImg_Point.X, .InfoImg_Point.Y)
            CharInfoPic.Size = New Size(.InfoImg_Size.Width, .InfoImg_Size.Height)
            ' If the radio for the stored preview index is already checked, checking it again
            ' would raise no CheckedChanged event, so the image is drawn here directly; otherwise
            ' the radio is checked and nothing is drawn here.
            If InfoImgPrev(.InfoImgPrevIndex).Checked Then
                SetPictureBoxSize(InfoPic, CharInfoPic, .InfoImg(.InfoImgPrevIndex))
                PictureDraw.LoadPicture(InfoPic, .InfoImg(.InfoImgPrevIndex), True)
            Else : InfoImgPrev(.InfoImgPrevIndex).Checked = True
            End If

            DecidImgLeftTxt.Value = .DecidImg_Point.X
            DecidImgTopTxt.Value = .DecidImg_Point.Y
            DecidImgWidthTxt.Value = .DecidImg_Size.Width
            DecidImgHeightTxt.Value = .DecidImg_Size.Height
            CharDecidPic.Location = New Point(.DecidImg_Point.X, .DecidImg_Point.Y)
            CharDecidPic.Size = New Size(.DecidImg_Size.Width, .DecidImg_Size.Height)
            ' Same rule as the information image, applied to the decision image and its preview
            ' index.
            If DecidImgPrev(.DecidImgPrevIndex).Checked Then
                SetPictureBoxSize(DecidPic, CharDecidPic, .DecidImg(.DecidImgPrevIndex))
                PictureDraw.LoadPicture(DecidPic, .DecidImg(.DecidImgPrevIndex), True)
            Else : DecidImgPrev(.DecidImgPrevIndex).Checked = True
            End If


            IW_FrameImgTxt.Text = GetFileName(.IW_FrameImg, True)
            InfoWndLeftTxt.Value = .InfoWnd_Point.X
            InfoWndTopTxt.Value = .InfoWnd_Point.Y
            InfoWndWidthTxt.Value = .InfoWnd_Size.Width
            InfoWndHeightTxt.Value = .InfoWnd_Size.Height
            InfoWndBgPic.Location = New Point(.InfoWnd_Point.X, .InfoWnd_Point.Y)
            InfoWndBgPic.Size = New Size(.InfoWnd_Size.Width, .InfoWnd_Size.Height)
            ' The window's position goes to InfoWndBgPic, while the frame picture is placed at the
            ' origin with the full window size.
            InfoWndPic.Location = New Point(0, 0)
            InfoWndPic.Size = New Size(.InfoWnd_Size.Width, .InfoWnd_Size.Height)
            SetPictureBoxSize(IW_FramePic, InfoWndPic, .IW_FrameImg)
            PictureDraw.LoadPicture(IW_FramePic, .IW_FrameImg, True)

            IW_BgColorLabel.BackColor = Color.FromArgb(.IW_BgColor_A, _
                .IW_BgColor_R, .IW_BgColor_G, .IW_BgColor_B)
            IW_BgColorOptCheck.Checked = .IW_BgColorOpt
            ' With the colour option on and a non-zero stored alpha, the preview uses a fixed
            ' alpha of 150 with the stored RGB. For example, A=255, R=0, G=0, B=128 shows
            ' (150,0,0,128) while the label keeps (255,0,0,128). Alpha 0, or the option off, uses
            ' the label colour unchanged.
            If .IW_BgColorOpt Then
                If .IW_BgColor_A <> 0 Then
                    InfoWndPic.BackColor = Color.FromArgb(150, _
                    .IW_BgColor_R, .IW_BgColor_G, .IW_BgColor_B)
                Else : InfoWndPic.BackColor = IW_BgColorLabel.BackColor
                End If
            Else : InfoWndPic.BackColor = IW_BgColorLabel.BackColor
            End If

            IW_FontColorLabel.BackColor = Color.FromArgb(.IW_FontColor_A, _
                .IW_FontColor_R, .IW_FontColor_G, .IW_FontColor_B)
            md_InfoWnd.FontColor = IW_FontColorLabel.BackColor
            ' The combo index is the stored style number itself, so its items must follow the
            ' FontStyle values in order.
            IW_FontStyleCmb.SelectedIndex = CShort(.IW_FontStyle)
            ' Family and size come from the form's _FontFamily and _FontSize; only the style comes
            ' from the project.
            md_InfoWnd.fnt = New Font(_FontFamily, CSng(_FontSize), CType(.IW_FontStyle, FontStyle))

            IW_ShadowColorLabel.BackColor = Color.FromArgb(.IW_ShadowColor_A, _
                .IW_ShadowColor_R, .IW_ShadowColor_G, .IW_ShadowColor_B)
            ' Shadow colour and switch go both to their controls and to md_InfoWnd, which draws
            ' the preview text.
            md_InfoWnd.ShadowColor = IW_ShadowColorLabel.BackColor
            IW_ShadowOptCheck.Checked = .IW_ShadowOpt
            md_InfoWnd.ShadowOpt = .IW_ShadowOpt

            ' This replaces the raw text set in the selection loop above, so "a<br>b" appears in
            ' the box as two lines.
            For theEntry = 0 To .EntryCount - 1
                '改行変換した値を渡す
                InfoMsgTxt(theEntry).Text = .InfoMsg(theEntry).Replace("<br>", vbCrLf)
            Next
            ' The stored message at InfoMsgPrevIndex is drawn after passing through
            ' CarriageReturnConv; when its radio is not yet checked, the radio is checked instead,
            ' as with the picture previews.
            If InfoMsgPrev(.InfoMsgPrevIndex).Checked Then
                md_InfoWnd.DrawMsgStr(md_InfoWnd.CarriageReturnConv(ps.InfoMsg(.InfoMsgPrevIndex)))
            Else : InfoMsgPrev(.InfoMsgPrevIndex).Checked = True
            End If

            'キャラクター選択-関連音設定
            SelectBGMTxt.Text = GetFileName(.SelectBGM, True)
            SelectSETxt.Text = GetFileName(.SelectSE, True)
            ' Runs after every selection button's position, size and image has been loaded above.
            SelectBtn_CtrlReArrange()

            FacePic_UnEnabledCheck.Checked = .FacePic_UnEnabled
            EventBGM_EnabledCheck.Checked = .EventBGM_Enabled
            Life_UnVisibleCheck.Checked = .Life_UnVisible

            'メッセージウィンドウ
            MW_FrameImgTxt.Text = GetFileName(.MW_FrameImg, True)
            ' MC_MsgWndPic is a preview whose colour and image are copied to each entry's
            ' MsgWndPic in the per-entry loop below.
            SetPictureBoxSize(MW_FramePic, MC_MsgWndPic, .MW_FrameImg)
            PictureDraw.LoadPicture(MW_FramePic, .MW_FrameImg, True)

            MW_BgColorLabel.BackColor = Color.FromArgb(.MW_BgColor_A, _
                .MW_BgColor_R, .MW_BgColor_G, .MW_BgColor_B)
            MW_BgColorOptCheck.Checked = .MW_BgColorOpt
            ' Same alpha-150 rule as the information window background.
            If .MW_BgColorOpt Then
                If .MW_BgColor_A <> 0 Then
                    MC_MsgWndPic.BackColor = Color.FromArgb(150, _
                    .MW_BgColor_R, .MW_BgColor_G, .MW_BgColor_B)
                Else : MC_MsgWndPic.BackColor = MW_BgColorLabel.BackColor
                End If
            Else : MC_MsgWndPic.BackColor = MW_BgColorLabel.BackColor
            End If

            MW_FontColorLabel.BackColor = Color.FromArgb(.MW_FontColor_A, _
                .MW_FontColor_R, .MW_FontColor_G, .MW_FontColor_B)
            md_MsgWnd.FontColor = MW_FontColorLabel.BackColor
            MW_FontStyleCmb.SelectedIndex = CShort(.MW_FontStyle)
            ' Built the same way as the information window font, from the shared family and size
            ' with the stored style.
            md_MsgWnd.fnt = New Font(_FontFamily, CSng(_FontSize), CType(.MW_FontStyle, FontStyle))

            MW_ShadowColorLabel.BackColor = Color.FromArgb(.MW_ShadowColor_A, _
                .MW_ShadowColor_R, .MW_ShadowColor_G, .MW_ShadowColor_B)
            md_MsgWnd.ShadowColor = MW_ShadowColorLabel.BackColor
            MW_ShadowOptCheck.Checked = .MW_ShadowOpt
            md_MsgWnd.ShadowOpt = .MW_ShadowOpt

            ' The rectangle colour is only placed on its label here; md_MsgWnd is not given it in
            ' this procedure.
            MW_RectColorLabel.BackColor = Color.FromArgb(.MW_RectColor_A, _
                .MW_RectColor_R, .MW_RectColor_G, .MW_RectColor_B)
            ' A fixed sample sentence is drawn, since the message window has no stored preview
            ' message.
            md_MsgWnd.DrawMsgStr("メッセージを表示します。")

            'ユーザー入力ウィンドウの各ステップ
            IPW_FrameImgTxt.Text = GetFileName(.IPW_FrameImg, True)
            SetPictureBoxSize(IPW_FramePic, MC_InputWndPic, .IPW_FrameImg)
            PictureDraw.LoadPicture(IPW_FramePic, .IPW_FrameImg, True)

            IPW_BgColorLabel.BackColor = Color.FromArgb(.IPW_BgColor_A, _
                .IPW_BgColor_R, .IPW_BgColor_G, .IPW_BgColor_B)
            IPW_BgColorOptCheck.Checked = .IPW_BgColorOpt
            ' Same alpha-150 rule, applied to the input window preview.
            If .IPW_BgColorOpt Then
                If .IPW_BgColor_A <> 0 Then
                    MC_InputWndPic.BackColor = Color.FromArgb(150, _
                    .IPW_BgColor_R, .IPW_BgColor_G, .IPW_BgColor_B)
                Else : MC_InputWndPic.BackColor = IPW_BgColorLabel.BackColor
                End If
            Else : MC_InputWndPic.BackColor = IPW_BgColorLabel.BackColor
            End If

            ' These four colours only fill their labels; the input window preview is drawn near
            ' the end of the countdown section, after all of them are set.
            IPW_BasicColorLabel.BackColor = Color.FromArgb(.IPW_FontColor_A, _
                .IPW_FontColor_R, .IPW_FontColor_G, .IPW_FontColor_B)
            IPW_TypeMissColorLabel.BackColor = Color.FromArgb(.IPW_TypeMissColor_A, _
                .IPW_TypeMissColor_R, .IPW_TypeMissColor_G, .IPW_TypeMissColor_B)
            IPW_AfterColorLabel.BackColor = Color.FromArgb(.IPW_AfterColor_A, _
                .IPW_AfterColor_R, .IPW_AfterColor_G, .IPW_AfterColor_B)
            IPW_ShadowColorLabel.BackColor = Color.FromArgb(.IPW_ShadowColor_A, _
                .IPW_ShadowColor_R, .IPW_ShadowColor_G, .IPW_ShadowColor_B)
            IPW_ShadowOptCheck.Checked = .IPW_ShadowOpt
            LimitBarColorLabel.BackColor = Color.FromArgb(.LimitBarColor_A, _
                .LimitBarColor_R, .LimitBarColor_G, .LimitBarColor_B)
            ' The limit bar preview takes the label colour unchanged; no alpha adjustment applies
            ' here.
            MC_LimitBarPic.BackColor = LimitBarColorLabel.BackColor
            ' Both combos take their stored value directly as the item index.
            LimitBarBorderStyleCmb.SelectedIndex = CShort(.LimitBarBorderStyle)
            InputOptCmb.SelectedIndex = CInt(.InputOpt)

            '入力法のスタイルの設定を行います。
            RomanStyleCmb.SelectedIndex = CInt(.RomanStyle)
            AlphaOptCheck.Checked = .AlphaOpt

            '読み込輪間隔
            QuestionIntervalTxt.Value = .QuestionInterval
            '仮名ユーザー入力無効
            Kana_UnEnabledCheck.Checked = .Kana_UnEnabled
            ' IPW_Prev also decides, after the countdown section, whether the input window text or
            ' the countdown effect is drawn.
            If .IPW_Prev = 0 Then
                IPW_Prev1.Checked = True
            Else
                IPW_Prev2.Checked = True
            End If
            ' Only the first sample of each list is shown, while MakeRomanStr receives the whole
            ' KanaSample array together with RomanSample.
            KanaSampleTxt.Text = .KanaSample(0)
            QuestionSampleTxt.Text = .QuestionSample(0)
            'ローマ字サンプルを作成します。
            mr.MakeRomanStr(ps.KanaSample, RomanSample)

            LifeBgColorLabel.BackColor = Color.FromArgb(.LifeBgColor_A, _
                .LifeBgColor_R, .LifeBgColor_G, .LifeBgColor_B)
            LifeBgColorOptCheck.Checked = .LifeBgColorOpt
            ' The alpha-150 rule is applied to both the P_ and C_ gauge backgrounds so the two
            ' always match.
            If .LifeBgColorOpt Then
                If .LifeBgColor_A <> 0 Then
                    MC_P_LifeGaugeBgPic.BackColor = Color.FromArgb(150, _
                    .LifeBgColor_R, .LifeBgColor_G, .LifeBgColor_B)
                    MC_C_LifeGaugeBgPic.BackColor = Color.FromArgb(150, _
                    .LifeBgColor_R, .LifeBgColor_G, .LifeBgColor_B)
                Else
                    MC_P_LifeGaugeBgPic.BackColor = LifeBgColorLabel.BackColor
                    MC_C_LifeGaugeBgPic.BackColor = LifeBgColorLabel.BackColor
                End If
            Else : MC_P_LifeGaugeBgPic.BackColor = LifeBgColorLabel.BackColor
                MC_C_LifeGaugeBgPic.BackColor = LifeBgColorLabel.BackColor
            End If

            LifeColorLabel.BackColor = Color.FromArgb(.LifeColor_A, _
                .LifeColor_R, .LifeColor_G, .LifeColor_B)
            MC_P_LifeGaugePic.BackColor = LifeColorLabel.BackColor
            MC_C_LifeGaugePic.BackColor = LifeColorLabel.BackColor
            LifeBorderStyleCmb.SelectedIndex = CShort(.LifeBorderStyle)
            ' Only Bold maps to index 0; every other stored style, Regular included, maps to index
            ' 1.
            If .LifeFontStyle = FontStyle.Bold Then
                LifeFontStyleCmb.SelectedIndex = 0
            Else : LifeFontStyleCmb.SelectedIndex = 1
            End If
            If .P_LifeMode = 0 Then
                P_LifeMode1.Checked = True
            Else
                P_LifeMode2.Checked = True
            End If
            P_NameTxt.Text = .P_Name
            P_LifeTxt.Value = .P_Life
            P_LifeImgTxt.Text = GetFileName(.P_LifeImg, True)
            ' TempLifePic, loaded here, is the source for every ImageCopy of life icons below, in
            ' this section and in the per-entry loop.
            SetPictureBoxSize(TempLifePic, MC_LifePic(0), .P_LifeImg)
            PictureDraw.LoadPicture(TempLifePic, .P_LifeImg, True)
            P_LifeOptCmb.SelectedIndex = CInt(.P_LifeOpt)

            '名前の書き込みを行います。
            If .P_LifeMode = 0 Then
                ' In name mode the P_ name is drawn and MC_C_NamePic is drawn with an empty
                ' string.
                DrawCharName(MC_P_NamePic, ps.P_Name)
                DrawCharName(MC_C_NamePic, "")
            Else
                '個数で書き込みを行います。
                DrawLifeCount("×" & CStr(ps.P_Life))
                ' Count mode writes "×" followed by the life value, so P_Life 5 gives "×5", then
                ' copies the icon into nine slots, indices 0 to 8.
                For i1 = 0 To 8
                    ImageCopy(TempLifePic, MC_LifePic(i1))
                Next
            End If


            'タイトル秒読み設定
            If .CountDownEffect = 0 Then
                ' CountDownEffect uses the same three-way rule: 0, 1, anything else.
                CountDownEffect1.Checked = True
            ElseIf .CountDownEffect = 1 Then
                CountDownEffect2.Checked = True
            Else
                CountDownEffect3.Checked = True
            End If

            ' The text and image radio sets are both checked at CountDownImgPrevIndex, so the two
            ' previews always point at the same step.
            CountDownTextPrev(.CountDownImgPrevIndex).Checked = True
            CountDownImgPrev(.CountDownImgPrevIndex).Checked = True
            ' Four countdown steps are stored, indices 0 to 3, each with a text and an image.
            For i1 = 0 To 3
                CountDownTextTxt(i1).Text = .CountDownText(i1)
                CountDownImgTxt(i1).Text = GetFileName(.CountDownImg(i1), True)
            Next

            ' This image must be loaded before the preview below, which may draw the countdown
            ' effect.
            LoadCountDownImg(.CountDownImg(.CountDownImgPrevIndex))
            CountDownImgWidthTxt.Value = .CountDownImg_Size.Width
            CountDownImgHeightTxt.Value = .CountDownImg_Size.Height
            CountDownIntervalTxt.Value = .CountDownInterval

            '入力ウィンドウの描画を行います。
            If ps.IPW_Prev = 0 Then
                ' IPW_Prev 0 draws the input window text from the samples prepared above; any
                ' other value draws the countdown effect.
                DrawInputWndStr()
            Else : DrawCountDownEffect()
            End If

            WinQuakeEffectCheck.Checked = .WinQuakeEffect
            LoseQuakeEffectCheck.Checked = .LoseQuakeEffect
            ' The combo starts at a stored value of 2, so 2 selects index 0 and 5 selects index 3.
            ' A stored 1 gives -1, which clears the selection, and lower values throw.
            QuakeBlinkCmb.SelectedIndex = (.QuakeBlink - 2)
            StandImgWidthTxt.Value = .StandImg_Size.Width
            StandImgHeightTxt.Value = .StandImg_Size.Height
            ClickSETxt.Text = GetFileName(.ClickSE, True)
            WinSETxt.Text = GetFileName(.WinSE, True)
            LoseSETxt.Text = GetFileName(.LoseSE, True)
            TypeMissSETxt.Text = GetFileName(.TypeMissSE, True)

            '再選択するためにフラグを無効に戻します。
            LabelReSelectionFlag = False
            '再選択するためにフラグを無効に戻します。
            ScriptReSelectionFlag = False

            ' This loop comes after every MC_ preview has been set, because it copies their
            ' colours and images to each entry's controls.
            For theEntry = 0 To .EntryCount - 1

                C_NameTxt(theEntry).Text = .C_Name(theEntry)
                C_LifeTxt(theEntry).Value = .C_Life(theEntry)
                DefaultImgTxt(theEntry).Text = GetFileName(.DefaultImg(theEntry), True)
                DefFaceImgTxt(theEntry).Text = GetFileName(.DefFaceImg(theEntry), True)
                MainBGMTxt(theEntry).Text = GetFileName(.MainBGM(theEntry), True)
                ImageDraw(TempMainPic(theEntry), MainPic(theEntry), .DefaultImg(theEntry), False)
                ImageDraw(TempFacePic(theEntry), FacePic(theEntry), .DefFaceImg(theEntry), False)

                If .P_LifeMode = 0 Then
                    ' Each entry is given the preview's Image object itself, and the C_ name is
                    ' drawn separately per entry.
                    P_NamePic(theEntry).Image = MC_P_NamePic.Image
                    DrawCharName(C_NamePic(theEntry), ps.C_Name(theEntry))
                Else
                    ' In count mode each entry gets nine life icons copied from TempLifePic, as on
                    ' the main preview.
                    For i1 = 0 To 8
                        ImageCopy(TempLifePic, LifePic(theEntry, i1))
                    Next
                End If

                DefQuestionTxt(theEntry).Text = .DefQuestion(theEntry)

                TypeMissSubTimeTxt(theEntry).Value = .TypeMissSubTime(theEntry)
                InputLimitTimeTxt(theEntry).Value = .InputLimitTime(theEntry)


                WinImgTxt(theEntry).Text = GetFileName(.WinImg(theEntry), True)
                WinFaceImgTxt(theEntry).Text = GetFileName(.WinFaceImg(theEntry), True)
                LoseImgTxt(theEntry).Text = GetFileName(.LoseImg(theEntry), True)
                LoseFaceImgTxt(theEntry).Text = GetFileName(.LoseFaceImg(theEntry), True)

                ' Each entry keeps exactly three win and three lose messages and voices, read from
                ' jagged arrays as [entry][0..2].
                For i1 = 0 To 2
                    WinMsgTxt(theEntry, i1).Text = .WinMsg(theEntry)(i1)
                    WinVoiceTxt(theEntry, i1).Text = GetFileName(.WinVoice(theEntry)(i1), True)

                    LoseMsgTxt(theEntry, i1).Text = .LoseMsg(theEntry)(i1)
                    LoseVoiceTxt(theEntry, i1).Text = GetFileName(.LoseVoice(theEntry)(i1), True)
                Next


                'イベント起動文字列
                LoadEventReq(WinEventReqList(theEntry), .WinEventReq(theEntry), _
                    WinEventReqEditBtn(theEntry), WinEventReqDelBtn(theEntry))
                ' LoadEventReq fills a request list and is handed the list's edit and delete
                ' buttons along with it.
                LoadEventReq(LoseEventReqList(theEntry), .LoseEventReq(theEntry), _
                    LoseEventReqEditBtn(theEntry), LoseEventReqDelBtn(theEntry))


                ' The gauge, window and limit bar colours come from the MC_ previews set earlier,
                ' not from ps, so those sections must run first.
                P_LifeGaugeBgPic(theEntry).BackColor = MC_P_LifeGaugeBgPic.BackColor
                P_LifeGaugePic(theEntry).BackColor = MC_P_LifeGaugePic.BackColor
                C_LifeGaugeBgPic(theEntry).BackColor = MC_C_LifeGaugeBgPic.BackColor
                C_LifeGaugePic(theEntry).BackColor = MC_C_LifeGaugePic.BackColor

                InputWndPic(theEntry).BackColor = MC_InputWndPic.BackColor
                LimitBarPic(theEntry).BackColor = MC_LimitBarPic.BackColor
                MsgWndPic(theEntry).BackColor = MC_MsgWndPic.BackColor
                ' The message window's Image object is shared from the preview, along with its
                ' background colour.
                MsgWndPic(theEntry).Image = MC_MsgWndPic.Image

                'イベントリストにイベント名を追加します。
                EventList(theEntry).Items.Clear()
                ' The list is cleared before refilling so that reloading a project leaves no
                ' events from the previous one.
                For i1 = 0 To .EventName(theEntry).Length - 1
                    EventList(theEntry).Items.Add(.EventName(theEntry)(i1))
                Next
                '削除ボタンの、有効・無効を設定します。
                If EventList(theEntry).Items.Count <= 3 Then
                    ' Three or fewer events disable the edit buttons and four or more enable them;
                    ' for example, 3 events turn them off and 4 turn them on.
                    SetEventEditBtnEnabled(theEntry, False)
                Else : SetEventEditBtnEnabled(theEntry, True)
                End If

                ' The stored selection is reset to -1 before item 0 is selected. Selecting item 0
                ' requires the list to hold at least one event, or the assignment throws.
                SelectedEventIndex(theEntry) = (-1)
                EventList(theEntry).SelectedIndex = 0
                ScriptAddCmb(theEntry).SelectedIndex = 0
            Next

            ' Runs once, after every entry's life controls have been filled.
            LifeVisibleSetting()

            'エキストラメニュー
            Thumbnail_MonoEffectCheck.Checked = .Thumbnail_MonoEffect
            ExtraBgImgTxt.Text = GetFileName(.ExtraBgImg, True)
            ImageDraw(TempExtraBgPic, ExtraBgPic, .ExtraBgImg, True)

            ExtraBgColorLabel.BackColor = Color.FromArgb(.ExtraBgColor_A, _
                .ExtraBgColor_R, .ExtraBgColor_G, .ExtraBgColor_B)
            ExtraBgPic.BackColor = ExtraBgColorLabel.BackColor

            SelectPageColorLabel.BackColor = Color.FromArgb(.SelectPageColor_A, _
                .SelectPageColor_R, .SelectPageColor_G, .SelectPageColor_B)
            SelectPageLabel.ForeColor = SelectPageColorLabel.BackColor

            LinkColorLabel.BackColor = Color.FromArgb(.LinkColor_A, _
                .LinkColor_R, .LinkColor_G, .LinkColor_B)
            PrevPageLinkLabel.ForeColor = LinkColorLabel.BackColor
            NextPageLinkLabel.ForeColor = LinkColorLabel.BackColor

            BlindImgTxt.Text = GetFileName(.BlindImg, True)
            ' The blind picture is sized against the first thumbnail, and MonoBlindPic copies that
            ' size. Unlike the other loads here, LoadPicture is passed False.
            SetPictureBoxSize(BlindPic, ThumbnailPic(0), .BlindImg)
            MonoBlindPic.Size = New Size(BlindPic.Width, BlindPic.Height)
            PictureDraw.LoadPicture(BlindPic, .BlindImg, False)

            ' The thumbnails are drawn once before each entry's own thumbnail settings are
            ' applied.
            DrawThumbnailPic()
            For theEntry = 0 To ps.EntryCount - 1
                LoadThumbnailSetting(theEntry)
            Next

            ExtraBGMTxt.Text = GetFileName(.ExtraBGM, True)
            ExtraSETxt.Text = GetFileName(.ExtraSE, True)

            'ゲームオーバー

            GameOverOptCheck.Checked = .GameOverOpt
            GO_CommonImgTxt.Text = GetFileName(.GO_CommonImg, True)

            '個別イメージテキストボックス
            For theEntry = 0 To .EntryCount - 1
                GO_CharImgTxt(theEntry).Text = GetFileName(.GO_CharImg(theEntry), True)
            Next

            '画像読込
            If GO_CharImgPrev(.GO_CharImgPrevIndex).Checked Then
                ImageDraw(TempGameOverPic, GameOverPic, _
                    .GO_CharImg(.GO_CharImgPrevIndex), False)
            Else : GO_CharImgPrev(.GO_CharImgPrevIndex).Checked = True
            End If

            '個別ラジオボタンの有効による判定
            If .GameOverOpt Then
                ' With per-character images on, only the per-character field is enabled.
                GO_CommonGraphicsField.Enabled = False
                GO_CharGraphicsField.Enabled = True
            Else
                GO_CommonGraphicsField.Enabled = True
                GO_CharGraphicsField.Enabled = False
                '画像読込
                ImageDraw(TempGameOverPic, GameOverPic, .GO_CommonImg, False)
            End If

            GameOverBGMTxt.Text = GetFileName(.GameOverBGM, True)

            'スタッフロール
            StaffrollEditTxt.Text = ReplaceFrom(.StaffrollMsg)
            If ps.StaffrollMode = 0 Then
                StaffrollMode1.Checked = True
            Else
                StaffrollMode2.Checked = True
            End If
            StaffrollBGMTxt.Text = GetFileName(.StaffrollBGM, True)
            StaffrollPrevImgTxt.Text = GetFileName(.StaffrollPrevImg, True)
            '単語のデータ表示
            LoadQuestionName()

            '読仮名の選択によるオプションを設定します。
            RomanOptCmb_Si.SelectedIndex = CInt(.RomanOpt_Si)
            ' Each romanization combo takes its stored option value directly as the item index.
            RomanOptCmb_Zi.SelectedIndex = CInt(.RomanOpt_Zi)
            RomanOptCmb_Ti.SelectedIndex = CInt(.RomanOpt_Ti)
            RomanOptCmb_Tu.SelectedIndex = CInt(.RomanOpt_Tu)
            RomanOptCmb_Hu.SelectedIndex = CInt(.RomanOpt_Hu)
            RomanOptCmb_N.SelectedIndex = CInt(.RomanOpt_N)
            RomanOptCmb_Sya.SelectedIndex = CInt(.RomanOpt_Sya)
            RomanOptCmb_Zya.SelectedIndex = CInt(.RomanOpt_Zya)
            RomanOptCmb_Tya.SelectedIndex = CInt(.RomanOpt_Tya)

            RomanOptCmb_Lx.SelectedIndex = CInt(.RomanOpt_Lx)

        End With
#End Region
        ' Cleared only after the last control has received its value.
        IfSettingFlag = False
    End Sub
End Class
