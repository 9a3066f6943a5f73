' Turns each enabled character entry's event scripts into an encrypted event script file, and
' checks the project before launching a debug executable. The scripts are stored as
' "$$"-terminated lines of tagged editor text. BuildEventScript walks the entries held in ps and
' hands each event to WriteScriptLine, which rewrites the Japanese editor tags into command
' keywords through GetScriptCode and resolves file arguments; the result is then encrypted.
' Question data uses the same "$$" line format and is written as a tagged block by
' WriteQuestionData once BuildQuestionData finds a reference to that question. Debug calls
' DebugErrorCheck, which gathers messages from the question, entry-requirement and event checks;
' the debug process starts only on a False result, and the temporary folders are removed
' afterwards. An entry whose EntrySetting starts with "0" is treated as not registered and skipped
' by every pass.
Imports System.IO
Imports System.Text

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Drops the first character, splits the rest on "&gt;,&lt;", and rebuilds it with each
    ''' non-empty element written as "&lt;elm&gt;,"; the final remainder is kept as is after a
    ''' "&lt;". For "&lt;a&gt;,&lt;&gt;,&lt;b&gt;" the work string becomes
    ''' "a&gt;,&lt;&gt;,&lt;b&gt;", which yields "a", then an empty element that is skipped, then
    ''' the remainder "b&gt;", so the result is "&lt;a&gt;,&lt;b&gt;". The input must be at least
    ''' one character long or Substring(1) throws.
    ''' </summary>
    Private Function RouteSettingConversion(ByVal RouteSetting As String) As String
        'そのまま（エディタから読込む際に必要)な形式からマニュアルで追加書込を可能とする形式へ変換する
        Dim last As Boolean = False
        Dim elm As String
        Dim pos As Integer

        RouteSettingConversion = ""
        RouteSetting = RouteSetting.Substring(1)

        While last = False

            pos = RouteSetting.IndexOf(">,<")
            If pos > -1 Then

                elm = RouteSetting.Remove(pos)
                RouteSetting = RouteSetting.Substring(pos + 3)
                ' Adjacent separators produce empty elements, and these are dropped rather than
                ' written as "<>,".
                If elm <> "" Then RouteSettingConversion = RouteSettingConversion + "<" + elm + ">,"

            Else
                ' The remainder still carries its own closing ">", so no separator is appended
                ' after it.
                RouteSettingConversion = RouteSettingConversion + "<" + RouteSetting
                last = True
            End If

        End While

    End Function
    ''' <summary>
    ''' Writes the question block at most once, and only if some enabled entry references
    ''' QuestionName. A reference is either the entry's DefQuestion or a 【難易度設定】 script line in any
    ''' of its events; with no reference nothing is written. The first match ends the whole search,
    ''' so which match is found first does not change the output.
    ''' </summary>
    Private Sub BuildQuestionData(ByVal QuestionName As String, ByVal QuestionData As String, ByRef sw As System.IO.StreamWriter)

        Dim last As Boolean

        For index As Integer = 0 To ps.EntryCount - 1
            ' The first character of EntrySetting is read as a number, and entries whose value is
            ' 0 are skipped; a non-digit first character makes CInt throw.
            If CInt(ps.EntrySetting(index).Remove(1)) > 0 Then
                If ps.DefQuestion(index) = QuestionName Then
                    WriteQuestionData(QuestionName, QuestionData, sw)
                    Exit Sub
                End If
                For subindex As Integer = 0 To ps.EventName(index).Length - 1
                    Dim scriptline As String = ps.EventScript(index)(subindex)
                    last = False
                    While last = False
                        ' Each script is a run of lines, each terminated by "$$"; text after the
                        ' last "$$" is never examined.
                        Dim pos As Integer = scriptline.IndexOf("$$")   '1行分の切り出し
                        If pos > -1 Then
                            Dim line As String = scriptline.Remove(pos)
                            Dim comment As Integer = line.IndexOf("//")
                            If comment > -1 Then
                                Dim code As String = line.Remove(comment)
                                ' Only lines whose part before "//" is exactly the difficulty tag
                                ' are inspected. Their argument is taken from 8 characters past
                                ' the "//", and the question name is the text up to the first
                                ' quote followed by ">,<". Such a line must contain that sequence,
                                ' or Remove(-1) throws.
                                If code = "【難易度設定】" Then
                                    line = line.Substring(comment + 8)
                                    comment = line.IndexOf(Chr(34) + ">,<")
                                    If line.Remove(comment) = QuestionName Then
                                        WriteQuestionData(QuestionName, QuestionData, sw)
                                        Exit Sub
                                    End If
                                End If
                            End If
                            ' Skips the two "$$" characters so the next search starts on the
                            ' following line.
                            scriptline = scriptline.Substring(pos + 2)

                        ElseIf pos = -1 Then
                            last = True
                        End If
                    End While
                Next
            End If
        Next

    End Sub
    ''' <summary>
    ''' Wraps the question text in &lt;question name&gt; and &lt;/question name&gt; tags, writing
    ''' each "$$"-terminated segment as its own line and a blank line after the block. A trailing
    ''' segment without a closing "$$" is not written: "a$$b$$" gives lines a and b, while "a$$b"
    ''' gives only a.
    ''' </summary>
    Private Sub WriteQuestionData(ByVal QuestionName As String, ByVal QuestionData As String, ByRef sw As System.IO.StreamWriter)

        Dim last As Boolean = False

        sw.WriteLine("<question " + QuestionName + ">")

        While last = False

            Dim pos As Integer = QuestionData.IndexOf("$$")
            If pos > -1 Then
                sw.WriteLine(QuestionData.Remove(pos))
                QuestionData = QuestionData.Substring(pos + 2)
            Else
                last = True
            End If

        End While

        sw.WriteLine("</question " + QuestionName + ">")
        sw.WriteLine("")

    End Sub
    ''' <summary>
    ''' Writes the plain event script into a Temp subfolder of BuildFolderPath, encrypts it into
    ''' BuildFolderPath under the same file name, then removes the plain copy and the folder. Only
    ''' enabled entries contribute, each event named "#" + one-based entry number + "_" + event
    ''' name, so entry index 0's event "Start" becomes "#1_Start".
    ''' </summary>
    Private Sub BuildEventScript(ByVal BuildFolderPath As String)

        Dim WriteFilePath As String = BuildFolderPath + "\Temp"
        Dim sw As System.IO.StreamWriter

        My.Computer.FileSystem.CreateDirectory(WriteFilePath)
        ' False truncates any existing file of that name instead of appending to it.
        sw = New System.IO.StreamWriter(WriteFilePath + "\EventScript.dat", False, System.Text.Encoding.Default)

        Try
            For index As Integer = 0 To ps.EntryCount - 1
                If CInt(ps.EntrySetting(index).Remove(1)) > 0 Then
                    For subindex As Integer = 0 To ps.EventName(index).Length - 1
                        WriteScriptLine("#" + (index + 1).ToString + "_" + ps.EventName(index)(subindex), ps.EventScript(index)(subindex), sw)
                    Next
                End If
            Next
        Catch ex As Exception
            ' On any failure the writer is closed first to release the file, then the whole Temp
            ' folder is deleted. The bare Throw rethrows the same exception with its original
            ' stack, and no partial plain script is left behind.
            sw.Close()
            My.Computer.FileSystem.DeleteDirectory(WriteFilePath, FileIO.DeleteDirectoryOption.DeleteAllContents)
            Throw
        End Try

        ' The writer must be closed before encryption so all buffered text reaches the file and
        ' the file is no longer held open.
        sw.Close()
        Crypto.Encryption(WriteFilePath + "\EventScript.dat", BuildFolderPath, "EventScript.dat", CryptoKey, False)
        My.Computer.FileSystem.DeleteFile(WriteFilePath + "\EventScript.dat")
        ' The plain file is already deleted, so this removes the now-empty Temp folder.
        My.Computer.FileSystem.DeleteDirectory(WriteFilePath, FileIO.DeleteDirectoryOption.DeleteAllContents)

    End Sub
    ''' <summary>
    ''' Emits one &lt;event name&gt; block, translating each "$$"-terminated editor line into a
    ''' runtime command. A line containing "//" is split into a tag before it, mapped by
    ''' GetScriptCode, and an argument after it, rewritten per command. Lines without "//" are label
    ''' or raw lines. The closing tag is written once no "$$" remains, so text after the final "$$"
    ''' is dropped.
    ''' </summary>
    Private Sub WriteScriptLine(ByVal EventName As String, ByVal ScriptLine As String, ByRef sw As System.IO.StreamWriter)

        Dim last As Boolean = False

        With sw
            .WriteLine("<event " + EventName + ">")

            While last = False

                Dim pos As Integer = ScriptLine.IndexOf("$$")     '1行ずつ処理
                If pos > -1 Then
                    Dim line As String = ScriptLine.Remove(pos)
                    Dim cp As Integer = line.IndexOf("//")            'コメント所在
                    If cp > -1 Then
                        Dim script_code As String = GetScriptCode(line.Remove(cp)) 'コードのみ
                        line = line.Substring(cp + 2)
                        ' These commands take their argument through unchanged, directly after the
                        ' keyword.
                        If script_code = "wait;" Or script_code = "set_txt;" Or script_code = "del_stand_img;" Or script_code = "select;" Or script_code = "set_level;" Then
                            .WriteLine(script_code + line)
                        ElseIf script_code = "set_face_img;" Then
                            ' Face image and voice commands are omitted entirely when face
                            ' pictures are disabled or voice is off, not written with an empty
                            ' argument.
                            If ps.FacePic_UnEnabled = False Then .WriteLine(script_code + GetFileName(line, False))
                        ElseIf script_code = "play_voice;" Then
                            If ps.VoiceOpt = True Then .WriteLine(script_code + GetFileName(line, True))
                        ElseIf script_code = "set_img;" Then
                            .WriteLine(script_code + GetFileName(line, False))
                        ElseIf script_code = "set_stand_img;" Then
                            ' The argument's last comma separates the image from a trailing
                            ' position part; the position, comma included, is appended unchanged
                            ' after the resolved file name. The argument must contain a comma.
                            cp = line.LastIndexOf(",")
                            Dim pos_condition As String = line.Substring(cp)
                            line = line.Remove(cp)
                            .WriteLine(script_code + GetFileName(line, False) + pos_condition)
                        ElseIf script_code = "set_def_img;" Or script_code = "set_win_img;" Or script_code = "set_lose_img;" Then
                            ' The argument is read as "<メイン:main>,<フェイス:face>". The first 5
                            ' characters (the length of "<メイン:") and the closing ">" are cut, and
                            ' the text is split at ">,<フェイス:", whose 8 characters are skipped.
                            ' Each side is resolved as a file name; with face pictures disabled
                            ' the face part is written as Nothing.
                            line = line.Substring(5)
                            line = line.Remove(line.Length - 1)
                            cp = line.IndexOf(">,<フェイス:")
                            If ps.FacePic_UnEnabled = False Then
                                .WriteLine(script_code + "<メイン:" + GetFileName(line.Remove(cp), False) + ">,<フェイス:" + GetFileName(line.Substring(cp + 8), False) + ">")
                            Else
                                .WriteLine(script_code + "<メイン:" + GetFileName(line.Remove(cp), False) + ">,<フェイス:Nothing>")
                            End If
                        ElseIf script_code = "set_win_msg;" Or script_code = "set_lose_msg;" Then
                            ' The argument is a list of <"text":voice> items. Cutting the leading
                            ' <" and the final > leaves items separated by >,<", whose 4
                            ' characters are skipped, and each item is split at ": into text and
                            ' voice.
                            line = line.Substring(2)
                            line = line.Remove(line.Length - 1)
                            Dim txt As String = "<" + Chr(34)
                            Dim lastmsg As Boolean = False
                            ' Counts the items kept. With voice on, an item is kept if it has text
                            ' or a voice other than Nothing. With voice off, an item is kept only
                            ' if it has text, and every kept item gets Nothing as its voice.
                            Dim failCount As Integer = 0
                            While lastmsg = False
                                cp = line.IndexOf(">,<" + Chr(34))
                                If cp > -1 Then
                                    Dim iniline As String = line.Remove(cp)
                                    line = line.Substring(cp + 4)
                                    cp = iniline.IndexOf(Chr(34) + ":")
                                    Dim txtmsg As String = iniline.Remove(cp)
                                    Dim voice As String = iniline.Substring(cp + 2)
                                    If ps.VoiceOpt = True Then
                                        If txtmsg <> "" Or voice <> "Nothing" Then
                                            txt = txt + txtmsg + Chr(34) + ":" + GetFileName(voice, True) + ">,<" + Chr(34)
                                            failCount = failCount + 1
                                        End If
                                    Else
                                        If txtmsg <> "" Then
                                            txt = txt + txtmsg + Chr(34) + ":Nothing>,<" + Chr(34)
                                            failCount = failCount + 1
                                        End If
                                    End If
                                Else
                                    ' The last item has no following separator and is handled
                                    ' here, after which the loop ends.
                                    cp = line.IndexOf(Chr(34) + ":")
                                    Dim txtmsg As String = line.Remove(cp)
                                    Dim voice As String = line.Substring(cp + 2)
                                    If ps.VoiceOpt = True Then
                                        If txtmsg <> "" Or voice <> "Nothing" Then
                                            txt = txt + txtmsg + Chr(34) + ":" + GetFileName(voice, True) + ">,<" + Chr(34)
                                            failCount = failCount + 1
                                        End If
                                    Else
                                        If txtmsg <> "" Then
                                            txt = txt + txtmsg + Chr(34) + ":Nothing>,<" + Chr(34)
                                            failCount = failCount + 1
                                        End If
                                    End If
                                    lastmsg = True
                                End If
                            End While
                            ' Every kept item ends in >,<", so removing the last 3 characters
                            ' leaves the closing >. With voice off, <"Hi":v.wav>,<"":Nothing>
                            ' keeps only the first item and yields <"Hi":Nothing>. If nothing is
                            ' kept, a single empty item is written instead.
                            If failCount > 0 Then
                                .WriteLine(script_code + txt.Remove(txt.Length - 3))
                            Else
                                .WriteLine(script_code + "<" + Chr(34) + Chr(34) + ":Nothing>")
                            End If
                        Else
                            ' Any other tag, such as the BGM command, resolves its argument with
                            ' the same True flag that voice arguments use. An unrecognised tag
                            ' gets Nothing from GetScriptCode, which concatenates as an empty
                            ' prefix.
                            .WriteLine(script_code + GetFileName(line, True))
                        End If
                    Else
                        ' A line without "//" is written verbatim. A line starting with "<label "
                        ' is written on its own; any other line is preceded by an exit; command.
                        cp = line.IndexOf("<label ")
                        If cp = 0 Then
                            .WriteLine(line)
                        Else
                            .WriteLine("exit;")
                            .WriteLine(line)
                        End If
                    End If
                    ScriptLine = ScriptLine.Substring(pos + 2)

                ElseIf pos = -1 Then
                    last = True
                    ' Written only when no "$$" is left, so an event with an empty script still
                    ' gets an opening and closing tag.
                    .WriteLine("</event " + EventName + ">")
                End If

            End While

            .WriteLine("")
        End With

    End Sub
    ''' <summary>
    ''' Maps an editor tag to its runtime command keyword. Text not listed returns Nothing, which
    ''' matches none of WriteScriptLine's named branches and falls into its final branch.
    ''' </summary>
    Private Function GetScriptCode(ByVal EventCode As String) As String

        Select Case EventCode
            Case "【グラフィック表示】"
                Return "set_img;"
            Case "【フェイス表示】"
                Return "set_face_img;"
            Case "【テキスト表示】"
                Return "set_txt;"
            Case "【BGM再生】"
                Return "play_bgm;"
            Case "【音声再生】"
                Return "play_voice;"
            Case "【クリック待ち】"
                Return "wait;"
            Case "【立ち絵表示】"
                Return "set_stand_img;"
            Case "【立ち絵削除】"
                Return "del_stand_img;"
            Case "【選択肢表示】"
                Return "select;"
            Case "【標準グラフィック】"
                Return "set_def_img;"
            Case "【入力成功時グラフィック】"
                Return "set_win_img;"
            Case "【入力成功時メッセージ】"
                Return "set_win_msg;"
            Case "【入力失敗時グラフィック】"
                Return "set_lose_img;"
            Case "【入力失敗時メッセージ】"
                Return "set_lose_msg;"
            Case "【難易度設定】"
                Return "set_level;"
        End Select

    End Function

    Private Sub デバッグ開始SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles デバッグ開始SToolStripMenuItem.Click
        Debug()
    End Sub
    ''' <summary>
    ''' Runs the prepared debug executable only when DebugErrorCheck returns False, and blocks the
    ''' form until that process exits. The temporary debug folder and the Debug folder under local
    ''' application data are then deleted. Errors during this cleanup are swallowed, so the run
    ''' still ends with the completion message already shown.
    ''' </summary>
    Private Sub Debug()
        Dim flag As Boolean = DebugErrorCheck()                                     'デバッグ前エラーチェック
        If flag = False Then
            Using debug_process As New System.Diagnostics.Process()                 '新しいプロセスを用意
                debug_process.StartInfo.FileName = Path.GetTempPath + "\Maketype_dt_Temp\Debug\Maketype.exe"
                debug_process.Start()                                               'プロセス開始
                ' WaitForExit keeps cleanup from deleting files the debug process is still using.
                debug_process.WaitForExit()                                         '終了待機
            End Using
            MessageBox.Show("デバッグ終了", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Try
                My.Computer.FileSystem.DeleteDirectory(Path.GetTempPath + "\Maketype_dt_Temp", FileIO.DeleteDirectoryOption.DeleteAllContents)     'テンポラリフォルダ削除
                Dim appDataPath As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) + "\Maketype"   'AppDataフォルダパス
                Dim path_debug As String = appDataPath + "\Debug"
                If My.Computer.FileSystem.DirectoryExists(path_debug) Then My.Computer.FileSystem.DeleteDirectory(path_debug, FileIO.DeleteDirectoryOption.DeleteAllContents) 'デバッグフォルダ削除
            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Returns True to stop the debug run; otherwise it passes on MakeDebugFolder's result. A
    ''' problem from DefQuestionErrorCheck is fatal and shown as an error. Problems from the other
    ''' two checks are joined with a blank line and shown as a warning, which the user can override
    ''' with Yes.
    ''' </summary>
    Private Function DebugErrorCheck() As Boolean

        'デバッグ前にエラーチェック項目：
        ' *難易度設定された問題名のデータの有無(データ無しは強制終了)
        ' *追加登録条件対象キャラの設定有無(未設定はOkボタンで実行)
        ' *テキストデータがきちんと読み込まれているか

        Dim result As String = DefQuestionErrorCheck()
        If result = "" Then
            result = AddEntryReqErrorCheck()
            ' Both checks run even when the first reports problems, so all warnings appear in one
            ' dialog.
            Dim result2 As String = EventErrorCheck()

            If result2 <> "" Then
                If result <> "" Then
                    result = result + vbCrLf + vbCrLf + result2
                Else
                    result = result2
                End If
            End If

            If result = "" Then
                Return MakeDebugFolder()
            Else
                Dim msgresult As DialogResult = MessageBox.Show(result + vbCrLf + vbCrLf + "デバッグを実行しますか？", "警告", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                If msgresult = Windows.Forms.DialogResult.Yes Then
                    Return MakeDebugFolder()
                Else
                    ' Answering No stops the run exactly as a fatal error does.
                    Return True
                End If
            End If
        Else
            MessageBox.Show(result, "デバッグエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MessageBox.Show("デバッグエラーが発生しました", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return True
        End If

    End Function
    ''' <summary>
    ''' Lists enabled characters as "【キャラクターN：name】," (N one-based) in two groups. One group holds
    ''' characters with no difficulty question set; the other holds those whose question gets a
    ''' non-empty result from ExistsQuestionData. Each group's trailing comma is cut before its
    ''' message is added, and an empty result means no problem.
    ''' </summary>
    Private Function DefQuestionErrorCheck() As String

        Dim ErrorList(1) As String
        DefQuestionErrorCheck = ""
        ErrorList(0) = ""
        ErrorList(1) = ""

        For index As Integer = 0 To ps.EntryCount - 1

            If ps.EntrySetting(index).Remove(1) <> "0" Then

                If ps.DefQuestion(index) <> "" Then
                    If ExistsQuestionData(ps.DefQuestion(index)) <> "" Then
                        ErrorList(1) = ErrorList(1) + "【キャラクター" + (index + 1).ToString + "：" + ps.C_Name(index) + "】,"
                    End If
                Else
                    ErrorList(0) = ErrorList(0) + "【キャラクター" + (index + 1).ToString + "：" + ps.C_Name(index) + "】,"
                End If

            End If

        Next

        ' When both groups are present, they are joined by a blank line, with the unset group
        ' first.
        If ErrorList(0) <> "" And ErrorList(1) <> "" Then
            DefQuestionErrorCheck = ErrorList(0).Remove(ErrorList(0).Length - 1) + "の難易度設定の問題が指定されていません" + vbCrLf + vbCrLf + ErrorList(1).Remove(ErrorList(1).Length - 1) + "の難易度設定で指定された問題データが存在しません"
        ElseIf ErrorList(0) <> "" And ErrorList(1) = "" Then
            DefQuestionErrorCheck = ErrorList(0).Remove(ErrorList(0).Length - 1) + "の難易度設定の問題が指定されていません"
        ElseIf ErrorList(0) = "" And ErrorList(1) <> "" Then
            DefQuestionErrorCheck = ErrorList(1).Remove(ErrorList(1).Length - 1) + "の難易度設定で指定された問題データが存在しません"
        End If

    End Function
    ''' <summary>
    ''' Checks each entry whose setting starts with "2"; the text after its first two characters is
    ''' a list of entry indices joined by " And " or " Or ". The character is reported once if any
    ''' listed entry's setting starts with "0", whichever joiner is used. " And " is looked for
    ''' first, so a list holding both joiners is split only on " And ".
    ''' </summary>
    Private Function AddEntryReqErrorCheck() As String

        AddEntryReqErrorCheck = ""

        For index As Integer = 0 To ps.EntryCount - 1
            If ps.EntrySetting(index).Remove(1) = "2" Then
                ' Indices are zero-based positions in EntrySetting, unlike the one-based numbers
                ' shown in messages. Each piece must be a whole number within range, or CInt or
                ' the array access throws.
                Dim req_cond As String = ps.EntrySetting(index).Substring(2)
                If req_cond <> "" Then
                    Dim cp As Integer
                    Dim last As Boolean = False
                    cp = req_cond.IndexOf(" And ")
                    If cp > -1 Then
                        While last = False
                            cp = req_cond.IndexOf(" And ")
                            If cp > -1 Then
                                ' Exit While stops at the first unregistered reference, so a
                                ' character appears at most once.
                                If ps.EntrySetting(CInt(req_cond.Remove(cp))).Remove(1) = "0" Then
                                    AddEntryReqErrorCheck = AddEntryReqErrorCheck + "【キャラクター" + (index + 1).ToString + "：" + ps.C_Name(index) + "】,"
                                    Exit While
                                End If
                                ' Skips the 5 characters of " And "; for "1 And 3", entry 1 is
                                ' checked here and entry 3 in the final branch.
                                req_cond = req_cond.Substring(cp + 5)
                            Else
                                If ps.EntrySetting(CInt(req_cond)).Remove(1) = "0" Then AddEntryReqErrorCheck = AddEntryReqErrorCheck + "【キャラクター" + (index + 1).ToString + "：" + ps.C_Name(index) + "】,"
                                last = True
                            End If
                        End While
                    Else
                        cp = req_cond.IndexOf(" Or ")
                        If cp > -1 Then
                            While last = False
                                cp = req_cond.IndexOf(" Or ")
                                If cp > -1 Then
                                    If ps.EntrySetting(CInt(req_cond.Remove(cp))).Remove(1) = "0" Then
                                        AddEntryReqErrorCheck = AddEntryReqErrorCheck + "【キャラクター" + (index + 1).ToString + "：" + ps.C_Name(index) + "】,"
                                        Exit While
                                    End If
                                    ' Skips the 4 characters of " Or ".
                                    req_cond = req_cond.Substring(cp + 4)
                                Else
                                    If ps.EntrySetting(CInt(req_cond)).Remove(1) = "0" Then AddEntryReqErrorCheck = AddEntryReqErrorCheck + "【キャラクター" + (index + 1).ToString + "：" + ps.C_Name(index) + "】,"
                                    last = True
                                End If
                            End While
                        Else
                            ' A list with no joiner is a single index.
                            If ps.EntrySetting(CInt(req_cond)).Remove(1) = "0" Then AddEntryReqErrorCheck = AddEntryReqErrorCheck + "【キャラクター" + (index + 1).ToString + "：" + ps.C_Name(index) + "】,"
                        End If
                    End If
                End If
            End If
        Next

        ' Cuts the trailing comma before appending the message.
        If AddEntryReqErrorCheck <> "" Then AddEntryReqErrorCheck = AddEntryReqErrorCheck.Remove(AddEntryReqErrorCheck.Length - 1) + "の追加登録条件で指定されたキャラクターが未登録です"

    End Function
    ''' <summary>
    ''' Collects event problems per enabled character from three sources: a non-empty result from
    ''' CheckLevelReSettingScript, one of seven known messages from CheckEventSetting, and, when
    ''' ExtraMode is above 0, a failed album thumbnail check. Characters are grouped by message, so
    ''' each problem is reported once with all affected characters listed. Groups are separated by a
    ''' blank line, in the order difficulty, codes 0 to 6, then thumbnails.
    ''' </summary>
    Private Function EventErrorCheck() As String

        Dim ErrorLevelList As String = ""
        Dim ErrorList(6) As String
        Dim ErrorThumbnail As String = ""
        EventErrorCheck = ""

        For itm As Integer = 0 To 6
            ErrorList(itm) = ""
        Next

        For index As Integer = 0 To ps.EntryCount - 1

            If ps.EntrySetting(index).Remove(1) <> "0" Then

                If CheckLevelReSettingScript(CShort(index)) <> "" Then ErrorLevelList = ErrorLevelList + "【キャラクター" + (index + 1).ToString + "：" + ps.C_Name(index) + "】,"

                Dim errorcode As Integer = -1
                ' The message text must match exactly; any other result, including an empty one,
                ' leaves errorcode at -1 and records nothing.
                Select Case CheckEventSetting(CShort(index))
                    Case "イベント発生条件で参照しているイベント、およびスクリプト【選択肢表示】、ルート設定で参照しているラベルが存在しません"
                        errorcode = 0
                    Case "イベント発生条件で参照しているイベント、およびスクリプト【選択肢表示】で参照しているラベルが存在しません"
                        errorcode = 1
                    Case "イベント発生条件で参照しているイベント、およびルート設定で参照しているラベルが存在しません"
                        errorcode = 2
                    Case "イベント発生条件で参照しているイベントが存在しません"
                        errorcode = 3
                    Case "スクリプト【選択肢表示】、ルート設定で参照しているラベルが存在しません"
                        errorcode = 4
                    Case "スクリプト【選択肢表示】で参照しているラベルが存在しません"
                        errorcode = 5
                    Case "ルート設定で参照しているラベルが存在しません"
                        errorcode = 6
                End Select
                If errorcode > -1 Then
                    ErrorList(errorcode) = ErrorList(errorcode) + "【キャラクター" + (index + 1).ToString + "：" + ps.C_Name(index) + "】,"
                End If

            End If

        Next

        If ErrorLevelList <> "" Then EventErrorCheck = ErrorLevelList.Remove(ErrorLevelList.Length - 1) + "のスクリプト【難易度設定】で指定された問題データが存在しません"

        ' Each group's character list is followed by the same message its code was matched from,
        ' with の prepended.
        For errorcode As Integer = 0 To 6
            If ErrorList(errorcode) <> "" Then
                If EventErrorCheck <> "" Then EventErrorCheck = EventErrorCheck + vbCrLf + vbCrLf
                EventErrorCheck = EventErrorCheck + ErrorList(errorcode).Remove(ErrorList(errorcode).Length - 1)
                Select Case errorcode
                    Case 0
                        EventErrorCheck = EventErrorCheck + "のイベント発生条件で参照しているイベント、およびスクリプト【選択肢表示】、ルート設定で参照しているラベルが存在しません"
                    Case 1
                        EventErrorCheck = EventErrorCheck + "のイベント発生条件で参照しているイベント、およびスクリプト【選択肢表示】で参照しているラベルが存在しません"
                    Case 2
                        EventErrorCheck = EventErrorCheck + "のイベント発生条件で参照しているイベント、およびルート設定で参照しているラベルが存在しません"
                    Case 3
                        EventErrorCheck = EventErrorCheck + "のイベント発生条件で参照しているイベントが存在しません"
                    Case 4
                        EventErrorCheck = EventErrorCheck + "のスクリプト【選択肢表示】、ルート設定で参照しているラベルが存在しません"
                    Case 5
                        EventErrorCheck = EventErrorCheck + "のスクリプト【選択肢表示】で参照しているラベルが存在しません"
                    Case 6
                        EventErrorCheck = EventErrorCheck + "のルート設定で参照しているラベルが存在しません"
                End Select
            End If
        Next

        ' Thumbnails are checked only when ExtraMode is above 0.
        If ps.ExtraMode > 0 Then

            For index As Integer = 0 To ps.EntryCount - 1
                If CInt(ps.EntrySetting(index).Remove(1)) > 0 Then
                    If CheckThumbnailSetting(CShort(index)) Then ErrorThumbnail = ErrorThumbnail + "【キャラクター" + (index + 1).ToString + "：" + ps.C_Name(index) + "】,"
                End If
            Next

            If ErrorThumbnail <> "" Then
                If EventErrorCheck <> "" Then EventErrorCheck = EventErrorCheck + vbCrLf + vbCrLf
                EventErrorCheck = EventErrorCheck + ErrorThumbnail.Remove(ErrorThumbnail.Length - 1) + "のおまけ（アルバム）設定で参照しているイベント（またはラベル）が存在しません"
            End If

        End If

    End Function
    ''' <summary>
    ''' Returns True when any album row names a missing label. The row's third column is read as
    ''' "event\label" and split at its first backslash, and the loop stops at the first miss; with
    ''' no rows the result is False. Each value must contain a backslash, otherwise Remove(-1)
    ''' throws.
    ''' </summary>
    Private Function CheckThumbnailSetting(ByVal CharIndex As Short) As Boolean

        Dim NotExists As Boolean = False

        For index As Integer = 0 To ThumbnailList(CharIndex).RowCount - 1
            Dim p As Integer = CStr(ThumbnailList(CharIndex)(2, index).Value).IndexOf("\")
            Dim EventName As String = CStr(ThumbnailList(CharIndex)(2, index).Value).Remove(p)
            Dim LabelName As String = CStr(ThumbnailList(CharIndex)(2, index).Value).Substring(p + 1)
            Dim res As Boolean = ThumbnailSettingExistsCheck(CharIndex, EventName, LabelName)
            If res = False Then
                NotExists = True
                Exit For
            End If
        Next

        Return NotExists

    End Function
    ''' <summary>
    ''' Finds the first event of the character named EventName and scans its "$$"-terminated lines
    ''' for a line starting with "&lt;label ". The label is the text after those 7 characters minus
    ''' the last one, so "&lt;label A&gt;" gives A. Returns True only when both the event and a
    ''' matching label exist.
    ''' </summary>
    Private Function ThumbnailSettingExistsCheck(ByVal CharIndex As Short, ByVal EventName As String, ByVal LabelName As String) As Boolean

        Dim flag As Boolean = False
        Dim EventScript As String = ""

        For index As Integer = 0 To ps.EventName(CharIndex).Length - 1
            If ps.EventName(CharIndex)(index) = EventName Then
                flag = True
                EventScript = ps.EventScript(CharIndex)(index)
                Exit For
            End If
        Next

        If flag = True Then
            ' flag is reused here to mark the label search, so an event that exists but lacks the
            ' label returns False.
            flag = False
            Dim last As Boolean = False
            While last = False
                Dim p As Integer = EventScript.IndexOf("$$")
                If p > -1 Then
                    Dim scriptline As String = EventScript.Remove(p)
                    EventScript = EventScript.Substring(p + 2)
                    If scriptline.IndexOf("<label ") = 0 Then
                        Dim Label As String = scriptline.Substring(7)
                        Label = Label.Remove(Label.Length - 1)
                        If Label = LabelName Then
                            flag = True
                            last = True
                        End If
                    End If
                Else
                    last = True
                End If
            End While
        End If

        Return flag

    End Function

End Class
