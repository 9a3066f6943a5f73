' Manages each character's label list in the event script editor. It loads one label's lines into
' two list boxes, and it adds, renames, deletes and moves labels while keeping scripts, route
' settings and thumbnail settings in step. An event script in ps.EventScript is a string of items,
' each ended by "$$". Each label's items sit between "<label Name>$$" and "</label Name>$$", and
' commands have the form Command//arguments. LoadScriptLine splits a script into TempScript1, the
' chosen label's lines and TempScript2; SaveScript and LabelAddBtn_Click later rebuild the script
' from those three parts, so all three must come from the same event and label. Every handler
' reads its character slot from the sender's Tag and uses it to index the per-character control
' arrays.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One entry per character slot, indexed by the same CharIndex that each control keeps in its
    ''' Tag; SetLabelEditBtnEnabled switches the entries of all three arrays together.
    ''' </summary>
    Public LabelEditBtn() As Button
    Public LabelDelBtn() As Button
    Public LabelMoveField() As GroupBox

    ''' <summary>
    ''' Splits ScriptLine around the block of LabelName. The text before its opening tag goes to
    ''' TempScript1 and the text after its closing tag goes to TempScript2. Each item inside is
    ''' added to ScriptSubList in raw form and to ScriptList in display form. Both tags must occur
    ''' in ScriptLine; otherwise IndexOf returns -1 and Remove throws.
    ''' </summary>
    Private Sub LoadScriptLine(ByVal CharIndex As Short, ByVal ScriptLine As String, ByVal LabelName As String)
        Dim TempScrptLine As String
        Dim EndFlag As Boolean = False
        Dim FindIndex As Integer
        Dim TempLength As Integer

        'ラベル外スクリプト取得
        TempScrptLine = "<label " & LabelName & ">$$"
        TempLength = TempScrptLine.Length
        FindIndex = ScriptLine.IndexOf(TempScrptLine)
        ' Remove(FindIndex) keeps everything before the opening tag, which is an empty string when
        ' the label starts the script.
        TempScript1(CharIndex) = ScriptLine.Remove(FindIndex)
        ScriptLine = ScriptLine.Substring(FindIndex + TempLength)
        TempScrptLine = "</label " & LabelName & ">$$"
        TempLength = TempScrptLine.Length
        FindIndex = ScriptLine.IndexOf(TempScrptLine)
        ' When the closing tag ends exactly at the end of the script, nothing follows it and
        ' TempScript2 is empty; otherwise the tail after the tag is kept for TempScript2.
        If FindIndex + TempLength < ScriptLine.Length Then
            TempScript2(CharIndex) = ScriptLine.Substring(FindIndex + TempLength)
            ScriptLine = ScriptLine.Remove(FindIndex)
        Else
            TempScript2(CharIndex) = ""
            ScriptLine = ScriptLine.Remove(FindIndex)
        End If

        ' Each pass takes the text up to the next "$$" as one item and splits its command at the
        ' first "//". The loop ends when no "$$" remains, so text after the last "$$" is never
        ' read.
        Do While EndFlag = False
            FindIndex = ScriptLine.IndexOf("$$")
            If FindIndex > -1 Then
                TempScrptLine = ScriptLine.Remove(FindIndex)
                Dim SeparatorIndex As Integer = TempScrptLine.IndexOf("//")
                ' Every body item must contain "//"; the part before it is the command that picks
                ' the branch below.
                Dim Command As String = TempScrptLine.Remove(SeparatorIndex)
                ' These commands keep the same text in both lists.
                If Command = "【クリック待ち】" Or _
                    Command = "【テキスト表示】" Or _
                    Command = "【選択肢表示】" Or _
                    Command = "【難易度設定】" Then
                    ScriptSubList(CharIndex).Items.Add(TempScrptLine)
                    ScriptList(CharIndex).Items.Add(TempScrptLine)
                ElseIf Command = "【音声再生】" Then
                    ' Sound playback items go into neither list unless ActivationFlag is True.
                    ' When they are added, the display list shows GetFileName of the argument in
                    ' place of the argument.
                    If ActivationFlag = True Then
                        ScriptSubList(CharIndex).Items.Add(TempScrptLine)
                        TempScrptLine = TempScrptLine.Substring(SeparatorIndex + 2)
                        ScriptList(CharIndex).Items.Add(Command & "//" & GetFileName(TempScrptLine, True))
                    End If
                ElseIf Command = "【立ち絵表示】" Then
                    Dim StandPos As String
                    Dim Side() As String = {"", ",中央", ",左", ",右"}
                    Dim SidePos As Integer
                    ScriptSubList(CharIndex).Items.Add(TempScrptLine)
                    TempScrptLine = TempScrptLine.Substring(SeparatorIndex + 2)
                    StandPos = ""
                    ' The argument is path,position, and the digit after the last comma picks the
                    ' suffix. For example, "a\b.png,1" gives SidePos 7, StandPos ",左" and the
                    ' display path "a\b.png". Any other digit leaves StandPos empty.
                    SidePos = TempScrptLine.LastIndexOf(",")
                    Select Case TempScrptLine.Substring(SidePos + 1)
                        Case "0"
                            StandPos = Side(1)
                        Case "1"
                            StandPos = Side(2)
                        Case "2"
                            StandPos = Side(3)
                    End Select
                    TempScrptLine = TempScrptLine.Remove(SidePos)
                    ScriptList(CharIndex).Items.Add(Command & "//" & GetFileName(TempScrptLine, True) & StandPos)
                ElseIf Command = "【立ち絵削除】" Then
                    Dim Side() As String = {"中央", "左", "右"}
                    ScriptSubList(CharIndex).Items.Add(TempScrptLine)
                    TempScrptLine = TempScrptLine.Substring(SeparatorIndex + 2)
                    ' The whole argument is the position digit: 0, 1 and 2 map to Side(0), Side(1)
                    ' and Side(2).
                    Select Case TempScrptLine
                        Case "0"
                            ScriptList(CharIndex).Items.Add(Command & "//" & Side(0))
                        Case "1"
                            ScriptList(CharIndex).Items.Add(Command & "//" & Side(1))
                        Case "2"
                            ScriptList(CharIndex).Items.Add(Command & "//" & Side(2))
                    End Select
                ElseIf Command = "【標準グラフィック】" Or _
                    Command = "【入力成功時グラフィック】" Or _
                    Command = "【入力失敗時グラフィック】" Then
                    Dim MainName As String
                    Dim FaceName As String
                    ScriptSubList(CharIndex).Items.Add(TempScrptLine)
                    ' Offset 7 skips "//<メイン:", and the next line drops the final ">". For
                    ' example, "<メイン:m.png>,<フェイス:f.png>" becomes "m.png>,<フェイス:f.png", which
                    ' splits at the 8-character ">,<フェイス:" into "m.png" and "f.png".
                    TempScrptLine = TempScrptLine.Substring(SeparatorIndex + 7)
                    TempScrptLine = TempScrptLine.Remove(TempScrptLine.Length - 1)
                    SeparatorIndex = TempScrptLine.IndexOf(">,<フェイス:")
                    MainName = TempScrptLine.Remove(SeparatorIndex)
                    FaceName = TempScrptLine.Substring(SeparatorIndex + 8)
                    ScriptList(CharIndex).Items.Add(Command & "//" & "<メイン:" & GetFileName(MainName, True) & ">,<フェイス:" & GetFileName(FaceName, True) & ">")
                ElseIf Command = "【入力成功時メッセージ】" Or _
                    Command = "【入力失敗時メッセージ】" Then
                    Dim BoxEndFlag As Boolean
                    Dim TempBoxScript As String
                    Dim TempScriptMessage As String
                    ScriptSubList(CharIndex).Items.Add(TempScrptLine)
                    ' Offset 4 skips //<" and the final ">" is dropped. What remains is entries of
                    ' the form text":path, joined by >,<".
                    TempScrptLine = TempScrptLine.Substring(SeparatorIndex + 4)
                    TempScrptLine = TempScrptLine.Remove(TempScrptLine.Length - 1)
                    BoxEndFlag = False
                    TempBoxScript = Command & "//" & "<"""
                    ' Each pass cuts one entry at the next >,<" and copies its text up to and
                    ' including ": unchanged, then runs the path through GetFileName. The last
                    ' entry has no separator and closes the display string with ">". For example,
                    ' "a":x.wav>,<"b":y.wav becomes
                    ' <"a":GetFileName(x.wav)>,<"b":GetFileName(y.wav)>.
                    Do While BoxEndFlag = False
                        SeparatorIndex = TempScrptLine.IndexOf(">,<""")
                        If SeparatorIndex > -1 Then
                            TempScriptMessage = TempScrptLine.Remove(SeparatorIndex)
                            TempScrptLine = TempScrptLine.Substring(SeparatorIndex + 4)
                            SeparatorIndex = TempScriptMessage.IndexOf(""":")
                            TempBoxScript = TempBoxScript & TempScriptMessage.Remove(SeparatorIndex) & """:"
                            TempBoxScript = TempBoxScript & GetFileName(TempScriptMessage.Substring(SeparatorIndex + 2), True) & ">,<"""
                        Else
                            SeparatorIndex = TempScrptLine.IndexOf(""":")
                            TempBoxScript = TempBoxScript & TempScrptLine.Remove(SeparatorIndex) & """:"
                            TempBoxScript = TempBoxScript & GetFileName(TempScrptLine.Substring(SeparatorIndex + 2), True) & ">"
                            BoxEndFlag = True
                        End If
                    Loop
                    ScriptList(CharIndex).Items.Add(TempBoxScript)
                Else
                    ' For any other command, the display line shows GetFileName of the argument
                    ' and the raw list gets Command//argument, which equals the original item.
                    TempScrptLine = TempScrptLine.Substring(SeparatorIndex + 2)
                    ScriptList(CharIndex).Items.Add(Command & "//" & GetFileName(TempScrptLine, True))
                    ScriptSubList(CharIndex).Items.Add(Command & "//" & TempScrptLine)
                End If
                ' Step past the item and its "$$" terminator before the next pass.
                ScriptLine = ScriptLine.Substring(FindIndex + 2)
            ElseIf FindIndex = -1 Then
                EndFlag = True
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Writes the current label's edited lines back and adds an empty label right after it. The
    ''' current block is rebuilt from ScriptSubList rather than taken from the stored script, so
    ''' edits not yet saved are kept. The new empty block follows it and TempScript2 closes the
    ''' string. The name goes into LabelList after the index held in the SelectedLabelIndex field,
    ''' matching its place in the script.
    ''' </summary>
    Private Sub LabelAddBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim CharIndex As Short = CType(CType(sender, Button).Tag, Short)
        Dim LabelNameEditForm As New LabelNameEditForm(CharIndex, 0)
        Dim EventIndex As Integer
        Dim BefLabelName As String
        Dim InputScript As String
        Dim i As Integer

        LabelNameEditForm.LabelName = ""
        ' Nothing changes unless the dialog sets OkBtnClickFlag; the empty LabelName is only its
        ' starting value.
        LabelNameEditForm.ShowDialog()
        If LabelNameEditForm.OkBtnClickFlag = True Then
            'ラベル追加用スクリプトを作成
            EventIndex = EventList(CharIndex).SelectedIndex
            BefLabelName = CType(LabelList(CharIndex).Items(LabelList(CharIndex).SelectedIndex), String)
            InputScript = "<label " & BefLabelName & ">$$"
            For i = 0 To ScriptSubList(CharIndex).Items.Count - 1
                InputScript = InputScript & CType(ScriptSubList(CharIndex).Items(i), String) & "$$"
            Next
            InputScript = InputScript & "</label " & BefLabelName & ">$$"


            'スクリプト追記
            ps.EventScript(CharIndex)(EventIndex) = TempScript1(CharIndex) & _
                InputScript & "<label " & LabelNameEditForm.LabelName & ">$$" & _
                "</label " & LabelNameEditForm.LabelName & ">$$" & TempScript2(CharIndex)

            'ラベルリスト更新
            LabelList(CharIndex).Items.Insert(SelectedLabelIndex(CharIndex) + 1, LabelNameEditForm.LabelName)
            LabelList(CharIndex).SelectedIndex = SelectedLabelIndex(CharIndex) + 1
            ' Enables the rename, delete and move controls, which LabelDelBtn_Click disables once
            ' one label or none remains.
            SetLabelEditBtnEnabled(CharIndex, True)
        End If

        ' Dispose runs whether or not OK was pressed.
        LabelNameEditForm.Dispose()
    End Sub

    ''' <summary>
    ''' Turns the rename, delete and move controls of one character slot on or off together.
    ''' </summary>
    Private Sub SetLabelEditBtnEnabled(ByVal CharIndex As Short, ByVal eValue As Boolean)
        LabelEditBtn(CharIndex).Enabled = eValue
        LabelDelBtn(CharIndex).Enabled = eValue
        LabelMoveField(CharIndex).Enabled = eValue
    End Sub

    Private Sub LabelEditBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The button's Tag carries the character slot; the list's double click in the next handler
        ' reaches the same LabelNameEdit.
        Dim CharIndex As Short = CType(CType(sender, Button).Tag, Short)
        LabelNameEdit(CharIndex)
    End Sub

    Private Sub LabelList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim CharIndex As Short = CType(CType(sender, ListBox).Tag, Short)
        LabelNameEdit(CharIndex)
    End Sub

    ''' <summary>
    ''' Renames the selected label everywhere it is named: the tags and 【選択肢表示】 targets in the
    ''' current event's script, the route settings of every event, and the thumbnail settings. The
    ''' local SelectedLabelIndex hides the field of the same name, so the field is reached through
    ''' Me. The label "メイン" is refused with a message.
    ''' </summary>
    Private Sub LabelNameEdit(ByVal CharIndex As Short)
        Dim LabelNameEditForm As LabelNameEditForm
        Dim EventIndex As Integer
        Dim SelectedLabelIndex As Integer
        Dim BefLabelName As String


        SelectedLabelIndex = LabelList(CharIndex).SelectedIndex
        BefLabelName = CType(LabelList(CharIndex).Items(SelectedLabelIndex), String)

        'メインラベル判定
        If BefLabelName <> "メイン" Then
            LabelNameEditForm = New LabelNameEditForm(CharIndex, 1)
            LabelNameEditForm.LabelName = BefLabelName

            LabelNameEditForm.ShowDialog()

            If LabelNameEditForm.OkBtnClickFlag = True Then
                'ラベル名変更が成されているか判定
                If BefLabelName <> LabelNameEditForm.LabelName Then
                    EventIndex = EventList(CharIndex).SelectedIndex

                    'スクリプトのラベル名変更
                    ps.EventScript(CharIndex)(EventIndex) = CheckLabelEditScript(ps.EventScript(CharIndex)(EventIndex), BefLabelName, LabelNameEditForm.LabelName)

                    'ルート設定のラベル名変更
                    CheckLabelEditRouteSetting(CharIndex, EventIndex, BefLabelName, LabelNameEditForm.LabelName)

                    'おまけ（アルバム）設定のラベル名変更
                    ps.ThumbnailSetting(CharIndex) = CheckLabelEdit_ThumbnailSetting(CharIndex, BefLabelName, LabelNameEditForm.LabelName)

                    'ラベルリスト更新
                    Me.SelectedLabelIndex(CharIndex) = -1
                    ' The field is set to -1 and the item is replaced at the same index, so the
                    ' renamed label keeps its place. ScriptReSelectionFlag is raised just before
                    ' the selection is set again.
                    LabelList(CharIndex).Items.RemoveAt(SelectedLabelIndex)
                    LabelList(CharIndex).Items.Insert(SelectedLabelIndex, LabelNameEditForm.LabelName)
                    ScriptReSelectionFlag = True
                    LabelList(CharIndex).SelectedIndex = SelectedLabelIndex
                End If
            End If

            LabelNameEditForm.Dispose()
        Else
            MessageBox.Show("メインラベルは編集出来ません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the script item by item, renaming BefLabelName to AftLabelName in label tags and in
    ''' 【選択肢表示】 targets. Each copied item gets its "$$" back; text after the last "$$" is not
    ''' copied.
    ''' </summary>
    Private Function CheckLabelEditScript(ByVal ScriptLine As String, ByVal BefLabelName As String, ByVal AftLabelName As String) As String
        Dim ChangeScript As String = ""
        Dim EndFlag As Boolean = False
        Do While EndFlag = False
            Dim FindIndex As Integer = ScriptLine.IndexOf("$$")
            If FindIndex > -1 Then
                Dim TempScript As String = ScriptLine.Remove(FindIndex)
                ScriptLine = ScriptLine.Substring(FindIndex + 2)
                ' Items that contain "//" are commands. Only 【選択肢表示】 names labels, so every other
                ' command is copied unchanged.
                If TempScript.IndexOf("//") > -1 Then
                    If TempScript.IndexOf("【選択肢表示】//") = 0 Then
                        ' The first 11 characters are 【選択肢表示】//<", the prefix written back on the
                        ' next line. The rest is entries of the form text":label, joined by >,<"
                        ' and ended by ">".
                        TempScript = TempScript.Substring(11)
                        ChangeScript = ChangeScript & "【選択肢表示】//<"""
                        Dim ScriptEndFlag As Boolean = False
                        Do While ScriptEndFlag = False
                            FindIndex = TempScript.IndexOf(">,<""")
                            If FindIndex > -1 Then
                                Dim LabelScript As String = TempScript.Remove(FindIndex)
                                TempScript = TempScript.Substring(FindIndex + 4)
                                If CheckLabelName(LabelScript, BefLabelName) = True Then
                                    FindIndex = LabelScript.IndexOf(""":")
                                    ' Remove(FindIndex + 2) keeps the choice text and its ": so
                                    ' that only the label after it is replaced. For example,
                                    ' "Yes":A with A renamed to B becomes "Yes":B.
                                    ChangeScript = ChangeScript & LabelScript.Remove(FindIndex + 2) & AftLabelName & ">,<"""
                                Else
                                    ChangeScript = ChangeScript & LabelScript & ">,<"""
                                End If
                            Else
                                ' The last entry has no separator; its closing ">" is cut before
                                ' the compare and written back together with the item's "$$".
                                Dim LabelScript As String = TempScript.Remove(TempScript.Length - 1)
                                If CheckLabelName(LabelScript, BefLabelName) = True Then
                                    FindIndex = LabelScript.IndexOf(""":")
                                    ChangeScript = ChangeScript & LabelScript.Remove(FindIndex + 2) & AftLabelName & ">$$"
                                Else
                                    ChangeScript = ChangeScript & LabelScript & ">$$"
                                End If
                                ScriptEndFlag = True
                            End If
                        Loop
                    Else
                        ChangeScript = ChangeScript & TempScript & "$$"
                    End If
                Else
                    'ラベル名判定
                    If TempScript.IndexOf("<label ") = 0 Then
                        If TempScript.Substring(7).Remove(TempScript.Substring(7).Length - 1) = BefLabelName Then
                            ChangeScript = ChangeScript & "<label " & AftLabelName & ">" & "$$"
                        Else
                            ChangeScript = ChangeScript & TempScript & "$$"
                        End If
                    Else
                        If TempScript.Substring(8).Remove(TempScript.Substring(8).Length - 1) = BefLabelName Then
                            ChangeScript = ChangeScript & "</label " & AftLabelName & ">" & "$$"
                        Else
                            ChangeScript = ChangeScript & TempScript & "$$"
                        End If
                    End If
                End If
            Else
                EndFlag = True
            End If
        Loop

        Return ChangeScript
    End Function

    ''' <summary>
    ''' True when the text after the first ": equals EditLabelName exactly; for example, "Yes":A
    ''' matches A but not a.
    ''' </summary>
    Private Function CheckLabelName(ByVal TempScript As String, ByVal EditLabelName As String) As Boolean
        Dim LabelName As String
        Dim FindIndex As Integer = TempScript.IndexOf(""":")
        LabelName = TempScript.Substring(FindIndex + 2)

        If LabelName = EditLabelName Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Rewrites ps.RouteSetting for every event except "オープニング". Each route string starts with
    ''' "&lt;" and holds entries of the form Requirement :Label, joined by "&gt;,&lt;". Label names
    ''' a target label and is renamed only in the edited event's own routes. Requirement names
    ''' labels as Folder\Label, with Folder being the event name from EventList, so any match of
    ''' FolderName\BefLabelName is renamed in every event's routes.
    ''' </summary>
    Private Sub CheckLabelEditRouteSetting(ByVal CharIndex As Integer, ByVal EventIndex As Integer, ByVal BefLabelName As String, ByVal AftLabelName As String)
        Dim FolderName As String = CType(EventList(CharIndex).Items(EventIndex), String)

        For i As Integer = 0 To EventList(CharIndex).Items.Count - 1
            If CType(EventList(CharIndex).Items(i), String) <> "オープニング" Then
                Dim EndFlag As Boolean = False
                Dim TempRoute As String = ps.RouteSetting(CharIndex)(i)
                Dim TempRouteLine As String = ""
                Dim FindIndex As Integer
                Dim TempRequirement As String
                Dim TempLabelName As String
                Dim TempFolderName As String
                ' Dropping the leading "<" lets the split on ">,<" yield whole entries.
                TempRoute = TempRoute.Substring(1)

                Do While EndFlag = False
                    ' Each pass cuts one entry and appends it back wrapped in "<" and ">,". When
                    ' no ">,<" remains, the rest is appended after "<" unchanged, so the last
                    ' entry keeps its closing text but is not rewritten.
                    FindIndex = TempRoute.IndexOf(">,<")
                    If FindIndex > -1 Then
                        TempRequirement = TempRoute.Remove(FindIndex)
                        TempRoute = TempRoute.Substring(FindIndex + 3)
                        ' Empty entries are written back as "<>," so the positions of the other
                        ' entries stay the same.
                        If TempRequirement <> "" Then
                            FindIndex = TempRequirement.IndexOf(" :")
                            TempFolderName = TempRequirement.Remove(FindIndex)
                            TempLabelName = TempRequirement.Substring(FindIndex + 2)
                            If i = EventIndex Then
                                If TempLabelName = BefLabelName Then
                                    TempLabelName = AftLabelName
                                End If
                            End If
                            ' A requirement containing " And " is split only on " And ", because
                            ' that test comes before " Or ". For example, with FolderName ev1 and
                            ' A renamed to C, "ev1\A And ev2\B" becomes "ev1\C And ev2\B".
                            If TempFolderName.IndexOf(" And ") > -1 Then
                                TempRouteLine = TempRouteLine & "<" & CheckLabelEditRequirement(TempFolderName, FolderName & "\" & BefLabelName, FolderName & "\" & AftLabelName, " And ") & " :" & TempLabelName & ">,"
                            ElseIf TempFolderName.IndexOf(" Or ") > -1 Then
                                TempRouteLine = TempRouteLine & "<" & CheckLabelEditRequirement(TempFolderName, FolderName & "\" & BefLabelName, FolderName & "\" & AftLabelName, " Or ") & " :" & TempLabelName & ">,"
                            Else
                                ' A single requirement is renamed only when it equals
                                ' FolderName\BefLabelName in full.
                                If TempFolderName = FolderName & "\" & BefLabelName Then
                                    TempRouteLine = TempRouteLine & "<" & FolderName & "\" & AftLabelName & " :" & TempLabelName & ">,"
                                Else
                                    TempRouteLine = TempRouteLine & "<" & TempFolderName & " :" & TempLabelName & ">,"
                                End If
                            End If
                        Else
                            TempRouteLine = TempRouteLine & "<>,"
                        End If
                    Else
                        EndFlag = True
                        TempRouteLine = TempRouteLine & "<" & TempRoute
                    End If
                Loop
                ps.RouteSetting(CharIndex)(i) = TempRouteLine
            End If
        Next
    End Sub

    ''' <summary>
    ''' Splits Requirement on Logical, swaps each operand equal to BefRequirement for
    ''' AftRequirement, and joins the parts with the same Logical, so the order and count of
    ''' operands are kept. For example, "x Or y" with y renamed to z gives "x Or z". A string
    ''' without Logical is compared whole.
    ''' </summary>
    Private Function CheckLabelEditRequirement(ByVal Requirement As String, ByVal BefRequirement As String, ByVal AftRequirement As String, ByVal Logical As String) As String
        Dim CheckTempRequirement As Boolean = False
        Dim TempRequirement As String = ""
        Do While CheckTempRequirement = False
            Dim FindIndex As Integer = Requirement.IndexOf(Logical)
            If FindIndex > -1 Then
                Dim TempFolderName As String = Requirement.Remove(FindIndex)
                Requirement = Requirement.Substring(FindIndex + Logical.Length)
                If TempFolderName = BefRequirement Then
                    TempRequirement = TempRequirement & AftRequirement & Logical
                Else
                    TempRequirement = TempRequirement & TempFolderName & Logical
                End If
            Else
                If Requirement = BefRequirement Then
                    TempRequirement = TempRequirement & AftRequirement
                Else
                    TempRequirement = TempRequirement & Requirement
                End If
                CheckTempRequirement = True
            End If
        Loop

        Return TempRequirement
    End Function

    ''' <summary>
    ''' Column 2 holds Folder\Label and must contain "\" in every row, or Remove(-1) throws. Only
    ''' rows of the selected event are compared. Matching cells are updated in the grid first, so
    ''' the returned string and the grid agree.
    ''' </summary>
    Private Function CheckLabelEdit_ThumbnailSetting(ByVal CharIndex As Short, ByVal BefLabelName As String, ByVal AftLabelName As String) As String
        ' The first loop updates column 2 of the matching rows. The second loop writes every row
        ' as <column 0 :column 2>, and the final comma is cut. So two rows give "<a :e\A>,<b
        ' :e\B>", and an empty grid gives an empty string.
        Dim TempThumbnailSetting As String = ""
        For i As Integer = 0 To ThumbnailList(CharIndex).RowCount - 1
            Dim FindIndex As Integer = CType(ThumbnailList(CharIndex)(2, i).Value, String).IndexOf("\")
            Dim FolderName As String = CType(ThumbnailList(CharIndex)(2, i).Value, String).Remove(FindIndex)
            Dim TempLabelName As String = CType(ThumbnailList(CharIndex)(2, i).Value, String).Substring(FindIndex + 1)
            If FolderName = CType(EventList(CharIndex).Items(EventList(CharIndex).SelectedIndex), String) AndAlso TempLabelName = BefLabelName Then
                ThumbnailList(CharIndex)(2, i).Value = FolderName & "\" & AftLabelName
            End If
        Next

        For i As Integer = 0 To ThumbnailList(CharIndex).RowCount - 1
            TempThumbnailSetting = TempThumbnailSetting & "<" & CType(ThumbnailList(CharIndex)(0, i).Value, String) & " :" & CType(ThumbnailList(CharIndex)(2, i).Value, String) & ">,"
        Next
        If TempThumbnailSetting <> "" Then
            TempThumbnailSetting = TempThumbnailSetting.Remove(TempThumbnailSetting.Length - 1)
        End If

        Return TempThumbnailSetting
    End Function

    ''' <summary>
    ''' Deletes the selected label after a confirmation. It warns first when a 【選択肢表示】 item of the
    ''' current event, a route setting or a thumbnail row still refers to the label. The label "メイン"
    ''' is refused. Deletion removes the list item and then calls SaveScript, which rebuilds the
    ''' event script from TempScript1, the selected label's block if there is one, and TempScript2.
    ''' </summary>
    Private Sub LabelDelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim CharIndex As Short = CType(CType(sender, Button).Tag, Short)
        Dim SelectedEventIndex As Integer = EventList(CharIndex).SelectedIndex
        Dim LabelName As String
        Dim SelectedLabelIndex As Integer


        SelectedLabelIndex = LabelList(CharIndex).SelectedIndex
        LabelName = CType(LabelList(CharIndex).Items(SelectedLabelIndex), String)

        'メインラベル判定
        If LabelName <> "メイン" Then


            If MessageBox.Show(LabelName & " を削除しますか？", "インフォメーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' Stays True unless the user answers No to the reference warning.
                Dim CheckLabelKeepFlag As Boolean = True

                Dim TempScript As String = ps.EventScript(CharIndex)(SelectedEventIndex)
                Dim LabelRef As String = ""
                Dim EndFlag As Boolean = False
                Dim ItemCount As Integer = 0
                Dim FindIndex As Integer
                Dim TempScriptLine As String = TempScript
                ' Counts the "$$"-ended items first, so the For loop below takes exactly that many
                ' items from TempScript.
                Do While EndFlag = False
                    FindIndex = TempScriptLine.IndexOf("$$")
                    If FindIndex > -1 Then
                        ItemCount = ItemCount + 1
                        TempScriptLine = TempScriptLine.Substring(FindIndex + 2)
                    Else
                        EndFlag = True
                    End If
                Loop

                For i As Integer = 1 To ItemCount
                    FindIndex = TempScript.IndexOf("$$")
                    Dim TempLine As String = TempScript.Remove(FindIndex)
                    TempScript = TempScript.Substring(FindIndex + 2)
                    ' Only 【選択肢表示】 items can name a label in the script; the 11-character prefix
                    ' 【選択肢表示】//<" is skipped, as in CheckLabelEditScript.
                    If TempLine.IndexOf("【選択肢表示】//") = 0 Then
                        TempLine = TempLine.Substring(11)
                        EndFlag = False
                        Do While EndFlag = False
                            FindIndex = TempLine.IndexOf(">,<""")
                            If FindIndex > -1 Then
                                Dim LabelScript As String = TempLine.Remove(FindIndex)
                                TempLine = TempLine.Substring(FindIndex + 4)
                                If CheckLabelName(LabelScript, LabelName) = True Then
                                    LabelRef = "スクリプト【選択肢表示】"
                                    ' Exit For leaves both the Do loop and the For loop at the
                                    ' first reference found.
                                    Exit For
                                End If
                            Else
                                ' The last entry ends with ">", which is cut before the compare. A
                                ' match here ends the inner loop, and the LabelRef check below
                                ' then ends the For loop.
                                Dim LabelScript As String = TempLine.Remove(TempLine.Length - 1)
                                If CheckLabelName(LabelScript, LabelName) = True Then
                                    LabelRef = "スクリプト【選択肢表示】"
                                End If
                                EndFlag = True
                            End If
                        Loop
                        If LabelRef <> "" Then
                            Exit For
                        End If
                    End If

                Next

                'ルート
                If CheckLabelDelRouteSetting(CharIndex, SelectedEventIndex, LabelName) = True Then
                    If LabelRef <> "" Then
                        LabelRef = LabelRef & "、ルート設定"
                    Else
                        LabelRef = "ルート設定"
                    End If
                End If
                'おまけ（アルバム）
                If CheckLabelDel_ThumbnailSetting(CharIndex, LabelName) = True Then
                    If LabelRef <> "" Then
                        LabelRef = LabelRef & "、おまけ（アルバム）設定"
                    Else
                        LabelRef = "おまけ（アルバム）設定"
                    End If
                End If

                ' Answering No to this warning keeps the label; when there are no references, the
                ' first confirmation is enough.
                If LabelRef <> "" Then
                    If MessageBox.Show("このラベルは" & LabelRef & "で参照されています" & vbNewLine & _
                        "削除するとイベントが正常に動作しなくなる可能性がありますが、" & vbNewLine & _
                        "削除しますか？", "警告", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                        CheckLabelKeepFlag = False
                    End If
                End If

                If CheckLabelKeepFlag = True Then
                    'ラベルリストから削除
                    Me.SelectedLabelIndex(CharIndex) = -1
                    ' The item is removed before SaveScript runs, so SaveScript builds the script
                    ' from whatever label LabelList has selected at that point. With none
                    ' selected, it joins only TempScript1 and TempScript2, which leaves out the
                    ' deleted block.
                    LabelList(CharIndex).Items.RemoveAt(SelectedLabelIndex)

                    'スクリプト更新
                    SaveScript(CharIndex)

                    ' Selects the item now at the old index, or the previous one when the last
                    ' item was deleted; for example, deleting index 2 of 3 selects index 1.
                    If SelectedLabelIndex <= LabelList(CharIndex).Items.Count - 1 Then
                        LabelList(CharIndex).SelectedIndex = SelectedLabelIndex
                    Else
                        LabelList(CharIndex).SelectedIndex = SelectedLabelIndex - 1
                    End If

                    ' With one label or none left, rename, delete and move are disabled.
                    If LabelList(CharIndex).Items.Count <= 1 Then
                        SetLabelEditBtnEnabled(CharIndex, False)
                    End If
                End If
            End If
        Else
            MessageBox.Show("メインラベルは削除出来ません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Returns True at the first route entry, in any event except "オープニング", that refers to
    ''' DelLabelName. A reference is either the target label in the selected event's own routes, or
    ''' FolderName\DelLabelName in a requirement, alone or inside an " And " or " Or " list. Exit Do
    ''' ends the current route, and the flag check at the top of the For ends the scan.
    ''' </summary>
    Private Function CheckLabelDelRouteSetting(ByVal CharIndex As Integer, ByVal EventIndex As Integer, ByVal DelLabelName As String) As Boolean
        Dim FolderName As String = CType(EventList(CharIndex).Items(EventIndex), String)

        Dim CheckDelLabel As Boolean = False
        For i As Integer = 0 To EventList(CharIndex).Items.Count - 1
            If CheckDelLabel = True Then
                Exit For
            Else
                If CType(EventList(CharIndex).Items(i), String) <> "オープニング" Then
                    Dim EndFlag As Boolean = False
                    Dim TempRoute As String = ps.RouteSetting(CharIndex)(i)
                    Dim FindIndex As Integer
                    Dim TempRequirement As String
                    Dim TempLabelName As String
                    Dim TempFolderName As String
                    ' Uses the same route layout as CheckLabelEditRouteSetting: a leading "<" and
                    ' entries joined by ">,<".
                    TempRoute = TempRoute.Substring(1)

                    Do While EndFlag = False
                        FindIndex = TempRoute.IndexOf(">,<")
                        If FindIndex > -1 Then
                            TempRequirement = TempRoute.Remove(FindIndex)
                            TempRoute = TempRoute.Substring(FindIndex + 3)
                            If TempRequirement <> "" Then
                                FindIndex = TempRequirement.IndexOf(" :")
                                TempFolderName = TempRequirement.Remove(FindIndex)
                                TempLabelName = TempRequirement.Substring(FindIndex + 2)
                                If i = EventIndex Then
                                    If TempLabelName = DelLabelName Then
                                        CheckDelLabel = True
                                        Exit Do
                                    End If
                                End If
                                FindIndex = TempFolderName.IndexOf(" And ")
                                If FindIndex > -1 Then
                                    If CheckLabelDelRequirement(TempFolderName, FolderName & "\" & DelLabelName, " And ") = True Then
                                        CheckDelLabel = True
                                        Exit Do
                                    End If
                                Else
                                    FindIndex = TempFolderName.IndexOf(" Or ")
                                    If FindIndex > -1 Then
                                        If CheckLabelDelRequirement(TempFolderName, FolderName & "\" & DelLabelName, " Or ") = True Then
                                            CheckDelLabel = True
                                            Exit Do
                                        End If
                                    Else
                                        If TempFolderName = FolderName & "\" & DelLabelName Then
                                            CheckDelLabel = True
                                            Exit Do
                                        End If
                                    End If
                                End If
                            End If
                        Else
                            EndFlag = True
                        End If
                    Loop
                End If
            End If
        Next

        Return CheckDelLabel
    End Function

    ''' <summary>
    ''' True when any operand of Requirement, split on Logical, equals DelRequirement; it stops at
    ''' the first match. For example, "ev\A And ev\B" with DelRequirement "ev\B" returns True from
    ''' the last operand.
    ''' </summary>
    Private Function CheckLabelDelRequirement(ByVal Requirement As String, ByVal DelRequirement As String, ByVal Logical As String) As Boolean
        Dim CheckTempRequirement As Boolean = False
        Dim CheckDelLabel As Boolean = False
        Do While CheckTempRequirement = False
            Dim FindIndex As Integer = Requirement.IndexOf(Logical)
            If FindIndex > -1 Then
                Dim TempLabelName As String = Requirement.Remove(FindIndex)
                Requirement = Requirement.Substring(FindIndex + Logical.Length)
                If TempLabelName = DelRequirement Then
                    CheckDelLabel = True
                    CheckTempRequirement = True
                End If
            Else
                If Requirement = DelRequirement Then
                    CheckDelLabel = True
                End If
                CheckTempRequirement = True
            End If
        Loop

        Return CheckDelLabel
    End Function

    ''' <summary>
    ''' Compares column 2 with the selected event's folder and the label name.
    ''' </summary>
    Private Function CheckLabelDel_ThumbnailSetting(ByVal CharIndex As Short, ByVal DelLabelName As String) As Boolean
        ' Stops at the first matching row; as in CheckLabelEdit_ThumbnailSetting, every column 2
        ' value must contain "\".
        Dim CheckDelLabel As Boolean = False
        For i As Integer = 0 To ThumbnailList(CharIndex).RowCount - 1
            Dim FindIndex As Integer = CType(ThumbnailList(CharIndex)(2, i).Value, String).IndexOf("\")
            Dim FolderName As String = CType(ThumbnailList(CharIndex)(2, i).Value, String).Remove(FindIndex)
            Dim TempLabelName As String = CType(ThumbnailList(CharIndex)(2, i).Value, String).Substring(FindIndex + 1)
            If FolderName = CType(EventList(CharIndex).Items(EventList(CharIndex).SelectedIndex), String) AndAlso TempLabelName = DelLabelName Then
                CheckDelLabel = True
                Exit For
            End If
        Next

        Return CheckDelLabel
    End Function

    ''' <summary>
    ''' Writes the current label's lines back into the selected event's script: "&lt;label
    ''' Name&gt;$$", then every ScriptSubList item followed by "$$", then "&lt;/label Name&gt;$$",
    ''' all wrapped by TempScript1 and TempScript2 from LoadScriptLine. Those two parts must come
    ''' from the same event, or the result mixes two scripts. With no label selected, only
    ''' TempScript1 and TempScript2 are joined.
    ''' </summary>
    Private Sub SaveScript(ByVal CharIndex As Short)
        Dim FileString As String
        Dim SelectedLabelIndex As Integer = LabelList(CharIndex).SelectedIndex


        'スクリプト作成
        If SelectedLabelIndex > -1 Then
            Dim LabelName As String = CType(LabelList(CharIndex).Items(SelectedLabelIndex), String)
            FileString = "<label " & LabelName & ">$$"
            For i As Integer = 0 To ScriptSubList(CharIndex).Items.Count - 1
                FileString = FileString & CType(ScriptSubList(CharIndex).Items(i), String) & "$$"
            Next
            FileString = FileString & "</label " & LabelName & ">$$"
        Else
            FileString = ""
        End If

        FileString = TempScript1(CharIndex) & FileString & TempScript2(CharIndex)

        ps.EventScript(CharIndex)(EventList(CharIndex).SelectedIndex) = FileString
    End Sub

    ''' <summary>
    ''' Moves the selected label's block in front of the previous label's block in ps.EventScript
    ''' and swaps the two names in LabelList. Example with block A followed by block B, and B
    ''' selected: TempAftScript gets A, TempBefScript gets B, and the remainder becomes A alone. B
    ''' is then inserted before "&lt;label A&gt;$$", giving B followed by A. The first label cannot
    ''' move, and a message is shown instead.
    ''' </summary>
    Private Sub LabelUpBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim CharIndex As Short = CType(CType(sender, Button).Tag, Short)
        Dim SelectedLabelIndex As Integer = LabelList(CharIndex).SelectedIndex

        If SelectedLabelIndex > 0 Then
            Dim TempScript As String = ps.EventScript(CharIndex)(EventList(CharIndex).SelectedIndex)
            Dim FindIndex As Integer
            Dim TempLabelScript As String = "<label " & CType(LabelList(CharIndex).Items(SelectedLabelIndex), String) & ">$$"
            FindIndex = TempScript.IndexOf(TempLabelScript)
            Dim TempAftScript As String = TempScript.Remove(FindIndex)
            TempScript = TempScript.Substring(FindIndex)
            Dim TempNxtScript As String = "</label " & CType(LabelList(CharIndex).Items(SelectedLabelIndex), String) & ">$$"
            FindIndex = TempScript.IndexOf(TempNxtScript)
            Dim TempBefScript As String
            ' When the block's closing tag ends the script, the whole remainder is the block;
            ' otherwise the text after the tag is cut off.
            If FindIndex + TempNxtScript.Length > TempScript.Length - 1 Then
                TempBefScript = TempScript
            Else
                TempBefScript = TempScript.Remove(FindIndex + TempNxtScript.Length)
            End If
            ' With the block taken out, the rest of the script is the text before it joined to the
            ' text after it.
            TempScript = TempScript.Substring(FindIndex + TempNxtScript.Length)
            TempScript = TempAftScript & TempScript
            TempLabelScript = "<label " & CType(LabelList(CharIndex).Items(SelectedLabelIndex - 1), String) & ">$$"
            FindIndex = TempScript.IndexOf(TempLabelScript)
            TempAftScript = TempScript.Remove(FindIndex)
            TempScript = TempScript.Substring(FindIndex)
            ' The block goes right before the previous label's opening tag, so anything that lay
            ' between the two blocks now follows the previous label's block.
            TempScript = TempAftScript & TempBefScript & TempScript
            ps.EventScript(CharIndex)(EventList(CharIndex).SelectedIndex) = TempScript

            ' The field is cleared and the name is moved up one place in the list to match the
            ' script. ScriptReSelectionFlag is raised before the selection follows the moved
            ' label.
            Me.SelectedLabelIndex(CharIndex) = -1
            Dim LabelName As String = CType(LabelList(CharIndex).Items(SelectedLabelIndex), String)
            LabelList(CharIndex).Items.RemoveAt(SelectedLabelIndex)
            LabelList(CharIndex).Items.Insert(SelectedLabelIndex - 1, LabelName)
            ScriptReSelectionFlag = True
            LabelList(CharIndex).SelectedIndex = SelectedLabelIndex - 1
        Else
            MessageBox.Show(CType(LabelList(CharIndex).Items(SelectedLabelIndex), String) & " を移動できません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

End Class
