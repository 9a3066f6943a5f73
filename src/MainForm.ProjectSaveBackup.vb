' Saves the open project, checks the files it refers to, and starts a build, all working on the
' shared settings object ps and the path held in ProjectFilePath. CheckRefFiles walks the file
' paths in ps, including paths inside thumbnail strings and event scripts. It rewrites each path
' that is missing at its original place but present in the project's backup Data folder, and
' reports the rest. FileBackup copies the referenced files into a temporary folder, replaces the
' backup Data folder with that copy, then serializes ps to the project file. IOExceptionFlag and
' CopyErrorFlag carry FileBackup failures back to OverWriteSave and Build, so each caller resets
' IOExceptionFlag before starting.
Option Strict On
Imports System.Xml.Serialization
Imports System.IO
Imports System.Runtime.InteropServices

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    '必要構造体変数定義

    Private Sub CheckRefFiles()

        '現在開かれているプロジェクトが参照している全てのファイルが存在するかどうかチェックする

        Dim ExistsErrorFlag As Boolean = False
        ' Missing file names are appended here as "name, " by the helpers, and the trailing
        ' separator is cut off before the message is shown.
        Dim ExistsErrorMsg As String = ""
        Cursor.Current = Cursors.WaitCursor

        '確定された各種参照先フォルダパスの取得-----------------------------------------------------------------------------------------

        Dim FolderBackCutCount As Integer 'ファイル相対パス算出用
        ' The Data folder sits beside the project file, e.g. "C:\Games\demo.prj" gives index 8,
        ' file name "demo.prj", base "demo" and finally "C:\Games\demo_Backup\Data".
        FolderBackCutCount = ProjectFilePath.LastIndexOf("\")
        Dim BackupFolderPath As String 'プロジェクトバックアップパス
        BackupFolderPath = ProjectFilePath.Substring(FolderBackCutCount + 1)
        ' The project file name must contain ".prj"; everything from its first occurrence onward
        ' is dropped before "_Backup\Data" is appended.
        BackupFolderPath = BackupFolderPath.Remove(BackupFolderPath.IndexOf(".prj")) & "_Backup\Data"
        BackupFolderPath = ProjectFilePath.Remove(FolderBackCutCount + 1) & BackupFolderPath

        ' Each field is passed ByRef, so ExistsRefFile can replace a stale path in ps with its
        ' copy in the Data folder as the check runs.
        With ps

            'プロジェクト基本設定
            ExistsRefFile(.IconImg, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.TittleImg, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.PRImg, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.TittleBGM, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.TittleSE, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.StartBtnImg, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.Ro_StartBtnImg, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.ExitBtnImg, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.Ro_ExitBtnImg, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.ExtraBtnImg, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.Ro_ExtraBtnImg, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.SelectBgImg, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ' The per-entry arrays are indexed 0 to EntryCount - 1; with EntryCount 0 these loops
            ' do nothing.
            For EntryIndex As Integer = 0 To .EntryCount - 1
                ExistsRefFile(.SelectBtnImg(EntryIndex), BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
                ExistsRefFile(.Ro_SelectBtnImg(EntryIndex), BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
                ExistsRefFile(.InfoImg(EntryIndex), BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
                ExistsRefFile(.DecidImg(EntryIndex), BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
                ExistsRefFile(.InfoVoice(EntryIndex), BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            Next
            ExistsRefFile(.IW_FrameImg, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.SelectBGM, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.SelectSE, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.MW_FrameImg, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.IPW_FrameImg, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.P_LifeImg, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ' There are four countdown images, indexes 0 to 3, matching the copy loop in
            ' FileBackup.
            For CountReadyFrame As Integer = 0 To 3
                ExistsRefFile(.CountDownImg(CountReadyFrame), BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            Next
            ExistsRefFile(.ClickSE, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.WinSE, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.LoseSE, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.TypeMissSE, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)

            'プロジェクトイベント設定
            For DTEventIndex As Integer = 0 To .EntryCount - 1
                ExistsRefFile(.DefaultImg(DTEventIndex), BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
                ExistsRefFile(.DefFaceImg(DTEventIndex), BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
                ExistsRefFile(.MainBGM(DTEventIndex), BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
                ExistsRefFile(.WinImg(DTEventIndex), BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
                ExistsRefFile(.WinfaceImg(DTEventIndex), BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
                ExistsRefFile(.LoseImg(DTEventIndex), BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
                ExistsRefFile(.LoseFaceImg(DTEventIndex), BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
                ' Each entry has three win voices and three lose voices, indexes 0 to 2.
                For SEEntryIndex As Integer = 0 To 2
                    ExistsRefFile(.WinVoice(DTEventIndex)(SEEntryIndex), BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
                    ExistsRefFile(.LoseVoice(DTEventIndex)(SEEntryIndex), BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
                Next
                For ScriptEventIndex As Integer = 0 To .EventScript(DTEventIndex).Length - 1
                    ' A script line can embed several file paths, so it is parsed and rebuilt by
                    ' ExistsScriptFile and the rebuilt line, with any redirected paths, replaces
                    ' the stored one.
                    .EventScript(DTEventIndex)(ScriptEventIndex) = ExistsScriptFile(.EventScript(DTEventIndex)(ScriptEventIndex), BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
                Next
            Next

            'エクストラ設定
            ExistsRefFile(.ExtraBgImg, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.BlindImg, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.ExtraBGM, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.ExtraSE, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ' A thumbnail setting has the form "<path :value>,<path :value>", and each path in it
            ' is checked and the string rebuilt with the same layout.
            For ThumINI As Integer = 0 To .EntryCount - 1
                Dim ThumStr As String = .ThumbnailSetting(ThumINI)
                If ThumStr <> "" Then
                    Dim NStr As String
                    Dim cp As Integer
                    Dim ThumExit As Boolean
                    Dim FilePath, OtherStr As String

                    NStr = "<"
                    ThumExit = False
                    ' Dropping the first and last characters removes the outer "<" and ">", e.g.
                    ' "<C:\a.png :x>,<C:\b.png :y>" becomes "C:\a.png :x>,<C:\b.png :y".
                    ThumStr = ThumStr.Substring(1)
                    ThumStr = ThumStr.Remove(ThumStr.Length - 1)

                    Do Until ThumExit = True
                        ' The index variable is reused here as the position of the ">,<" separator
                        ' between two items.
                        FolderBackCutCount = ThumStr.IndexOf(">,<")
                        If FolderBackCutCount > -1 Then
                            OtherStr = ThumStr.Remove(FolderBackCutCount)
                            ThumStr = ThumStr.Substring(FolderBackCutCount + 3)
                            ' The last " :" splits an item, so for "C:\a.png :x" the path is
                            ' "C:\a.png" and the trailing value is "x".
                            cp = OtherStr.LastIndexOf(" :")
                            FilePath = OtherStr.Remove(cp)
                            ExistsRefFile(FilePath, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
                            ' The item is written back with the possibly redirected path and the
                            ' separator restored, so the next item continues the list.
                            NStr = NStr & FilePath & " :" & OtherStr.Substring(cp + 2) & ">,<"
                        Else
                            cp = ThumStr.LastIndexOf(" :")
                            FilePath = ThumStr.Remove(cp)
                            ExistsRefFile(FilePath, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
                            ' The final item has no following separator, so it closes the string
                            ' with ">" and ends the loop.
                            NStr = NStr & FilePath & " :" & ThumStr.Substring(cp + 2) & ">"
                            ThumExit = True
                        End If
                    Loop
                    ' The rebuilt string replaces the stored setting even when no path in it
                    ' changed.
                    .ThumbnailSetting(ThumINI) = NStr
                End If
            Next

            'ゲームオーバー設定
            ExistsRefFile(.GO_CommonImg, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.GameOverBGM, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            For CharIndex As Integer = 0 To .EntryCount - 1
                ExistsRefFile(.GO_CharImg(CharIndex), BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            Next

            'スタッフロール設定
            ExistsRefFile(.StaffrollBGM, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)
            ExistsRefFile(.StaffrollPrevImg, BackupFolderPath, ExistsErrorFlag, ExistsErrorMsg)

        End With

        Cursor.Current = Cursors.Default


        ' Only missing files not found in the Data folder set the flag; files that were redirected
        ' raise no message.
        If ExistsErrorFlag = True Then
            ' Removes the trailing ", " left by the last appended name.
            ExistsErrorMsg = ExistsErrorMsg.Remove(ExistsErrorMsg.LastIndexOf(", "))
            MessageBox.Show("プロジェクトから参照されている以下のファイルが存在しません" & vbCrLf & vbCrLf & ExistsErrorMsg, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    ''' <summary>
    ''' Checks one stored path, which may end in ",true". If the file is missing at its original
    ''' place but a file of the same name exists in the Data folder, FilePath is rewritten to that
    ''' copy with the suffix kept; otherwise the name goes into eMsg and eFlag is set.
    ''' </summary>
    Private Sub ExistsRefFile(ByRef FilePath As String, ByVal BackupFolderPath As String, ByRef eFlag As Boolean, ByRef eMsg As String)

        '単一ファイルの存在チェック

        If FilePath = "Nothing" Then Exit Sub

        Dim RefPath As String
        Dim FolderBackCutCount As Integer
        Dim RefFolder, RefFile, ReferenceCutParam As String
        ReferenceCutParam = ""
        ' A ",true" suffix is not part of the path; it is removed for the file test and kept in
        ' ReferenceCutParam so a rewritten path carries it again.
        FolderBackCutCount = FilePath.LastIndexOf(",true")
        If FolderBackCutCount > -1 Then
            RefPath = FilePath.Remove(FolderBackCutCount)
            ReferenceCutParam = ",true"
        Else
            RefPath = FilePath
        End If

        ' The path is split at its last backslash into folder and file name, e.g. "C:\img\a.png"
        ' gives "C:\img" and "a.png".
        FolderBackCutCount = RefPath.LastIndexOf("\")
        RefFolder = RefPath.Remove(FolderBackCutCount)
        RefFile = RefPath.Substring(FolderBackCutCount + 1)

        ' The folder test is an exact string comparison with the Data folder path, so a path
        ' already pointing into Data is checked only where it is.
        If RefFolder <> BackupFolderPath Then
            If My.Computer.FileSystem.FileExists(RefPath) = False Then
                ' The fallback looks up the same file name directly inside the Data folder, which
                ' is where FileBackup places its copies.
                If My.Computer.FileSystem.FileExists(BackupFolderPath & "\" & RefFile) Then
                    'Data内に存在した場合
                    FilePath = BackupFolderPath & "\" & RefFile & ReferenceCutParam
                Else
                    eMsg = eMsg & RefFile & ", "
                    eFlag = True
                End If
            End If
        Else
            ' A path already in the Data folder has no other place to fall back to, so a missing
            ' file there is reported at once.
            If My.Computer.FileSystem.FileExists(RefPath) = False Then
                eMsg = eMsg & RefFile & ", "
                eFlag = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Parses a script line made of commands of the form "name//parameter$$". It checks the file
    ''' paths in the parameters of the file-bearing commands and returns the line rebuilt with any
    ''' paths ExistsRefFile redirected.
    ''' </summary>
    Private Function ExistsScriptFile(ByVal ScriptLine As String, ByVal BackupFolderPath As String, ByRef eFlag As Boolean, ByRef eMsg As String) As String

        '対話イベントイベントスクリプトから参照されているファイルの存在チェック

        Dim EndFlag As Boolean = False
        Dim cp As Integer
        Dim NStr As String = ""

        Do Until EndFlag = True
            ' Each pass takes the text before the next "$$" as one command; the loop ends when no
            ' "$$" remains.
            cp = ScriptLine.IndexOf("$$")
            If cp > -1 Then
                Dim StringParam As String = ScriptLine.Remove(cp)
                Dim FunctionCutCount As Integer
                ' A command without "//" has no parameter and is copied back unchanged.
                FunctionCutCount = StringParam.IndexOf("//")
                If FunctionCutCount > -1 Then
                    Dim Func, Param As String
                    Func = StringParam.Remove(FunctionCutCount)
                    Param = StringParam.Substring(FunctionCutCount + 2)

                    ' These four commands take a single file path as their whole parameter.
                    If Func = "【グラフィック表示】" Or Func = "【フェイス表示】" Or Func = "【BGM再生】" Or Func = "【音声再生】" Then
                        ExistsRefFile(Param, BackupFolderPath, eFlag, eMsg)
                        NStr = NStr & Func & "//" & Param & "$$"
                    ElseIf Func = "【立ち絵表示】" Then
                        Dim CharFlag As String
                        ' The parameter ends in a comma and a flag, e.g. "C:\c.png,1" gives path
                        ' "C:\c.png" and flag ",1"; the flag keeps its comma so the rebuilt text
                        ' matches.
                        FunctionCutCount = Param.LastIndexOf(",")
                        CharFlag = Param.Substring(FunctionCutCount)
                        Param = Param.Remove(FunctionCutCount)
                        ExistsRefFile(Param, BackupFolderPath, eFlag, eMsg)
                        NStr = NStr & Func & "//" & Param & CharFlag & "$$"
                    ElseIf Func = "【標準グラフィック】" Or Func = "【入力成功時グラフィック】" Or Func = "【入力失敗時グラフィック】" Then
                        ' The parameter looks like "<メイン:body>,<フェイス:face>"; skipping five
                        ' characters removes "<メイン:", dropping the last removes ">", and the
                        ' eight-character separator then splits body from face.
                        Param = Param.Substring(5)
                        Param = Param.Remove(Param.Length - 1)
                        FunctionCutCount = Param.IndexOf(">,<フェイス:")
                        Dim FacePath, BodyPath As String
                        BodyPath = Param.Remove(FunctionCutCount)
                        FacePath = Param.Substring(FunctionCutCount + 8)
                        ExistsRefFile(BodyPath, BackupFolderPath, eFlag, eMsg)
                        ExistsRefFile(FacePath, BackupFolderPath, eFlag, eMsg)
                        NStr = NStr & Func & "//<メイン:" & BodyPath & ">,<フェイス:" & FacePath & ">$$"
                    ElseIf Func = "【入力成功時メッセージ】" Or Func = "【入力失敗時メッセージ】" Then
                        Dim EntryEndFlag As Boolean = False
                        Dim MNStr As String
                        Dim MsgEntry As String
                        Dim MsgText As String
                        Dim VoicePath As String
                        ' Message parameters look like "<\"text\":voice>,<\"text\":voice>"; the
                        ' leading "<\"" and trailing ">" are stripped and each entry is split at
                        ' ">,<\"" into text and voice path.
                        MNStr = Func & "//<"""
                        Param = Param.Substring(2)
                        Param = Param.Remove(Param.Length - 1)
                        Do Until EntryEndFlag = True
                            FunctionCutCount = Param.IndexOf(">,<""")
                            If FunctionCutCount > -1 Then
                                MsgEntry = Param.Remove(FunctionCutCount)
                                Param = Param.Substring(FunctionCutCount + 4)
                                FunctionCutCount = MsgEntry.IndexOf(""":")
                                MsgText = MsgEntry.Remove(FunctionCutCount)
                                VoicePath = MsgEntry.Substring(FunctionCutCount + 2)
                                ExistsRefFile(VoicePath, BackupFolderPath, eFlag, eMsg)
                                ' Each entry is rebuilt as text, quote, colon and voice path,
                                ' followed by the separator that starts the next entry.
                                MNStr = MNStr & MsgText & """" & ":" & VoicePath & ">,<" & """"
                            Else
                                FunctionCutCount = Param.IndexOf(""":")
                                MsgText = Param.Remove(FunctionCutCount)
                                VoicePath = Param.Substring(FunctionCutCount + 2)
                                ExistsRefFile(VoicePath, BackupFolderPath, eFlag, eMsg)
                                MNStr = MNStr & MsgText & """" & ":" & VoicePath & ">$$"
                                EntryEndFlag = True
                            End If
                        Loop
                        NStr = NStr & MNStr
                    ElseIf Func = "【テキスト表示】" Or Func = "【クリック待ち】" Or Func = "【立ち絵削除】" Or Func = "【選択肢表示】" Or Func = "【難易度設定】" Then
                        ' These commands carry no file paths, so their text is kept as it was.
                        NStr = NStr & StringParam & "$$"
                    End If
                Else
                    NStr = NStr & StringParam & "$$"
                End If
                ' Skips past the "$$" so the next pass reads the following command.
                ScriptLine = ScriptLine.Substring(cp + 2)
            ElseIf cp = -1 Then
                EndFlag = True
            End If
        Loop

        ' The result holds only commands that ended in "$$", each followed by "$$" again.
        Return NStr
    End Function

    Private Sub 上書き保存SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 上書き保存SToolStripMenuItem.Click

        OverWriteSave()

    End Sub

    ''' <summary>
    ''' Saves to the current project file, or asks for a location first when no project path is set
    ''' yet.
    ''' </summary>
    Private Sub OverWriteSave()

        IOExceptionFlag = False '初期化

        ' The literal string "Nothing" marks a project that has never been saved.
        If ProjectFilePath <> "Nothing" Then
            'ProjectFilePathが空ではない場合
            FileBackup()
        Else
            'ProjectFilePathが空だった場合、新規にプロジェクトファイルを作る
            MessageBox.Show("プロジェクトファイルの保存先を指定して下さい", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
            SaveFileDialogSetting()
            If SaveProjectFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Forward slashes are turned into backslashes because the backup folder path is
                ' derived by searching for the last "\".
                ProjectFilePath = SaveProjectFileDialog.FileName.Replace("/", "\")
                aps.CurrentPrjFilePath = ProjectFilePath
                FileBackup()
            End If
        End If

    End Sub

    Private Sub 名前を付けて保存AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 名前を付けて保存AToolStripMenuItem.Click
        'ファイル選択ダイアログを開き、指定したファイルパスを現在のProjectFilePathとしてバックアップ関数を実行する

        SaveFileDialogSetting()

        ' Save As always asks for a location and makes it the current project path before saving
        ' there.
        If SaveProjectFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then

            ProjectFilePath = SaveProjectFileDialog.FileName.Replace("/", "\")
            aps.CurrentPrjFilePath = ProjectFilePath

            IOExceptionFlag = False '初期化
            FileBackup()
        End If

    End Sub

    ''' <summary>
    ''' Starts the save dialog in the folder of the last project path when that folder still exists,
    ''' otherwise in the user's documents folder, and always with an empty file name.
    ''' </summary>
    Private Sub SaveFileDialogSetting()

        '保存ダイアログの設定

        If aps.CurrentPrjFilePath <> "" Then
            Dim Fcp As Integer
            Dim DirPath As String
            ' The folder is everything before the last backslash of the stored project path.
            Fcp = aps.CurrentPrjFilePath.LastIndexOf("\")
            DirPath = aps.CurrentPrjFilePath.Remove(Fcp)

            If My.Computer.FileSystem.DirectoryExists(DirPath) Then
                SaveProjectFileDialog.InitialDirectory = DirPath
            Else
                SaveProjectFileDialog.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)
            End If
            SaveProjectFileDialog.FileName = ""
        Else
            SaveProjectFileDialog.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)
            SaveProjectFileDialog.FileName = ""
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the backup Data folder so it holds copies of the files the project now refers to,
    ''' then writes the project file. The files are staged in a temporary folder first because some
    ''' of them may already live in Data, which is deleted before the staged copy replaces it.
    ''' </summary>
    Private Sub FileBackup()

        'プロジェクトファイルに関連付けされたバックアップフォルダを作り、その中に各種ファイルを保存する

        Dim FolderBackCutCount As Integer
        Dim BackupFolderPath As String
        FolderBackCutCount = ProjectFilePath.LastIndexOf("\")
        BackupFolderPath = ProjectFilePath.Substring(FolderBackCutCount + 1)
        BackupFolderPath = BackupFolderPath.Remove(BackupFolderPath.IndexOf(".prj")) & "_Backup"
        BackupFolderPath = ProjectFilePath.Remove(FolderBackCutCount + 1) & BackupFolderPath

        ' Renaming Data away and back changes nothing on success, but fails if a file in it is in
        ' use, so the save stops before anything is deleted or copied.
        Try
            If My.Computer.FileSystem.DirectoryExists(BackupFolderPath & "\Data") Then
                My.Computer.FileSystem.RenameDirectory(BackupFolderPath & "\Data", "_Data")
                My.Computer.FileSystem.RenameDirectory(BackupFolderPath & "\_Data", "Data")
            End If
        Catch ex As Exception
            MessageBox.Show("バックアップフォルダ内のファイルにアクセスできません" & vbCrLf & "ファイルは他プロセスによって使用されている可能性があります" & vbCrLf & vbCrLf & _
                                                        "他プロセスを終了してから保存するか、名前を付けて保存して下さい", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Callers read this flag to learn that the backup folder was locked and nothing was
            ' saved.
            IOExceptionFlag = True
            Exit Sub
        End Try

        '------------------------------------------------------------------------------------------------------------------------------------

        Cursor.Current = Cursors.WaitCursor
        ' CopyFile sets this flag on any failed copy; it is reset here so one save reports only
        ' its own failures.
        CopyErrorFlag = False

        Dim TempDataFolder As String
        ' The temporary Data folder lives under the system temp path and is removed again after
        ' its contents are copied.
        TempDataFolder = System.IO.Path.GetTempPath & "\Maketype_dt_Temp\Data"
        My.Computer.FileSystem.CreateDirectory(TempDataFolder) '一度一時フォルダを作成

        ' Each copy keeps the name returned by GetFileName with True, so the copies share one flat
        ' folder and same-named files overwrite each other.
        With ps '各種ファイルを一時フォルダにコピーする

            CopyFile(.IconImg, TempDataFolder & "\" & GetFileName(.IconImg, True))
            CopyFile(.TittleImg, TempDataFolder & "\" & GetFileName(.TittleImg, True))
            CopyFile(.PRImg, TempDataFolder & "\" & GetFileName(.PRImg, True))
            CopyFile(.TittleBGM, TempDataFolder & "\" & GetFileName(.TittleBGM, True))
            CopyFile(.TittleSE, TempDataFolder & "\" & GetFileName(.TittleSE, True))
            CopyFile(.StartBtnImg, TempDataFolder & "\" & GetFileName(.StartBtnImg, True))
            CopyFile(.Ro_StartBtnImg, TempDataFolder & "\" & GetFileName(.Ro_StartBtnImg, True))
            CopyFile(.ExitBtnImg, TempDataFolder & "\" & GetFileName(.ExitBtnImg, True))
            CopyFile(.Ro_ExitBtnImg, TempDataFolder & "\" & GetFileName(.Ro_ExitBtnImg, True))
            CopyFile(.ExtraBtnImg, TempDataFolder & "\" & GetFileName(.ExtraBtnImg, True))
            CopyFile(.Ro_ExtraBtnImg, TempDataFolder & "\" & GetFileName(.Ro_ExtraBtnImg, True))
            CopyFile(.SelectBgImg, TempDataFolder & "\" & GetFileName(.SelectBgImg, True))
            For EntryIndex As Integer = 0 To .EntryCount - 1
                CopyFile(.SelectBtnImg(EntryIndex), TempDataFolder & "\" & GetFileName(.SelectBtnImg(EntryIndex), True))
                CopyFile(.Ro_SelectBtnImg(EntryIndex), TempDataFolder & "\" & GetFileName(.Ro_SelectBtnImg(EntryIndex), True))
                CopyFile(.InfoImg(EntryIndex), TempDataFolder & "\" & GetFileName(.InfoImg(EntryIndex), True))
                CopyFile(.DecidImg(EntryIndex), TempDataFolder & "\" & GetFileName(.DecidImg(EntryIndex), True))
                CopyFile(.InfoVoice(EntryIndex), TempDataFolder & "\" & GetFileName(.InfoVoice(EntryIndex), True))
            Next
            CopyFile(.IW_FrameImg, TempDataFolder & "\" & GetFileName(.IW_FrameImg, True))
            CopyFile(.SelectBGM, TempDataFolder & "\" & GetFileName(.SelectBGM, True))
            CopyFile(.SelectSE, TempDataFolder & "\" & GetFileName(.SelectSE, True))
            CopyFile(.MW_FrameImg, TempDataFolder & "\" & GetFileName(.MW_FrameImg, True))
            CopyFile(.IPW_FrameImg, TempDataFolder & "\" & GetFileName(.IPW_FrameImg, True))
            CopyFile(.P_LifeImg, TempDataFolder & "\" & GetFileName(.P_LifeImg, True))
            For CountImgIndex As Integer = 0 To 3
                CopyFile(.CountDownImg(CountImgIndex), TempDataFolder & "\" & GetFileName(.CountDownImg(CountImgIndex), True))
            Next
            CopyFile(.ClickSE, TempDataFolder & "\" & GetFileName(.ClickSE, True))
            CopyFile(.WinSE, TempDataFolder & "\" & GetFileName(.WinSE, True))
            CopyFile(.LoseSE, TempDataFolder & "\" & GetFileName(.LoseSE, True))
            CopyFile(.TypeMissSE, TempDataFolder & "\" & GetFileName(.TypeMissSE, True))

            'プロジェクトイベント設定
            For DTEventIndex As Integer = 0 To ps.EntryCount - 1
                CopyFile(.DefaultImg(DTEventIndex), TempDataFolder & "\" & GetFileName(.DefaultImg(DTEventIndex), True))
                CopyFile(.DefFaceImg(DTEventIndex), TempDataFolder & "\" & GetFileName(.DefFaceImg(DTEventIndex), True))
                CopyFile(.MainBGM(DTEventIndex), TempDataFolder & "\" & GetFileName(.MainBGM(DTEventIndex), True))
                CopyFile(.WinImg(DTEventIndex), TempDataFolder & "\" & GetFileName(.WinImg(DTEventIndex), True))
                CopyFile(.WinfaceImg(DTEventIndex), TempDataFolder & "\" & GetFileName(.WinfaceImg(DTEventIndex), True))
                CopyFile(.LoseImg(DTEventIndex), TempDataFolder & "\" & GetFileName(.LoseImg(DTEventIndex), True))
                CopyFile(.LoseFaceImg(DTEventIndex), TempDataFolder & "\" & GetFileName(.LoseFaceImg(DTEventIndex), True))
                For SEEntryIndex As Integer = 0 To 2
                    CopyFile(.WinVoice(DTEventIndex)(SEEntryIndex), TempDataFolder & "\" & GetFileName(.WinVoice(DTEventIndex)(SEEntryIndex), True))
                    CopyFile(.LoseVoice(DTEventIndex)(SEEntryIndex), TempDataFolder & "\" & GetFileName(.LoseVoice(DTEventIndex)(SEEntryIndex), True))
                Next
                ' Script lines are passed to ScriptFileBackup, which copies the files named inside
                ' them.
                For ScriptEventIndex As Integer = 0 To .EventScript(DTEventIndex).Length - 1
                    ScriptFileBackup(.EventScript(DTEventIndex)(ScriptEventIndex), TempDataFolder)
                Next
            Next

            'エクストラ設定
            CopyFile(.ExtraBgImg, TempDataFolder & "\" & GetFileName(.ExtraBgImg, True))
            CopyFile(.BlindImg, TempDataFolder & "\" & GetFileName(.BlindImg, True))
            CopyFile(.ExtraBGM, TempDataFolder & "\" & GetFileName(.ExtraBGM, True))
            CopyFile(.ExtraSE, TempDataFolder & "\" & GetFileName(.ExtraSE, True))

            ' Thumbnail files are read from the first column of each ThumbnailList grid, one row
            ' per file, not from the stored thumbnail strings.
            For ThumIndex As Integer = 0 To .EntryCount - 1
                For EntryIndex As Integer = 0 To ThumbnailList(ThumIndex).RowCount - 1
                    CopyFile(CStr(ThumbnailList(ThumIndex).Item(0, EntryIndex).Value), TempDataFolder & "\" & GetFileName(CStr(ThumbnailList(ThumIndex).Item(0, EntryIndex).Value), True))
                Next
            Next

            'ゲームオーバー設定
            CopyFile(.GO_CommonImg, TempDataFolder & "\" & GetFileName(.GO_CommonImg, True))
            CopyFile(.GameOverBGM, TempDataFolder & "\" & GetFileName(.GameOverBGM, True))
            For CharIndex As Integer = 0 To .EntryCount - 1
                CopyFile(.GO_CharImg(CharIndex), TempDataFolder & "\" & GetFileName(.GO_CharImg(CharIndex), True))
            Next

            'スタッフロール設定
            CopyFile(.StaffrollBGM, TempDataFolder & "\" & GetFileName(.StaffrollBGM, True))
            CopyFile(.StaffrollPrevImg, TempDataFolder & "\" & GetFileName(.StaffrollPrevImg, True))

        End With


        'バックアップフォルダ内のファイルを一時フォルダで上書き、不要ファイルを削除する
        BackupFolderPath = BackupFolderPath & "\Data"
        ' Deleting the old Data folder here removes files that are no longer referenced, since
        ' only the staged copies are put back.
        If My.Computer.FileSystem.DirectoryExists(BackupFolderPath) Then
            My.Computer.FileSystem.DeleteDirectory(BackupFolderPath, FileIO.DeleteDirectoryOption.DeleteAllContents)
        End If
        My.Computer.FileSystem.CreateDirectory(BackupFolderPath)
        ' The staged files are copied into the fresh Data folder, making it match the current
        ' project.
        My.Computer.FileSystem.CopyDirectory(TempDataFolder, BackupFolderPath)

        ' Removes the whole temporary tree, including the Data folder inside it.
        My.Computer.FileSystem.DeleteDirectory(System.IO.Path.GetTempPath & "\Maketype_dt_Temp", FileIO.DeleteDirectoryOption.DeleteAllContents)

        '保存用関数に現在の設定を出力---------------------------------------------------------

        Dim XMLSerializeFlag As Boolean
        ' The project is serialized even if some copies failed, so the project file is still
        ' written in that case.
        XMLSerializeFlag = XmlSerialize.P_Serialize2(ProjectFilePath, ps)

        Cursor.Current = Cursors.Default
        ' A copy failure gets its own warning and skips the success message.
        If CopyErrorFlag = True Then
            'ビルド用ファイルコピー中に何らかのエラーが生じた場合
            MessageBox.Show("ファイルのコピーに失敗しました" & vbCrLf & "プロジェクトが参照しているファイルは削除されている可能性があります", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' A True result from P_Serialize2 ends the save without the success message.
        If XMLSerializeFlag = True Then
            Exit Sub
        Else
            MessageBox.Show("保存しました", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' Walks a script line with the same "name//parameter$$" parsing as ExistsScriptFile, but
    ''' copies each embedded file into the temporary folder instead of rebuilding the line.
    ''' </summary>
    Private Sub ScriptFileBackup(ByVal ScriptLine As String, ByVal TempFolderPath As String)
        Dim EndFlag As Boolean = False
        Dim cp As Integer

        Do Until EndFlag = True
            cp = ScriptLine.IndexOf("$$")
            If cp > -1 Then
                Dim StringParam As String = ScriptLine.Remove(cp)
                Dim FunctionCutCount As Integer
                FunctionCutCount = StringParam.IndexOf("//")
                If FunctionCutCount > -1 Then
                    Dim Func, Param As String
                    Func = StringParam.Remove(FunctionCutCount)
                    Param = StringParam.Substring(FunctionCutCount + 2)

                    ' Single-path commands copy their whole parameter; the others strip their
                    ' wrapping and separators as in ExistsScriptFile before copying each path.
                    If Func = "【グラフィック表示】" Or Func = "【フェイス表示】" Or Func = "【BGM再生】" Or Func = "【音声再生】" Then
                        CopyFile(Param, TempFolderPath & "\" & GetFileName(Param, True))
                    ElseIf Func = "【立ち絵表示】" Then
                        FunctionCutCount = Param.LastIndexOf(",")
                        Param = Param.Remove(FunctionCutCount)
                        CopyFile(Param, TempFolderPath & "\" & GetFileName(Param, True))
                    ElseIf Func = "【標準グラフィック】" Or Func = "【入力成功時グラフィック】" Or Func = "【入力失敗時グラフィック】" Then
                        Param = Param.Substring(5)
                        Param = Param.Remove(Param.Length - 1)
                        FunctionCutCount = Param.IndexOf(">,<フェイス:")
                        CopyFile(Param.Remove(FunctionCutCount), TempFolderPath & "\" & GetFileName(Param.Remove(FunctionCutCount), True))
                        CopyFile(Param.Substring(FunctionCutCount + 8), TempFolderPath & "\" & GetFileName(Param.Substring(FunctionCutCount + 8), True))
                    ElseIf Func = "【入力成功時メッセージ】" Or Func = "【入力失敗時メッセージ】" Then
                        Dim EntryEndFlag As Boolean = False
                        Param = Param.Substring(2)
                        Param = Param.Remove(Param.Length - 1)
                        Do Until EntryEndFlag = True
                            FunctionCutCount = Param.IndexOf(">,<""")
                            If FunctionCutCount > -1 Then
                                Dim MsgEntry As String
                                MsgEntry = Param.Remove(FunctionCutCount)
                                Param = Param.Substring(FunctionCutCount + 4)
                                FunctionCutCount = MsgEntry.IndexOf(""":")
                                CopyFile(MsgEntry.Substring(FunctionCutCount + 2), TempFolderPath & "\" & GetFileName(MsgEntry.Substring(FunctionCutCount + 2), True))
                            Else
                                FunctionCutCount = Param.IndexOf(""":")
                                CopyFile(Param.Substring(FunctionCutCount + 2), TempFolderPath & "\" & GetFileName(Param.Substring(FunctionCutCount + 2), True))
                                EntryEndFlag = True
                            End If
                        Loop
                    End If
                End If
                ScriptLine = ScriptLine.Substring(cp + 2)
            ElseIf cp = -1 Then
                EndFlag = True
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Copies one stored path to the target, overwriting any existing file. A ",true" suffix is
    ''' stripped first and the "Nothing" marker is skipped. On failure it shows the path and sets
    ''' CopyErrorFlag, then lets the caller go on with the remaining files.
    ''' </summary>
    Private Sub CopyFile(ByVal fromFilePath As String, ByVal toFilePath As String)
        Dim RemovePoint As Integer
        ' The last ",true" is treated as the suffix, so only the text before it is used as the
        ' source path.
        RemovePoint = fromFilePath.LastIndexOf(",true")
        If RemovePoint > -1 Then
            fromFilePath = fromFilePath.Remove(RemovePoint)
        End If
        Try
            If fromFilePath <> "Nothing" Then My.Computer.FileSystem.CopyFile(fromFilePath, toFilePath, True)
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show("指定ファイルが存在しません" & vbCrLf & "ファイルパス：" & fromFilePath, "コピーエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The wait cursor is restored after the message box because the save loop continues
            ' with further copies.
            Cursor.Current = Cursors.WaitCursor
            CopyErrorFlag = True
        End Try
    End Sub

    Private Sub 終了XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了XToolStripMenuItem.Click

        Close()

    End Sub

    Private Sub ビルド開始BToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ビルド開始UToolStripMenuItem.Click

        Build()

    End Sub

    ''' <summary>
    ''' Builds the current project; a project that has never been saved is first given a location
    ''' and saved, and the build goes on only if that save had no errors.
    ''' </summary>
    Private Sub Build()

        'ビルド処理-------------------------------------------------------------------------------------------------------------------------

        IOExceptionFlag = False '初期化

        ' An already saved project goes straight to BuildErrorCheck without saving again.
        If ProjectFilePath <> "Nothing" Then
            'ProjectFilePathが空ではない場合
            BuildErrorCheck()
        Else
            'ProjectFilePathが空だった場合、新規にプロジェクトファイルを作る
            MessageBox.Show("プロジェクトファイルの保存先を指定して下さい", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
            SaveFileDialogSetting()
            If SaveProjectFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                ProjectFilePath = SaveProjectFileDialog.FileName.Replace("/", "\")
                aps.CurrentPrjFilePath = ProjectFilePath
                FileBackup()

                ' Either flag means the new backup is incomplete, so the build is stopped before
                ' BuildErrorCheck runs.
                If IOExceptionFlag = True Or CopyErrorFlag = True Then
                    'ビルド後、バックアップフォルダ内のファイルにアクセス出来なかった場合とコピーエラーの場合
                    MessageBox.Show("ビルドを中断しました", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                Else

                    BuildErrorCheck()

                End If
            End If
        End If

    End Sub

End Class
