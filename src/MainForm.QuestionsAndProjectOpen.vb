' Manages the question sets and the new/open project flow of the main form. A question file is
' read line by line, and each "<question name>" … "</question name>" block becomes a new entry in
' ps.QuestionName, ps.QuestionData and QuestionNameList, which share the same index. Every grid
' operation (add, edit, delete, move) rebuilds ps.QuestionData for the selected set from all rows
' of QuestionList and keeps Question_Kana and Question_Roman aligned with the grid rows. Before a
' new project is created or another is opened, CheckFileUpdating serializes ps and compares the
' text with the saved file (or with DefaultData when there is no file) to offer a save.
' ProjectDataResetting or the deserializer then replaces ps, and InterfaceSetting refreshes the
' screen.
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Path of the project file that was last opened or chosen for saving, or the literal string
    ''' "Nothing" after ProjectDataResetting; CheckFileUpdating branches on that literal, not on a
    ''' Nothing reference.
    ''' </summary>
    Private ProjectFilePath As String
    ''' <summary>
    ''' Serialized project text that GetProjectData output is compared with when the project has no
    ''' file; equal text means there is nothing to save.
    ''' </summary>
    Private DefaultData As String

#Region "  問題設定関連  #0"

    ''' <summary>
    ''' Restores question sets from a text file. A line containing "&lt;question " opens a block,
    ''' and its name is the rest of the line without its last character (the closing "&gt;"). Inside
    ''' the block, non-empty lines of the form "kana","text" are appended to the new set's data with
    ''' "$$" after each. A line containing "&lt;/question " plus the same name closes the block.
    ''' Lines between blocks that lack the opening tag are ignored.
    ''' </summary>
    Private Sub QuestionFileRestoreBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionFileRestoreBtn.Click
        Dim ElemCount As Integer
        ' The dialog starts in the folder of the last restored file, which is saved at the end of
        ' this handler, and falls back to the application folder when that folder is gone.
        If My.Computer.FileSystem.DirectoryExists(aps.CurrentRefFolderPath) Then
            OpenQuestionFileDialog.InitialDirectory = aps.CurrentRefFolderPath
        Else
            OpenQuestionFileDialog.InitialDirectory = My.Application.Info.DirectoryPath
        End If
        ' Clearing FileName keeps the previous selection from being offered again.
        OpenQuestionFileDialog.FileName = ""
        If OpenQuestionFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim ri As Integer
            Dim readLine As String
            Dim FilePath As String
            Dim rs As System.IO.StreamReader
            Dim NewValue As DialogResult
            Dim SearchString As String
            Dim lp As Integer
            Dim QuestionNameStr As String
            Dim FindFlag As Boolean
            Dim SearchStringIndex As Integer

            ' Yes appends the restored sets after the existing ones. No first empties every
            ' question structure, so the first restored set lands at index 0.
            NewValue = MessageBox.Show("既存のデータに追加して復元しますか？", "インフォメーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If NewValue = Windows.Forms.DialogResult.No Then
                ReDim ps.QuestionName(0)
                ReDim ps.QuestionData(0)
                Me.QuestionNameList.Items.Clear()
                ReDim Question_Kana(0)
                ReDim Question_Roman(0)
                Me.QuestionList.Rows.Clear()
                Me.SelectedQuestionIndex = -1
                Me.SetQuestionNameEditBtnEnabled(False)
                Me.SetQuestionEditBtnEnabled(False)
                Me.QuestionAddBtn.Enabled = False
            End If

            ' Slashes are normalized so that the LastIndexOf("\") at the end finds the folder
            ' part.
            FilePath = OpenQuestionFileDialog.FileName.Replace("/", "\")
            ' The file is read with the system default encoding, while project files elsewhere in
            ' this file are read as UTF-8 (code page 65001).
            rs = New StreamReader(FilePath, System.Text.Encoding.Default)
            ' True while lines are being read inside an open question block.
            Dim QuestionTimeLine As Boolean = False
            Dim QuestionNameSource As String = ""
            ' Count before reading, used after the loop to tell whether any set was added and
            ' whether the list started empty.
            Dim QuestionNameIndexBase As Integer = QuestionNameList.Items.Count
            Do Until rs.EndOfStream
                readLine = rs.ReadLine
                If QuestionTimeLine = False Then
                    SearchString = "<question "
                    ri = readLine.IndexOf(SearchString)
                    If ri > -1 Then
                        QuestionNameSource = readLine.Substring(SearchString.Length)
                        ' A line that is just "<question >" leaves ">" (length 1), so no set is
                        ' created and no block is opened.
                        If QuestionNameSource.Length > 1 Then
                            QuestionNameSource = QuestionNameSource.Remove(QuestionNameSource.Length - 1)
                            QuestionNameStr = ""
                            FindFlag = False
                            ' Exact, case-sensitive comparison against every existing set name.
                            For lp = 0 To QuestionNameList.Items.Count - 1
                                If CStr(QuestionNameList.Items(lp)) = QuestionNameSource Then
                                    FindFlag = True
                                    Exit For
                                End If
                            Next
                            ' A duplicate name gets the smallest free suffix "_#n" starting at 1.
                            ' With "Basic" and "Basic_#1" already listed, "Basic_#2" is used.
                            If FindFlag = True Then
                                FindFlag = False
                                SearchStringIndex = 1
                                FindFlag = False
                                ' Each pass scans the whole list for name_#n. A hit bumps n and
                                ' leaves the For early so the scan restarts, and a pass with no
                                ' hit ends the loop.
                                Do Until FindFlag = True
                                    For lp = 0 To QuestionNameList.Items.Count - 1
                                        If CStr(QuestionNameList.Items(lp)) = QuestionNameSource & "_#" & SearchStringIndex Then
                                            SearchStringIndex += 1
                                            Exit For
                                        End If
                                    Next
                                    ' When the For runs to completion without Exit For, lp ends at
                                    ' Items.Count, which marks the candidate as unused.
                                    If lp > QuestionNameList.Items.Count - 1 Then
                                        QuestionNameStr = QuestionNameSource & "_#" & SearchStringIndex
                                        FindFlag = True
                                    End If
                                Loop
                            Else
                                QuestionNameStr = QuestionNameSource
                            End If
                            ' The new set is appended at the current list count, so
                            ' ps.QuestionName and ps.QuestionData stay index-aligned with
                            ' QuestionNameList. ElemCount then remains the target of every data
                            ' line until the block closes.
                            ElemCount = QuestionNameList.Items.Count
                            ReDim Preserve ps.QuestionName(ElemCount)
                            ReDim Preserve ps.QuestionData(ElemCount)
                            ps.QuestionName(ElemCount) = QuestionNameStr
                            ps.QuestionData(ElemCount) = ""
                            QuestionNameList.Items.Add(QuestionNameStr)
                            ' From here on, lines are read as data for this set until the closing
                            ' tag.
                            QuestionTimeLine = True
                        End If
                    End If
                Else
                    ' The closing tag must repeat the name as written in the file
                    ' (QuestionNameSource), not the "_#n" name it may have been renamed to.
                    ri = readLine.IndexOf("</question " & QuestionNameSource & ">")
                    If ri > -1 Then
                        QuestionTimeLine = False
                    Else
                        If readLine = "" Then
                        Else
                            ' The separator is the three characters "," (quote, comma, quote).
                            ' Lines without it are dropped.
                            ri = readLine.IndexOf(""",""")
                            If ri > -1 Then
                                Dim quesKana As String = readLine.Remove(ri)
                                Dim quesRoman As String = readLine.Substring(ri + 3)
                                ' Each side must be longer than one character, so it holds more
                                ' than just its quote. For "あ","a" the left part is "あ and the
                                ' right part is a", both of length 2, so the line is kept.
                                If quesKana.Length > 1 And quesRoman.Length > 1 Then
                                    ' The line is stored verbatim, including quotes, in the same
                                    ' "kana","text"$$ form the grid handlers below write.
                                    ps.QuestionData(ElemCount) &= readLine & "$$"
                                End If
                            End If
                        End If
                    End If
                End If
            Loop
            ' Only when at least one set was added is the last added set selected.
            If QuestionNameList.Items.Count > QuestionNameIndexBase Then
                If QuestionNameIndexBase = 0 Then
                    Me.SetQuestionNameEditBtnEnabled(True)
                    Me.QuestionAddBtn.Enabled = True
                End If
                Me.QuestionNameList.SelectedIndex = QuestionNameList.Items.Count - 1
            End If
            ' Three buckets of character labels: 0 when both the difficulty setting and the
            ' 【難易度設定】 script name a missing question, 1 when only the difficulty setting does, and
            ' 2 when only the script does.
            Dim msgs(2) As String
            Dim loopCount As Integer
            For loopCount = 0 To 2
                msgs(loopCount) = ""
            Next
            ' Each character slot up to EntryCount is checked. Its label shows the 1-based number
            ' (i + 1) and ps.C_Name.
            For i As Integer = 0 To ps.EntryCount - 1
                ' A character with an empty DefQuestion can only be reported through its script,
                ' in bucket 2. A non-empty result from ExistsQuestionData routes it to bucket 0 or
                ' 1.
                If ps.DefQuestion(i) <> "" Then
                    If ExistsQuestionData(ps.DefQuestion(i)) <> "" Then
                        If CheckLevelReSettingScript(i) <> "" Then
                            msgs(0) &= "【キャラクター" & i + 1 & "：" & ps.C_Name(i) & "】,"
                        Else
                            msgs(1) &= "【キャラクター" & i + 1 & "：" & ps.C_Name(i) & "】,"
                        End If
                    Else
                        If CheckLevelReSettingScript(i) <> "" Then
                            msgs(2) &= "【キャラクター" & i + 1 & "：" & ps.C_Name(i) & "】,"
                        Else
                        End If
                    End If
                Else
                    If CheckLevelReSettingScript(i) <> "" Then
                        msgs(2) &= "【キャラクター" & i + 1 & "：" & ps.C_Name(i) & "】,"
                    Else
                    End If
                End If
            Next
            Dim msg As String = ""
            For loopCount = 0 To 2
                If msgs(loopCount) <> "" Then
                    If msg <> "" Then
                        ' A blank line separates the groups in the warning.
                        msg &= vbCrLf & vbCrLf
                    End If
                    ' Drops the trailing comma left by the last appended label.
                    msg &= msgs(loopCount).Remove(msgs(loopCount).Length - 1)
                    If loopCount = 0 Then
                        msg &= "の難易度設定、およびスクリプト【難易度設定】で指定された問題は、復元された問題データに存在しません"
                    ElseIf loopCount = 1 Then
                        msg &= "の難易度設定で指定された問題は、復元された問題データに存在しません"
                    ElseIf loopCount = 2 Then
                        msg &= "のスクリプト【難易度設定】で指定された問題は、復元された問題データに存在しません"
                    End If
                End If
            Next
            If msg <> "" Then
                MessageBox.Show(msg, "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            ' Remembers the folder of the restored file as the starting folder for the next
            ' restore.
            aps.CurrentRefFolderPath = FilePath.Remove(FilePath.LastIndexOf("\"))

            rs.Close()
        End If
    End Sub
    ''' <summary>
    ''' Enables or disables, as a group, the controls that act on the current grid row.
    ''' </summary>
    Private Sub SetQuestionEditBtnEnabled(eValue As Boolean)
        Me.QuestionEditBtn.Enabled = eValue
        Me.QuestionDelBtn.Enabled = eValue
        Me.QuestionMoveField.Enabled = eValue
    End Sub

    ''' <summary>
    ''' Adds a row after the current grid row, or at row 0 when the grid is empty, then rebuilds the
    ''' selected set's data and shifts Question_Kana to make room. For example, with 3 rows and the
    ''' current row at 1, the new row goes to 2, the array grows to 4 slots, slot 2 moves to 3, and
    ''' the new kana fills slot 2.
    ''' </summary>
    Private Sub QuestionAddBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionAddBtn.Click
        Dim index As Integer = QuestionNameList.SelectedIndex
        Dim QuestionEditForm As New QuestionEditForm
        Dim i As Integer
        QuestionEditForm.Kana = ""
        QuestionEditForm.Question = ""
        QuestionEditForm.ShowDialog()
        If QuestionEditForm.OkBtnClickFlag = True Then
            Dim QuestionChageIndex As Integer
            ' CurrentCell is read only when rows exist. The insertion point is the row after it.
            If (QuestionList.RowCount > 0) Then
                QuestionChageIndex = QuestionList.CurrentCell.RowIndex + 1
            Else
                QuestionChageIndex = 0
            End If
            QuestionList.Rows.Insert(QuestionChageIndex)
            QuestionList.Item(0, QuestionChageIndex).Value = QuestionEditForm.Kana
            QuestionList.Item(1, QuestionChageIndex).Value = QuestionEditForm.Question
            QuestionList.CurrentCell = QuestionList.Item(0, QuestionChageIndex)

            ' The whole data string is rebuilt from every grid row rather than patched, so it
            ' always matches the grid order.
            ps.QuestionData(index) = ""
            For i = 0 To QuestionList.RowCount - 1
                ps.QuestionData(index) = ps.QuestionData(index) & """" & CStr(QuestionList.Item(0, i).Value) & """,""" & CStr(QuestionList.Item(1, i).Value) & """$$"
            Next

            ' The upper bound becomes RowCount - 1, which is one slot more than before the insert.
            ReDim Preserve Question_Kana(QuestionList.RowCount - 1)
            ' Shifting is only needed when the new row is not the last one.
            If QuestionChageIndex < (QuestionList.RowCount - 1) Then
                For i = QuestionList.RowCount - 2 To QuestionChageIndex Step -1
                    Question_Kana(i + 1) = Question_Kana(i)
                Next
            End If
            Question_Kana(QuestionChageIndex) = QuestionEditForm.Kana
            ' MakeRomanStr is given the whole kana array, and only the new row's romanization is
            ' written into grid column 2 here.
            mr.MakeRomanStr(Question_Kana, Question_Roman)
            QuestionList.Item(2, QuestionChageIndex).Value = Question_Roman(QuestionChageIndex)

            Me.SetQuestionEditBtnEnabled(True)
        End If
        QuestionEditForm.Dispose()
    End Sub

    Private Sub QuestionEditBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionEditBtn.Click
        QuestionEdit()
    End Sub

    ''' <summary>
    ''' QuestionEdit reads CurrentCell, so an empty grid is skipped.
    ''' </summary>
    Private Sub QuestionList_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionList.DoubleClick
        If QuestionList.RowCount > 0 Then
            QuestionEdit()
        End If
    End Sub
    ''' <summary>
    ''' Opens the editor on the current row. Nothing changes unless OK was pressed and the kana or
    ''' the text differs. The romanization is regenerated only when the kana changed.
    ''' </summary>
    Private Sub QuestionEdit()
        Dim index As Integer = Me.QuestionNameList.SelectedIndex
        Dim ediRowIndex As Integer = QuestionList.CurrentCell.RowIndex
        Dim Kana As String = QuestionList.Item(0, ediRowIndex).Value
        Dim Question As String = QuestionList.Item(1, ediRowIndex).Value
        Dim QuestionEditForm As New QuestionEditForm
        QuestionEditForm.Kana = Kana
        QuestionEditForm.Question = Question
        QuestionEditForm.ShowDialog()
        If QuestionEditForm.OkBtnClickFlag = True Then
            If Kana <> QuestionEditForm.Kana Or Question <> QuestionEditForm.Question Then
                ' Question_Kana is updated before MakeRomanStr runs, so the new kana is the one
                ' converted.
                Question_Kana(ediRowIndex) = QuestionEditForm.Kana
                QuestionList.Item(0, ediRowIndex).Value = QuestionEditForm.Kana
                QuestionList.Item(1, ediRowIndex).Value = QuestionEditForm.Question
                ps.QuestionData(index) = ""
                For i As Integer = 0 To QuestionList.RowCount - 1
                    ps.QuestionData(index) = ps.QuestionData(index) & """" & CStr(QuestionList.Item(0, i).Value) & """,""" & CStr(QuestionList.Item(1, i).Value) & """$$"
                Next
                If Kana <> QuestionEditForm.Kana Then
                    mr.MakeRomanStr(Question_Kana, Question_Roman)
                    QuestionList.Item(2, ediRowIndex).Value = Question_Roman(ediRowIndex)
                End If
            End If
        End If
        QuestionEditForm.Dispose()
    End Sub

    ''' <summary>
    ''' Deletes the current row. Before the row is removed, Question_Kana and Question_Roman entries
    ''' after it are shifted up one, and afterwards both arrays are shrunk. For example, deleting
    ''' row 0 of 3 copies slot 1 to 0 and slot 2 to 1, then ReDim keeps slots 0 and 1.
    ''' </summary>
    Private Sub QuestionDelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionDelBtn.Click
        Dim index As Integer = QuestionNameList.SelectedIndex
        Dim delRowIndex As Integer = QuestionList.CurrentCell.RowIndex
        Dim i As Integer
        ' No shifting is needed when the last row is removed.
        If delRowIndex < QuestionList.RowCount - 1 Then
            For i = delRowIndex To QuestionList.RowCount - 2
                Question_Kana(i) = Question_Kana(i + 1)
                Question_Roman(i) = Question_Roman(i + 1)
            Next
        End If
        QuestionList.Rows.RemoveAt(delRowIndex)
        ps.QuestionData(index) = ""
        For i = 0 To QuestionList.RowCount - 1
            ps.QuestionData(index) = ps.QuestionData(index) & """" & CStr(QuestionList.Item(0, i).Value) & """,""" & CStr(QuestionList.Item(1, i).Value) & """$$"
        Next
        ' Both arrays keep at least one slot. When the grid becomes empty, that slot is cleared to
        ' "" instead of being removed.
        If QuestionList.RowCount > 0 Then
            ReDim Preserve Question_Kana(QuestionList.RowCount - 1)
            ReDim Preserve Question_Roman(QuestionList.RowCount - 1)
        Else
            Question_Kana(0) = ""
            Question_Roman(0) = ""
        End If
        ' With no rows left, the row buttons are disabled, because they all read CurrentCell.
        If QuestionList.RowCount = 0 Then
            Me.SetQuestionEditBtnEnabled(False)
        End If
    End Sub

    ''' <summary>
    ''' Moves the current row up one by swapping the array entries with the previous ones,
    ''' re-creating the row one position higher from the saved cell values, rebuilding the set's
    ''' data, and moving the current cell with the row. Row 0 only shows a message.
    ''' </summary>
    Private Sub QuestionUpBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionUpBtn.Click
        Dim index As Integer = QuestionNameList.SelectedIndex
        Dim upRowIndex As Integer = QuestionList.CurrentCell.RowIndex
        If upRowIndex > 0 Then
            Dim temp As String
            temp = Question_Kana(upRowIndex)
            Question_Kana(upRowIndex) = Question_Kana(upRowIndex - 1)
            Question_Kana(upRowIndex - 1) = temp
            temp = Question_Roman(upRowIndex)
            Question_Roman(upRowIndex) = Question_Roman(upRowIndex - 1)
            Question_Roman(upRowIndex - 1) = temp
            Dim NameSaveKana As String = QuestionList.Item(0, upRowIndex).Value
            Dim NameSaveQuestion As String = QuestionList.Item(1, upRowIndex).Value
            Dim RomanSave As String = QuestionList.Item(2, upRowIndex).Value
            ' Removing the row and then inserting an empty row at upRowIndex - 1 pushes the former
            ' upper neighbour down into upRowIndex, completing the swap.
            QuestionList.Rows.RemoveAt(upRowIndex)
            QuestionList.Rows.Insert(upRowIndex - 1)
            QuestionList.Item(0, upRowIndex - 1).Value = NameSaveKana
            QuestionList.Item(1, upRowIndex - 1).Value = NameSaveQuestion
            QuestionList.Item(2, upRowIndex - 1).Value = RomanSave
            ps.QuestionData(index) = ""
            For i As Integer = 0 To QuestionList.RowCount - 1
                ps.QuestionData(index) = ps.QuestionData(index) & """" & CStr(QuestionList.Item(0, i).Value) & """,""" & CStr(QuestionList.Item(1, i).Value) & """$$"
            Next
            QuestionList.CurrentCell = QuestionList.Item(0, upRowIndex - 1)
        Else
            MessageBox.Show("問題を移動できません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the up move. With rows A, B, C and A current, removing A gives B, C, and inserting
    ''' at 1 gives B, empty, C, which is then filled to B, A, C.
    ''' </summary>
    Private Sub QuestionDownBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionDownBtn.Click
        Dim index As Integer = QuestionNameList.SelectedIndex
        Dim downRowIndex As Integer = QuestionList.CurrentCell.RowIndex

        ' The last row cannot move down, and the user is told so.
        If downRowIndex < QuestionList.RowCount - 1 Then
            Dim temp As String
            temp = Question_Kana(downRowIndex)
            Question_Kana(downRowIndex) = Question_Kana(downRowIndex + 1)
            Question_Kana(downRowIndex + 1) = temp
            temp = Question_Roman(downRowIndex)
            Question_Roman(downRowIndex) = Question_Roman(downRowIndex + 1)
            Question_Roman(downRowIndex + 1) = temp
            Dim NameSaveKana As String = QuestionList.Item(0, downRowIndex).Value
            Dim NameSaveQuestion As String = QuestionList.Item(1, downRowIndex).Value
            Dim RomanSave As String = QuestionList.Item(2, downRowIndex).Value
            QuestionList.Rows.RemoveAt(downRowIndex)
            QuestionList.Rows.Insert(downRowIndex + 1)
            QuestionList.Item(0, downRowIndex + 1).Value = NameSaveKana
            QuestionList.Item(1, downRowIndex + 1).Value = NameSaveQuestion
            QuestionList.Item(2, downRowIndex + 1).Value = RomanSave
            ps.QuestionData(index) = ""
            For i As Integer = 0 To QuestionList.RowCount - 1
                ps.QuestionData(index) = ps.QuestionData(index) & """" & CStr(QuestionList.Item(0, i).Value) & """,""" & CStr(QuestionList.Item(1, i).Value) & """$$"
            Next
            ' The selection follows the moved row, so repeated clicks keep moving the same
            ' question.
            QuestionList.CurrentCell = QuestionList.Item(0, downRowIndex + 1)
        Else
            MessageBox.Show("問題を移動できません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

#End Region

#Region "  新規作成　開く　の処理  #1"
    Private Sub 新規作成NToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規作成NToolStripMenuItem.Click
        NewCreate()
    End Sub
    ''' <summary>
    ''' IOExceptionFlag is cleared before CheckFileUpdating and tested after it. When it comes back
    ''' True, the user must confirm before the current project is discarded.
    ''' </summary>
    Private Sub NewCreate()
        Dim CreateConfirm As Windows.Forms.DialogResult '+ プロジェクト新規作成時の確認エントリ用 - 
        IOExceptionFlag = False
        CheckFileUpdating()
        ' Whichever branch runs, a new project is reset first and then shown on screen.
        If IOExceptionFlag = True Then
            CreateConfirm = MessageBox.Show("作業中のプロジェクトは保存されていません" & vbCrLf & "プロジェクトを作成しますか？", "インフォメーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If CreateConfirm = Windows.Forms.DialogResult.Yes Then
                ProjectDataResetting()
                InterfaceSetting()
            End If
        Else
            ProjectDataResetting()
            InterfaceSetting()
        End If
    End Sub
    ''' <summary>
    ''' Same confirmation sequence as NewCreate, ending in ProjectOpen.
    ''' </summary>
    Private Sub 開くOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 開くOToolStripMenuItem.Click
        Dim OpenConfirm As Windows.Forms.DialogResult '+ プロジェクトを開く時の確認エントリ用 - 
        IOExceptionFlag = False
        CheckFileUpdating()
        If IOExceptionFlag = True Then
            OpenConfirm = MessageBox.Show("作業中のプロジェクトは保存されていません" & vbCrLf & "プロジェクトを開きますか？", "インフォメーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If OpenConfirm = Windows.Forms.DialogResult.Yes Then
                ProjectOpen()
            End If
        Else
            ProjectOpen()
        End If
    End Sub
    ''' <summary>
    ''' Chooses where the open dialog starts, loads the chosen file into ps, then adjusts it before
    ''' the screen is refreshed.
    ''' </summary>
    Private Sub ProjectOpen()
        If aps.CurrentPrjFilePath <> "" Then
            Dim CurrentPrjFileFolderPath As String
            Dim index As Integer
            index = aps.CurrentPrjFilePath.LastIndexOf("\")
            CurrentPrjFileFolderPath = aps.CurrentPrjFilePath.Remove(index)
            ' If the previous file still exists it is preselected. Otherwise its folder is used if
            ' present, and My Documents if not.
            If My.Computer.FileSystem.FileExists(aps.CurrentPrjFilePath) Then
                OpenProjectFileDialog.InitialDirectory = CurrentPrjFileFolderPath
                OpenProjectFileDialog.FileName = aps.CurrentPrjFilePath.Substring(index + 1)
            Else
                If My.Computer.FileSystem.DirectoryExists(CurrentPrjFileFolderPath) Then
                    OpenProjectFileDialog.InitialDirectory = CurrentPrjFileFolderPath
                Else
                    OpenProjectFileDialog.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
                End If
                OpenProjectFileDialog.FileName = ""
            End If
        Else
            OpenProjectFileDialog.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
            OpenProjectFileDialog.FileName = ""
        End If
        If OpenProjectFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The chosen path becomes both the form's current file and the remembered path for the
            ' next open dialog.
            ProjectFilePath = OpenProjectFileDialog.FileName.Replace("/", "\")
            aps.CurrentPrjFilePath = ProjectFilePath
            XmlSerialize.P_DeSerialize(ProjectFilePath, ps)
            ' Files saved with a VersionInfo below 102 are raised to 102 after loading.
            If ps.VersionInfo < 102 Then
                ps.VersionInfo = 102
            End If
            ' When activated, the loaded settings are kept as they are; otherwise ResetToTrialMode
            ' overrides them.
            If ActivationFlag = True Then
            Else
                ResetToTrialMode()
            End If
            ' Referenced files are checked before InterfaceSetting shows the loaded project.
            CheckRefFiles()
            InterfaceSetting()
        End If
    End Sub
    Private Sub CheckFileUpdating()
        '+ 新規作成－開くを行う時に出るメッセージと段取り用 - 
        If ProjectFilePath <> "Nothing" Then
            ' Any exception, whether from serializing or from reading the saved file (for example
            ' when it was deleted), leads to the "may have been deleted" prompt.
            Try
                Dim CurrentData1 As String
                Dim CurrentData2 As String
                CurrentData1 = GetProjectData()
                CurrentData2 = My.Computer.FileSystem.ReadAllText(ProjectFilePath, System.Text.Encoding.GetEncoding(65001))
                If CurrentData1 <> CurrentData2 Then
                    Dim Confirm As Windows.Forms.DialogResult
                    Confirm = MessageBox.Show("作業中のプロジェクトファイルは更新されています" & vbCrLf & "保存しますか？", "インフォメーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If Confirm = Windows.Forms.DialogResult.Yes Then
                        FileBackup()
                    End If
                End If
            Catch ex As Exception
                Dim Confirm As Windows.Forms.DialogResult
                Confirm = MessageBox.Show("作業中のプロジェクトファイルは削除されている可能性があります" & vbCrLf & "プロジェクトを保存しますか？", "インフォメーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If Confirm = Windows.Forms.DialogResult.Yes Then
                    FileBackup()
                End If
            End Try
        Else
            ' A project that was never saved counts as changed only when its serialized text
            ' differs from DefaultData.
            Dim CurrentData1 As String = GetProjectData()
            If CurrentData1 <> DefaultData Then
                Dim Confirm As Windows.Forms.DialogResult
                Confirm = MessageBox.Show("プロジェクトを保存しますか？", "インフォメーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If Confirm = Windows.Forms.DialogResult.Yes Then
                    SaveFileDialogSetting()
                    ' Cancelling the save dialog leaves ProjectFilePath as "Nothing" and nothing
                    ' is written.
                    If SaveProjectFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ProjectFilePath = SaveProjectFileDialog.FileName.Replace("/", "\")
                        aps.CurrentPrjFilePath = ProjectFilePath
                        FileBackup()
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns ps in its serialized text form, so CheckFileUpdating compares text and not
    ''' individual fields. The project is written to a temporary folder, read back as UTF-8, and
    ''' then the file and the folder are deleted.
    ''' </summary>
    Private Function GetProjectData() As String
        Dim tempPath As String = System.IO.Path.GetTempPath & "\Maketype_dt_Temp"
        My.Computer.FileSystem.CreateDirectory(tempPath)
        XmlSerialize.P_Serialize(tempPath & "\project.prj", ps)
        ' Read with code page 65001 (UTF-8), the same encoding CheckFileUpdating uses for the
        ' saved file, so both texts are decoded alike.
        GetProjectData = My.Computer.FileSystem.ReadAllText(tempPath & "\project.prj", System.Text.Encoding.GetEncoding(65001))
        My.Computer.FileSystem.DeleteFile(tempPath & "\project.prj")
        My.Computer.FileSystem.DeleteDirectory(tempPath, FileIO.DeleteDirectoryOption.DeleteAllContents)
    End Function
#End Region

#Region "  プロジェクトデータの初期化  #2"
    ''' <summary>
    ''' ps を新規プロジェクトの状態に戻す。画面への反映は続けて呼ぶ InterfaceSetting が行う。
    ''' ファイルパスの未設定は文字列 "Nothing"、文字列は ""、キャラクター毎の配列は6人分すべてを埋める。
    ''' </summary>
    Public Sub ProjectDataResetting()
        Dim i, j As Integer

        'プロジェクトファイルは未保存
        ProjectFilePath = "Nothing"

        ' A fresh ProjectSetting replaces ps before its fields are filled in.
        ps = New ProjectSetting

        With ps
            ' New projects are created at version 102, the same floor ProjectOpen applies to
            ' loaded files.
            .VersionInfo = 102

            'タイトル画面
            .GameTittle = ""
            .IconImg = "Nothing"
            .TittleImg = "Nothing"
            .PRImg = "Nothing"
            .TittleBGM = "Nothing"
            .TittleSE = "Nothing"
            .PlayMode = 0
            .ExtraMode = 0
            .StartBtnImg = "Nothing"
            .Ro_StartBtnImg = "Nothing"
            .ExitBtnImg = "Nothing"
            .Ro_ExitBtnImg = "Nothing"
            .ExtraBtnImg = "Nothing"
            .Ro_ExtraBtnImg = "Nothing"
            ' The three title buttons share an x of 349 and are spaced 60 apart vertically.
            .StartBtn_Point = New Point(349, 280)
            .ExitBtn_Point = New Point(349, 340)
            .ExtraBtn_Point = New Point(349, 400)
            .TittleBtn_Size = New Size(100, 35)
            ' 音量は0～1000（音量バーの目盛×100）、文字送り速度は0～100（目盛×10）
            .BGMVolume = 1000
            .SEVolume = 1000
            .VoiceVolume = 1000
            .VoiceOpt = False
            .MsgSpeed = 50
            .ScreenRatio = 0
            .ScreenSize = 0
            .Resol_Width = 480
            .Resol_Height = 480

            'キャラクター選択画面
            .SelectBgImg = "Nothing"
            ' Colours are stored as separate A, R, G and B components. Fully opaque black is the
            ' default background.
            .SelectBgColor_A = 255 : .SelectBgColor_R = 0 : .SelectBgColor_G = 0 : .SelectBgColor_B = 0
            .SelectBtn_Size = New Size(160, 60)
            .InfoImgPrevMode = 0
            .InfoImgPrevIndex = 0
            .InfoImg_Point = New Point(221, 45)
            .InfoImg_Size = New Size(230, 317)
            .DecidImgPrevIndex = 0
            .DecidImg_Point = New Point(221, 45)
            .DecidImg_Size = New Size(230, 317)
            .IW_FrameImg = "Nothing"
            .InfoWnd_Point = New Point(221, 370)
            .InfoWnd_Size = New Size(230, 85)
            .IW_BgColor_A = 255 : .IW_BgColor_R = 0 : .IW_BgColor_G = 0 : .IW_BgColor_B = 0
            .IW_BgColorOpt = True
            .IW_FontColor_A = 255 : .IW_FontColor_R = 255 : .IW_FontColor_G = 255 : .IW_FontColor_B = 255
            .IW_FontStyle = FontStyle.Regular
            .IW_ShadowColor_A = 255 : .IW_ShadowColor_R = 128 : .IW_ShadowColor_G = 128 : .IW_ShadowColor_B = 128
            .IW_ShadowOpt = False
            .InfoMsgPrevIndex = 0
            .SelectBGM = "Nothing"
            .SelectSE = "Nothing"

            '対戦画面
            .MW_FrameImg = "Nothing"
            .MW_BgColor_A = 255 : .MW_BgColor_R = 0 : .MW_BgColor_G = 0 : .MW_BgColor_B = 0
            .MW_BgColorOpt = True
            .MW_FontColor_A = 255 : .MW_FontColor_R = 255 : .MW_FontColor_G = 255 : .MW_FontColor_B = 255
            .MW_FontStyle = FontStyle.Regular
            .MW_ShadowColor_A = 255 : .MW_ShadowColor_R = 128 : .MW_ShadowColor_G = 128 : .MW_ShadowColor_B = 128
            .MW_ShadowOpt = False
            .MW_RectColor_A = 255 : .MW_RectColor_R = 255 : .MW_RectColor_G = 255 : .MW_RectColor_B = 0
            .IPW_FrameImg = "Nothing"
            .IPW_BgColor_A = 255 : .IPW_BgColor_R = 0 : .IPW_BgColor_G = 0 : .IPW_BgColor_B = 0
            .IPW_BgColorOpt = True
            .IPW_FontColor_A = 255 : .IPW_FontColor_R = 255 : .IPW_FontColor_G = 255 : .IPW_FontColor_B = 255
            .IPW_TypeMissColor_A = 255 : .IPW_TypeMissColor_R = 255 : .IPW_TypeMissColor_G = 0 : .IPW_TypeMissColor_B = 0
            .IPW_AfterColor_A = 255 : .IPW_AfterColor_R = 128 : .IPW_AfterColor_G = 128 : .IPW_AfterColor_B = 128
            .IPW_ShadowColor_A = 255 : .IPW_ShadowColor_R = 128 : .IPW_ShadowColor_G = 128 : .IPW_ShadowColor_B = 128
            .IPW_ShadowOpt = False
            .LimitBarColor_A = 255 : .LimitBarColor_R = 255 : .LimitBarColor_G = 255 : .LimitBarColor_B = 0
            .LimitBarBorderStyle = BorderStyle.None
            .InputOpt = 0
            .RomanStyle = 0
            .QuestionInterval = 1000
            .IPW_Prev = 0
            ' Only the first sample slot is cleared.
            .KanaSample(0) = ""
            .QuestionSample(0) = ""
            .LifeBgColor_A = 255 : .LifeBgColor_R = 0 : .LifeBgColor_G = 0 : .LifeBgColor_B = 0
            .LifeBgColorOpt = True
            .LifeColor_A = 255 : .LifeColor_R = 0 : .LifeColor_G = 255 : .LifeColor_B = 0
            .LifeBorderStyle = BorderStyle.None
            ' ライフのフォントは「太字」「太字＋斜体」の2択
            .LifeFontStyle = FontStyle.Bold
            .P_Name = ""
            .P_Life = 100
            .P_LifeMode = 0
            .P_LifeImg = "Nothing"
            .P_LifeOpt = 0
            .CountDownEffect = 0
            .CountDownTextPrevIndex = 0
            .CountDownImgPrevIndex = 0
            ' Four countdown slots, indexes 0 to 3, each with a text and an image.
            For i = 0 To 3
                .CountDownText(i) = ""
                .CountDownImg(i) = "Nothing"
            Next
            .CountDownImg_Size = New Size(200, 51)
            .CountDownInterval = 1000
            ' 揺れ幅の選択肢は2～5
            .QuakeBlink = 2
            .StandImg_Size = New Size(200, 400)
            .ClickSE = "Nothing"
            .WinSE = "Nothing"
            .LoseSE = "Nothing"
            .TypeMissSE = "Nothing"

            'おまけ（アルバム）画面
            .ExtraBgImg = "Nothing"
            .ExtraBgColor_A = 255 : .ExtraBgColor_R = 0 : .ExtraBgColor_G = 0 : .ExtraBgColor_B = 0
            .LinkColor_A = 255 : .LinkColor_R = 0 : .LinkColor_G = 128 : .LinkColor_B = 255
            .SelectPageColor_A = 255 : .SelectPageColor_R = 255 : .SelectPageColor_G = 255 : .SelectPageColor_B = 255
            .BlindImg = "Nothing"
            .ExtraBGM = "Nothing"
            .ExtraSE = "Nothing"

            'ゲームオーバー・スタッフロール
            .GameOverOpt = False
            .GO_CommonImg = "Nothing"
            .GO_CharImgPrevIndex = 0
            .GameOverBGM = "Nothing"
            .StaffrollMsg = ""
            .StaffrollMode = 0
            .StaffrollBGM = "Nothing"
            .StaffrollPrevImg = "Nothing"

            '問題（QuestionNameListの並びと対応する。空の名前1つが問題なしの状態）
            .QuestionName(0) = ""
            .QuestionData(0) = ""

            'キャラクター毎の設定
            For i = 0 To .EntryCount - 1
                ' 登録状況は「種別,追加登録条件」。1キャラ目のみ初期登録、他は未登録
                If i = 0 Then
                    .EntrySetting(i) = "1,"
                Else
                    .EntrySetting(i) = "0,"
                End If
                .SelectBtnImg(i) = "Nothing"
                .Ro_SelectBtnImg(i) = "Nothing"
                ' Selection buttons are stacked 70 pixels apart from y = 45, so character index 2
                ' starts at (35, 185).
                .SelectBtn_Point(i) = New Point(35, 45 + 70 * i)
                ' Zオーダーは0～EntryCount-1がそれぞれ1回ずつ現れること
                .SelectBtn_ZOrder(i) = i
                .InfoImg(i) = "Nothing"
                .DecidImg(i) = "Nothing"
                .InfoMsg(i) = ""
                .InfoVoice(i) = "Nothing"

                .C_Name(i) = ""
                .C_Life(i) = 100
                .DefaultImg(i) = "Nothing"
                .DefFaceImg(i) = "Nothing"
                .MainBGM(i) = "Nothing"
                .DefQuestion(i) = ""
                .TypeMissSubTime(i) = 50
                .InputLimitTime(i) = 100
                .WinImg(i) = "Nothing"
                .WinfaceImg(i) = "Nothing"
                .LoseImg(i) = "Nothing"
                .LoseFaceImg(i) = "Nothing"
                ' Each character gets three win and three lose messages and voices, indexes 0 to
                ' 2.
                ReDim .WinMsg(i)(2)
                ReDim .WinVoice(i)(2)
                ReDim .LoseMsg(i)(2)
                ReDim .LoseVoice(i)(2)
                For j = 0 To 2
                    .WinMsg(i)(j) = ""
                    .WinVoice(i)(j) = "Nothing"
                    .LoseMsg(i)(j) = ""
                    .LoseVoice(i)(j) = "Nothing"
                Next
                ' 「<ライフ,イベント名>」の並び。ライフ0の行は固定（編集・削除不可）
                .WinEventReq(i) = "<0,エンディング>"
                ' Lose events use the same "<life,event name>" form, with the life-0 row pointing
                ' to the ゲームオーバー event.
                .LoseEventReq(i) = "<0,ゲームオーバー>"

                .ThumbnailSetting(i) = ""
                .GO_CharImg(i) = "Nothing"

                ' 固定イベント3つ（名前の変更・削除不可）。スクリプトとルート設定はイベント追加時と同じ初期値
                .EventName(i) = New String() {"オープニング", "エンディング", "ゲームオーバー"}
                ' One script and one route setting for each of the three fixed events named above,
                ' in the same order.
                ReDim .EventScript(i)(2)
                ReDim .RouteSetting(i)(2)
                For j = 0 To 2
                    ' The script is an empty メイン label block, with "$$" as the line separator as
                    ' in the question data.
                    .EventScript(i)(j) = "<label メイン>$$" & "</label メイン>$$"
                    ' Eleven comma-separated angle-bracket fields, of which only the last is
                    ' filled in, naming メイン, the label that the default script above defines.
                    .RouteSetting(i)(j) = "<>,<>,<>,<>,<>,<>,<>,<>,<>,<>,< :メイン>"
                Next
            Next
        End With
    End Sub

    ''' <summary>
    ''' 未認証時にプロジェクトを開いた場合、Restriction で操作できなくなる設定を試用版で使える値に戻す。
    ''' </summary>
    Private Sub ResetToTrialMode()
        ' Only the fields listed here and the conversion done by RestrictionConv change. All other
        ' loaded settings are kept.
        Dim i As Integer

        With ps
            '1キャラ目のみ初期登録とし、2キャラ目以降は未登録にする
            .EntrySetting(0) = "1,"
            ' Index 0 is set apart above, so this loop starts at 1.
            For i = 1 To .EntryCount - 1
                .EntrySetting(i) = "0,"
            Next
            .PlayMode = 0           'キャラクター選択モード
            .ExtraMode = 0          'おまけ（アルバム）未設定
            .VoiceOpt = False       '音声を使用しない
            .GameOverOpt = False    'ゲームオーバー画像は共通
        End With

        '1キャラ目のスクリプトとルート設定を試用版の形式に変換する
        RestrictionConv()
    End Sub
#End Region

End Class
