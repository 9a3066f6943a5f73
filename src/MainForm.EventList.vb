' Lets the user edit a per-character list of scenario events in the form: adding, renaming,
' deleting and reordering events, and showing each event's labels. Each event handler takes the
' character index from the sender's Tag and uses it to pick the matching controls from the control
' arrays. Entries in ps.EventName, ps.EventScript and ps.RouteSetting are kept
' position-for-position with EventList items, so every insert, delete and swap updates all three
' arrays and the ListBox together. Renames rewrite the "Event\Flag" references held in the
' requirement grids, the route strings and the thumbnail grid, and deletions only warn about them.
' SelectedEventIndex, SelectedLabelIndex and two reselection flags chain EventList selection into
' label loading and then script loading.
Partial Public Class MainForm
    Inherits Form

    'シナリオ編集部関連変数
    Public WinEventReqList() As DataGridView
    ''' <summary>
    ''' Holds one grid per character, indexed by the character index that each handler reads from
    ''' its control's Tag; column 2 of each row holds an event name.
    ''' </summary>
    Public LoseEventReqList() As DataGridView
    Public ThumbnailList() As DataGridView
    ''' <summary>
    ''' The item at position i in EventList(c) must name the same event as ps.EventName(c)(i),
    ''' ps.EventScript(c)(i) and ps.RouteSetting(c)(i).
    ''' </summary>
    Public EventList() As ListBox
    Public EventEditBtn(), EventDelBtn() As Button
    Public LabelList() As ListBox
    Public ScriptList() As ListBox
    Public ScriptSubList() As ListBox
    ''' <summary>
    ''' Set before an event is reselected after a rename or move, so EventList_SelectedIndexChanged
    ''' restores the previously selected label instead of jumping to label 0; the handler clears it
    ''' again.
    ''' </summary>
    Dim LabelReSelectionFlag As Boolean
    ''' <summary>
    ''' Set by EventList_SelectedIndexChanged while it restores a label, so
    ''' LabelList_SelectedIndexChanged restores the previous script-line selection; cleared there.
    ''' </summary>
    Dim ScriptReSelectionFlag As Boolean

    'シナリオ編集部----------------------------------------------------
    Private Sub EventList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim CharIndex As Short = CType(sender, ListBox).Tag
        Dim SelectIndexBackup As Integer

        ' Does nothing when the selection matches SelectedEventIndex. Callers set
        ' SelectedEventIndex to -1 first when they need a reload at the same index.
        If SelectedEventIndex(CharIndex) <> EventList(CharIndex).SelectedIndex Then
            SelectedEventIndex(CharIndex) = EventList(CharIndex).SelectedIndex
            ' Keeps the old label index for a possible restore, then sets SelectedLabelIndex to -1
            ' so that assigning any label index below, even the same one, triggers
            ' LabelList_SelectedIndexChanged and reloads the script lines.
            SelectIndexBackup = SelectedLabelIndex(CharIndex)
            SelectedLabelIndex(CharIndex) = -1


            ' Rebuilds the label list from the newly selected event's script. The label handler
            ' then reads the same ps.EventScript entry through EventList's SelectedIndex.
            LoadLabelList(CharIndex, ps.EventScript(CharIndex)(EventList(CharIndex).SelectedIndex))

            If LabelReSelectionFlag Then
                ' Must be set before the label index is assigned, because that assignment runs
                ' LabelList_SelectedIndexChanged synchronously, and that handler reads the flag.
                ScriptReSelectionFlag = True
                LabelList(CharIndex).SelectedIndex = SelectIndexBackup
                LabelReSelectionFlag = False
            Else
                LabelList(CharIndex).SelectedIndex = 0
            End If


            ' Label edit buttons are enabled only when the event has more than one label; with one
            ' or none they are disabled.
            If LabelList(CharIndex).Items.Count <= 1 Then
                SetLabelEditBtnEnabled(CharIndex, False)
            Else
                SetLabelEditBtnEnabled(CharIndex, True)
            End If
        End If
    End Sub

    'Event追加
    Private Sub EventAddBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim CharIndex As Short = CType(sender, System.Windows.Forms.Button).Tag
        Dim i As Integer
        Dim EventCount As Integer

        ' A new event starts with an empty name; nothing changes unless the dialog reports OK.
        Dim ENEF As New EventNameEditForm(CharIndex, 0)
        ENEF.EventName = ""

        ENEF.ShowDialog()

        If ENEF.OkBtnClickFlag Then
            ' EventCount is the old number of events. Passing it as the new upper bound to ReDim
            ' Preserve grows each array by exactly one element.
            EventCount = EventList(CharIndex).Items.Count

            With ps
                ReDim Preserve .EventName(CharIndex)(EventCount)
                ReDim Preserve .EventScript(CharIndex)(EventCount)
                ReDim Preserve .RouteSetting(CharIndex)(EventCount)
            End With

            ' The new event always lands at SelectedEventIndex+1. Example: with 5 events and index
            ' 2 selected, the arrays grow to 0..5, the loop moves 4→5 then 3→4, and the new entry
            ' goes into slot 3. If the last item is selected, the Else branch writes slot
            ' EventCount, which is the same position. If nothing is selected (-1), everything
            ' shifts and the event goes to slot 0.
            If SelectedEventIndex(CharIndex) < EventList(CharIndex).Items.Count - 1 Then
                For i = EventCount - 1 To SelectedEventIndex(CharIndex) + 1 Step -1
                    ps.EventName(CharIndex)(i + 1) = ps.EventName(CharIndex)(i)
                    ps.EventScript(CharIndex)(i + 1) = ps.EventScript(CharIndex)(i)
                    ps.RouteSetting(CharIndex)(i + 1) = ps.RouteSetting(CharIndex)(i)
                Next i

                ps.EventName(CharIndex)(SelectedEventIndex(CharIndex) + 1) = ENEF.EventName
                ' New events get a script with one empty "メイン" label (lines are separated by
                ' "$$"). Their route string has ten empty entries and a final entry whose
                ' destination is メイン.
                ps.EventScript(CharIndex)(SelectedEventIndex(CharIndex) + 1) = "<label メイン>$$" & "</label メイン>$$"
                ps.RouteSetting(CharIndex)(SelectedEventIndex(CharIndex) + 1) = "<>,<>,<>,<>,<>,<>,<>,<>,<>,<>,< :メイン>"
            Else
                ps.EventName(CharIndex)(EventCount) = ENEF.EventName
                ps.EventScript(CharIndex)(EventCount) = "<label メイン>$$" & "</label メイン>$$"
                ps.RouteSetting(CharIndex)(EventCount) = "<>,<>,<>,<>,<>,<>,<>,<>,<>,<>,< :メイン>"
            End If

            ' The ListBox item is inserted at the same position as the array slot. Selecting it
            ' then loads its labels through EventList_SelectedIndexChanged, because the new index
            ' differs from SelectedEventIndex.
            EventList(CharIndex).Items.Insert(SelectedEventIndex(CharIndex) + 1, ENEF.EventName)
            EventList(CharIndex).SelectedIndex = SelectedEventIndex(CharIndex) + 1
            SetEventEditBtnEnabled(CharIndex, True)
        End If

        ENEF.Dispose()
    End Sub


    ''' <summary>
    ''' Edit and delete are enabled or disabled together for a character.
    ''' </summary>
    Private Sub SetEventEditBtnEnabled(ByVal CharIndex As Short, ByVal eValue As Boolean)
        EventEditBtn(CharIndex).Enabled = eValue
        EventDelBtn(CharIndex).Enabled = eValue
    End Sub

    ' Event名前編集（押しボタン）
    Private Sub EventEditBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim CharIndex As Short = CType(sender, System.Windows.Forms.Button).Tag
        EventNameEdit(CharIndex)
    End Sub

    ' Event名前編集（ダブルクリック）
    Private Sub EventList_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim CharIndex As Short = CType(sender, System.Windows.Forms.Control).Tag
        EventNameEdit(CharIndex)
    End Sub


    ' Event名前編集
    Private Sub EventNameEdit(ByVal CharIndex As Short)
        Dim CurEventName As String
        Dim SelectedIndex As Integer

        SelectedIndex = EventList(CharIndex).SelectedIndex
        ' Assumes an item is selected; the name is read from the ListBox rather than from
        ' ps.EventName, though the two are kept equal.
        CurEventName = CType(EventList(CharIndex).Items(SelectedIndex), String)

        ' The three fixed events, opening, ending and game over, cannot be renamed; the same three
        ' are refused by EventDelBtn_Click.
        If CurEventName <> "オープニング" And CurEventName <> "エンディング" And CurEventName <> "ゲームオーバー" Then
            Dim ENEF As New EventNameEditForm(CharIndex, 1)
            ENEF.EventName = CurEventName

            ENEF.ShowDialog()

            If ENEF.OkBtnClickFlag Then
                If CurEventName <> ENEF.EventName Then
                    ' Every reference to the old name is rewritten before ps.EventName changes:
                    ' win and lose requirement grids (which also return their rebuilt storage
                    ' strings), every event's route string, and the thumbnail grid.
                    ps.WinEventReq(CharIndex) = CheckEventEdit_EventReq(WinEventReqList(CharIndex), CurEventName, ENEF.EventName)
                    ps.LoseEventReq(CharIndex) = CheckEventEdit_EventReq(LoseEventReqList(CharIndex), CurEventName, ENEF.EventName)
                    CheckEventEditRouteSetting(CharIndex, CurEventName, ENEF.EventName)
                    ps.ThumbnailSetting(CharIndex) = CheckEventEdit_ThumbnailSetting(CharIndex, CurEventName, ENEF.EventName)

                    ps.EventName(CharIndex)(SelectedIndex) = ENEF.EventName
                    ' Setting -1 before the item is replaced has two effects. If removing the
                    ' selected item clears the selection, the handler sees -1 = -1 and ignores it.
                    ' Reselecting SelectedIndex afterwards then differs, so labels reload.
                    SelectedEventIndex(CharIndex) = -1
                    EventList(CharIndex).Items.RemoveAt(SelectedIndex)
                    EventList(CharIndex).Items.Insert(SelectedIndex, ENEF.EventName)

                    ' Keeps the user's label selection, and through it the script-line selection,
                    ' across the rename.
                    LabelReSelectionFlag = True
                    EventList(CharIndex).SelectedIndex = SelectedIndex
                End If
            End If

            ENEF.Dispose()
        Else
            MessageBox.Show(CurEventName & "は編集出来ません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Updates column 2 of the grid in place, then serialises every row as "&lt;col0,col2&gt;"
    ''' joined by ",". Example: rows (a,E1),(b,E2) build "a,E1&gt;,&lt;b,E2&gt;,&lt;". Dropping the
    ''' last two characters and prefixing "&lt;" gives "&lt;a,E1&gt;,&lt;b,E2&gt;".
    ''' </summary>
    Private Function CheckEventEdit_EventReq(ByVal EventReqList As DataGridView, ByVal BefEventName As String, ByVal AftEventName As String) As String
        Dim i, j As Integer
        Dim tmp As String

        For i = 0 To EventReqList.RowCount - 1
            If CType(EventReqList(2, i).Value, String) = BefEventName Then
                EventReqList(2, i).Value = AftEventName
            End If
        Next i

        'ProjectSetting保存用文字列生成
        tmp = ""
        For j = 0 To EventReqList.RowCount - 1
            tmp &= CStr(EventReqList(0, j).Value) & "," & CStr(EventReqList(2, j).Value) & ">,<"
        Next j

        'はみ出した2文字分空けて返す
        Return "<" & tmp.Remove(tmp.Length - 2)
    End Function

    ''' <summary>
    ''' Route strings look like "&lt;cond :dest&gt;,&lt;cond :dest&gt;,...", where cond is
    ''' "Event\Flag" terms joined by " And " or " Or ". The opening event is skipped, matching
    ''' RouteSetBtn_Click, which refuses to give it a route setting.
    ''' </summary>
    Private Sub CheckEventEditRouteSetting(ByVal CharIndex As Integer, ByVal BefEventName As String, ByVal AftEventName As String)
        Dim i As Integer
        Dim tmp As String
        Dim holder As String
        Dim EndFlag As Boolean
        Dim TmpRouteSettingLine As String
        Dim eValue As Integer
        Dim eValue2 As String
        Dim ReqEventName As String
        Dim DesEventSet As String
        Dim DesFlagName As String

        For i = 0 To EventList(CharIndex).Items.Count - 1
            If CType(EventList(CharIndex).Items(i), String) <> "オープニング" Then
                EndFlag = False
                TmpRouteSettingLine = ps.RouteSetting(CharIndex)(i)
                holder = ""

                'はみ出している最初の1文字目 "<" を削除
                TmpRouteSettingLine = TmpRouteSettingLine.Substring(1)

                Do While EndFlag = False
                    'イベント1個切り分け
                    eValue = TmpRouteSettingLine.IndexOf(">,<")

                    If eValue > -1 Then
                        tmp = TmpRouteSettingLine.Remove(eValue)
                        TmpRouteSettingLine = TmpRouteSettingLine.Substring(eValue + 3)

                        ' Empty entries are written back as "<>," so the entry count and positions
                        ' in the string stay the same.
                        If tmp <> "" Then
                            eValue = tmp.IndexOf(" :")
                            eValue2 = tmp.Remove(eValue)
                            DesEventSet = tmp.Substring(eValue + 2)

                            ' When " And " is present, terms are split only on " And "; " Or " is
                            ' checked only if no " And " occurs.
                            If eValue2.IndexOf(" And ") > -1 Then
                                holder &= "<" & CheckEventEditRequirement(eValue2, BefEventName, AftEventName, " And ") & " :" & DesEventSet & ">,"
                            ElseIf eValue2.IndexOf(" Or ") > -1 Then
                                holder &= "<" & CheckEventEditRequirement(eValue2, BefEventName, AftEventName, " Or ") & " :" & DesEventSet & ">,"
                            Else
                                ' A single-term condition is split at its first backslash. Only
                                ' the event part is compared, and the flag part is kept.
                                eValue = eValue2.IndexOf("\")
                                ReqEventName = eValue2.Remove(eValue)
                                DesFlagName = eValue2.Substring(eValue + 1)

                                If ReqEventName = BefEventName Then
                                    holder &= "<" & AftEventName & "\" & DesFlagName & " :" & DesEventSet & ">,"
                                Else
                                    holder &= "<" & eValue2 & " :" & DesEventSet & ">,"
                                End If
                            End If
                        Else
                            holder &= "<>,"
                        End If

                    Else
                        ' Text after the last separator is appended unchanged, with its own
                        ' closing ">". Example: "<A\f And B\g :X>,< :メイン>" renamed A→C becomes
                        ' "<C\f And B\g :X>,< :メイン>".
                        holder &= "<" & TmpRouteSettingLine
                        EndFlag = True
                    End If
                Loop

                ps.RouteSetting(CharIndex)(i) = holder
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Walks the terms separated by Logical. Each term's event part, the text before its first
    ''' backslash, is replaced when it equals BefEventName, and each separator is put back. Example:
    ''' "A\f1 Or B\f2" with A→C gives "C\f1 Or B\f2". The last term is handled in the Else branch,
    ''' which ends the loop.
    ''' </summary>
    Private Function CheckEventEditRequirement(ByVal Requirement As String, ByVal BefEventName As String, ByVal AftEventName As String, ByVal Logical As String) As String
        Dim EndFlag As Boolean = False
        Dim HoldString As String = ""
        Dim ReqEventName As String
        Dim ReqFlagName As String
        Dim tmp1 As String
        Dim eValue As Integer

        Do While EndFlag = False
            eValue = Requirement.IndexOf(Logical)

            If eValue > -1 Then
                tmp1 = Requirement.Remove(eValue)
                Requirement = Requirement.Substring(eValue + Logical.Length)
                eValue = tmp1.IndexOf("\")
                ReqEventName = tmp1.Remove(eValue)
                ReqFlagName = tmp1.Substring(eValue + 1)

                If ReqEventName = BefEventName Then
                    HoldString &= AftEventName & "\" & ReqFlagName & Logical
                Else
                    HoldString &= tmp1 & Logical
                End If
            Else
                eValue = Requirement.IndexOf("\")
                ReqEventName = Requirement.Remove(eValue)
                ReqFlagName = Requirement.Substring(eValue + 1)

                If ReqEventName = BefEventName Then
                    HoldString &= AftEventName & "\" & ReqFlagName
                Else
                    HoldString &= Requirement
                End If

                EndFlag = True
            End If
        Loop

        Return HoldString
    End Function

    ''' <summary>
    ''' Column 2 of each thumbnail row holds "Event\Flag". Rows whose event part matches are
    ''' rewritten, keeping the flag. The grid is then serialised as "&lt;col0 :col2&gt;" entries
    ''' joined by ",".
    ''' </summary>
    Private Function CheckEventEdit_ThumbnailSetting(ByVal CharIndex As Short, ByVal BefEventName As String, ByVal AftEventName As String) As String
        Dim i As Integer
        Dim ReqEventName As String
        Dim DesFlagName As String
        Dim eValue As Integer
        Dim tmp As String

        For i = 0 To ThumbnailList(CharIndex).RowCount - 1
            eValue = CType(ThumbnailList(CharIndex)(2, i).Value, String).IndexOf("\")
            ReqEventName = CType(ThumbnailList(CharIndex)(2, i).Value, String).Remove(eValue)
            DesFlagName = CType(ThumbnailList(CharIndex)(2, i).Value, String).Substring(eValue + 1)

            If BefEventName = ReqEventName Then
                ThumbnailList(CharIndex)(2, i).Value = AftEventName & "\" & DesFlagName
            End If
        Next i

        tmp = ""

        For i = 0 To ThumbnailList(CharIndex).RowCount - 1
            tmp &= "<" & CType(ThumbnailList(CharIndex)(0, i).Value, String) & " :" & CType(ThumbnailList(CharIndex)(2, i).Value, String) & ">,"
        Next i

        ' Drops the trailing comma; an empty grid returns an empty string.
        If tmp <> "" Then tmp = tmp.Remove(tmp.Length - 1)

        Return tmp
    End Function


    'Event削除
    Private Sub EventDelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim CharIndex As Short = CType(sender, System.Windows.Forms.Button).Tag
        Dim CurEventName As String
        Dim SelectedIndex As Integer
        Dim EventDelCheck As DialogResult
        Dim ReferenceFlag As Boolean
        Dim tmp As String
        Dim i As Integer

        SelectedIndex = EventList(CharIndex).SelectedIndex
        CurEventName = CType(EventList(CharIndex).Items(SelectedIndex), String)

        If CurEventName <> "オープニング" And CurEventName <> "エンディング" And CurEventName <> "ゲームオーバー" Then
            EventDelCheck = MessageBox.Show(CurEventName & " を削除しますか？", "インフォメーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If EventDelCheck = DialogResult.Yes Then
                ' ReferenceFlag here means "go ahead with deletion"; it turns False only if the
                ' user declines the reference warning.
                ReferenceFlag = True
                tmp = ""

                '参照されているか確認
                If CheckEventDel_EventReq(CharIndex, CurEventName) Then
                    tmp = "イベント発生条件"
                End If

                If CheckEventDelRouteSetting(CharIndex, CurEventName) Then
                    If tmp <> "" Then
                        tmp &= "、ルート設定"
                    Else
                        tmp = "ルート設定"
                    End If
                End If

                If CheckEventDel_ThumbnailSetting(CharIndex, CurEventName) Then
                    If tmp <> "" Then
                        tmp &= "、おまけ（アルバム）設定"
                    Else
                        tmp = "おまけ（アルバム）設定"
                    End If
                End If

                If tmp <> "" Then
                    EventDelCheck = MessageBox.Show("このイベントは" & tmp & "で参照されています" & vbCrLf _
                                                  & "削除するとイベントが正常に動作しなくなる可能性がありますが、" & vbCrLf _
                                                  & "削除しますか？", "警告", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                    If EventDelCheck = DialogResult.No Then
                        ReferenceFlag = False
                    End If
                End If

                If ReferenceFlag Then
                    ' Entries after the deleted one are shifted down one slot before the arrays
                    ' are shrunk. Example: with 6 events, deleting index 2 moves 3→2, 4→3 and 5→4,
                    ' and the arrays are cut to upper bound 4.
                    If SelectedIndex < EventList(CharIndex).Items.Count - 1 Then
                        For i = SelectedIndex To EventList(CharIndex).Items.Count - 2
                            ps.EventName(CharIndex)(i) = ps.EventName(CharIndex)(i + 1)
                            ps.EventScript(CharIndex)(i) = ps.EventScript(CharIndex)(i + 1)
                            ps.RouteSetting(CharIndex)(i) = ps.RouteSetting(CharIndex)(i + 1)
                        Next i
                    End If

                    ' Same -1 guard as in EventNameEdit, so the reselection below reloads the
                    ' labels of whichever event now occupies the slot.
                    SelectedEventIndex(CharIndex) = -1
                    EventList(CharIndex).Items.RemoveAt(SelectedIndex)
                    ' Items.Count has already dropped by one, so Count-1 is the new upper bound
                    ' and the arrays again match the list.
                    ReDim Preserve ps.EventName(CharIndex)(EventList(CharIndex).Items.Count - 1)
                    ReDim Preserve ps.EventScript(CharIndex)(EventList(CharIndex).Items.Count - 1)
                    ReDim Preserve ps.RouteSetting(CharIndex)(EventList(CharIndex).Items.Count - 1)

                    ' Keeps the same position selected, or moves to the previous item when the
                    ' last one was deleted.
                    If SelectedIndex <= EventList(CharIndex).Items.Count - 1 Then
                        EventList(CharIndex).SelectedIndex = SelectedIndex
                    Else
                        EventList(CharIndex).SelectedIndex = SelectedIndex - 1
                    End If


                    ' With three or fewer events left (the number of protected names), edit and
                    ' delete are disabled.
                    If EventList(CharIndex).Items.Count <= 3 Then
                        SetEventEditBtnEnabled(CharIndex, False)
                    End If
                End If
            End If
        Else
            MessageBox.Show(CurEventName & "は削除出来ません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Parses route strings the same way as CheckEventEditRouteSetting and stops at the first
    ''' condition whose event part equals DelEventName. Text after the last "&gt;,&lt;" separator is
    ''' not examined.
    ''' </summary>
    Private Function CheckEventDelRouteSetting(ByVal CharIndex As Integer, ByVal DelEventName As String) As Boolean
        Dim i As Integer
        Dim EndFlag As Boolean
        Dim TmpRouteSettingLine As String
        Dim tmp As String
        Dim eValue As Integer
        Dim eValue2 As String
        Dim ReqEventName As String
        Dim ReferenceFlag As Boolean = False

        For i = 0 To EventList(CharIndex).Items.Count - 1
            If CType(EventList(CharIndex).Items(i), String) <> "オープニング" Then
                EndFlag = False
                TmpRouteSettingLine = ps.RouteSetting(CharIndex)(i)

                'はみ出している最初の1文字目 "<" を削除
                TmpRouteSettingLine = TmpRouteSettingLine.Substring(1)

                Do While EndFlag = False
                    'イベント1個切り分け
                    eValue = TmpRouteSettingLine.IndexOf(">,<")

                    If eValue > -1 Then
                        tmp = TmpRouteSettingLine.Remove(eValue)
                        TmpRouteSettingLine = TmpRouteSettingLine.Substring(eValue + 3)

                        If tmp <> "" Then
                            eValue = tmp.IndexOf(" :")
                            eValue2 = tmp.Remove(eValue)

                            If eValue2.IndexOf(" And ") > -1 Then
                                If CheckEventDelRequirement(eValue2, DelEventName, " And ") Then
                                    ReferenceFlag = True
                                    Exit For
                                End If
                            ElseIf eValue2.IndexOf(" Or ") > -1 Then
                                If CheckEventDelRequirement(eValue2, DelEventName, " Or ") Then
                                    ReferenceFlag = True
                                    Exit For
                                End If
                            Else
                                eValue = eValue2.IndexOf("\")
                                ReqEventName = eValue2.Remove(eValue)

                                If ReqEventName = DelEventName Then
                                    ReferenceFlag = True
                                    Exit For
                                End If
                            End If

                        End If
                    Else
                        EndFlag = True
                    End If
                Loop
            End If
        Next i

        Return ReferenceFlag
    End Function

    ''' <summary>
    ''' Returns True as soon as any term's event part, the text before its first backslash, equals
    ''' DelEventName. Flag parts are ignored.
    ''' </summary>
    Private Function CheckEventDelRequirement(ByVal Requirement As String, ByVal DelEventName As String, ByVal Logical As String) As Boolean
        Dim EndFlag As Boolean = False
        Dim ReqEventName As String
        Dim ReferenceFlag As Boolean = False
        Dim tmp As String
        Dim eValue As Integer

        Do While EndFlag = False
            eValue = Requirement.IndexOf(Logical)

            If eValue > -1 Then
                tmp = Requirement.Remove(eValue)
                Requirement = Requirement.Substring(eValue + Logical.Length)
                eValue = tmp.IndexOf("\")
                ReqEventName = tmp.Remove(eValue)

                If ReqEventName = DelEventName Then
                    ReferenceFlag = True
                    EndFlag = True
                End If
            Else
                eValue = Requirement.IndexOf("\")
                ReqEventName = Requirement.Remove(eValue)

                If ReqEventName = DelEventName Then
                    ReferenceFlag = True
                End If

                EndFlag = True
            End If
        Loop

        Return ReferenceFlag
    End Function

    ''' <summary>
    ''' Checks the win grid first, then the lose grid, comparing column 2 for exact equality.
    ''' </summary>
    Private Function CheckEventDel_EventReq(ByVal CharIndex As Integer, ByVal DelEventName As String) As Boolean
        Dim i As Integer

        For i = 0 To WinEventReqList(CharIndex).RowCount - 1
            If CType(WinEventReqList(CharIndex)(2, i).Value, String) = DelEventName Then
                Return True
            End If
        Next i

        For i = 0 To LoseEventReqList(CharIndex).RowCount - 1
            If CType(LoseEventReqList(CharIndex)(2, i).Value, String) = DelEventName Then
                Return True
            End If
        Next i

        Return False
    End Function

    ''' <summary>
    ''' Compares the event part of each thumbnail's "Event\Flag" value and stops at the first match.
    ''' </summary>
    Private Function CheckEventDel_ThumbnailSetting(ByVal CharIndex As Short, ByVal DelEventName As String) As Boolean
        Dim i As Integer
        Dim ReqEventName As String
        Dim DesFlagName As String
        Dim eValue As Integer
        Dim ReferenceFlag As Boolean = False

        For i = 0 To ThumbnailList(CharIndex).RowCount - 1
            eValue = CType(ThumbnailList(CharIndex)(2, i).Value, String).IndexOf("\")
            ReqEventName = CType(ThumbnailList(CharIndex)(2, i).Value, String).Remove(eValue)
            DesFlagName = CType(ThumbnailList(CharIndex)(2, i).Value, String).Substring(eValue + 1)

            If ReqEventName = DelEventName Then
                ReferenceFlag = True
                Exit For
            End If
        Next

        Return ReferenceFlag
    End Function

    Private Sub EventUpBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim CharIndex As Short = CType(sender, System.Windows.Forms.Button).Tag
        Dim SelectedIndex As Integer
        Dim tmp As String
        Dim tmp2 As String

        SelectedIndex = EventList(CharIndex).SelectedIndex

        ' The first item cannot move up. The script, route and name entries are swapped with the
        ' previous slot so the arrays stay aligned with the list.
        If SelectedIndex > 0 Then
            tmp = ps.EventScript(CharIndex)(SelectedIndex)
            ps.EventScript(CharIndex)(SelectedIndex) = ps.EventScript(CharIndex)(SelectedIndex - 1)
            ps.EventScript(CharIndex)(SelectedIndex - 1) = tmp

            tmp2 = ps.RouteSetting(CharIndex)(SelectedIndex)
            ps.RouteSetting(CharIndex)(SelectedIndex) = ps.RouteSetting(CharIndex)(SelectedIndex - 1)
            ps.RouteSetting(CharIndex)(SelectedIndex - 1) = tmp2

            tmp = ps.EventName(CharIndex)(SelectedIndex)
            ps.EventName(CharIndex)(SelectedIndex) = ps.EventName(CharIndex)(SelectedIndex - 1)
            ps.EventName(CharIndex)(SelectedIndex - 1) = tmp

            SelectedEventIndex(CharIndex) = -1
            EventList(CharIndex).Items.RemoveAt(SelectedIndex)
            ' tmp now holds the moved event's name, which is reinserted one slot higher. The -1
            ' and LabelReSelectionFlag settings make the reselection reload labels and restore the
            ' label choice.
            EventList(CharIndex).Items.Insert(SelectedIndex - 1, tmp)

            LabelReSelectionFlag = True
            EventList(CharIndex).SelectedIndex = SelectedIndex - 1
        Else
            MessageBox.Show(CType(EventList(CharIndex).Items(SelectedIndex), String) & " を移動できません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub EventDownBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim CharIndex As Short = CType(sender, System.Windows.Forms.Button).Tag
        Dim SelectedIndex As Integer
        Dim tmp As String
        Dim tmp2 As String

        SelectedIndex = EventList(CharIndex).SelectedIndex

        ' Mirror of EventUpBtn_Click: the last item cannot move down, and the others swap with the
        ' next slot.
        If SelectedIndex < EventList(CharIndex).Items.Count - 1 Then
            tmp = ps.EventScript(CharIndex)(SelectedIndex)
            ps.EventScript(CharIndex)(SelectedIndex) = ps.EventScript(CharIndex)(SelectedIndex + 1)
            ps.EventScript(CharIndex)(SelectedIndex + 1) = tmp

            tmp2 = ps.RouteSetting(CharIndex)(SelectedIndex)
            ps.RouteSetting(CharIndex)(SelectedIndex) = ps.RouteSetting(CharIndex)(SelectedIndex + 1)
            ps.RouteSetting(CharIndex)(SelectedIndex + 1) = tmp2

            tmp = ps.EventName(CharIndex)(SelectedIndex)
            ps.EventName(CharIndex)(SelectedIndex) = ps.EventName(CharIndex)(SelectedIndex + 1)
            ps.EventName(CharIndex)(SelectedIndex + 1) = tmp

            SelectedEventIndex(CharIndex) = -1
            EventList(CharIndex).Items.RemoveAt(SelectedIndex)
            EventList(CharIndex).Items.Insert(SelectedIndex + 1, tmp)

            LabelReSelectionFlag = True
            EventList(CharIndex).SelectedIndex = SelectedIndex + 1
        Else
            MessageBox.Show(CType(EventList(CharIndex).Items(SelectedIndex), String) & " を移動できません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub RouteSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim CharIndex As Short = CType(sender, System.Windows.Forms.Button).Tag

        ' Opens RouteSetForm on the shared ps for the whole character. The opening event is
        ' refused here, and the route-string scans skip it too.
        If CType(EventList(CharIndex).Items(EventList(CharIndex).SelectedIndex), String) <> "オープニング" Then
            Dim RSF As New RouteSetForm(CharIndex, ps)
            RSF.ShowDialog()
            RSF.Dispose()
        Else
            MessageBox.Show("オープニングのルート設定は出来ません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub


    ''' <summary>
    ''' Splits the script on "$$" and lists every segment that starts with "&lt;label ", dropping
    ''' that 7-character prefix and the final "&gt;". Example: "&lt;label メイン&gt;$$&lt;/label
    ''' メイン&gt;$$" lists only "メイン". Text after the last "$$" is never examined.
    ''' </summary>
    Private Sub LoadLabelList(ByVal CharIndex As Short, ByVal ScriptLine As String)
        Dim EndFlag As Boolean = False
        Dim tmp As String
        Dim eValue As Integer

        LabelList(CharIndex).Items.Clear()

        Do While EndFlag = False
            eValue = ScriptLine.IndexOf("$$")

            If eValue > -1 Then
                'ラベルの開始タグは必ず<>だけで使われるので0文字目から行頭までのテキスト内に<label があるか判定だけ行う
                tmp = ScriptLine.Remove(eValue)
                ScriptLine = ScriptLine.Substring(eValue + 2)

                If tmp.IndexOf("<label ") = 0 Then
                    tmp = tmp.Substring(7)
                    tmp = tmp.Remove(tmp.Length - 1)
                    LabelList(CharIndex).Items.Add(tmp)
                End If
            ElseIf eValue = -1 Then
                EndFlag = True
            End If
        Loop
    End Sub
    Private Sub LabelList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim CharIndex As Short = CType(sender, ListBox).Tag
        Dim SelectIndexBackup As Integer

        ' Same guard as the event handler: a reload happens only when the index differs from
        ' SelectedLabelIndex, which the event handler sets to -1 to force one.
        If SelectedLabelIndex(CharIndex) <> LabelList(CharIndex).SelectedIndex Then
            SelectedLabelIndex(CharIndex) = LabelList(CharIndex).SelectedIndex
            ' The old script-line index is saved before the lists are cleared, so it can be
            ' restored when ScriptReSelectionFlag is set.
            SelectIndexBackup = ScriptList(CharIndex).SelectedIndex
            ScriptList(CharIndex).Items.Clear()
            ScriptSubList(CharIndex).Items.Clear()
            LoadScriptLine(CharIndex, ps.EventScript(CharIndex)(EventList(CharIndex).SelectedIndex), CType(LabelList(CharIndex).Items(LabelList(CharIndex).SelectedIndex), String))

            If ScriptReSelectionFlag Then
                ScriptList(CharIndex).SelectedIndex = SelectIndexBackup
                ScriptReSelectionFlag = False
            Else
                ' Without a restore request, the first line is selected only if the label has any
                ' lines, which avoids setting index 0 on an empty list.
                If ScriptList(CharIndex).Items.Count > 0 Then
                    ScriptList(CharIndex).SelectedIndex = 0
                End If
            End If

            ' Script edit buttons follow whether the selected label has any lines.
            If ScriptList(CharIndex).Items.Count = 0 Then
                SetScriptEditBtnEnabled(CharIndex, False)
            Else
                SetScriptEditBtnEnabled(CharIndex, True)
            End If
        End If
    End Sub

End Class
