' Handles the game-over, staff-roll and question-set pages of the editor form. Each control change
' is copied straight into the project settings object ps, and previews are refreshed through
' ImageDraw. Question sets live in two parallel arrays, ps.QuestionName and ps.QuestionData, whose
' index is expected to match the row in QuestionNameList, so every add, delete, rename and move
' edits both arrays and the list together. Each set's data is one string of quoted two-field
' records, each ended by "$$". LoadQuestion splits it into the QuestionList grid and passes the
' kana through mr for the romaji column. Renaming or deleting a set scans every entry's event
' scripts for difficulty commands that name it.
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'PS画面のオブジェクト関連の宣言
    Public DefQuestionTxt() As TextBox
    ''' <summary>
    ''' One radio button per character; each button's Tag holds its character index, which
    ''' GO_CharImgPrev_CheckedChanged reads to pick the image to preview.
    ''' </summary>
    Public GO_CharImgPrev() As RadioButton
    ''' <summary>
    ''' Per-character image path boxes handed to ImgFileOpen, indexed the same way as
    ''' GO_CharImgPrev.
    ''' </summary>
    Public GO_CharImgTxt() As TextBox
#Region "コントロール配列宣言"
#End Region

    ''' <summary>
    ''' Builds romaji from kana arrays; it is called again after every romaji option change, through
    ''' MakeRoman_ReDraw.
    ''' </summary>
    Dim mr As MakeRoman
    ''' <summary>
    ''' Index of the set whose rows are in QuestionList, or -1. Code that rebuilds QuestionNameList
    ''' sets it to -1 first, so the next SelectedIndex assignment differs from it and reaches the
    ''' handler's body.
    ''' </summary>
    Dim SelectedQuestionIndex As Integer
    ''' <summary>
    ''' When False, the next selection change only records the index and skips reloading the grid,
    ''' then turns itself back to True. It is used after renames and moves, where the set's rows
    ''' don't change.
    ''' </summary>
    Dim QuestionReLoadFlag As Boolean
    ''' <summary>
    ''' Romaji for ps.KanaSample, rebuilt by MakeRoman_ReDraw before DrawInputWndStr is called.
    ''' </summary>
    Dim RomanSample() As String
    ''' <summary>
    ''' Kana column of the current set, one entry per grid row, kept so romaji can be rebuilt
    ''' without reading the grid.
    ''' </summary>
    Dim Question_Kana() As String
    ''' <summary>
    ''' Romaji for Question_Kana by the same index, copied into grid column 2.
    ''' </summary>
    Dim Question_Roman() As String

    ''' <summary>
    ''' Switches the game-over page between the shared image and per-character images according to
    ''' ps.GameOverOpt. Only the matching group of controls is enabled, and the preview shows either
    ''' ps.GO_CommonImg or the character image chosen by ps.GO_CharImgPrevIndex.
    ''' </summary>
    Private Sub GameOverCtrlEnabled()
        If ps.GameOverOpt = True Then
            GO_CommonGraphicsField.Enabled = False
            GO_CharGraphicsField.Enabled = True
            Call ImageDraw(TempGameOverPic, GameOverPic, ps.GO_CharImg(ps.GO_CharImgPrevIndex), False)
        Else
            GO_CommonGraphicsField.Enabled = True
            GO_CharGraphicsField.Enabled = False
            Call ImageDraw(TempGameOverPic, GameOverPic, ps.GO_CommonImg, False)
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it is attached to each GO_CharImgPrev button elsewhere.
    ''' CheckedChanged fires for the button losing the check as well as the one gaining it; the
    ''' Checked test lets only the newly checked one update the index and the preview.
    ''' </summary>
    Private Sub GO_CharImgPrev_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim tmpIndex As Short
        tmpIndex = CShort(CType(sender, RadioButton).Tag)
        If GO_CharImgPrev(tmpIndex).Checked = True Then
            ps.GO_CharImgPrevIndex = tmpIndex
            Call ImageDraw(TempGameOverPic, GameOverPic, ps.GO_CharImg(tmpIndex), False)
        End If
    End Sub

    Private Sub GO_CommonImgSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GO_CommonImgSetBtn.Click
        ps.GO_CommonImg = ImgFileOpen(GO_CommonImgTxt, ps.GO_CommonImg)
        ' The preview is redrawn only while the shared image is the one shown, that is, while
        ' GameOverOpt is False.
        If ps.GameOverOpt = False Then
            Call ImageDraw(TempGameOverPic, GameOverPic, ps.GO_CommonImg, False)
        End If
    End Sub

    Private Sub GO_CharImgSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim tmpIndex As Short
        tmpIndex = CShort(CType(sender, Button).Tag)
        ps.GO_CharImg(tmpIndex) = ImgFileOpen(GO_CharImgTxt(tmpIndex), ps.GO_CharImg(tmpIndex))
        ' Redraws only when per-character mode is on and this character is the one previewed, so
        ' setting another character's image leaves the preview alone.
        If ps.GameOverOpt = True And ps.GO_CharImgPrevIndex = tmpIndex Then
            Call ImageDraw(TempGameOverPic, GameOverPic, ps.GO_CharImg(tmpIndex), False)
        End If
    End Sub

    Private Sub GameOverBGMSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GameOverBGMSetBtn.Click
        ps.GameOverBGM = SoundFileOpen(GameOverBGMTxt, ps.GameOverBGM, "サウンド設定")
    End Sub

    Private Sub StaffrollEditTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StaffrollEditTxt.TextChanged
        ' Stores the text in tagged form through ReplaceTo. It runs on every edit, including the
        ' one FormFeedInsert causes by assigning Text.
        ps.StaffrollMsg = ReplaceTo(StaffrollEditTxt.Text)
    End Sub

    Private Sub SR_FormFeedInsBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SR_FormFeedInsBtn.Click
        Call FormFeedInsert(StaffrollEditTxt)
    End Sub

    Private Sub StaffrollMode1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StaffrollMode1.CheckedChanged
        ps.StaffrollMode = 0
    End Sub

    Private Sub StaffrollMode2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StaffrollMode2.CheckedChanged
        ps.StaffrollMode = 1
    End Sub

    Private Sub StaffrollBGMSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StaffrollBGMSetBtn.Click
        ps.StaffrollBGM = SoundFileOpen(StaffrollBGMTxt, ps.StaffrollBGM, "サウンド設定")
    End Sub

    Private Sub StaffrollPrevImgSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StaffrollPrevImgSetBtn.Click
        ps.StaffrollPrevImg = ImgFileOpen(StaffrollPrevImgTxt, ps.StaffrollPrevImg)
    End Sub

    Private Sub StaffrollPrevBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StaffrollPrevBtn.Click
        ' The preview dialog is built from ps, so it shows the settings as they are now, before
        ' any save.
        Dim StaffrollPrevFormForm As New StaffrollPrevForm(ps)
        Call StaffrollPrevFormForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Inserts the page-break marker at the caret. Assigning Text resets the caret, so
    ''' SelectionStart is put back to i, leaving the caret just before the marker. For
    ''' StaffrollEditTxt, the Text change also raises TextChanged, which re-encodes ps.StaffrollMsg.
    ''' </summary>
    Private Sub FormFeedInsert(ByVal tName As TextBox)
        Dim i As Integer
        Dim s As String
        i = tName.SelectionStart
        s = "【--改ページ--】"
        tName.Text = tName.Text.Insert(i, s)
        tName.SelectionStart = i
    End Sub

    ''' <summary>
    ''' Turns a stored message back into editable text, the inverse of ReplaceTo. &lt;br&gt; becomes
    ''' a line break and &lt;p&gt; becomes the marker on a line of its own, so "A&lt;p&gt;B" becomes
    ''' "A", CrLf, marker, CrLf, "B".
    ''' </summary>
    Private Function ReplaceFrom(ByVal s As String) As String
        Dim ff As String
        ff = "【--改ページ--】"
        s = s.Replace("<br>", ControlChars.CrLf)
        s = s.Replace("<p>", ControlChars.CrLf & ff & ControlChars.CrLf)
        Return s
    End Function

    Private Function ReplaceTo(ByVal s As String) As String
        Dim ff As String
        ff = "【--改ページ--】"
        ' Markers with CrLf on both sides are replaced first, then one side, then bare, so the
        ' line breaks around a page break become part of the <p> instead of extra <br>. "A" CrLf
        ' marker CrLf "B" becomes A<p>B, and ReplaceFrom turns it back. Lines joined by Lf alone
        ' (Mono's TextBox) are made CrLf first.
        s = s.Replace(ControlChars.CrLf, ControlChars.Lf).Replace(ControlChars.Lf, ControlChars.CrLf)
        s = s.Replace(ControlChars.CrLf & ff & ControlChars.CrLf, "<p>")
        s = s.Replace(ControlChars.CrLf & ff, "<p>")
        s = s.Replace(ff & ControlChars.CrLf, "<p>")
        ' A marker with no line break on either side is still turned into <p>. For example, "A"
        ' marker "B" gives A<p>B, which ReplaceFrom later expands onto separate lines.
        s = s.Replace(ff, "<p>")
        ' The remaining line breaks, those not next to a marker, become <br> only after the
        ' markers are done; doing this first would leave no CrLf for the marker patterns to match.
        s = ReplaceCrLf(s)
        Return s
    End Function

    Private Function ReplaceCrLf(ByVal s As String) As String
        ' CrLf pairs become <br> first; a lone Lf (a line break in Mono's TextBox) too, and any
        ' lone Cr left over is dropped.
        s = s.Replace(ControlChars.CrLf, "<br>")
        s = s.Replace(ControlChars.Cr, "")
        s = s.Replace(ControlChars.Lf, "<br>")
        Return s
    End Function

    ''' <summary>
    ''' Refills QuestionNameList from ps.QuestionName, skipping empty names. A blank entry 0, which
    ''' is what deleting the last set leaves, therefore shows as no sets. List row i is then used as
    ''' array index i by the other methods.
    ''' </summary>
    Private Sub LoadQuestionName()
        Dim i As Integer
        QuestionNameList.Items.Clear()
        For i = 0 To ps.QuestionName.Length - 1
            If ps.QuestionName(i) <> "" Then
                QuestionNameList.Items.Add(ps.QuestionName(i))
            End If
        Next
        ' Items.Clear leaves no selection. Resetting the index to -1 and the flag to True makes
        ' the SelectedIndex = 0 below load set 0 into the grid.
        SelectedQuestionIndex = -1
        QuestionReLoadFlag = True
        If QuestionNameList.Items.Count > 0 Then
            QuestionNameList.SelectedIndex = 0
            SetQuestionNameEditBtnEnabled(True)
            QuestionAddBtn.Enabled = True
        Else
            ' With no sets, the grid and the kana and romaji arrays are emptied, and the set edit,
            ' row edit and row add buttons are disabled.
            ReDim Question_Kana(0)
            ReDim Question_Roman(0)
            QuestionList.Rows.Clear()
            SetQuestionNameEditBtnEnabled(False)
            SetQuestionEditBtnEnabled(False)
            QuestionAddBtn.Enabled = False
        End If
    End Sub

    Private Sub SetQuestionNameEditBtnEnabled(ByVal eValue As Boolean)
        QuestionNameEditBtn.Enabled = eValue
        QuestionNameDelBtn.Enabled = eValue
        QuestionNameMoveField.Enabled = eValue
    End Sub

    Private Sub QuestionNameList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionNameList.SelectedIndexChanged
        ' Repeated events for the same index are ignored.
        If SelectedQuestionIndex <> QuestionNameList.SelectedIndex Then
            SelectedQuestionIndex = QuestionNameList.SelectedIndex
            If QuestionReLoadFlag = True Then
                ' Loads the chosen set's rows. Row edit buttons are enabled only when the set has
                ' at least one row.
                Call LoadQuestion(ps.QuestionData(SelectedQuestionIndex))
                If QuestionList.RowCount > 0 Then
                    Call SetQuestionEditBtnEnabled(True)
                Else
                    Call SetQuestionEditBtnEnabled(False)
                End If
            Else
                QuestionReLoadFlag = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Parses a set's data string into the grid. Each record is "field1","field2" followed by $$.
    ''' The quote before $$ and the leading quote are dropped, and the rest is split at the ","
    ''' separator. For "かな","漢字"$$ the $$ is at 10; Remove(9) and Substring(1) give かな","漢字, the
    ''' separator is at 2, so column 0 is かな and column 1 is 漢字. Text after the last $$ is ignored.
    ''' </summary>
    Private Sub LoadQuestion(ByVal QuestionData As String)
        Dim tmpFlag As Boolean
        Dim i As Integer
        Dim StrPoint As Integer
        Dim tmpStr As String
        Dim tmpIndex As Integer
        tmpFlag = False
        ' Question_Kana is cut back to one element, so a set with no records still hands mr a
        ' one-element array.
        ReDim Question_Kana(0)
        QuestionList.Rows.Clear()
        Do Until tmpFlag = True
            StrPoint = QuestionData.IndexOf("$$")
            If StrPoint > -1 Then
                tmpStr = QuestionData.Remove(StrPoint - 1)
                QuestionData = QuestionData.Substring(StrPoint + 2)
                tmpStr = tmpStr.Substring(1)
                StrPoint = tmpStr.IndexOf(""",""")
                tmpIndex = QuestionList.Rows.Add()
                QuestionList.Item(0, tmpIndex).Value = tmpStr.Remove(StrPoint)
                QuestionList.Item(1, tmpIndex).Value = tmpStr.Substring(StrPoint + 3)
                ' The array grows with the grid, so Question_Kana(k) stays paired with row k.
                ReDim Preserve Question_Kana(tmpIndex)
                Question_Kana(tmpIndex) = CStr(QuestionList.Item(0, tmpIndex).Value)
            ElseIf StrPoint = -1 Then
                tmpFlag = True
            End If
        Loop
        ' Romaji is made for all rows at once after parsing, then copied into column 2 row by row.
        Call mr.MakeRomanStr(Question_Kana, Question_Roman)
        For i = 0 To QuestionList.RowCount - 1
            QuestionList.Item(2, i).Value = Question_Roman(i)
        Next
    End Sub

    ''' <summary>
    ''' Adds an empty set just after the selected one, or at the end. Both arrays grow by one, and
    ''' the entries after the selection shift up one slot. With three sets and set 0 selected,
    ''' entries 2 and 1 move to 3 and 2, and the new set goes to 1. With an empty list
    ''' SelectedQuestionIndex is -1, so the else branch places the set at 0.
    ''' </summary>
    Private Sub QuestionNameAddBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionNameAddBtn.Click
        Dim QuestionNameEditForm As QuestionNameEditForm
        Dim tmpCount As Integer
        Dim i As Integer
        QuestionNameEditForm = New QuestionNameEditForm(0)
        QuestionNameEditForm.QuestionName = ""
        QuestionNameEditForm.ShowDialog()
        If QuestionNameEditForm.OkBtnClickFlag = True Then
            tmpCount = QuestionNameList.Items.Count
            ReDim Preserve ps.QuestionName(tmpCount)
            ReDim Preserve ps.QuestionData(tmpCount)
            If SelectedQuestionIndex < QuestionNameList.Items.Count - 1 Then
                ' Walks downward so each entry is copied before its source slot is overwritten.
                For i = tmpCount - 1 To SelectedQuestionIndex + 1 Step -1
                    ps.QuestionName(i + 1) = ps.QuestionName(i)
                    ps.QuestionData(i + 1) = ps.QuestionData(i)
                Next
                ps.QuestionName(SelectedQuestionIndex + 1) = QuestionNameEditForm.QuestionName
                ps.QuestionData(SelectedQuestionIndex + 1) = ""
            Else
                ps.QuestionName(tmpCount) = QuestionNameEditForm.QuestionName
                ps.QuestionData(tmpCount) = ""
            End If
            QuestionNameList.Items.Insert(SelectedQuestionIndex + 1, QuestionNameEditForm.QuestionName)
            ' Selecting the new set fires the handler, which loads its empty data and disables the
            ' row edit buttons.
            QuestionNameList.SelectedIndex = SelectedQuestionIndex + 1
            Call SetQuestionNameEditBtnEnabled(True)
            QuestionAddBtn.Enabled = True
        End If
        QuestionNameEditForm.Dispose()
    End Sub

    Private Sub QuestionNameEditBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionNameEditBtn.Click
        Call QuestionNameEdit()
    End Sub

    Private Sub QuestionNameList_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionNameList.DoubleClick
        If QuestionNameList.SelectedIndex <> -1 Then
            Call QuestionNameEdit()
        End If
    End Sub

    ''' <summary>
    ''' Renames the selected set and carries the new name to everything that refers to it by name:
    ''' ps.DefQuestion entries with their text boxes, and difficulty commands in the event scripts.
    ''' Nothing changes when the dialog is cancelled or the name is left the same.
    ''' </summary>
    Private Sub QuestionNameEdit()
        Dim tmpIndex As Integer
        Dim tmpText As String
        Dim QuestionEditForm As QuestionNameEditForm
        Dim i As Integer
        Dim j As Integer
        Dim tmpStr As String
        tmpIndex = QuestionNameList.SelectedIndex
        tmpText = CType(QuestionNameList.Items.Item(tmpIndex), String)
        QuestionEditForm = New QuestionNameEditForm(1)
        QuestionEditForm.QuestionName = tmpText
        QuestionEditForm.ShowDialog()
        If QuestionEditForm.OkBtnClickFlag = True Then
            If tmpText <> QuestionEditForm.QuestionName Then
                ps.QuestionName(tmpIndex) = QuestionEditForm.QuestionName
                For i = 0 To ps.DefQuestion.Length - 1
                    If ps.DefQuestion(i) = tmpText Then
                        DefQuestionTxt(i).Text = QuestionEditForm.QuestionName
                        ps.DefQuestion(i) = QuestionEditForm.QuestionName
                    End If
                Next
                ' Script lines are rewritten before the script lists are redrawn, so the lists
                ' show the new name.
                Call CheckQuestionEditScript(tmpText, QuestionEditForm.QuestionName)
                ' Each entry's script list is rebuilt from its current event and label, and its
                ' previous selection is restored.
                For j = 0 To ps.EntryCount - 1
                    i = ScriptList(j).SelectedIndex
                    ScriptList(j).Items.Clear()
                    ScriptSubList(j).Items.Clear()
                    tmpStr = CStr(LabelList(j).Items(LabelList(j).SelectedIndex))
                    Call LoadScriptLine(CShort(j), ps.EventScript(j)(EventList(j).SelectedIndex), tmpStr)
                    ScriptList(j).SelectedIndex = i
                Next
                ' The list item is replaced in place. QuestionReLoadFlag False keeps the grid as
                ' it is, since only the name changed.
                SelectedQuestionIndex = -1
                QuestionNameList.Items.RemoveAt(tmpIndex)
                QuestionNameList.Items.Insert(tmpIndex, QuestionEditForm.QuestionName)
                QuestionReLoadFlag = False
                QuestionNameList.SelectedIndex = tmpIndex
            End If
        End If
        QuestionEditForm.Dispose()
    End Sub

    ''' <summary>
    ''' Rewrites every event script of every entry, replacing the set name in difficulty command
    ''' lines. A script is a run of lines, each ended by $$. A matching line starts with the
    ''' 15-character prefix tested below, and the set name runs up to the "&gt;,&lt; that follows.
    ''' Only a name equal to BefQuestionName is swapped, and the rest of the line is kept.
    ''' </summary>
    Private Sub CheckQuestionEditScript(ByVal BefQuestionName As String, ByVal AftQuestionName As String)
        Dim tmpScript As String
        Dim tmpFlag As Boolean
        Dim i As Integer
        Dim j As Integer
        Dim StrPoint As Integer
        Dim tmpStr As String
        Dim tmpLine As String
        Dim tmpQuestionName As String
        For i = 0 To ps.EntryCount - 1
            For j = 0 To ps.EventScript(i).Length - 1
                tmpStr = ps.EventScript(i)(j)
                tmpScript = ""
                tmpFlag = False
                Do Until tmpFlag = True
                    StrPoint = tmpStr.IndexOf("$$")
                    If StrPoint > -1 Then
                        tmpLine = tmpStr.Remove(StrPoint)
                        tmpStr = tmpStr.Substring(StrPoint + 2)
                        If tmpLine.IndexOf("【難易度設定】//<問題 :""") = 0 Then
                            tmpLine = tmpLine.Substring(15)
                            tmpScript &= "【難易度設定】//<問題 :"""
                            StrPoint = tmpLine.IndexOf(""">,<")
                            tmpQuestionName = tmpLine.Remove(StrPoint)
                            If tmpQuestionName = BefQuestionName Then
                                tmpScript &= AftQuestionName & tmpLine.Substring(StrPoint) & "$$"
                            Else
                                tmpScript &= tmpLine & "$$"
                            End If
                        Else
                            tmpScript &= tmpLine & "$$"
                        End If
                    Else
                        tmpFlag = True
                    End If
                Loop
                ' The rebuilt script, made of the $$-terminated lines, replaces the old one even
                ' when no line matched.
                ps.EventScript(i)(j) = tmpScript
            Next
        Next
    End Sub

    ''' <summary>
    ''' Deletes the selected set after confirmation. It first gathers references by name from the
    ''' characters' sets in ps.DefQuestion and from script difficulty commands. If any exist, it
    ''' asks a second time with a warning naming them, and answering No there cancels the delete.
    ''' </summary>
    Private Sub QuestionNameDelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionNameDelBtn.Click
        Dim tmpIndex As Integer
        Dim tmpText As String
        Dim Msg As DialogResult
        tmpIndex = QuestionNameList.SelectedIndex
        tmpText = CType(QuestionNameList.Items.Item(tmpIndex), String)
        Msg = MessageBox.Show(tmpText & " を削除しますか？", "インフォメーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If Msg = DialogResult.Yes Then
            Dim tmpFlag As Boolean
            Dim tmpMsg As String
            Dim tmpCharacterList As String
            Dim tmpSyurui As String
            Dim i As Integer
            Dim j As Integer
            tmpFlag = True
            tmpMsg = ""
            tmpCharacterList = ""
            For i = 0 To ps.DefQuestion.Length - 1
                If ps.DefQuestion(i) = tmpText Then
                    tmpCharacterList &= "【キャラクター" & i + 1 & "：" & ps.C_Name(i) & "】,"
                End If
            Next
            If tmpCharacterList <> "" Then
                ' Drops the trailing comma from the joined character list.
                tmpCharacterList = tmpCharacterList.Remove(tmpCharacterList.Length - 1)
            End If
            'シナリオ上の参照をチェック
            tmpSyurui = CheckQuestionDelScript(tmpText)
            If tmpCharacterList <> "" And tmpSyurui <> "" Then
                tmpMsg = tmpCharacterList & "の難易度設定、および" & tmpSyurui & "のスクリプト【難易度設定】"
            ElseIf tmpCharacterList <> "" And tmpSyurui = "" Then
                tmpMsg = tmpCharacterList & "の難易度設定"
            ElseIf tmpCharacterList = "" And tmpSyurui <> "" Then
                tmpMsg = tmpSyurui & "のスクリプト【難易度設定】"
            End If
            If tmpCharacterList <> "" Or tmpSyurui <> "" Then
                Msg = MessageBox.Show("この問題は" & tmpMsg & "で参照されています" & ControlChars.CrLf & ControlChars.CrLf & _
                                      "削除するとゲームが正常に動作しなくなる可能性がありますが、" & ControlChars.CrLf & _
                                      "削除しますか？", _
                                      "警告", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                If Msg = DialogResult.No Then
                    tmpFlag = False
                End If
            End If
            If tmpFlag = True Then
                ' Entries after the deleted one shift down one slot before the arrays shrink,
                ' keeping list rows and array indexes aligned.
                If tmpIndex < QuestionNameList.Items.Count - 1 Then
                    For j = tmpIndex To QuestionNameList.Items.Count - 2
                        ps.QuestionName(j) = ps.QuestionName(j + 1)
                        ps.QuestionData(j) = ps.QuestionData(j + 1)
                    Next
                End If
                SelectedQuestionIndex = -1
                QuestionNameList.Items.RemoveAt(tmpIndex)
                ' The arrays shrink to the new count, but never below one element. With no sets
                ' left, entry 0 is blanked, which LoadQuestionName reads as no sets.
                If QuestionNameList.Items.Count > 0 Then
                    ReDim Preserve ps.QuestionName(QuestionNameList.Items.Count - 1)
                    ReDim Preserve ps.QuestionData(QuestionNameList.Items.Count - 1)
                Else
                    '削除した問題がすべての問題だった場合に備えて
                    '最初の配列の値を""としておく
                    ps.QuestionName(0) = ""
                    ps.QuestionData(0) = ""
                End If
                ' Reselects the same row, which now holds the next set, or the previous row when
                ' the last set was deleted. For example, deleting index 2 of 3 selects 1. With the
                ' list empty this sets -1.
                If tmpIndex <= QuestionNameList.Items.Count - 1 Then
                    QuestionNameList.SelectedIndex = tmpIndex
                Else
                    QuestionNameList.SelectedIndex = tmpIndex - 1
                End If
                If QuestionNameList.Items.Count = 0 Then
                    ReDim Question_Kana(0)
                    ReDim Question_Roman(0)
                    QuestionList.Rows.Clear()
                    SetQuestionNameEditBtnEnabled(False)
                    SetQuestionEditBtnEnabled(False)
                    QuestionAddBtn.Enabled = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns a comma-joined list of the characters whose event scripts contain a difficulty
    ''' command naming DelQuestionName, or an empty string when none do. Lines are split on $$ and
    ''' parsed as in CheckQuestionEditScript.
    ''' </summary>
    Private Function CheckQuestionDelScript(ByVal DelQuestionName As String) As String
        Dim tmpSyurui As String
        Dim tmpScript As String
        Dim tmpFlag As Boolean
        Dim i As Integer
        Dim j As Integer
        Dim StrPoint As Integer
        Dim tmpStr As String
        Dim tmpQuestionName As String
        tmpSyurui = ""
        For i = 0 To ps.EntryCount - 1
            For j = 0 To ps.EventScript(i).Length - 1
                tmpStr = ps.EventScript(i)(j)
                tmpFlag = False
                Do Until tmpFlag = True
                    StrPoint = tmpStr.IndexOf("$$")
                    If StrPoint > -1 Then
                        tmpScript = tmpStr.Remove(StrPoint)
                        tmpStr = tmpStr.Substring(StrPoint + 2)
                        If tmpScript.IndexOf("【難易度設定】//<問題 :""") = 0 Then
                            tmpScript = tmpScript.Substring(15)
                            StrPoint = tmpScript.IndexOf(""">,<")
                            tmpQuestionName = tmpScript.Remove(StrPoint)
                            If tmpQuestionName = DelQuestionName Then
                                tmpSyurui &= "【キャラクター" & i + 1 & "：" & ps.C_Name(i) & "】,"
                                ' Exit For leaves the loop over this entry's events, so a
                                ' character is listed once even if several of its scripts name the
                                ' set.
                                Exit For
                            End If
                        End If
                    Else
                        tmpFlag = True
                    End If
                Loop
            Next
        Next
        If tmpSyurui <> "" Then
            tmpSyurui = tmpSyurui.Remove(tmpSyurui.Length - 1)
        End If
        Return tmpSyurui
    End Function

    ''' <summary>
    ''' Swaps the selected set with the one above in both arrays and in the list, then reselects it
    ''' at its new row without reloading the grid. At row 0 it only shows a message.
    ''' </summary>
    Private Sub QuestionNameUpBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionNameUpBtn.Click
        Dim tmpIndex As Integer
        Dim tmpStr As String
        tmpIndex = QuestionNameList.SelectedIndex
        If tmpIndex > 0 Then
            tmpStr = ps.QuestionData(tmpIndex)
            ps.QuestionData(tmpIndex) = ps.QuestionData(tmpIndex - 1)
            ps.QuestionData(tmpIndex - 1) = tmpStr
            tmpStr = ps.QuestionName(tmpIndex)
            ps.QuestionName(tmpIndex) = ps.QuestionName(tmpIndex - 1)
            ps.QuestionName(tmpIndex - 1) = tmpStr
            SelectedQuestionIndex = -1
            QuestionNameList.Items.RemoveAt(tmpIndex)
            ' tmpStr now holds the moved set's name, so removing it and reinserting it at tmpIndex
            ' - 1 makes the list match the swapped arrays.
            QuestionNameList.Items.Insert(tmpIndex - 1, tmpStr)
            QuestionReLoadFlag = False
            QuestionNameList.SelectedIndex = tmpIndex - 1
        Else
            MessageBox.Show(CType(QuestionNameList.Items(tmpIndex), String) & " を移動できません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Mirror of QuestionNameUpBtn_Click that moves the set one row down; at the last row it only
    ''' shows a message.
    ''' </summary>
    Private Sub QuestionNameDownBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionNameDownBtn.Click
        Dim tmpIndex As Integer
        Dim tmpStr As String
        tmpIndex = QuestionNameList.SelectedIndex
        If tmpIndex < QuestionNameList.Items.Count - 1 Then
            tmpStr = ps.QuestionData(tmpIndex)
            ps.QuestionData(tmpIndex) = ps.QuestionData(tmpIndex + 1)
            ps.QuestionData(tmpIndex + 1) = tmpStr
            tmpStr = ps.QuestionName(tmpIndex)
            ps.QuestionName(tmpIndex) = ps.QuestionName(tmpIndex + 1)
            ps.QuestionName(tmpIndex + 1) = tmpStr
            SelectedQuestionIndex = -1
            QuestionNameList.Items.RemoveAt(tmpIndex)
            QuestionNameList.Items.Insert(tmpIndex + 1, tmpStr)
            QuestionReLoadFlag = False
            QuestionNameList.SelectedIndex = tmpIndex + 1
        Else
            MessageBox.Show(CType(QuestionNameList.Items(tmpIndex), String) & " を移動できません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub RomanOptCmb_Si_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RomanOptCmb_Si.SelectedIndexChanged
        ' While IfSettingFlag is True the change is ignored, so the combo box can be set from code
        ' without writing ps or redrawing. Each option handler stores the chosen index and then
        ' rebuilds all romaji.
        If IfSettingFlag = False Then
            ps.RomanOpt_Si = CShort(RomanOptCmb_Si.SelectedIndex)
            Call MakeRoman_ReDraw()
        End If
    End Sub

    ''' <summary>
    ''' Regenerates romaji for the sample text and the current set after an option change. The
    ''' input-window preview is redrawn only when ps.IPW_Prev is 0, and grid column 2 is refreshed
    ''' from Question_Roman.
    ''' </summary>
    Private Sub MakeRoman_ReDraw()
        Dim i As Integer
        Call mr.MakeRomanStr(ps.KanaSample, RomanSample)
        Call mr.MakeRomanStr(Question_Kana, Question_Roman)
        If ps.IPW_Prev = 0 Then
            Call DrawInputWndStr()
        End If
        For i = 0 To QuestionList.RowCount - 1
            QuestionList.Item(2, i).Value = Question_Roman(i)
        Next
    End Sub

    Private Sub RomanOptCmb_Zi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RomanOptCmb_Zi.SelectedIndexChanged
        If IfSettingFlag = False Then
            ps.RomanOpt_Zi = CShort(RomanOptCmb_Zi.SelectedIndex)
            Call MakeRoman_ReDraw()
        End If
    End Sub

    Private Sub RomanOptCmb_Ti_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RomanOptCmb_Ti.SelectedIndexChanged
        If IfSettingFlag = False Then
            ps.RomanOpt_Ti = CShort(RomanOptCmb_Ti.SelectedIndex)
            Call MakeRoman_ReDraw()
        End If
    End Sub

    Private Sub RomanOptCmb_Tu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RomanOptCmb_Tu.SelectedIndexChanged
        If IfSettingFlag = False Then
            ps.RomanOpt_Tu = CShort(RomanOptCmb_Tu.SelectedIndex)
            Call MakeRoman_ReDraw()
        End If
    End Sub

    Private Sub RomanOptCmb_Hu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RomanOptCmb_Hu.SelectedIndexChanged
        If IfSettingFlag = False Then
            ps.RomanOpt_Hu = CShort(RomanOptCmb_Hu.SelectedIndex)
            Call MakeRoman_ReDraw()
        End If
    End Sub

    Private Sub RomanOptCmb_N_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RomanOptCmb_N.SelectedIndexChanged
        If IfSettingFlag = False Then
            ps.RomanOpt_N = CShort(RomanOptCmb_N.SelectedIndex)
            Call MakeRoman_ReDraw()
        End If
    End Sub

    Private Sub RomanOptCmb_Sya_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RomanOptCmb_Sya.SelectedIndexChanged
        If IfSettingFlag = False Then
            ps.RomanOpt_Sya = CShort(RomanOptCmb_Sya.SelectedIndex)
            Call MakeRoman_ReDraw()
        End If
    End Sub

    Private Sub RomanOptCmb_Zya_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RomanOptCmb_Zya.SelectedIndexChanged
        If IfSettingFlag = False Then
            ps.RomanOpt_Zya = CShort(RomanOptCmb_Zya.SelectedIndex)
            Call MakeRoman_ReDraw()
        End If
    End Sub

    Private Sub RomanOptCmb_Tya_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RomanOptCmb_Tya.SelectedIndexChanged
        If IfSettingFlag = False Then
            ps.RomanOpt_Tya = CShort(RomanOptCmb_Tya.SelectedIndex)
            Call MakeRoman_ReDraw()
        End If
    End Sub

    Private Sub RomanOptCmb_Lx_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RomanOptCmb_Lx.SelectedIndexChanged
        If IfSettingFlag = False Then
            ps.RomanOpt_Lx = CShort(RomanOptCmb_Lx.SelectedIndex)
            Call MakeRoman_ReDraw()
        End If
    End Sub

    ''' <summary>
    ''' Exports all sets to a text file the user picks, written in the system's default ANSI code
    ''' page. Each set becomes a &lt;question name&gt; line, then each $$-terminated record on its
    ''' own line with its quotes, then &lt;/question name&gt; and a blank line.
    ''' </summary>
    Private Sub QuestionFileSaveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionFileSaveBtn.Click
        ' The dialog starts in the last used folder if it still exists, otherwise in the
        ' application folder.
        If My.Computer.FileSystem.DirectoryExists(aps.CurrentRefFolderPath) Then
            SaveQuestionFileDialog.InitialDirectory = aps.CurrentRefFolderPath
        Else
            SaveQuestionFileDialog.InitialDirectory = My.Application.Info.DirectoryPath
        End If
        SaveQuestionFileDialog.FileName = ""
        If SaveQuestionFileDialog.ShowDialog() = DialogResult.OK Then
            Dim FileName As String
            Dim SW As StreamWriter
            Dim i As Integer
            Dim tmpFlag As Boolean
            Dim tmpData As String
            Dim StrPoint As Integer
            ' Forward slashes become backslashes so the folder can be cut at the last backslash.
            ' C:\data\q.txt gives C:\data, which is stored in aps.CurrentRefFolderPath as the next
            ' dialog's start folder.
            FileName = SaveQuestionFileDialog.FileName.Replace("/", "\")
            SW = New StreamWriter(FileName, False, System.Text.Encoding.Default)
            ' Loops over list rows and reads both arrays by the same index.
            For i = 0 To QuestionNameList.Items.Count - 1
                tmpFlag = False
                tmpData = ps.QuestionData(i)
                SW.WriteLine("<question " & ps.QuestionName(i) & ">")
                Do Until tmpFlag = True
                    StrPoint = tmpData.IndexOf("$$")
                    If StrPoint > -1 Then
                        SW.WriteLine(tmpData.Remove(StrPoint))
                        tmpData = tmpData.Substring(StrPoint + 2)
                    Else
                        tmpFlag = True
                    End If
                Loop
                SW.WriteLine("</question " & ps.QuestionName(i) & ">")
                SW.WriteLine("")
            Next
            aps.CurrentRefFolderPath = FileName.Remove(FileName.LastIndexOf("\"))
            SW.Close()
        End If
    End Sub

End Class
