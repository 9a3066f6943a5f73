' Sets up the form's picture-control nesting, hides or disables full-version features for the
' restricted edition, saves application settings when the form closes, and rewrites loaded event
' scripts and route settings into a form the restricted edition accepts. ParentControlSetting must
' run after the per-entry PictureBox arrays and ThumbnailPic have been filled, since it indexes
' them up to ps.EntryCount and ThumbnailPic.Length. LiteVersionSetting hides and repositions
' fields and ends by calling AppStarting, while Restriction only disables controls. On closing,
' IOExceptionFlag carries the result of CheckFileUpdating, and SaveAppSetting serializes aps and
' hands the file with CryptoKey to Crypto.Encryption. RestrictionConv chains three per-line
' converters over the first entry's scripts, and each converter splits the line at $$.
Option Explicit On
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    '//テンプレートフォルダ内のプロジェクトセッティング情報と
    '//アプリケーションセッティング情報

    Public ActivationFlag As Boolean

    '//コピーエラーを意味するフラグ
    Public CopyErrorFlag As Boolean

    '//IO例外が発生したかどうかを意味するフラグ
    Private IOExceptionFlag As Boolean

    '//暗号化処理で用いる暗号キー
    Private CryptoKey As String

#Region "UIパーツ(画像類)"

    '//イベントプレビュー用UIパーツ
    Public EntryNoLabel() As Label
    ''' <summary>
    ''' The four entry arrays are indexed by entry number from 0. Restriction disables indexes 1
    ''' upward and also the set button at index 0, so each array must hold at least ps.EntryCount
    ''' elements.
    ''' </summary>
    Public EntryCharNameTxt() As TextBox
    Public EntryReqTxt() As TextBox
    Public EntryCharSetBtn() As Button

    '//VS選択UIパーツ
    Public SelectBtnPic() As PictureBox
    Public MC_LifePic() As PictureBox

    '//対戦シーンUIパーツ
    '//※既存のコントロールを配列化したもの
    Public MainPic() As PictureBox
    ''' <summary>
    ''' Per-entry preview arrays, indexed like MainPic; ParentControlSetting nests them under
    ''' MainPic(i) for each i below ps.EntryCount.
    ''' </summary>
    Public P_LifeGaugeBgPic() As PictureBox
    Public P_LifeGaugePic() As PictureBox
    Public P_NamePic() As PictureBox
    Public C_LifeGaugeBgPic() As PictureBox
    Public C_LifeGaugePic() As PictureBox
    Public C_NamePic() As PictureBox
    ''' <summary>
    ''' The first index is the entry and the second is a life image slot. ParentControlSetting reads
    ''' slots 0 to 8, so the second dimension needs at least nine.
    ''' </summary>
    Public LifePic(,) As PictureBox
    Public LifeCountPic() As PictureBox
    Public InputWndPic() As PictureBox
    Public LimitBarPic() As PictureBox
    Public MsgWndPic() As PictureBox
    Public FacePic() As PictureBox

    '//EXTRAステージセレクトシーンUIパーツ
    Public ThumbnailPic() As PictureBox

#End Region

    ''' <summary>
    ''' The MC_ controls make up the single battle-scene layout that ParentControlSetting nests
    ''' under MC_MainPic, apart from the per-entry preview copies.
    ''' </summary>
    Friend WithEvents MC_InputWndPic As System.Windows.Forms.PictureBox
    Friend WithEvents MC_MainPic As System.Windows.Forms.PictureBox
    Friend WithEvents EC4_ScriptAddCmb As System.Windows.Forms.ComboBox

#Region "各PictureBoxのコントロール設定"
    '各画像コントロールを適切な親コントロールのコレクションに追加する
    Private Sub ParentControlSetting()

        '//主要画像コントロール
        '(1)メインデザインコントロール設定

        'メニュー
        TittlePic.Controls.Add(StartBtnPic)
        TittlePic.Controls.Add(ExitBtnPic)
        TittlePic.Controls.Add(ExtraBtnPic)

        'キャラ選択
        SelectBgPic.Controls.Add(InfoWndBgPic)
        ' InfoWndPic goes inside InfoWndBgPic rather than directly into SelectBgPic, so its
        ' Location is relative to the background window.
        InfoWndBgPic.Controls.Add(InfoWndPic)
        SelectBgPic.Controls.Add(CharDecidPic)
        SelectBgPic.Controls.Add(CharInfoPic)
        SelectBgPic.Controls.AddRange(SelectBtnPic)

        '(2)メインフォーム設定
        '対戦シーン
        MC_MainPic.Controls.Add(MC_P_LifeGaugeBgPic)
        ' Each gauge is nested in its background, so moving a background moves its gauge with it.
        MC_P_LifeGaugeBgPic.Controls.Add(MC_P_LifeGaugePic)
        MC_MainPic.Controls.Add(MC_P_NamePic)
        MC_MainPic.Controls.Add(MC_C_LifeGaugeBgPic)
        MC_C_LifeGaugeBgPic.Controls.Add(MC_C_LifeGaugePic)
        MC_MainPic.Controls.Add(MC_C_NamePic)
        MC_MainPic.Controls.Add(MC_LifeCountPic)
        MC_MainPic.Controls.Add(MC_InputWndPic)
        MC_InputWndPic.Controls.Add(MC_LimitBarPic)
        MC_MainPic.Controls.Add(MC_MsgWndPic)
        MC_MainPic.Controls.Add(MC_FacePic)
        MC_MainPic.Controls.AddRange(MC_LifePic)

        '(3)イベントプレビュー設定
        Dim i, j, k As Integer

        ' Repeats the battle-scene nesting for each event preview; with EntryCount 0 the loop is
        ' skipped.
        For i = 0 To ps.EntryCount - 1
            MainPic(i).Controls.Add(P_LifeGaugeBgPic(i))
            P_LifeGaugeBgPic(i).Controls.Add(P_LifeGaugePic(i))
            MainPic(i).Controls.Add(P_NamePic(i))
            MainPic(i).Controls.Add(C_LifeGaugeBgPic(i))
            C_LifeGaugeBgPic(i).Controls.Add(C_LifeGaugePic(i))
            MainPic(i).Controls.Add(C_NamePic(i))
            MainPic(i).Controls.Add(LifeCountPic(i))
            MainPic(i).Controls.Add(InputWndPic(i))
            InputWndPic(i).Controls.Add(LimitBarPic(i))
            MainPic(i).Controls.Add(MsgWndPic(i))
            MainPic(i).Controls.Add(FacePic(i))

            'ライフ画像
            For j = 0 To 8
                MainPic(i).Controls.Add(LifePic(i, j))
            Next j
        Next i

        '//EXTRAシーン設定
        For k = 0 To ThumbnailPic.Length - 1
            ' ThumbnailPic must already be created, because its Length sets how many thumbnails
            ' are added.
            ExtraBgPic.Controls.Add(ThumbnailPic(k))
        Next k

        'ページ送りリンクは最後に持ってくる
        ExtraBgPic.Controls.Add(SelectPageLabel)
        ExtraBgPic.Controls.Add(PrevPageLinkLabel)
        ExtraBgPic.Controls.Add(NextPageLinkLabel)

    End Sub

#End Region

#Region "リストア版アプリケーションのための削除項目"
    'フル版実装項目を削除する
    Private Sub LiteVersionSetting()

        ' Removing a tab page only detaches it from its tab control; the page objects stay as
        ' fields, which is why Restriction can still set Enabled on CharSelectFormPage and
        ' ExtraFormPage.
        With Me

            '//デザイン
            '(1)キャラ選択タブ削除
            .DesignTab.TabPages.Remove(.CharSelectFormPage)

            '(2)EXTRAタブ削除
            .DesignTab.TabPages.Remove(.ExtraFormPage)


            '//「メインフォーム」タブコントロール内のキャラ2～キャラ6設定タブを非表示
            .MainFormTab.TabPages.Remove(.MF_Char2Page)
            .MainFormTab.TabPages.Remove(.MF_Char3Page)
            .MainFormTab.TabPages.Remove(.MF_Char4Page)
            .MainFormTab.TabPages.Remove(.MF_Char5Page)
            .MainFormTab.TabPages.Remove(.MF_Char6Page)


            '//イベント編集タブコントロール内のキャラ2、3、4、5、6タブを非表示
            .EventEditTab.TabPages.Remove(.EE_Char2Page)
            .EventEditTab.TabPages.Remove(.EE_Char3Page)
            .EventEditTab.TabPages.Remove(.EE_Char4Page)
            .EventEditTab.TabPages.Remove(.EE_Char5Page)
            .EventEditTab.TabPages.Remove(.EE_Char6Page)

            'キャラクター設定項目
            .CharEntryField.Visible = False
            .PlayModeField.Visible = False
            .ExtraModeField.Visible = False
            .ExtraBtnField.Visible = False

            'その他項目
            .Voice_VolControlField.Visible = False
            .VoiceOptCheck.Visible = False
            .T_DummyField2.Visible = False
            .MC1_WinVoiceField.Visible = False
            .MC1_LoseVoiceField.Visible = False
            .GameOverOptionField.Visible = False
            .GO_CommonGraphicsField.Visible = False
            .GO_CharGraphicsField.Visible = False

            'イベント編集)スクリプト追加コンボに用意されている「音声再生」を削除する
            .EC1_ScriptAddCmb.Items.Remove("音声再生")
            ' Items.Remove matches by value, and a combo that lacks the item is left unchanged.
            .EC2_ScriptAddCmb.Items.Remove("音声再生")
            .EC3_ScriptAddCmb.Items.Remove("音声再生")
            .EC4_ScriptAddCmb.Items.Remove("音声再生")
            .EC5_ScriptAddCmb.Items.Remove("音声再生")
            .EC6_ScriptAddCmb.Items.Remove("音声再生")


            '//項目整列(上下の方向)
            .T_BasicInfoField.Height = 227
            .StartBtnField.Top = 237
            .ExitBtnField.Top = 383
            .SoundVolumeField.Top = 529
            .SoundVolumeField.Height = 89
            .MsgSpeedField.Top = 625
            .ScreenSettingField.Top = 705

            ' The same stepping applies to the MC1 fields: the lose field starts at 549 after the
            ' shortened win field.
            .MC1_WinSettingField.Height = 225
            .MC1_WinMsgField.Height = 119
            .MC1_LoseSettingField.Top = 549
            .MC1_LoseSettingField.Height = 225
            .MC1_LoseMsgField.Height = 119
            .MC1_EventReqSettingField.Top = 780
            .MC1_PrevField.Top = 1200
            .MC1_DummyField.Top = 1200

            '/項目整列(左右の方向)
            .GameOverGraphicsField.Controls.Add(.GO_CommonImgTxt)
            .GameOverGraphicsField.Controls.Add(.GO_CommonImgSetBtn)
            .GameOverGraphicsField.Height = 46
            .GO_CommonImgTxt.Left = 103
            .GO_CommonImgTxt.Top = 19

            .GO_CommonImgSetBtn.Left = 179
            .GO_CommonImgSetBtn.Top = 17

            .GameOverBGMField.Top = 55


            '//EXTRAステージセレクトシーンONの項目をOFFにする
            .ActivationFlag = False

            '//アプリケーションセッティングを行う
            AppStarting()
        End With

    End Sub

    '制限処理を実行する
    Private Sub Restriction()

        ' Unlike LiteVersionSetting, this only disables controls and leaves them visible. If
        ' EntryCount is 1 or less, the loop does nothing, but entry 0's set button is still
        ' disabled.
        With Me
            Dim i As Integer


            '2キャラ目以降のエントリー設定ができないようにする
            For i = 1 To .ps.EntryCount - 1

                .EntryNoLabel(i).Enabled = False
                .EntryCharNameTxt(i).Enabled = False
                .EntryReqTxt(i).Enabled = False
                .EntryCharSetBtn(i).Enabled = False


            Next i

            'エントリナンバー1のキャラ設定ボタンを押せなくする
            .EntryCharSetBtn(0).Enabled = False

            'デュエルモード2のラジオボタンを押せなくする
            .PlayMode2.Enabled = False

            'EXTRAモード設定項目を操作できなくする
            .ExtraModeField.Enabled = False

            'フルボイスモードを操作できなくする
            .VoiceOptCheck.Enabled = False

            'キャラ選択デザインタブすべてを操作できなくする
            .CharSelectFormPage.Enabled = False

            'EXTRA関連項目すべてを操作できなくする
            .ExtraFormPage.Enabled = False

            'ゲームオーバー画面オプションを操作できなくする
            .GameOverOptCheck.Enabled = False

        End With

    End Sub
#End Region

#Region "閉じる処理"

    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing

        ' Settings are saved only when MeStartingFlag is True; otherwise the form closes with no
        ' check and no save.
        If Me.MeStartingFlag = True Then

            'ファイル更新チェックを行う
            IOExceptionFlag = False

            ' The flag is cleared first and read after this call, so within this handler only
            ' CheckFileUpdating can make it True. A True value leads to the unsaved-project
            ' prompt.
            CheckFileUpdating()

            If IOExceptionFlag = True Then
                'ファイル更新があった場合

                Dim Result As DialogResult

                Result = MessageBox.Show("作業中のプロジェクトは保存されていません" & ControlChars.CrLf &
                                         "終了しますか？", "インフォメーション", MessageBoxButtons.YesNo,
                                          MessageBoxIcon.Question)

                ' Yes saves the settings and lets the close go on. No sets e.Cancel, so the form
                ' stays open and nothing is saved.
                If Result = Windows.Forms.DialogResult.Yes Then
                    'はいの場合

                    'アプリケーション設定を保存して終了
                    SaveAppSetting()
                Else

                    'いいえの場合は終了を取り消す
                    e.Cancel = True

                End If

            Else

                'ファイル更新がなかった場合
                SaveAppSetting()

            End If
        End If
    End Sub

    Private Sub SaveAppSetting()

        ' A fixed subfolder of the user temp path holds the plain serialized file only until it
        ' has been passed to Crypto.Encryption.
        Dim TempFol As String = Path.GetTempPath() & "\Maketype_dt_Temp"
        Dim CryptFol As String

        ' CreateDirectory does nothing if the folder already exists.
        My.Computer.FileSystem.CreateDirectory(TempFol)

        CopyErrorFlag = False

        'アプリケーション設定をシリアライズしてテンポラリーフォルダ内に出力
        A_Serialize(TempFol & "\AppSetting.dat", aps)

        '//アプリケーション設定を暗号化
        CryptFol = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\Maketype_dt"

        '暗号化
        Crypto.Encryption(TempFol & "\AppSetting.dat", CryptFol, "AppSetting.dat", CryptoKey, False)

        '//テンポラリーフォルダ内のアプリケーション設定を消去する
        My.Computer.FileSystem.DeleteFile(TempFol & "\AppSetting.dat")
        ' The file is deleted before the folder, and DeleteAllContents also clears anything else
        ' left in the temp folder.
        My.Computer.FileSystem.DeleteDirectory(TempFol, FileIO.DeleteDirectoryOption.DeleteAllContents)
    End Sub

#End Region

#Region "バージョン更新に伴うスクリプト文の再構成"
    '指定されたスクリプト記述をリストア版でも使えるように整合化する
    Private Sub RestrictionConv()
        ' Only index 0 of EventScript and RouteSetting is rewritten. The three script passes run
        ' in sequence, so each converter works on the output of the one before.
        Dim i As Integer

        With ps

            '全てのスクリプト行を対象に「$$【音声再生】$$」スクリプトを削除する
            For i = 0 To .EventScript(0).Length - 1

                .EventScript(0)(i) = DeleteVoiceScript(.EventScript(0)(i))

            Next i

            '全てのスクリプト行を対象に選択肢表示の形式変更を行う
            For i = 0 To .EventScript(0).Length - 1

                .EventScript(0)(i) = SelectScriptConv(.EventScript(0)(i))

            Next i

            '「メッセージ再設定」スクリプトの形式変更を行う
            For i = 0 To .EventScript(0).Length - 1

                .EventScript(0)(i) = MsgReSettingScriptConv(.EventScript(0)(i))

            Next i


            Dim j, k, l As Integer
            Dim RepFlag As Boolean
            Dim org, buf As String

            '全てのルート設定行を対象に行数の拡張を行う
            'ルート設定を個数分処理する
            For j = 0 To .RouteSetting(0).Length - 1

                ' The first character is dropped next, so a line such as <a>,<>,<b>,< :x> is
                ' handled as a>,<>,<b>,< :x>.
                org = .RouteSetting(0)(j)
                buf = ""
                RepFlag = False
                k = 0

                '1つのルート設定を調整する
                '先詰めで後方に「<>,」を含め10個にする

                'スクリプトの先頭が「<」なので削除する
                org = org.Substring(1)

                ' Segments are cut at each >,< delimiter. Empty segments are skipped without
                ' counting, and the text after the last delimiter is never copied, because the
                ' loop stops once no delimiter remains. Example: <a>,<>,<b>,< :x> yields <a>,<b>,
                ' with k = 2.
                Do While RepFlag = False
                    l = org.IndexOf(">,<")
                    If l > -1 Then
                        '「>,<」が存在した場合

                        If org.Remove(l) <> "" Then

                            '節の間に何かがあった場合転送する
                            buf = buf & "<" & org.Remove(l) & ">,"

                            'カウント増加
                            k = k + 1

                            '必要な転送が行われたので転送終了
                            If k >= 5 Then

                                ' After five non-empty segments the loop stops, and any later
                                ' segments are discarded.
                                RepFlag = True
                                '転送終了
                            End If

                        End If

                        '処理が終わった節は次の節を処理するため削除する
                        org = org.Substring(l + 3)
                    Else
                        '「>,<」が存在しない場合

                        '処理終了
                        RepFlag = True

                    End If
                Loop

                '残りを空の節で埋める
                For l = 1 To 10 - k
                    ' This adds 10 - k empty entries, so k = 2 adds eight. The line always ends up
                    ' with ten comma-terminated entries followed by the main entry.
                    buf &= "<>,"
                Next

                '最後に<...>、必ずメインにする
                buf &= "< :メイン>"

                .RouteSetting(0)(j) = buf

            Next j


        End With


    End Sub
    '指定されたスクリプト行から音声再生スクリプト文を削除する
    Private Function DeleteVoiceScript(ByVal ScriptLine As String) As String
        Dim ReArr As String
        Dim p As Integer
        Dim buf As String
        Dim RepFlag As Boolean

        ' Pieces end in $$, and each piece keeps its $$ unless the text before its first // equals
        ' 【音声再生】. Example: A//x$$【音声再生】//v$$B$$ becomes A//x$$B$$. Text after the last $$ is not
        ' copied, and a line with no $$ returns an empty string.
        RepFlag = False

        ReArr = ""

        Do While RepFlag = False

            p = ScriptLine.IndexOf("$$")

            If p > -1 Then

                '$$が存在した場合
                '処理を進める

                '「$$」より前を取り出す
                buf = ScriptLine.Remove(p)

                '取り出した範囲を削除する
                ScriptLine = ScriptLine.Substring(p + 2)

                '「//」が含まれているかどうかを確認し、命令を判別する
                p = buf.IndexOf("//")

                If p > -1 Then
                    '「//」が含まれていた場合

                    If buf.Remove(p) = "【音声再生】" Then

                        '必要のないスクリプトなので処理を行わず終了する

                    Else

                        '音声再生以外の命令文は取り出した文字列を返戻データに転送する
                        ReArr &= buf & "$$"

                    End If

                Else
                    '「//」が含まれていなかった場合

                    '取り出した文字列を返戻データに転送する
                    ReArr &= buf & "$$"

                End If

            Else
                '$$が存在しなかった場合

                '処理を終了する
                RepFlag = True

                '既に返戻データに転送された文を
                'そのまま返戻する

            End If

        Loop

        Return ReArr

    End Function

    '指定されたスクリプト行を選択肢表示形式を変更する
    Private Function SelectScriptConv(ByVal ScriptLine As String) As String
        Dim buf As String
        Dim ReArr As String
        Dim p, q As Integer
        Dim RepFlag As Boolean

        ReArr = ""

        ' Each piece is expected to end in $$, because the loop keeps cutting at the next $$ until
        ' the line is empty.
        Do While ScriptLine <> ""
            p = ScriptLine.IndexOf("$$")

            buf = ScriptLine.Remove(p)

            ScriptLine = ScriptLine.Substring(p + 2)

            p = buf.IndexOf("【選択肢表示】//")

            ' Only a piece that starts with the choice marker is rewritten; requiring p = 0 means
            ' the marker appearing later in the text does not count.
            If p = 0 Then
                '選択肢表示スクリプトであった場合
                '3つ以上の分岐が含まれていた場合2つに制限する

                buf = buf.Substring(11)

                ' The marker with its // is nine characters, so Substring(11) also dropped the two
                ' characters after it, and this line writes them back as <".
                ReArr &= "【選択肢表示】//<" & ControlChars.Quote

                'ループフラグと区切りの数を初期化する
                RepFlag = False
                q = 0

                Do While RepFlag = False

                    p = buf.IndexOf(">,<" & ControlChars.Quote)

                    If p > -1 Then
                        '区切りが存在した場合

                        '区切りまでを転送し、残りを次の処理対象にする
                        ReArr &= buf.Remove(p + 4)
                        ' The delimiter >,<" is four characters, so p + 4 copies one choice
                        ' together with its delimiter and leaves the next choice in buf.
                        buf = buf.Substring(p + 4)

                        ' q counts the delimiters copied. Example: with A">,<"B">,<"C"> after the
                        ' marker, A and B are copied and q = 2. Removing the last three characters
                        ' of ReArr then leaves ...B">, and C is dropped, giving
                        ' 【選択肢表示】//<"A">,<"B">$$.
                        q = q + 1


                    Else
                        '必要なスクリプトの切り分けが終了した場合

                        If q >= 2 Then
                            '3つめ以降の切り分けが行われていた場合、末尾の区切りを削除する
                            ReArr = ReArr.Remove(ReArr.Length - 3) & "$$"

                        Else


                            ' With fewer than two delimiters, the last choice is kept whole.
                            ReArr &= buf & "$$"
                        End If

                        '終了する
                        RepFlag = True

                    End If

                Loop

            Else
                '選択肢表示スクリプトでなかった場合

                '取り出した文字列を返戻データに転送する
                ReArr &= buf & "$$"

            End If

        Loop

        Return ReArr

    End Function

    'メッセージ再設定スクリプト形式を省略する
    Private Function MsgReSettingScriptConv(ByVal ScriptLine As String) As String
        Dim buf As String
        Dim ReArr As String
        Dim p, q As Integer
        Dim RepFlag As Boolean

        ReArr = ""

        ' Only pieces whose command is 【入力成功時メッセージ】 or 【入力失敗時メッセージ】 are changed; every other piece
        ' is copied back with its $$.
        Do While ScriptLine <> ""

            p = ScriptLine.IndexOf("$$")

            buf = ScriptLine.Remove(p)

            ScriptLine = ScriptLine.Substring(p + 2)

            p = buf.IndexOf("//")

            If p > -1 Then

                '「//」より前の命令名を取り出す
                Dim Cmd As String = buf.Remove(p)

                If Cmd = "【入力成功時メッセージ】" Or Cmd = "【入力失敗時メッセージ】" Then
                    'メッセージ再設定項目の場合は形式を変更する

                    buf = buf.Substring(p + 4)

                    ' p + 4 skipped the // and the two characters after it, and those two are
                    ' written back here as <".
                    ReArr &= Cmd & "//<" & ControlChars.Quote

                    RepFlag = False

                    Do While RepFlag = False
                        p = buf.IndexOf(">,<" & ControlChars.Quote)
                        If p > -1 Then

                            ' In each item the text up to its ": is kept and the rest is replaced
                            ' by Nothing, so <"a":x>,<"b":y> becomes <"a":Nothing>,<"b":Nothing>.
                            q = buf.Remove(p).IndexOf(ControlChars.Quote & ":")

                            ReArr &= buf.Remove(p).Remove(q) & ControlChars.Quote & ":" & "Nothing>,<" & ControlChars.Quote

                            '指定された文字列を削除する
                            buf = buf.Substring(p + 4)

                        Else
                            q = buf.IndexOf(ControlChars.Quote & ":")


                            ' The last item closes with >$$, which ends the rewritten command.
                            ReArr &= buf.Remove(q) & ControlChars.Quote & ":" & "Nothing>$$"

                            'ループ終了
                            RepFlag = True
                        End If
                    Loop

                Else
                    'メッセージ再設定項目以外はそのまま返戻する
                    ReArr &= buf & "$$"
                End If

            Else

                '(「//」が存在しない場合取り出した文字列を返戻データに転送する)
                ReArr &= buf & "$$"

            End If
        Loop

        Return ReArr

    End Function


#End Region

End Class
