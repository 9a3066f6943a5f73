' Validates a project and builds its release folder. BuildErrorCheck runs the project checks and
' then calls MakeReleaseFolder, either directly or after the user confirms past warnings.
' MakeReleaseFolder derives the game folder from ProjectFilePath, copies the Maketype runtime,
' recreates the Data folder and its subfolders, and then runs BuildGameSetting, BuildEventScript
' and BuildFileCopy in that order. BuildFileCopy walks the settings in ps and passes each asset
' through Crypto.Encryption with CryptoKey, or through CopyFile for sound effects, handing
' per-character assets to CharFileCopy and script-referenced files to ScriptFileCopy. The methods
' share ps, ActivationFlag, CryptoKey, CopyErrorFlag and IOExceptionFlag.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    '【BuildErrorCheck】
    'ビルド実行前の最終検証を行う
    'エラー項目が存在する場合にはエラーリストを提示し
    '続行やキャンセル等を問い合わせる
    Private Sub BuildErrorCheck()

        ' ErrorText gathers the messages returned by each check; an empty string means that check
        ' found nothing.
        Dim ErrorText As String

        'デフォルト全キャラ用クイズと使用キャラを確定した制覇確認質問の
        'エラーチェックを行う　共通設定なのでまとめて実行する
        ErrorText = Me.DefQuestionErrorCheck

        'エラー無しの場合
        'クリア条件用制覇確認質問/エピソード終了時質問及び
        'イベント関連のエラーチェックを行う
        If ErrorText = "" Then
            ' This is reached only when the default-question check passes. Its findings and the
            ' event findings are combined, and they only warn: the user may still build.
            ErrorText = Me.AddEntryReqErrorCheck

            Dim EventError As String = Me.EventErrorCheck

            ' An event message goes after a blank line when earlier text exists, and otherwise
            ' becomes the whole text, so the dialog never opens with blank lines.
            If EventError <> "" Then
                If ErrorText <> "" Then
                    ErrorText = ErrorText & ControlChars.CrLf & ControlChars.CrLf & EventError
                Else
                    ErrorText = EventError
                End If
            End If

            If ErrorText = "" Then
                Me.MakeReleaseFolder()
            Else
                ' Warnings end with a Yes/No question. Only Yes builds; No returns without
                ' touching the release folder.
                Dim ErrorDR As DialogResult = MessageBox.Show(ErrorText & ControlChars.CrLf & _
                                                            ControlChars.CrLf & "ビルドを実行しますか？", _
                                                              "警告", MessageBoxButtons.YesNo, _
                                                              MessageBoxIcon.Exclamation)
                If ErrorDR = Windows.Forms.DialogResult.Yes Then
                    Me.MakeReleaseFolder()
                End If
            End If
        Else
            ' Errors from the default-question check block the build outright. The list is shown,
            ' then a second warning box, and MakeReleaseFolder is never called.
            MessageBox.Show(ErrorText, "ビルドエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MessageBox.Show("ビルドエラーが発生しました", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    '【MakeReleaseFolder】
    'ビルドを実行する
    '指定されたプロジェクトのReleaseフォルダを作成する
    Private Sub MakeReleaseFolder()

        '必要変数
        'BuildFolderPath →　Releaseフォルダの絶対パス
        'GameDirPath　　 →　Releaseフォルダ内のDataフォルダのパス
        'BuildFDName→　ゲームフォルダ名を格納しておくString
        Dim BuildFolderPath As String
        ' SearchIndex is the position of the last backslash in the project path. It is used both
        ' to take the file name and to cut the path back to its directory.
        Dim SearchIndex As Integer
        Dim GameDirPath As String
        Dim BuildFDName As String

        '改名前の自動削除対策としてフォルダが存在した場合には
        'フォルダをリネームする
        'でも上手く動かない
        SearchIndex = Me.ProjectFilePath.LastIndexOf("\")
        ' Example: for C:\Proj\Game.prj the name becomes Game.prj here and Game on the next line.
        ' The release root becomes C:\Proj\Release\, so the game folder is C:\Proj\Release\Game.
        BuildFDName = Me.ProjectFilePath.Substring(SearchIndex + 1)
        BuildFDName = BuildFDName.Remove(BuildFDName.IndexOf(".prj"))
        ' The Release folder sits beside the project file, and the part kept includes the trailing
        ' backslash.
        BuildFolderPath = Me.ProjectFilePath.Remove(SearchIndex + 1) & "Release\"

        Try
            ' The existing game folder is renamed to an underscore-prefixed name and then back
            ' again. Renaming fails while files inside are in use, so a locked folder is detected
            ' here, before anything is overwritten, and ends in the Catch.
            If My.Computer.FileSystem.DirectoryExists(BuildFolderPath & BuildFDName) Then
                My.Computer.FileSystem.RenameDirectory(BuildFolderPath & BuildFDName, "_" & BuildFDName)
                My.Computer.FileSystem.RenameDirectory(BuildFolderPath & "_" & BuildFDName, BuildFDName)
            End If
        Catch ex As Exception
            MessageBox.Show("リリースフォルダ内のファイルにアクセスできません" & ControlChars.CrLf & _
                            "ファイルは他プロセスによって使用されている可能性があります" & ControlChars.CrLf & _
                            ControlChars.CrLf & _
                            "他プロセスを終了してからビルドするか、名前を付けて保存後に" & ControlChars.CrLf & _
                            "再度ビルドを行って下さい", "警告", _
                            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            ' IOExceptionFlag is raised for other code to read. The method then returns before any
            ' file is written, and CopyErrorFlag is left as it was.
            Me.IOExceptionFlag = True

            Exit Sub
        End Try

        ' CopyErrorFlag is cleared before the copy steps so that the closing message reflects this
        ' build only. It is read after BuildFileCopy to choose that message.
        Me.CopyErrorFlag = False

        'ゲームフォルダ作成
        BuildFolderPath = BuildFolderPath & BuildFDName

        '本体フォルダ作成
        'TypeMaker本体のコピー
        My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & _
            "\Maketype\Maketype.exe", _
            BuildFolderPath & "\Maketype.exe", True)


        'Dataフォルダの作成
        GameDirPath = BuildFolderPath & "\Data"

        'Dataフォルダが存在する場合には一旦削除
        If My.Computer.FileSystem.DirectoryExists(GameDirPath) Then
            ' Data is deleted with all its contents, so files from an earlier build, including
            ' assets no longer referenced, do not survive into the new release.
            My.Computer.FileSystem.DeleteDirectory(GameDirPath, FileIO.DeleteDirectoryOption.DeleteAllContents)
        End If

        'GameDirPathの内部にサブディレクトリを作成
        My.Computer.FileSystem.CreateDirectory(GameDirPath & "\Img")
        ' Creating Data\Img also creates Data itself. These folders must exist before the three
        ' build steps below write into them.
        My.Computer.FileSystem.CreateDirectory(GameDirPath & "\BGM")
        My.Computer.FileSystem.CreateDirectory(GameDirPath & "\SE")

        '音声有り設定時→Voiceフォルダも作成する
        If Me.ps.VoiceOpt = True Then
            ' Voice is created only when voice is on. Every write into Voice in this file is gated
            ' on the same VoiceOpt test.
            My.Computer.FileSystem.CreateDirectory(GameDirPath & "\Voice")
        End If

        'privateメソッド『リリース用ゲームファイル』
        Me.BuildGameSetting(GameDirPath)

        'privateメソッド『リリース用イベントスクリプト』
        Me.BuildEventScript(GameDirPath)

        'privateメソッド『リリース用ファイルコピー』
        Me.BuildFileCopy(GameDirPath)

        'ビルド終了アナウンス
        'ビルドエラーの発生有りで場合に応じて表示メッセージを変更する
        If CopyErrorFlag = False Then
            ' The closing message depends only on CopyErrorFlag, because this method has already
            ' returned on the earlier rename failure.
            MessageBox.Show("ビルドが正常に終了しました", "インフォメーション", _
                             MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("ビルドエラーが発生しました", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    '【BuildFileCopy】
    'リリースフォルダにリリースに必要なメディアファイル・サウンドファイル
    'その他素材ファイルを全てコピーする
    'コピー元フォルダである「Data」フォルダは直接コピー元から一括参照せず
    'プロジェクトデータの個別の素材ファイルの絶対パスを全てリスト化し
    'リリース対象ファイルの場合、リリース先の暗号化ファイルとしてインポート/コピーする
    Private Sub BuildFileCopy(ByVal BuildFolderPath As String)

        ' The wait cursor stays on for all of the copying and is reset at the end of the method.
        Cursor.Current = Cursors.WaitCursor

        'プロジェクトファイル参照用　シートインデックスを宣言
        Dim i As Integer      'ステージインデックス/ボーナスステージインデックス用

        'プロジェクトファイル参照用　キャラインデックスを宣言
        Dim EntryIndex As Integer
        ' EventIndex walks the rows of a character's thumbnail grid in the extra-mode block.
        Dim EventIndex As Integer

        'シート情報格納用　オブジェクト参照変数を定義
        Dim tempPS As ProjectSetting

        '＜シート情報格納用オブジェクトから参照定義＞
        'tempPS = プロジェクトファイルサマリー
        '書き込み場所…リリース先の［Data\Img]フォルダへコピー
        tempPS = Me.ps

        '01 タイトル&標準ゲーム画面用
        Crypto.Encryption(tempPS.IconImg, BuildFolderPath & "\Img", _
                          Me.GetFileName(tempPS.IconImg, True), Me.CryptoKey, True)
        ' Every Crypto.Encryption call here follows the same pattern. It takes the source path,
        ' the target subfolder under Data, the file name from GetFileName(path, True), and
        ' CryptoKey.
        Crypto.Encryption(tempPS.TittleImg, BuildFolderPath & "\Img", _
                          Me.GetFileName(tempPS.TittleImg, True), Me.CryptoKey, True)
        Crypto.Encryption(tempPS.PRImg, BuildFolderPath & "\Img", _
                          Me.GetFileName(tempPS.PRImg, True), Me.CryptoKey, True)
        Crypto.Encryption(tempPS.StartBtnImg, BuildFolderPath & "\Img", _
                          Me.GetFileName(tempPS.StartBtnImg, True), Me.CryptoKey, True)
        Crypto.Encryption(tempPS.Ro_StartBtnImg, BuildFolderPath & "\Img", _
                          Me.GetFileName(tempPS.Ro_StartBtnImg, True), Me.CryptoKey, True)
        Crypto.Encryption(tempPS.ExitBtnImg, BuildFolderPath & "\Img", _
                          Me.GetFileName(tempPS.ExitBtnImg, True), Me.CryptoKey, True)
        Crypto.Encryption(tempPS.Ro_ExitBtnImg, BuildFolderPath & "\Img", _
                          Me.GetFileName(tempPS.Ro_ExitBtnImg, True), Me.CryptoKey, True)

        ' The extra button images are copied whenever ExtraMode is above zero, with no
        ' ActivationFlag test, unlike the extra assets further down.
        If tempPS.ExtraMode > 0 Then
            Crypto.Encryption(tempPS.ExtraBtnImg, BuildFolderPath & "\Img", _
                              Me.GetFileName(tempPS.ExtraBtnImg, True), Me.CryptoKey, True)
            Crypto.Encryption(tempPS.Ro_ExtraBtnImg, BuildFolderPath & "\Img", _
                              Me.GetFileName(tempPS.Ro_ExtraBtnImg, True), Me.CryptoKey, True)
        End If

        Crypto.Encryption(tempPS.TittleBGM, BuildFolderPath & "\BGM", _
                          Me.GetFileName(tempPS.TittleBGM, True), Me.CryptoKey, True)
        ' Sound effects go through CopyFile with a full destination path under SE instead of
        ' through Crypto.Encryption.
        CopyFile(tempPS.TittleSE, _
                 BuildFolderPath & "\SE\" & _
                 Me.GetFileName(tempPS.TittleSE, True))

        Crypto.Encryption(tempPS.StaffrollBGM, BuildFolderPath & "\BGM", _
                          Me.GetFileName(tempPS.StaffrollBGM, True), Me.CryptoKey, True)

        ' Select-screen assets need activation, PlayMode 0 and the select form enabled.
        ' CharFileCopy tests the same three conditions for the per-character buttons, so the two
        ' tests must change together.
        If Me.ActivationFlag = True AndAlso _
            (tempPS.PlayMode = 0 And _
            tempPS.SelectForm_UnEnabled = False) Then
            Crypto.Encryption(tempPS.SelectBgImg, BuildFolderPath & "\Img", _
                              Me.GetFileName(tempPS.SelectBgImg, True), Me.CryptoKey, True)
            Crypto.Encryption(tempPS.SelectBGM, BuildFolderPath & "\BGM", _
                              Me.GetFileName(tempPS.SelectBGM, True), Me.CryptoKey, True)
            CopyFile(tempPS.SelectSE, _
                    BuildFolderPath & "\SE\" & _
                    Me.GetFileName(tempPS.SelectSE, True))

            ' The info window frame also requires the info window to be enabled, on top of the
            ' select-screen conditions.
            If tempPS.InfoWnd_UnEnabled = False Then
                Crypto.Encryption(tempPS.IW_FrameImg, BuildFolderPath & "\Img", _
                                  Me.GetFileName(tempPS.IW_FrameImg, True), Me.CryptoKey, True)
            End If
        End If

        Crypto.Encryption(tempPS.MW_FrameImg, BuildFolderPath & "\Img", _
                          Me.GetFileName(tempPS.MW_FrameImg, True), Me.CryptoKey, True)
        Crypto.Encryption(tempPS.IPW_FrameImg, BuildFolderPath & "\Img", _
                          Me.GetFileName(tempPS.IPW_FrameImg, True), Me.CryptoKey, True)

        'ライフ画像/カウントダウンイメージもリリースに追加
        If tempPS.P_LifeMode = 1 Then
            Crypto.Encryption(tempPS.P_LifeImg, BuildFolderPath & "\Img", _
                              Me.GetFileName(tempPS.P_LifeImg, True), Me.CryptoKey, True)
        End If

        ' CountDownEffect 2 copies four countdown images, indices 0 to 3. EntryIndex is only a
        ' counter here.
        If tempPS.CountDownEffect = 2 Then
            For EntryIndex = 0 To 3
                Crypto.Encryption(tempPS.CountDownImg(EntryIndex), BuildFolderPath & "\Img", _
                                  Me.GetFileName(tempPS.CountDownImg(EntryIndex), True), Me.CryptoKey, True)
            Next
        End If

        CopyFile(tempPS.ClickSE, _
                 BuildFolderPath & "\SE\" & _
                 Me.GetFileName(tempPS.ClickSE, True))

        CopyFile(tempPS.WinSE, _
                 BuildFolderPath & "\SE\" & _
                 Me.GetFileName(tempPS.WinSE, True))

        CopyFile(tempPS.LoseSE, _
                 BuildFolderPath & "\SE\" & _
                 Me.GetFileName(tempPS.LoseSE, True))

        CopyFile(tempPS.TypeMissSE, _
                 BuildFolderPath & "\SE\" & _
                 Me.GetFileName(tempPS.TypeMissSE, True))


        '02 アクティベーション拡張専用素材ファイル格納
        'アクティベーションされていない場合は行わない
        'extraMode　0…未許可  1以上…許可
        If Me.ActivationFlag = True AndAlso _
            tempPS.ExtraMode > 0 Then

            ' Extra assets need both activation and ExtraMode above zero, where 0 means not
            ' permitted.
            Crypto.Encryption(tempPS.ExtraBgImg, BuildFolderPath & "\Img", _
                              Me.GetFileName(tempPS.ExtraBgImg, True), Me.CryptoKey, True)
            Crypto.Encryption(tempPS.BlindImg, BuildFolderPath & "\Img", _
                              Me.GetFileName(tempPS.BlindImg, True), Me.CryptoKey, True)
            Crypto.Encryption(tempPS.ExtraBGM, BuildFolderPath & "\BGM", _
                              Me.GetFileName(tempPS.ExtraBGM, True), Me.CryptoKey, True)
            CopyFile(tempPS.ExtraSE, BuildFolderPath & "\SE\" & _
                        Me.GetFileName(tempPS.ExtraSE, True))

            For EntryIndex = 0 To tempPS.EntryCount - 1
                ' An entry counts as active when the first character of its EntrySetting string,
                ' read as an integer, is above zero. The character loop below uses the same test.
                If CType(tempPS.EntrySetting(EntryIndex).Remove(1), Integer) > 0 Then
                    For EventIndex = 0 To _
                        Me.ThumbnailList(EntryIndex).RowCount - 1

                        ' Each character's ThumbnailList entry is a grid, and column 0 of every
                        ' row holds one thumbnail path.
                        Crypto.Encryption(CStr(Me.ThumbnailList(EntryIndex)(0, EventIndex).Value), _
                                          BuildFolderPath & "\Img", _
                                          Me.GetFileName(CStr(Me.ThumbnailList(EntryIndex)(0, EventIndex).Value), True), _
                                          Me.CryptoKey, True)
                    Next
                End If
            Next

        End If

        Dim j As Integer

        ' When GameOverOpt is False, one common game-over image is copied here. When it is True,
        ' CharFileCopy copies one image per character instead, so only one of the two kinds is
        ' copied.
        If tempPS.GameOverOpt = False Then
            Crypto.Encryption(tempPS.GO_CommonImg, BuildFolderPath & "\Img", _
                              Me.GetFileName(tempPS.GO_CommonImg, True), Me.CryptoKey, True)
        End If

        Crypto.Encryption(tempPS.GameOverBGM, BuildFolderPath & "\BGM", _
                          Me.GetFileName(tempPS.GameOverBGM, True), Me.CryptoKey, True)

        ' For each active entry, CharFileCopy receives the index narrowed to Short. Then every
        ' line of that entry's EventScript is scanned for the files it references.
        For i = 0 To tempPS.EntryCount - 1
            If CType(tempPS.EntrySetting(i).Remove(1), Integer) > 0 Then

                Me.CharFileCopy(CShort(i), BuildFolderPath)

                For j = 0 To tempPS.EventScript(i).Length - 1
                    'categoryは不要
                    Me.ScriptFileCopy(tempPS.EventScript(i)(j), BuildFolderPath)
                Next
            End If
        Next

        'tempPS終了
        tempPS = Nothing

        ' The cursor goes back to the default only if the copying finishes without an exception.
        Cursor.Current = Cursors.Default
    End Sub

    '【CharFileCopy】
    'キャラセレクト用　情報　ファイルのコピーを行う
    'リリースフォルダへコピーを行うファイルは以下の通り
    'グラフィック:立ち絵　( オプション有り　顔グラ / 情報用ゲーム画面ボタン)
    '音声:情報用ゲーム画面ボイス
    'キャラセレクト画面のGUIと一緒にコピーを済ませてしまう
    Private Sub CharFileCopy(ByVal CharIndex As Short, ByVal BuildFolderPath As String)

        ' i counts the three win and three lose voice clips.
        Dim i As Integer

        Dim tempPS As ProjectSetting

        ' tempPS is a local alias of Me.ps. Setting it to Nothing at the end drops only the alias
        ' and leaves Me.ps untouched.
        tempPS = Me.ps

        ' This is the same select-screen condition used in BuildFileCopy, applied here to the
        ' per-character buttons, info images and info voice.
        If Me.ActivationFlag = True AndAlso _
            (tempPS.PlayMode = 0 And _
            tempPS.SelectForm_UnEnabled = False) Then
            Crypto.Encryption(tempPS.SelectBtnImg(CharIndex), BuildFolderPath & "\Img", _
                              Me.GetFileName(tempPS.SelectBtnImg(CharIndex), True), Me.CryptoKey, True)
            Crypto.Encryption(tempPS.Ro_SelectBtnImg(CharIndex), BuildFolderPath & "\Img", _
                              Me.GetFileName(tempPS.Ro_SelectBtnImg(CharIndex), True), Me.CryptoKey, True)
            ' The info and decision images need info pictures enabled.
            If tempPS.InfoPic_UnEnabled = False Then
                Crypto.Encryption(tempPS.InfoImg(CharIndex), BuildFolderPath & "\Img", _
                                  Me.GetFileName(tempPS.InfoImg(CharIndex), True), Me.CryptoKey, True)
                Crypto.Encryption(tempPS.DecidImg(CharIndex), BuildFolderPath & "\Img", _
                                  Me.GetFileName(tempPS.DecidImg(CharIndex), True), Me.CryptoKey, True)
            End If
            If tempPS.VoiceOpt = True Then
                Crypto.Encryption(tempPS.InfoVoice(CharIndex), BuildFolderPath & "\Voice", _
                                  Me.GetFileName(tempPS.InfoVoice(CharIndex), True), Me.CryptoKey, True)
            End If
        End If

        ' The default, win and lose images and the main BGM are copied for every active character,
        ' whatever the options.
        Crypto.Encryption(tempPS.DefaultImg(CharIndex), BuildFolderPath & "\Img", _
                          Me.GetFileName(tempPS.DefaultImg(CharIndex), True), Me.CryptoKey, True)
        Crypto.Encryption(tempPS.WinImg(CharIndex), BuildFolderPath & "\Img", _
                          Me.GetFileName(tempPS.WinImg(CharIndex), True), Me.CryptoKey, True)
        Crypto.Encryption(tempPS.LoseImg(CharIndex), BuildFolderPath & "\Img", _
                          Me.GetFileName(tempPS.LoseImg(CharIndex), True), Me.CryptoKey, True)
        Crypto.Encryption(tempPS.MainBGM(CharIndex), BuildFolderPath & "\BGM", _
                          Me.GetFileName(tempPS.MainBGM(CharIndex), True), Me.CryptoKey, True)

        ' The three face images are skipped when face pictures are disabled, which matches the
        ' face handling in ScriptFileCopy.
        If tempPS.FacePic_UnEnabled = False Then
            Crypto.Encryption(tempPS.DefFaceImg(CharIndex), BuildFolderPath & "\Img", _
                              Me.GetFileName(tempPS.DefFaceImg(CharIndex), True), Me.CryptoKey, True)
            Crypto.Encryption(tempPS.WinfaceImg(CharIndex), BuildFolderPath & "\Img", _
                              Me.GetFileName(tempPS.WinfaceImg(CharIndex), True), Me.CryptoKey, True)
            Crypto.Encryption(tempPS.LoseFaceImg(CharIndex), BuildFolderPath & "\Img", _
                              Me.GetFileName(tempPS.LoseFaceImg(CharIndex), True), Me.CryptoKey, True)
        End If

        If tempPS.VoiceOpt = True Then
            ' Each character has three win and three lose voice clips, indices 0 to 2.
            For i = 0 To 2
                Crypto.Encryption(tempPS.WinVoice(CharIndex)(i), BuildFolderPath & "\Voice", _
                                  Me.GetFileName(tempPS.WinVoice(CharIndex)(i), True), Me.CryptoKey, True)
                Crypto.Encryption(tempPS.LoseVoice(CharIndex)(i), BuildFolderPath & "\Voice", _
                                  Me.GetFileName(tempPS.LoseVoice(CharIndex)(i), True), Me.CryptoKey, True)
            Next
        End If

        ' This is the per-character half of the game-over choice made in BuildFileCopy.
        If Me.ps.GameOverOpt = True Then
            Crypto.Encryption(tempPS.GO_CharImg(CharIndex), BuildFolderPath & "\Img", _
                              Me.GetFileName(tempPS.GO_CharImg(CharIndex), True), Me.CryptoKey, True)
        End If

        tempPS = Nothing
    End Sub

    '【ScriptFileCopy】
    'イベントスクリプトの1行を解析し、
    '各コマンドが参照するグラフィック・BGM・音声ファイルを
    'リリースフォルダへ暗号化してコピーする
    'コマンドは「種別//ファイルパス$$」の形式で連結されている
    Private Sub ScriptFileCopy(ByVal ScriptLine As String, ByVal BuildFolderPath As String)

        ' The loop runs until no "$$" terminator remains in the text still to parse.
        Dim CompleteFlag As Boolean
        CompleteFlag = False

        Do While CompleteFlag = False
            Dim typeEndIndex As Integer
            Dim head As String
            Dim lineIndex As Integer
            Dim typeText As String
            Dim filepath As String

            ' Each command ends with "$$", and each pass handles the text up to the first one.
            typeEndIndex = ScriptLine.IndexOf("$$")

            If typeEndIndex > -1 Then
                head = ScriptLine.Remove(typeEndIndex)
                ' Within a command, "//" separates the command type from its argument.
                lineIndex = head.IndexOf("//")

                If lineIndex > -1 Then
                    typeText = head.Remove(lineIndex)
                    ' The argument is everything after "//", and +2 skips those two characters.
                    filepath = head.Substring(lineIndex + 2)

                    '0301　【グラフィック表示】 OR 【フェイス表示】
                    If typeText = "【グラフィック表示】" Then
                        'グラフィック確定
                        Crypto.Encryption(filepath, BuildFolderPath & "\Img", _
                                          Me.GetFileName(filepath, True), Me.CryptoKey, True)

                    ElseIf typeText = "【フェイス表示】" Then
                        ' Face images from scripts are copied only when face pictures are enabled.
                        If Me.ps.FacePic_UnEnabled = False Then
                            Crypto.Encryption(filepath, BuildFolderPath & "\Img", _
                                              Me.GetFileName(filepath, True), Me.CryptoKey, True)
                        End If

                        '0302【BGM再生】 OR 【音声再生】
                    ElseIf typeText = "【BGM再生】" Then
                        ' BGM commands copy their argument as-is into the BGM folder.
                        Crypto.Encryption(filepath, BuildFolderPath & "\BGM", _
                                          Me.GetFileName(filepath, True), Me.CryptoKey, True)
                    ElseIf typeText = "【音声再生】" Then
                        ' Voice commands copy only when voice is on.
                        If Me.ps.VoiceOpt = True Then
                            Crypto.Encryption(filepath, BuildFolderPath & "\Voice", _
                                              Me.GetFileName(filepath, True), Me.CryptoKey, True)
                        End If

                        '0303立ち絵グラフィック
                    ElseIf typeText = "【立ち絵表示】" Then
                        'グラフィック確定
                        Dim commanIndex As Integer
                        ' Only the text before the last comma is kept as the path. Example:
                        ' C:\a.png,2 becomes C:\a.png.
                        commanIndex = filepath.LastIndexOf(",")
                        filepath = filepath.Remove(commanIndex)
                        Crypto.Encryption(filepath, BuildFolderPath & "\Img", _
                                          Me.GetFileName(filepath, True), Me.CryptoKey, True)

                        '標準・入力一致・不一致
                    ElseIf typeText = "【標準グラフィック】" Or _
                           typeText = "【入力成功時グラフィック】" Or _
                           typeText = "【入力失敗時グラフィック】" Then
                        'グラフィック/フェイス確定
                        filepath = filepath.Substring(5)
                        ' After the first five characters and the last one are dropped, the
                        ' argument is laid out as image path, then ">,<フェイス:", then face path.
                        filepath = filepath.Remove(filepath.Length - 1)
                        ' The marker ">,<フェイス:" is eight characters long, which is why the face
                        ' path starts at lineIndex + 8.
                        lineIndex = filepath.IndexOf(">,<フェイス:")

                        ' The part before the marker is the main graphic and is always copied. The
                        ' face part depends on the face setting.
                        Crypto.Encryption(filepath.Remove(lineIndex), BuildFolderPath & "\Img", _
                                          Me.GetFileName(filepath.Remove(lineIndex), True), Me.CryptoKey, True)

                        If Me.ps.FacePic_UnEnabled = False Then
                            Crypto.Encryption(filepath.Substring(lineIndex + 8), BuildFolderPath & "\Img", _
                                              Me.GetFileName(filepath.Substring(lineIndex + 8), True), Me.CryptoKey, True)
                        End If

                        '入力成功/失敗時テキスト
                    ElseIf typeText = "【入力成功時メッセージ】" Or _
                    typeText = "【入力失敗時メッセージ】" Then

                        ' Message commands reference files only for voice, so nothing is copied
                        ' when voice is off.
                        If Me.ps.VoiceOpt = True Then
                            Dim TextCryptoFlag As Boolean
                            TextCryptoFlag = False

                            ' The first two characters and the last one are dropped, which leaves
                            ' pieces separated by >,<".
                            filepath = filepath.Substring(2)
                            filepath = filepath.Remove(filepath.Length - 1)

                            '音声ファイル確定
                            Do While TextCryptoFlag = False
                                ' Each pass splits off one piece at >,<" (four characters), and
                                ' the rest continues from lineIndex + 4.
                                lineIndex = filepath.IndexOf(">,<""")

                                If lineIndex > -1 Then
                                    ' Reusing typeText for the piece does not change which branch
                                    ' runs, because the If chain was already evaluated.
                                    typeText = filepath.Remove(lineIndex)
                                    filepath = filepath.Substring(lineIndex + 4)
                                    ' The voice path follows the first ": in the piece, and +2
                                    ' skips those two characters.
                                    lineIndex = typeText.IndexOf(""":")
                                    Crypto.Encryption(typeText.Substring(lineIndex + 2), BuildFolderPath & "\Voice", _
                                                      Me.GetFileName(typeText.Substring(lineIndex + 2), True), Me.CryptoKey, True)
                                Else
                                    ' The final piece has no separator after it. It is handled
                                    ' here and ends the inner loop.
                                    lineIndex = filepath.IndexOf(""":")
                                    Crypto.Encryption(filepath.Substring(lineIndex + 2), BuildFolderPath & "\Voice", _
                                                      Me.GetFileName(filepath.Substring(lineIndex + 2), True), Me.CryptoKey, True)
                                    TextCryptoFlag = True
                                End If
                            Loop
                        End If
                    End If
                End If
                ' Parsing moves past the "$$". Commands with no "//" or of an unknown type are
                ' skipped but still consumed, and text after the last "$$" is never read.
                ScriptLine = ScriptLine.Substring(typeEndIndex + 2)

            ElseIf typeEndIndex = -1 Then
                '終端記号がヒットしない場合
                '終了(もう存在しない行番号)
                CompleteFlag = True
            End If
        Loop

    End Sub

End Class
