Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " 作成ファイルのビルド "
    '**************************************************
    ' ビルド元のゲーム用フォルダパス        :BuildFolderPath
    '**************************************************
    Private Sub BuildGameSetting(ByVal BuildFolderPath As String)
        ' Every plain-text intermediate goes into this Temp subfolder of the build folder. The
        ' folder is deleted at the end of the method, so only the encrypted copies stay in
        ' BuildFolderPath.
        Dim Temp As String = BuildFolderPath & "\Temp"

        'テンポラリーフォルダを作成
        My.Computer.FileSystem.CreateDirectory(Temp)

        '平文ファイルの生成
        Dim sw As New StreamWriter(Temp & "\GameSetting.dat", False, System.Text.Encoding.Default)
        ' data is a reusable accumulator for list-valued lines. i and j are shared loop indices,
        ' and j also serves as a counter in the countdown block, so each use assigns them first.
        Dim data As String
        Dim i, j As Integer

        ' The writer was opened with append set to False, so an older file is overwritten, and
        ' with the system default encoding, which a reader must also use to decode it. Each
        ' section below is an opening tag, key;value lines, a closing tag and a blank line.
        With sw
            .WriteLine("<tittle>")                                          'タイトルタグ:開始
            .WriteLine("version_info;" & ps.VersionInfo)                    'バージョン情報
            .WriteLine("game_tittle;" & ps.GameTittle)                      'ゲームタイトル
            ' GetFileName is called with False for every image key and with True for every sound
            ' key in this method.
            .WriteLine("icon_img;" & GetFileName(ps.IconImg, False))        'アイコン画像
            .WriteLine("tittle_img;" & GetFileName(ps.TittleImg, False))    'タイトル画面画像
            .WriteLine("pr_img;" & GetFileName(ps.PRImg, False))            'PR画像
            .WriteLine("resol_size;" & ps.Resol_Width & "," & ps.Resol_Height)  '画面解像度;幅,高さ
            .WriteLine("start_btn_img;" & GetFileName(ps.StartBtnImg, False))   'スタートボタン画像
            ' "Nothing" is a sentinel string, not a null reference. When no rollover image was
            ' chosen, the normal start button image is written in its place, so the rollover key
            ' always names a file.
            If ps.Ro_StartBtnImg = "Nothing" Then
                .WriteLine("ro_start_btn_img;" & GetFileName(ps.StartBtnImg, False))
            Else
                .WriteLine("ro_start_btn_img;" & GetFileName(ps.Ro_StartBtnImg, False))
            End If
            .WriteLine("exit_btn_img;" & GetFileName(ps.ExitBtnImg, False))         '終了ボタン画像
            If ps.Ro_ExitBtnImg = "Nothing" Then
                .WriteLine("ro_exit_btn_img;" & GetFileName(ps.ExitBtnImg, False))
            Else
                .WriteLine("ro_exit_btn_img;" & GetFileName(ps.Ro_ExitBtnImg, False))
            End If
            ' The extra button images are only written when ExtraMode is above zero. Otherwise
            ' both keys get the literal Nothing. The rollover fallback follows the same rule as
            ' the start and exit buttons.
            If ps.ExtraMode > 0 Then
                .WriteLine("extra_btn_img;" & GetFileName(ps.ExtraBtnImg, False))   '特典ボタン画像
                If ps.Ro_ExtraBtnImg = "Nothing" Then
                    .WriteLine("ro_extra_btn_img;" & GetFileName(ps.ExtraBtnImg, False))
                Else
                    .WriteLine("ro_extra_btn_img;" & GetFileName(ps.Ro_ExtraBtnImg, False))
                End If
            Else
                .WriteLine("extra_btn_img;Nothing")
                .WriteLine("ro_extra_btn_img;Nothing")
            End If
            ' Points and sizes are written as two integers joined by a comma, with no spaces, for
            ' example "start_btn_point;120,340".
            .WriteLine("start_btn_point;" & ps.StartBtn_Point.X & "," & ps.StartBtn_Point.Y)    'スタートボタン座標;X,Y
            .WriteLine("exit_btn_point;" & ps.ExitBtn_Point.X & "," & ps.ExitBtn_Point.Y)       '終了ボタン座標;X,Y
            .WriteLine("extra_btn_point;" & ps.ExtraBtn_Point.X & "," & ps.ExtraBtn_Point.Y)    '特典座標;X,Y
            .WriteLine("tittle_btn_size;" & ps.TittleBtn_Size.Width & "," & ps.TittleBtn_Size.Height)   'タイトル画面ボタンサイズ;幅,高さ
            .WriteLine("entry_count;" & ps.EntryCount)      '選択可能人数
            ' Lists are built as "<a>,<b>,<" by appending each item followed by ">,<". With
            ' EntryCount 2 and settings "1" and "0", data becomes "entry_setting;<1>,<0>,<" before
            ' trimming.
            data = "entry_setting;<"                        '選択可能キャラ
            For i = 0 To ps.EntryCount - 1
                data &= ps.EntrySetting(i) & ">,<"
            Next
            ' Removing the last two characters drops the trailing ",<", giving
            ' "entry_setting;<1>,<0>". If EntryCount is 0, the two characters removed are ";<",
            ' and the line is just the bare key.
            .WriteLine(data.Remove(data.Length - 2))
            .WriteLine("play_mode;" & ps.PlayMode)      'プレイモード
            .WriteLine("extra_mode;" & ps.ExtraMode)    '特典モード
            ' Without ActivationFlag, the selection form is always reported as disabled and
            ' trial_mode is written as True, whatever the project settings say.
            If ActivationFlag = False Then
                .WriteLine("selectform_enabled;" & False)
            Else
                .WriteLine("selectform_enabled;" & (Not ps.SelectForm_UnEnabled))      '選択画面フォーム有効/無効
            End If
            .WriteLine("voice_opt;" & ps.VoiceOpt)  'ボイスオプション
            .WriteLine("staffroll_mode;" & ps.StaffrollMode)    'スタッフロールオプション
            .WriteLine("staffroll_msg;" & ps.StaffrollMsg)
            If ActivationFlag = False Then
                .WriteLine("trial_mode;" & True)
            Else
                .WriteLine("trial_mode;" & False)
            End If

            '音楽・効果音
            .WriteLine("tittle_bgm;" & GetFileName(ps.TittleBGM, True))
            .WriteLine("tittle_se;" & GetFileName(ps.TittleSE, True))
            .WriteLine("staffroll_bgm;" & GetFileName(ps.StaffrollBGM, True))
            ' The title section ends here and is always written, whatever the flags are.
            .WriteLine("</tittle>")             'タイトルタグ:終了
            .WriteLine("")

            'キャラ選択設定
            If ActivationFlag AndAlso ps.PlayMode = 0 And ps.SelectForm_UnEnabled = False Then
                ' This section is written only when ActivationFlag is set, PlayMode is 0 and the
                ' selection form is not disabled. A reader therefore cannot assume <char_select>
                ' is present.
                .WriteLine("<char_select>")                                             'キャラ選択タグ:開始
                .WriteLine("select_bg_img;" & GetFileName(ps.SelectBgImg, False))       'キャラ選択BG画像
                ' Colours are written in A,R,G,B order, for example "255,0,0,0" for opaque black.
                .WriteLine("select_bgcolor;" & ps.SelectBgColor_A & "," & ps.SelectBgColor_R & "," & ps.SelectBgColor_G & "," & ps.SelectBgColor_B) 'キャラ選択背景色:透過度,赤,緑,青
                ' These three parallel lists are filled in one pass over the entries, so index n
                ' in each list always refers to entry n.
                Dim si As String = "select_btn_img;<"
                Dim sri As String = "ro_select_btn_img;<"
                Dim se As String = "select_btn_point;<"
                For j = 0 To ps.EntryCount - 1  'ボタン情報:タグの中身
                    ' Remove(1) keeps only the first character of the entry setting, which is
                    ' converted to an integer. For "1…" the entry is selectable and its images are
                    ' written. For "0…" a Nothing placeholder keeps the list aligned. A non-digit
                    ' first character makes CType throw.
                    If CType(ps.EntrySetting(j).Remove(1), Integer) > 0 Then
                        si &= GetFileName(ps.SelectBtnImg(j), False) & ">,<"                    'キャラ選択ボタン画像
                        If ps.Ro_SelectBtnImg(j) = "Nothing" Then
                            sri &= GetFileName(ps.SelectBtnImg(j), False) & ">,<"
                        Else
                            sri &= GetFileName(ps.Ro_SelectBtnImg(j), False) & ">,<"
                        End If
                    Else
                        si &= "Nothing>,<"  '未使用なので無し
                        sri &= "Nothing>,<"  '未使用なので無し
                    End If
                    ' Button coordinates are written for every entry, selectable or not, so this
                    ' list always has EntryCount items.
                    se &= ps.SelectBtn_Point(j).X & "," & ps.SelectBtn_Point(j).Y & ">,<"       'キャラ選択ボタン座標;X,Y
                Next
                ' The same two-character trim as entry_setting is applied to each list.
                .WriteLine(si.Remove(si.Length - 2))    'キャラ選択ボタン画像
                .WriteLine(sri.Remove(sri.Length - 2))
                .WriteLine(se.Remove(se.Length - 2))     'キャラ選択ボタン座標;X,Y
                .WriteLine("select_btn_size;" & ps.SelectBtn_Size.Width & "," & ps.SelectBtn_Size.Height)   'キャラ選択ボタンサイズ;幅,高さ

                '情報画像の生成
                If ps.InfoPic_UnEnabled = False Then
                    ' Info and decision images use the same per-entry rule: a file name for
                    ' selectable entries and Nothing otherwise.
                    Dim ii As String = "info_img;<"
                    Dim di As String = "decid_img;<"
                    For j = 0 To ps.EntryCount - 1
                        If CType(ps.EntrySetting(j).Remove(1), Integer) > 0 Then
                            ii &= GetFileName(ps.InfoImg(j), False) & ">,<"  '情報画像
                            di &= GetFileName(ps.DecidImg(j), False) & ">,<"  '決定画像
                        Else
                            ii &= "Nothing>,<"
                            di &= "Nothing>,<"
                        End If
                    Next
                    .WriteLine(ii.Remove(ii.Length - 2))
                    .WriteLine(di.Remove(di.Length - 2))
                Else
                    ' When info images are disabled, exactly six Nothing entries are written
                    ' regardless of EntryCount.
                    .WriteLine("info_img;<Nothing>,<Nothing>,<Nothing>,<Nothing>,<Nothing>,<Nothing>")  '情報画像
                    .WriteLine("decid_img;<Nothing>,<Nothing>,<Nothing>,<Nothing>,<Nothing>,<Nothing>")   '決定画像
                End If

                ' The positions and sizes of the info and decision images are written even when
                ' those images are disabled.
                .WriteLine("info_pic_point;" & ps.InfoImg_Point.X & "," & ps.InfoImg_Point.Y)       '情報画像座標;X,Y
                .WriteLine("info_pic_size;" & ps.InfoImg_Size.Width & "," & ps.InfoImg_Size.Height) '情報画像サイズ;幅,高さ
                .WriteLine("decid_pic_point;" & ps.DecidImg_Point.X & "," & ps.DecidImg_Point.Y)    '決定画像座標;X,Y
                .WriteLine("decid_pic_size;" & ps.DecidImg_Size.Width & "," & ps.DecidImg_Size.Height)  '決定画像サイズ;幅,高さ

                '情報ウィンドウ関連
                If ps.InfoWnd_UnEnabled = False Then
                    ' When the info window is disabled, its frame image key gets the literal
                    ' Nothing.
                    .WriteLine("infownd_frame_img;" & GetFileName(ps.IW_FrameImg, False))       '情報ウィンドウフレーム画像
                Else
                    .WriteLine("infownd_frame_img;Nothing")
                End If
                .WriteLine("infownd_point;" & ps.InfoWnd_Point.X & "," & ps.InfoWnd_Point.Y)    '情報ウィンドウ座標;X,Y
                .WriteLine("infownd_size;" & ps.InfoWnd_Size.Width & "," & ps.InfoWnd_Size.Height)  '情報ウィンドウサイズ;幅,高さ
                ' With the background colour option on, any non-zero alpha is replaced by 150,
                ' while an alpha of 0 stays 0. For example, A=255 is written as "150,R,G,B". With
                ' the option off, the stored alpha is written unchanged.
                If ps.IW_BgColorOpt = True Then
                    If ps.IW_BgColor_A <> 0 Then
                        .WriteLine("infownd_bgcolor;" & 150 & "," & ps.IW_BgColor_R & "," & ps.IW_BgColor_G & "," & ps.IW_BgColor_B)
                    Else
                        .WriteLine("infownd_bgcolor;" & ps.IW_BgColor_A & "," & ps.IW_BgColor_R & "," & ps.IW_BgColor_G & "," & ps.IW_BgColor_B)
                    End If
                Else
                    .WriteLine("infownd_bgcolor;" & ps.IW_BgColor_A & "," & ps.IW_BgColor_R & "," & ps.IW_BgColor_G & "," & ps.IW_BgColor_B)   '情報ウィンドウ背景色;透過度,赤,緑,青
                End If
                .WriteLine("infownd_fontcolor;" & ps.IW_FontColor_A & "," & ps.IW_FontColor_R & "," & ps.IW_FontColor_G & "," & ps.IW_FontColor_B)  '情報ウィンドウフォント色;透過度,赤,緑,青
                .WriteLine("infownd_fontstyle;" & ps.IW_FontStyle)
                .WriteLine("infownd_shadow_opt;" & ps.IW_ShadowOpt)
                .WriteLine("infownd_shadow_color;" & ps.IW_ShadowColor_A & "," & ps.IW_ShadowColor_R & "," & ps.IW_ShadowColor_G & "," & ps.IW_ShadowColor_B)
                ' The enabled flags are the negation of the UnEnabled fields, written as the
                ' Boolean text True or False.
                .WriteLine("info_pic_enabled;" & (Not ps.InfoPic_UnEnabled))
                .WriteLine("infownd_enabled;" & (Not ps.InfoWnd_UnEnabled))
                If ps.InfoWnd_UnEnabled = False Then
                    ' For the info messages, unselectable entries contribute an empty "<>" slot.
                    ' When the info window is disabled, six empty slots are written.
                    data = "info_msg;<"
                    For j = 0 To ps.EntryCount - 1
                        If CType(ps.EntrySetting(j).Remove(1), Integer) > 0 Then
                            data &= ps.InfoMsg(j) & ">,<"
                        Else
                            data &= ">,<"
                        End If
                    Next
                    .WriteLine(data.Remove(data.Length - 2))
                Else
                    .WriteLine("info_msg;<>,<>,<>,<>,<>,<>")
                End If
                ' Info voices are listed only when VoiceOpt is on. Otherwise six Nothing entries
                ' are written.
                If ps.VoiceOpt = True Then   'ボイス有
                    data = "info_voice;<"
                    For j = 0 To ps.EntryCount - 1
                        If CType(ps.EntrySetting(j).Remove(1), Integer) > 0 Then
                            data &= GetFileName(ps.InfoVoice(j), True) & ">,<"
                        Else
                            data &= "Nothing>,<"
                        End If
                    Next
                    .WriteLine(data.Remove(data.Length - 2))
                Else
                    .WriteLine("info_voice;<Nothing>,<Nothing>,<Nothing>,<Nothing>,<Nothing>,<Nothing>")
                End If
                ' The z-order line always reads indices 0 to 5, so SelectBtn_ZOrder must hold at
                ' least six values.
                .WriteLine("select_btn_zorder;" & ps.SelectBtn_ZOrder(0) & "," & ps.SelectBtn_ZOrder(1) & "," & ps.SelectBtn_ZOrder(2) & "," & ps.SelectBtn_ZOrder(3) & "," & ps.SelectBtn_ZOrder(4) & "," & ps.SelectBtn_ZOrder(5))    'ボタンZオーダー
                .WriteLine("btn_mono_effect;" & ps.SelectBtn_MonoEffect)  '白黒効果
                ' Button visibility is written as the negation of SelectBtn_UnVisible.
                .WriteLine("btn_visible;" & (Not ps.SelectBtn_UnVisible)) 'キャラ選択ボタンの可視状態
                .WriteLine("select_bgm;" & GetFileName(ps.SelectBGM, True))
                .WriteLine("select_se;" & GetFileName(ps.SelectSE, True))
                ' The character-select section ends here, followed by a blank separator line.
                .WriteLine("</char_select>")    'キャラ選択タグ:終了
                .WriteLine("")
            End If

            '共通設定
            .WriteLine("<common_setting>")                                                      '共通設定タグ:開始
            ' The common settings section is always written, whatever ActivationFlag and the mode
            ' fields are.
            .WriteLine("face_pic_enabled;" & (Not ps.FacePic_UnEnabled))
            .WriteLine("event_bgm_enabled;" & ps.EventBGM_Enabled)
            .WriteLine("life_visible;" & (Not ps.Life_UnVisible))
            .WriteLine("msgwnd_frame_img;" & GetFileName(ps.MW_FrameImg, False))
            ' The message window background uses the same rule as the info window: with the option
            ' on, any non-zero alpha becomes 150.
            If ps.MW_BgColorOpt = True Then
                If ps.MW_BgColor_A <> 0 Then
                    .WriteLine("msgwnd_bgcolor;" & 150 & "," & ps.MW_BgColor_R & "," & ps.MW_BgColor_G & "," & ps.MW_BgColor_B)
                Else
                    .WriteLine("msgwnd_bgcolor;" & ps.MW_BgColor_A & "," & ps.MW_BgColor_R & "," & ps.MW_BgColor_G & "," & ps.MW_BgColor_B)
                End If
            Else
                .WriteLine("msgwnd_bgcolor;" & ps.MW_BgColor_A & "," & ps.MW_BgColor_R & "," & ps.MW_BgColor_G & "," & ps.MW_BgColor_B)
            End If
            .WriteLine("msgwnd_fontcolor;" & ps.MW_FontColor_A & "," & ps.MW_FontColor_R & "," & ps.MW_FontColor_G & "," & ps.MW_FontColor_B)
            .WriteLine("msgwnd_fontstyle;" & ps.MW_FontStyle)
            .WriteLine("msgwnd_shadow_opt;" & ps.MW_ShadowOpt)
            .WriteLine("msgwnd_shadow_color;" & ps.MW_ShadowColor_A & "," & ps.MW_ShadowColor_R & "," & ps.MW_ShadowColor_G & "," & ps.MW_ShadowColor_B)
            .WriteLine("msgwnd_rectcolor;" & ps.MW_RectColor_A & "," & ps.MW_RectColor_R & "," & ps.MW_RectColor_G & "," & ps.MW_RectColor_B)
            .WriteLine("inputwnd_frame_img;" & GetFileName(ps.IPW_FrameImg, False))
            ' The input window background follows the same alpha-150 rule.
            If ps.IPW_BgColorOpt = True Then
                If ps.IPW_BgColor_A <> 0 Then
                    .WriteLine("inputwnd_bgcolor;" & 150 & "," & ps.IPW_BgColor_R & "," & ps.IPW_BgColor_G & "," & ps.IPW_BgColor_B)
                Else
                    .WriteLine("inputwnd_bgcolor;" & ps.IPW_BgColor_A & "," & ps.IPW_BgColor_R & "," & ps.IPW_BgColor_G & "," & ps.IPW_BgColor_B)
                End If
            Else
                .WriteLine("inputwnd_bgcolor;" & ps.IPW_BgColor_A & "," & ps.IPW_BgColor_R & "," & ps.IPW_BgColor_G & "," & ps.IPW_BgColor_B)
            End If
            .WriteLine("inputwnd_fontcolor;" & ps.IPW_FontColor_A & "," & ps.IPW_FontColor_R & "," & ps.IPW_FontColor_G & "," & ps.IPW_FontColor_B)
            .WriteLine("inputwnd_typemiss_color;" & ps.IPW_TypeMissColor_A & "," & ps.IPW_TypeMissColor_R & "," & ps.IPW_TypeMissColor_G & "," & ps.IPW_TypeMissColor_B)
            .WriteLine("inputwnd_after_color;" & ps.IPW_AfterColor_A & "," & ps.IPW_AfterColor_R & "," & ps.IPW_AfterColor_G & "," & ps.IPW_AfterColor_B)
            .WriteLine("inputwnd_shadow_opt;" & ps.IPW_ShadowOpt)
            .WriteLine("inputwnd_shadow_color;" & ps.IPW_ShadowColor_A & "," & ps.IPW_ShadowColor_R & "," & ps.IPW_ShadowColor_G & "," & ps.IPW_ShadowColor_B)
            .WriteLine("limitbar_color;" & ps.LimitBarColor_A & "," & ps.LimitBarColor_R & "," & ps.LimitBarColor_G & "," & ps.LimitBarColor_B)
            .WriteLine("limitbar_bstyle;" & ps.LimitBarBorderStyle)
            .WriteLine("input_opt;" & ps.InputOpt)                                      'キー入力オプション
            .WriteLine("roman_style;" & ps.RomanStyle)                                  'ローマ字入力オプション
            .WriteLine("alpha_opt;" & ps.AlphaOpt)                                      'アルファベット表記オプション
            .WriteLine("question_interval;" & ps.QuestionInterval)                      '出題間隔
            .WriteLine("kana_enabled;" & (Not ps.Kana_UnEnabled))                       '仮名入力の有効/無効
            ' The life area background follows the same alpha-150 rule.
            If ps.LifeBgColorOpt = True Then
                If ps.LifeBgColor_A <> 0 Then
                    .WriteLine("life_bgcolor;" & 150 & "," & ps.LifeBgColor_R & "," & ps.LifeBgColor_G & "," & ps.LifeBgColor_B)  'ライフ領域背景色
                Else
                    .WriteLine("life_bgcolor;" & ps.LifeBgColor_A & "," & ps.LifeBgColor_R & "," & ps.LifeBgColor_G & "," & ps.LifeBgColor_B)  'ライフ領域背景色
                End If
            Else
                .WriteLine("life_bgcolor;" & ps.LifeBgColor_A & "," & ps.LifeBgColor_R & "," & ps.LifeBgColor_G & "," & ps.LifeBgColor_B)  'ライフ領域背景色
            End If
            .WriteLine("life_color;" & ps.LifeColor_A & "," & ps.LifeColor_R & "," & ps.LifeColor_G & "," & ps.LifeColor_B)             'ライフ色
            .WriteLine("life_bstyle;" & ps.LifeBorderStyle)                                                                             'ライフバーボーダースタイル
            .WriteLine("life_fontstyle;" & ps.LifeFontStyle)
            .WriteLine("p_name;" & ps.P_Name)
            .WriteLine("p_life;" & ps.P_Life)
            .WriteLine("p_life_mode;" & ps.P_LifeMode)
            ' The player life image and its option are only meaningful in life mode 1. In any
            ' other mode they are written as Nothing and 0.
            If ps.P_LifeMode = 1 Then
                .WriteLine("p_life_img;" & GetFileName(ps.P_LifeImg, False))
                .WriteLine("p_life_opt;" & ps.P_LifeOpt)
            Else
                .WriteLine("p_life_img;Nothing")
                .WriteLine("p_life_opt;0")
            End If
            .WriteLine("countdown_effect;" & ps.CountDownEffect)    'カウントダウンエフェクト
            ' The countdown prefix is set before the Select, and j is reset to count how many
            ' items are actually appended.
            data = "countdown_item;<"
            j = 0
            ' Effect 0 writes an empty item. Effect 1 lists the non-empty texts among the four
            ' slots. Effect 2 lists the images among the four slots that are not Nothing. Any
            ' other value writes no countdown_item line at all.
            Select Case ps.CountDownEffect
                Case 0
                    .WriteLine("countdown_item;<>")
                Case 1
                    For i = 0 To 3
                        ' Empty texts are skipped, so the list is compacted. For example, slots
                        ' "3", "", "1" and "" give "countdown_item;<3>,<1>".
                        If ps.CountDownText(i) <> "" Then
                            data &= ps.CountDownText(i) & ">,<"
                            j = j + 1
                        End If
                    Next
                    If j > 0 Then
                        .WriteLine(data.Remove(data.Length - 2))
                    Else
                        .WriteLine("countdown_item;<>")
                    End If
                Case 2
                    For i = 0 To 3
                        If ps.CountDownImg(i) <> "Nothing" Then
                            data &= GetFileName(ps.CountDownImg(i), False) & ">,<"
                            j = j + 1
                        End If
                    Next
                    ' If no slot held an image, "<Nothing>" is written instead of trimming a list
                    ' that has no items.
                    If j > 0 Then
                        .WriteLine(data.Remove(data.Length - 2))
                    Else
                        .WriteLine("countdown_item;<Nothing>")
                    End If
            End Select
            ' The countdown size, interval, quake and sound settings are written whatever the
            ' countdown effect is.
            .WriteLine("countdown_pic_size;" & ps.CountDownImg_Size.Width & "," & ps.CountDownImg_Size.Height)
            .WriteLine("countdown_interval;" & ps.CountDownInterval)        'カウントダウン間隔
            .WriteLine("win_quake_effect;" & ps.WinQuakeEffect)             '勝利時の画面震度
            .WriteLine("lose_quake_effect;" & ps.LoseQuakeEffect)           '敗戦時の画面震度
            .WriteLine("quake_blink;" & ps.QuakeBlink)                      '画面震度の値減少間隔
            .WriteLine("stand_pic_size;" & ps.StandImg_Size.Width & "," & ps.StandImg_Size.Height)  '立っ画サイズ:幅,高さ
            .WriteLine("click_se;" & GetFileName(ps.ClickSE, True))
            .WriteLine("win_se;" & GetFileName(ps.WinSE, True))
            .WriteLine("lose_se;" & GetFileName(ps.LoseSE, True))
            .WriteLine("typemiss_se;" & GetFileName(ps.TypeMissSE, True))
            .WriteLine("gameover_bgm;" & GetFileName(ps.GameOverBGM, True))
            .WriteLine("</common_setting>") '共通設定タグ:終了
            .WriteLine("")

            '各キャラクター設定
            For i = 0 To ps.EntryCount - 1
                ' Only selectable entries get a section. The tag number is the entry index plus 1,
                ' so entry 0 becomes <character_1>, and skipped entries leave gaps in the
                ' numbering.
                If CType(ps.EntrySetting(i).Remove(1), Integer) > 0 Then    '選択可能キャラのみ
                    .WriteLine("<character_" & i + 1 & ">") 'キャラクター"i"タグ:開始
                    .WriteLine("c_name;" & ps.C_Name(i))    'キャラクターN名前
                    .WriteLine("c_life;" & ps.C_Life(i))    'キャラクター体力;値
                    .WriteLine("default_img;" & GetFileName(ps.DefaultImg(i), False))               '戦戦勢用画像
                    ' Each face image key falls back to Nothing when face pictures are disabled,
                    ' here and for the win and lose faces below.
                    If ps.FacePic_UnEnabled = False Then
                        .WriteLine("def_face_img;" & GetFileName(ps.DefFaceImg(i), False))          'C顔画像(通常層)
                    Else
                        .WriteLine("def_face_img;Nothing")
                    End If
                    .WriteLine("main_bgm;" & GetFileName(ps.MainBGM(i), True))                      'C戦戦BGM
                    .WriteLine("def_question;" & ps.DefQuestion(i))                                 'C火出題
                    .WriteLine("typemiss_subtime;" & ps.TypeMissSubTime(i))   'Cタイプミス時の足し時間
                    .WriteLine("input_limittime;" & ps.InputLimitTime(i))     'C入力制限時間
                    .WriteLine("win_img;" & GetFileName(ps.WinImg(i), False))                       '勝利時の画像
                    If ps.FacePic_UnEnabled = False Then
                        .WriteLine("win_face_img;" & GetFileName(ps.WinfaceImg(i), False))          '勝利時の顔画像
                    Else
                        .WriteLine("win_face_img;Nothing")
                    End If

                    '勝利時のメッセージ
                    Dim mi As String = "win_msg;<"
                    ' Up to three win messages are compacted. c counts the slots kept, and mi and
                    ' vi stay parallel, so message n pairs with voice n.
                    Dim vi As String = "win_voice;<"
                    Dim c As Integer = 0
                    If ps.VoiceOpt Then 'ボイス有
                        For j = 0 To 2
                            ' With voices on, a slot is kept if it has text or a voice. For
                            ' example, empty text with a voice file gives an empty "<>" message
                            ' paired with that voice.
                            If ps.WinMsg(i)(j) <> "" Or ps.WinVoice(i)(j) <> "Nothing" Then
                                mi &= ps.WinMsg(i)(j) & ">,<"
                                vi &= GetFileName(ps.WinVoice(i)(j), True) & ">,<"
                                c = c + 1
                            End If
                        Next
                    Else    'ボイス無
                        For j = 0 To 2
                            If ps.WinMsg(i)(j) <> "" Then
                                mi &= ps.WinMsg(i)(j) & ">,<"
                                ' Without voices, only slots with text are kept, and each gets a
                                ' Nothing voice to keep the two lists the same length.
                                vi &= "Nothing>,<"
                                c = c + 1
                            End If
                        Next
                    End If
                    ' If no slot was kept, fixed empty lines are written rather than trimming the
                    ' bare prefixes.
                    If c > 0 Then
                        .WriteLine(mi.Remove(mi.Length - 2))
                        .WriteLine(vi.Remove(vi.Length - 2))
                    Else
                        .WriteLine("win_msg;<>")
                        .WriteLine("win_voice;<Nothing>")
                    End If

                    .WriteLine("lose_img;" & GetFileName(ps.LoseImg(i), False)) 'Cキャラ敗戦画像(C別稼働)
                    If ps.FacePic_UnEnabled = False Then
                        .WriteLine("lose_face_img;" & GetFileName(ps.LoseFaceImg(i), False))    'C敗戦時顔画像
                    Else
                        .WriteLine("lose_face_img;Nothing")
                    End If

                    '敗戦メッセージ
                    Dim mi2 As String = "lose_msg;<"
                    Dim vi2 As String = "lose_voice;<"
                    ' c must be reset here, or the win count would make an empty lose list look
                    ' non-empty.
                    c = 0
                    If ps.VoiceOpt = True Then   'ボイス有
                        For j = 0 To 2
                            ' The lose messages use the same keep-and-pair rules as the win
                            ' messages.
                            If ps.LoseMsg(i)(j) <> "" Or ps.LoseVoice(i)(j) <> "Nothing" Then
                                mi2 &= ps.LoseMsg(i)(j) & ">,<"
                                vi2 &= GetFileName(ps.LoseVoice(i)(j), True) & ">,<"
                                c = c + 1
                            End If
                        Next
                    Else    'ボイス無
                        For j = 0 To 2
                            If ps.LoseMsg(i)(j) <> "" Then
                                mi2 &= ps.LoseMsg(i)(j) & ">,<"
                                vi2 &= "Nothing>,<"
                                c = c + 1
                            End If
                        Next
                    End If
                    If c > 0 Then
                        .WriteLine(mi2.Remove(mi2.Length - 2))
                        .WriteLine(vi2.Remove(vi2.Length - 2))
                    Else
                        .WriteLine("lose_msg;<>")
                        .WriteLine("lose_voice;<Nothing>")
                    End If

                    ' GameOverOpt chooses between a per-character game over image and the one
                    ' common image.
                    If ps.GameOverOpt = True Then   'Cゲームオーバー画像(C別有)
                        .WriteLine("gameover_img;" & GetFileName(ps.GO_CharImg(i), False))
                    Else    'Cゲームオーバー画像(C別無)
                        .WriteLine("gameover_img;" & GetFileName(ps.GO_CommonImg, False))
                    End If

                    ' Each event name is written as "name//converted$$". For example, one event
                    ' "A" gives "route_setting;A//<converted>$$". The trailing $$ is not trimmed.
                    ' RouteSetting(i) is read at each index of EventName(i), so it needs at least
                    ' as many items.
                    Dim rs As String = "route_setting;"
                    Dim j4 As Integer
                    For j4 = 0 To ps.EventName(i).Length - 1
                        rs &= ps.EventName(i)(j4) & "//" & RouteSettingConversion(ps.RouteSetting(i)(j4)) & "$$"
                    Next
                    .WriteLine(rs)
                    ' The win and lose event requirement values are written as they are stored.
                    .WriteLine("win_event_req;" & ps.WinEventReq(i))
                    .WriteLine("lose_event_req;" & ps.LoseEventReq(i))
                    .WriteLine("</character_" & i + 1 & ">")    'キャラクター"i"タグ:終了
                    .WriteLine("")
                End If
            Next

            '特典設定
            If ActivationFlag AndAlso ps.ExtraMode > 0 Then
                ' The extra section is written only when ActivationFlag is set and ExtraMode is
                ' above zero.
                .WriteLine("<extra>")
                .WriteLine("thumbnail_mono_effect;" & ps.Thumbnail_MonoEffect)
                .WriteLine("extra_bg_img;" & GetFileName(ps.ExtraBgImg, False))
                .WriteLine("extra_bgcolor;" & ps.ExtraBgColor_A & "," & ps.ExtraBgColor_R & "," & ps.ExtraBgColor_G & "," & ps.ExtraBgColor_B)
                .WriteLine("link_color;" & ps.LinkColor_A & "," & ps.LinkColor_R & "," & ps.LinkColor_G & "," & ps.LinkColor_B)
                .WriteLine("selectpage_color;" & ps.SelectPageColor_A & "," & ps.SelectPageColor_R & "," & ps.SelectPageColor_G & "," & ps.SelectPageColor_B)

                ' Thumbnails are gathered from each selectable entry's grid: column 0 gives the
                ' file and column 2 gives the value after the underscore.
                Dim thu As String = ""
                Dim tempi As Integer
                For tempi = 0 To ps.EntryCount - 1
                    If CType(ps.EntrySetting(tempi).Remove(1), Integer) > 0 Then    '選択可能キャラのみ
                        For j = 0 To ThumbnailList(tempi).RowCount - 1
                            ' For entry index 0, file "a.png" and column 2 value "3", the text
                            ' added is "<a.png :#1_3>,".
                            thu &= "<" & GetFileName(CStr(ThumbnailList(tempi).Item(0, j).Value), False) & " :#" & tempi + 1 & "_" & CStr(ThumbnailList(tempi).Item(2, j).Value) & ">,"
                        Next
                    End If
                Next
                ' Only the trailing comma is removed. If no rows exist, the line is just
                ' "thumbnail_setting;".
                If thu <> "" Then
                    thu = thu.Remove(thu.Length - 1)
                End If
                .WriteLine("thumbnail_setting;" & thu)
                .WriteLine("blind_img;" & GetFileName(ps.BlindImg, False))      'ブラインド画像
                .WriteLine("extra_bgm;" & GetFileName(ps.ExtraBGM, True))
                .WriteLine("extra_se;" & GetFileName(ps.ExtraSE, True))
                .WriteLine("</extra>")
                .WriteLine("")
            End If

            '共通設定出題データを作成
            For i = 0 To QuestionNameList.Items.Count - 1
                ' BuildQuestionData writes into this same writer, so these calls must stay before
                ' Close, and Close must come before the encryption that reads the file. The loop
                ' bound comes from the list box, so ps.QuestionName and ps.QuestionData need at
                ' least that many items.
                BuildQuestionData(ps.QuestionName(i), ps.QuestionData(i), sw)
            Next

            '平文ファイル作成完了
            .Close()    'StreamWriter を閉じて、ファイル・ストリームの結び付けを解放する。
        End With

        '読込用に暗号ファイル化
        Crypto.Encryption(Temp & "\GameSetting.dat", BuildFolderPath, "GameSetting.dat", CryptoKey, False)

        'ユーザー設定ファイルを作成
        us.VersionInfo = ps.VersionInfo
        ' The user settings are copied from the project values, so a fresh build starts with the
        ' author's volume, speed and romaji defaults.
        us.BGMVolume = ps.BGMVolume
        us.SEVolume = ps.SEVolume
        us.VoiceVolume = ps.VoiceVolume
        ' ScreenMode is always set to 0 rather than copied from ps.
        us.ScreenMode = 0
        us.MsgSpeed = ps.MsgSpeed
        us.RomanOpt_Si = ps.RomanOpt_Si
        us.RomanOpt_Zi = ps.RomanOpt_Zi
        us.RomanOpt_Ti = ps.RomanOpt_Ti
        us.RomanOpt_Tu = ps.RomanOpt_Tu
        us.RomanOpt_Hu = ps.RomanOpt_Hu
        us.RomanOpt_N = ps.RomanOpt_N
        us.RomanOpt_Sya = ps.RomanOpt_Sya
        us.RomanOpt_Zya = ps.RomanOpt_Zya
        us.RomanOpt_Tya = ps.RomanOpt_Tya
        us.RomanOpt_Lx = ps.RomanOpt_Lx
        ' The user settings take the same route as the game settings: serialized into Temp, then
        ' encrypted into BuildFolderPath under the same file name with the same key and flag.
        XmlSerialize.U_Serialize(Temp & "\UserSetting.dat", us)
        Crypto.Encryption(Temp & "\UserSetting.dat", BuildFolderPath, "UserSetting.dat", CryptoKey, False)

        'テンポラリーフォルダを削除
        My.Computer.FileSystem.DeleteFile(Temp & "\GameSetting.dat")
        ' The files are deleted only after both encryption calls have read them.
        My.Computer.FileSystem.DeleteFile(Temp & "\UserSetting.dat")
        ' DeleteAllContents also removes anything else left in Temp, so the folder is gone even if
        ' it held other files.
        My.Computer.FileSystem.DeleteDirectory(Temp, Microsoft.VisualBasic.FileIO.DeleteDirectoryOption.DeleteAllContents)

    End Sub
#End Region

End Class
