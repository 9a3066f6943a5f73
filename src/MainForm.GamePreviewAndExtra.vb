' Provides MainForm's handlers for previewing a character's difficulty setting, for the monochrome
' thumbnail preview, for the out-of-range background, link and page colours and sounds, and for
' editing the per-character thumbnail list. Each per-character handler reads CharIndex from the
' sender's Tag and uses it to pick both the control arrays and the matching slots in ps. Before a
' preview runs with events, scripts are checked as text: each script string is a run of commands,
' each ended by "$$". Referenced questions, events and labels must then exist in QuestionNameList,
' EventList and the event scripts. Every thumbnail edit rebuilds ps.ThumbnailSetting from all grid
' rows, so the grid and the stored string stay in step.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    '戻りイベント設定を１レコード削除
    Private Sub LoseEventReqDelBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim DelBtn As Button
        Dim CharIndex As Short
        DelBtn = CType(sender, Button)
        CharIndex = CType(DelBtn.Tag, Short)
        ' DeleteEventReq receives the character's lose-requirement grid, its stored requirement
        ' string and its edit and delete buttons. Whatever it returns replaces the stored string
        ' in ps.
        ps.LoseEventReq(CharIndex) = DeleteEventReq(LoseEventReqList(CharIndex), ps.LoseEventReq(CharIndex), LoseEventReqEditBtn(CharIndex), LoseEventReqDelBtn(CharIndex))
    End Sub
    '難易度設定でプレビュー
    Private Sub GamePrevBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim PrevBtn As Button
        Dim CharIndex As Short
        Dim PrevMsg As String
        Dim GPevMsg2 As String
        Dim PrevForm As GamePrevForm
        Dim PrevResult As DialogResult
        Dim ResultMsg As String = ""
        PrevMsg = ""
        GPevMsg2 = ""
        PrevBtn = CType(sender, Button)
        CharIndex = CType(PrevBtn.Tag, Short)
        ' An empty question name gets the error at the end, and no validation or preview runs.
        If (ps.DefQuestion(CharIndex) <> "") Then
            ' ExistsQuestionData returns "" only when the name is in the question list and its
            ' data holds at least one "$$"-ended command. Any other result is an error text, which
            ' is prefixed here and shown.
            PrevMsg = ExistsQuestionData(ps.DefQuestion(CharIndex))
            If (PrevMsg <> "") Then
                MessageBox.Show("難易度設定で" & PrevMsg, _
                                "エラー", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Error)
            Else
                ' Answering No skips every event and script check and opens the preview with
                ' False. Answering Yes runs the checks and passes True, so the Boolean follows the
                ' user's answer.
                PrevResult = MessageBox.Show("プレビュー時にイベントを実行しますか？", _
                                             "インフォメーション", _
                                             MessageBoxButtons.YesNo, _
                                             MessageBoxIcon.Question)
                If (PrevResult = DialogResult.Yes) Then
                    PrevMsg = CheckLevelReSettingScript(CharIndex)
                    GPevMsg2 = CheckEventSetting(CharIndex)
                    ' The two check results are merged into one message, joined with "また、" when
                    ' both found a problem. When neither did, ResultMsg keeps its initial "" and
                    ' the preview opens at once.
                    If (PrevMsg <> "" And GPevMsg2 <> "") Then
                        ResultMsg = PrevMsg & ControlChars.CrLf & "また、" & GPevMsg2
                    ElseIf (PrevMsg <> "" And GPevMsg2 = "") Then
                        ResultMsg = PrevMsg
                    ElseIf (PrevMsg = "" And GPevMsg2 <> "") Then
                        ResultMsg = GPevMsg2
                    End If
                    If (ResultMsg = "") Then
                        PrevForm = New GamePrevForm(CharIndex, True, ps)
                        PrevForm.ShowDialog()
                        PrevForm.Dispose()
                    Else
                        ' Problems found here are only a warning. The user may still open the
                        ' preview with events enabled.
                        PrevResult = MessageBox.Show(ResultMsg & ControlChars.CrLf & "プレビューを続行しますか？", _
                                                     "警告", _
                                                     MessageBoxButtons.YesNo, _
                                                     MessageBoxIcon.Warning)
                        If (PrevResult = DialogResult.Yes) Then
                            PrevForm = New GamePrevForm(CharIndex, True, ps)
                            PrevForm.ShowDialog()
                            PrevForm.Dispose()
                        End If
                    End If
                Else
                    PrevForm = New GamePrevForm(CharIndex, False, ps)
                    PrevForm.ShowDialog()
                    PrevForm.Dispose()
                End If
            End If
        Else
            MessageBox.Show("難易度設定の問題が指定されていません", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
    'ｽｸﾘﾌﾟﾄ【難易度設定】で存在しない問題が設定されているか？
    Private Function CheckLevelReSettingScript(ByVal CharIndex As Short) As String
        Dim CheckResult As String = ""
        Dim i As Integer
        Dim CheckMsg As String
        Dim EndFlag As Boolean
        Dim idx As Integer
        Dim ScriptLine As String
        Dim QuestionName As String
        ' Each element of the character's EventScript is scanned command by command. Text after
        ' the last "$$" in an element is never examined.
        For i = 0 To ps.EventScript(CharIndex).Length - 1
            ScriptLine = ps.EventScript(CharIndex)(i)
            EndFlag = False
            Do Until EndFlag
                idx = ScriptLine.IndexOf("$$")
                If (idx > -1) Then
                    CheckMsg = ScriptLine.Remove(idx)
                    ScriptLine = ScriptLine.Substring(idx + 2)
                    ' The prefix must sit at position 0 and is exactly 15 characters long,
                    ' counting the closing quote. Substring(15) therefore leaves the question name
                    ' followed by the rest of the command.
                    If (CheckMsg.IndexOf("【難易度設定】//<問題 :" & ControlChars.Quote) = 0) Then
                        CheckMsg = CheckMsg.Substring(15)
                        ' The name ends at the quote before ">,<". For example, the text after the
                        ' prefix `Q1">,<...` yields QuestionName "Q1".
                        idx = CheckMsg.IndexOf(ControlChars.Quote & ">,<")
                        QuestionName = CheckMsg.Remove(idx)
                        CheckResult = ExistsQuestionData(QuestionName)
                        If (CheckResult <> "") Then
                            CheckResult = "スクリプト【難易度設定】で" & CheckResult
                            ' Exit For leaves both loops, so only the first missing or empty
                            ' question is reported.
                            Exit For
                        End If
                    End If
                Else
                    EndFlag = True
                End If
            Loop
        Next
        CheckLevelReSettingScript = CheckResult
    End Function
    'リスト内に該当する問題があるかを調べた上で問題データが設定されているか
    Private Function ExistsQuestionData(ByVal QuestionName As String) As String
        Dim CheckResult As String = ""
        Dim QFlag As Boolean = False
        Dim DFlag As Boolean = False
        Dim i As Integer
        Dim idx As Integer
        ' The match position i is reused as the index into ps.QuestionData. QuestionNameList's
        ' order must therefore match ps.QuestionData, and if a name appears twice only the first
        ' match counts.
        For i = 0 To QuestionNameList.Items.Count - 1
            If (QuestionName = CType(QuestionNameList.Items(i), String)) Then
                idx = ps.QuestionData(i).IndexOf("$$")
                If (idx > -1) Then
                    DFlag = True
                End If
                QFlag = True
                Exit For
            End If
        Next
        ' Not found takes priority over having no data. A found question without a "$$" gets the
        ' second message, and otherwise "" is returned.
        If (QFlag = False) Then
            CheckResult = "指定された問題が存在しません"
        ElseIf (DFlag = False) Then
            CheckResult = "指定された問題のデータが存在しません"
        End If
        ExistsQuestionData = CheckResult
    End Function
    'イベントの設定がおかしくないか
    Private Function CheckEventSetting(ByVal CharIndex As Short) As String
        Dim CheckMsg As String = ""
        Dim ErrorFlag1 As Boolean
        Dim ErrorFlag2 As Boolean
        Dim ErrorFlag3 As Boolean
        '難易度で設定したイベント設定がおかしい場合
        ErrorFlag1 = CheckEventReq(WinEventReqList(CharIndex), EventList(CharIndex))
        If (ErrorFlag1 = False) Then
            ErrorFlag1 = CheckEventReq(LoseEventReqList(CharIndex), EventList(CharIndex))
        End If
        'スクリプト【選択肢表示】の問題がおかしい場合
        ErrorFlag2 = CheckSelectScript(CharIndex)
        'ルート設定がおかしい場合
        ErrorFlag3 = CheckRouteSetting(CharIndex)
        ' The three flags give seven non-empty messages, one per combination with at least one
        ' error. When all three are False, CheckMsg stays "".
        If (ErrorFlag1 = True And ErrorFlag2 = True And ErrorFlag3 = True) Then
            CheckMsg = "イベント発生条件で参照しているイベント、およびスクリプト【選択肢表示】、ルート設定で参照しているラベルが存在しません"
        ElseIf (ErrorFlag1 = True And ErrorFlag2 = True And ErrorFlag3 = False) Then
            CheckMsg = "イベント発生条件で参照しているイベント、およびスクリプト【選択肢表示】で参照しているラベルが存在しません"
        ElseIf (ErrorFlag1 = True And ErrorFlag2 = False And ErrorFlag3 = True) Then
            CheckMsg = "イベント発生条件で参照しているイベント、およびルート設定で参照しているラベルが存在しません"
        ElseIf (ErrorFlag1 = True And ErrorFlag2 = False And ErrorFlag3 = False) Then
            CheckMsg = "イベント発生条件で参照しているイベントが存在しません"
        ElseIf (ErrorFlag1 = False And ErrorFlag2 = True And ErrorFlag3 = True) Then
            CheckMsg = "スクリプト【選択肢表示】、ルート設定で参照しているラベルが存在しません"
        ElseIf (ErrorFlag1 = False And ErrorFlag2 = True And ErrorFlag3 = False) Then
            CheckMsg = "スクリプト【選択肢表示】で参照しているラベルが存在しません"
        ElseIf (ErrorFlag1 = False And ErrorFlag2 = False And ErrorFlag3 = True) Then
            CheckMsg = "ルート設定で参照しているラベルが存在しません"
        End If
        CheckEventSetting = CheckMsg
    End Function
    'イベント発生条件にでっち上げたイベントが記載されてないか
    Private Function CheckEventReq(ByVal EventReqList As DataGridView, ByVal EventList As ListBox) As Boolean
        Dim ErrorFlag As Boolean = False
        Dim i As Integer
        Dim j As Integer
        For i = 0 To EventReqList.RowCount - 1
            ' When no item matches, the For loop ends with j equal to Items.Count. The test below
            ' catches that case, so an empty EventList flags any row at all.
            For j = 0 To EventList.Items.Count - 1
                ' Column 2 of each requirement row holds the event name compared here. An empty
                ' grid never enters the loop and returns False.
                If (CType(EventReqList.Item(2, i).Value, String) = CType(EventList.Items(j), String)) Then
                    Exit For
                End If
            Next
            If (j > EventList.Items.Count - 1) Then
                ErrorFlag = True
                Exit For
            End If
        Next
        CheckEventReq = ErrorFlag
    End Function
    'スクリプト【選択肢表示】の選択項目が正常か
    Private Function CheckSelectScript(ByVal CharIndex As Short) As Boolean
        Dim ErrorFlag As Boolean = False
        Dim i As Integer
        Dim idx As Integer
        Dim ScriptLine As String
        Dim EndFlag As Boolean
        Dim CheckMsg As String
        Dim IDFlag As Boolean
        Dim LabelMsg As String
        For i = 0 To ps.EventScript(CharIndex).Length - 1
            ScriptLine = ps.EventScript(CharIndex)(i)
            EndFlag = False
            Do Until EndFlag
                idx = ScriptLine.IndexOf("$$")
                If (idx > -1) Then
                    CheckMsg = ScriptLine.Remove(idx)
                    ScriptLine = ScriptLine.Substring(idx + 2)
                    ' A select command starts with the 9-character prefix. Substring(11) also
                    ' drops the two characters after it, and the Remove below drops the final
                    ' character.
                    If (CheckMsg.IndexOf("【選択肢表示】//") = 0) Then
                        IDFlag = False
                        CheckMsg = CheckMsg.Substring(11)
                        CheckMsg = CheckMsg.Remove(CheckMsg.Length - 1)
                        ' Items are split on `>,<"` and each label follows `":`. For
                        ' `【選択肢表示】//<"はい":L1>,<"いいえ":L2>`, trimming leaves `はい":L1>,<"いいえ":L2`,
                        ' which yields labels L1 and then L2.
                        Do Until IDFlag
                            idx = CheckMsg.IndexOf(">,<" & ControlChars.Quote)
                            If (idx > -1) Then
                                LabelMsg = CheckMsg.Remove(idx)
                                CheckMsg = CheckMsg.Substring(idx + 4)
                                idx = LabelMsg.IndexOf(ControlChars.Quote & ":")
                                ' The label is looked up only in the same script element that
                                ' contains the select command. Jumps to labels in other elements
                                ' are flagged.
                                If (LabelExistsCheck(LabelMsg.Substring(idx + 2), ps.EventScript(CharIndex)(i)) = False) Then
                                    ErrorFlag = True
                                    Exit For
                                End If
                            Else
                                idx = CheckMsg.IndexOf(ControlChars.Quote & ":")
                                If (LabelExistsCheck(CheckMsg.Substring(idx + 2), ps.EventScript(CharIndex)(i)) = False) Then
                                    ErrorFlag = True
                                    Exit For
                                End If
                                IDFlag = True
                            End If
                        Loop
                    End If
                Else
                    EndFlag = True
                End If
            Loop
        Next
        CheckSelectScript = ErrorFlag
    End Function
    'ルート設定がおかしくないか
    Private Function CheckRouteSetting(ByVal CharIndex As Short) As Boolean
        Dim ErrorFlag As Boolean = False
        Dim i As Integer
        Dim idx As Integer
        Dim CheckMsg As String
        Dim EventName As String
        Dim LabelName As String
        Dim EndFlag As Boolean
        ' Index i is used both for EventList and for ps.RouteSetting and ps.EventScript, so the
        ' three must stay parallel. The event named "オープニング" has no route entries to check.
        For i = 0 To EventList(CharIndex).Items.Count - 1
            If (CType(EventList(CharIndex).Items(i), String) <> "オープニング") Then
                EndFlag = False
                CheckMsg = ps.RouteSetting(CharIndex)(i)
                ' The first character of the route string is dropped. After that, each entry is
                ' taken only when a ">,<" follows it, and the text after the last ">,<" is not
                ' parsed.
                CheckMsg = CheckMsg.Substring(1)
                Do Until EndFlag
                    idx = CheckMsg.IndexOf(">,<")
                    If (idx > -1) Then
                        LabelName = CheckMsg.Remove(idx)
                        CheckMsg = CheckMsg.Substring(idx + 3)
                        If (LabelName <> "") Then
                            ' Entries have the form `condition :label`, split at the first " :".
                            ' For example, `A\L1 And B\L2 :L3` gives EventName `A\L1 And B\L2` and
                            ' LabelName `L3`, and L3 must exist in this event's own script.
                            idx = LabelName.IndexOf(" :")
                            EventName = LabelName.Remove(idx)
                            LabelName = LabelName.Substring(idx + 2)
                            If (LabelExistsCheck(LabelName, ps.EventScript(CharIndex)(i)) = False) Then
                                ErrorFlag = True
                                Exit For
                            End If
                            ' " And " is tested before " Or ", so a condition mixing both is split
                            ' only on " And ". Any piece still holding " Or " is then looked up as
                            ' a single event reference.
                            idx = EventName.IndexOf(" And ")
                            If (idx > -1) Then
                                If (CheckRequirement(CharIndex, EventName, " And ") = True) Then
                                    ErrorFlag = True
                                    Exit For
                                End If
                            Else
                                idx = EventName.IndexOf(" Or ")
                                If (idx > -1) Then
                                    If (CheckRequirement(CharIndex, EventName, " Or ") = True) Then
                                        ErrorFlag = True
                                        Exit For
                                    End If
                                Else
                                    If (EventExistsCheck(CharIndex, EventName) = False) Then
                                        ErrorFlag = True
                                        Exit For
                                    End If
                                End If
                            End If
                        End If
                    Else
                        EndFlag = True
                    End If
                Loop
            End If
        Next
        CheckRouteSetting = ErrorFlag
    End Function
    'ルート条件が設定されている場合
    Private Function CheckRequirement(ByVal CharIndex As Short, ByVal Requirement As String, ByVal Logical As String) As Boolean
        ' Whether Logical is " And " or " Or ", every piece must name an existing event and label.
        ' Here the condition's structure is only checked, never evaluated.
        Dim ReturnValue As Boolean = False
        Dim EndFlag As Boolean = False
        Dim RequirementName As String
        Dim idx As Integer
        Do Until EndFlag
            idx = Requirement.IndexOf(Logical)
            If (idx > -1) Then
                RequirementName = Requirement.Remove(idx)
                ' Logical.Length is used so that the 5-character " And " and the 4-character " Or
                ' " are both skipped fully. The piece after the last separator is checked in the
                ' Else branch.
                Requirement = Requirement.Substring(idx + Logical.Length)
                If (EventExistsCheck(CharIndex, RequirementName) = False) Then
                    ReturnValue = True
                    Exit Do
                End If
            Else
                If (EventExistsCheck(CharIndex, Requirement) = False) Then
                    ReturnValue = True
                    Exit Do
                End If
                EndFlag = True
            End If
        Loop
        CheckRequirement = ReturnValue
    End Function
    '参照しているイベントが存在するか
    Private Function EventExistsCheck(ByVal CharIndex As Short, ByVal Requirement As String) As Boolean
        Dim Event_Name As String
        Dim Event_SubName As String
        Dim ReturnValue As Boolean = False
        Dim idx As Integer
        Dim i As Integer
        ' A reference has the form `EventName\Label` and is split at the first backslash.
        ' `Opening2\L5` gives event "Opening2" and label "L5".
        idx = Requirement.IndexOf("\")
        Event_Name = Requirement.Remove(idx)
        Event_SubName = Requirement.Substring(idx + 1)
        ' The loop does not stop at a match, so with duplicate event names the last one decides.
        ' If no event matches, the result stays False.
        For i = 0 To EventList(CharIndex).Items.Count - 1
            If (Event_Name = CType(EventList(CharIndex).Items(i), String)) Then
                ReturnValue = LabelExistsCheck(Event_SubName, ps.EventScript(CharIndex)(i))
            End If
        Next
        EventExistsCheck = ReturnValue
    End Function
    '参照しているラベルのを設定するラベルが存在するか
    Private Function LabelExistsCheck(ByVal LabelName As String, ByVal ScriptLine As String) As Boolean
        Dim ReturnValue As Boolean = False
        Dim EndFlag As Boolean = False
        Dim idx As Integer
        Dim Check_Label As String
        Do Until EndFlag
            idx = ScriptLine.IndexOf("$$")
            If (idx > -1) Then
                Check_Label = ScriptLine.Remove(idx)
                ScriptLine = ScriptLine.Substring(idx + 2)
                ' Only commands that start with "<label " count. The 7-character prefix and the
                ' final character are removed, so `<label L1>` compares as "L1".
                If (Check_Label.IndexOf("<label ") = 0) Then
                    Check_Label = Check_Label.Substring(7)
                    Check_Label = Check_Label.Remove(Check_Label.Length - 1)
                    ' The first exact match ends the search with True. A script without any "$$"
                    ' returns False.
                    If (LabelName = Check_Label) Then
                        ReturnValue = True
                        Exit Do
                    End If
                End If
            Else
                EndFlag = True
            End If
        Loop
        LabelExistsCheck = ReturnValue
    End Function
    '一覧でドット絵を白黒表示にする
    Private Sub Thumbnail_MonoEffectCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Thumbnail_MonoEffectCheck.CheckedChanged
        ' The flag is stored in ps even when no redraw follows. Redrawing is skipped while
        ' IfSettingFlag is True.
        ps.Thumbnail_MonoEffect = Thumbnail_MonoEffectCheck.Checked
        If (IfSettingFlag = False) Then
            DrawThumbnailPic()
        End If
    End Sub
    '画像を再描画する
    Private Sub DrawThumbnailPic()
        Dim mGra As Graphics
        Dim OldImg As Image
        Dim MonoImg As Image
        Dim i As Integer
        ' The monochrome copy is rebuilt from BlindPic on every call, so it follows any change to
        ' the blind image. When the box is unchecked, MonoBlindPic is left as it was.
        If (Thumbnail_MonoEffectCheck.Checked = True) Then
            With MonoBlindPic
                .Refresh()
                OldImg = .Image
                ' A fresh bitmap at MonoBlindPic's current size replaces the old one before the
                ' old image is disposed. This is why the blind-image handler resizes MonoBlindPic
                ' before calling here.
                .Image = New Bitmap(.Width, .Height)
                If (OldImg IsNot Nothing) Then
                    OldImg.Dispose()
                End If
                mGra = Graphics.FromImage(.Image)
                MonoImg = PictureDraw.MonotoneEffect(BlindPic.Image, 0)
                ' MonotoneEffect's result is scaled to fill the whole bitmap. It is disposed here
                ' together with the Graphics once drawn.
                mGra.DrawImage(MonoImg, 0, 0, .Width, .Height)
                MonoImg.Dispose()
                mGra.Dispose()
            End With
        End If
        ' Every thumbnail slot gets the same picture, either the monochrome copy or BlindPic
        ' itself, depending on the checkbox.
        For i = 0 To ThumbnailPic.Length - 1
            If (Thumbnail_MonoEffectCheck.Checked = True) Then
                ImageCopy(MonoBlindPic, ThumbnailPic(i))
            Else
                ImageCopy(BlindPic, ThumbnailPic(i))
            End If
        Next
    End Sub
    '範囲外設定、画像ボタン押し下げ
    Private Sub ExtraBgImgSetBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExtraBgImgSetBtn.Click
        ' ImgFileOpenDrawing receives the current ps.ExtraBgImg and returns the value stored back
        ' into ps. The temporary picture it draws into is then copied to the visible ExtraBgPic.
        ps.ExtraBgImg = ImgFileOpenDrawing(ExtraBgImgTxt, TempExtraBgPic, ExtraBgPic, ps.ExtraBgImg, False)
        ImageCopy(TempExtraBgPic, ExtraBgPic)
    End Sub
    '範囲外設定、背景色ボタン押し下げ
    Private Sub ExtraBgColorSetBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExtraBgColorSetBtn.Click
        If (ColorDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            ' The colour is stored as four separate ARGB components in ps. The label and the
            ' preview are set to the same colour.
            ps.ExtraBgColor_A = ColorDialog.Color.A
            ps.ExtraBgColor_R = ColorDialog.Color.R
            ps.ExtraBgColor_G = ColorDialog.Color.G
            ps.ExtraBgColor_B = ColorDialog.Color.B
            ExtraBgColorLabel.BackColor = ColorDialog.Color
            ExtraBgPic.BackColor = ColorDialog.Color
        End If
    End Sub
    '範囲外設定、背景色透過ボタン押し下げ
    Private Sub ExtraBgColorTransparentSetBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExtraBgColorTransparentSetBtn.Click
        ' Transparency is stored as alpha 0 with white RGB. The label and preview colours are
        ' rebuilt from those stored components, not from a named colour.
        ps.ExtraBgColor_A = 0
        ps.ExtraBgColor_R = 255
        ps.ExtraBgColor_G = 255
        ps.ExtraBgColor_B = 255
        ExtraBgColorLabel.BackColor = Color.FromArgb(CInt(ps.ExtraBgColor_A), _
                                                     CInt(ps.ExtraBgColor_R), _
                                                     CInt(ps.ExtraBgColor_G), _
                                                     CInt(ps.ExtraBgColor_B))
        ExtraBgPic.BackColor = ExtraBgColorLabel.BackColor
    End Sub
    'リンクの色設定
    Private Sub LinkColorSetBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkColorSetBtn.Click
        If (ColorDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            ' The link colour goes to ps as separate components and is applied to the
            ' previous-page and next-page link labels as a live preview.
            ps.LinkColor_A = ColorDialog.Color.A
            ps.LinkColor_R = ColorDialog.Color.R
            ps.LinkColor_G = ColorDialog.Color.G
            ps.LinkColor_B = ColorDialog.Color.B
            LinkColorLabel.BackColor = ColorDialog.Color
            PrevPageLinkLabel.ForeColor = ColorDialog.Color
            NextPageLinkLabel.ForeColor = ColorDialog.Color
        End If
    End Sub
    '選択ページの色設定
    Private Sub SelectPageColorSetBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectPageColorSetBtn.Click
        If (ColorDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            ' Same pattern as the link colour. The chosen colour is stored in ps and shown on the
            ' selected-page label's text.
            ps.SelectPageColor_A = ColorDialog.Color.A
            ps.SelectPageColor_R = ColorDialog.Color.R
            ps.SelectPageColor_G = ColorDialog.Color.G
            ps.SelectPageColor_B = ColorDialog.Color.B
            SelectPageColorLabel.BackColor = ColorDialog.Color
            SelectPageLabel.ForeColor = ColorDialog.Color
        End If
    End Sub
    '○○○はまだ？の選択されていない場合の画像設定ボタン
    Private Sub NotSelectThumbnailImgSetBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BlindImgSetBtn.Click
        ' The chosen image is drawn into BlindPic and the first thumbnail slot. MonoBlindPic is
        ' then resized to BlindPic so that DrawThumbnailPic builds the monochrome copy at the
        ' matching size.
        ps.BlindImg = ImgFileOpenDrawing(BlindImgTxt, BlindPic, ThumbnailPic(0), ps.BlindImg, False)
        MonoBlindPic.Size = New Size(BlindPic.Width, BlindPic.Height)
        DrawThumbnailPic()
    End Sub
    '目次設定読み込み
    Private Sub LoadThumbnailSetting(ByVal CharIndex As Short)
        Dim EndFlag As Boolean
        Dim idx As Integer
        Dim ColumnIndex As Integer
        Dim SetLine As String = ps.ThumbnailSetting(CharIndex)
        EndFlag = False
        ' The grid is always cleared first. An empty setting string leaves it with no rows and
        ' disables the edit buttons.
        ThumbnailList(CharIndex).Rows.Clear()
        If (SetLine <> "") Then
            ' The stored form is `<img :label>,<img :label>`, so the outer "<" and ">" are trimmed
            ' before splitting on ">,<". For example, `<a\b.png :L1>,<c.png :L2>` becomes two rows
            ' with labels L1 and L2.
            SetLine = SetLine.Substring(1)
            SetLine = SetLine.Remove(SetLine.Length - 1)
            Do Until EndFlag
                idx = SetLine.IndexOf(">,<")
                If (idx > -1) Then
                    Dim Tmp As String = SetLine.Remove(idx)
                    SetLine = SetLine.Substring(idx + 3)
                    ' LastIndexOf is used so that an image path containing " :" still splits
                    ' before the label. Column 0 keeps the full value, column 1 gets GetFileName's
                    ' result and column 2 gets the label.
                    idx = Tmp.LastIndexOf(" :")
                    ' Rows.Add returns the new row's index, which ColumnIndex holds.
                    ColumnIndex = ThumbnailList(CharIndex).Rows.Add()
                    ThumbnailList(CharIndex).Item(0, ColumnIndex).Value = Tmp.Remove(idx)
                    ThumbnailList(CharIndex).Item(1, ColumnIndex).Value = GetFileName(Tmp.Remove(idx), True)
                    ThumbnailList(CharIndex).Item(2, ColumnIndex).Value = Tmp.Substring(idx + 2)
                Else
                    idx = SetLine.LastIndexOf(" :")
                    ColumnIndex = ThumbnailList(CharIndex).Rows.Add()
                    ThumbnailList(CharIndex).Item(0, ColumnIndex).Value = SetLine.Remove(idx)
                    ThumbnailList(CharIndex).Item(1, ColumnIndex).Value = GetFileName(SetLine.Remove(idx), True)
                    ThumbnailList(CharIndex).Item(2, ColumnIndex).Value = SetLine.Substring(idx + 2)
                    EndFlag = True
                End If
            Loop
        End If
        ' The edit, delete and move controls are enabled only when rows exist. The edit, delete
        ' and move handlers read CurrentCell without checking for an empty grid.
        If (ThumbnailList(CharIndex).RowCount > 0) Then
            SetThumbnailEditBtnEnabled(CharIndex, True)
        Else
            SetThumbnailEditBtnEnabled(CharIndex, False)
        End If
    End Sub
    '目次リストのサイズ変更、削除ボタン、上下移動ボタンのEnableを設定
    Private Sub SetThumbnailEditBtnEnabled(ByVal CharIndex As Short, ByVal eValue As Boolean)
        ThumbnailEditBtn(CharIndex).Enabled = eValue
        ThumbnailDelBtn(CharIndex).Enabled = eValue
        ThumbnailMoveField(CharIndex).Enabled = eValue
    End Sub
    Private Sub ThumbnailAddBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim CBtn As Button
        Dim CharIndex As Short
        Dim ColumnIndex As Integer
        Dim SetLine As String = ""
        Dim ThumbnailForm As ThumbnailSetForm
        CBtn = CType(sender, Button)
        CharIndex = CType(CBtn.Tag, Short)
        ' The dialog opens with the image set to "Nothing" and an empty label. Its result is used
        ' only when OkBtnClickFlag is True.
        ThumbnailForm = New ThumbnailSetForm(CharIndex, ps)
        ThumbnailForm.Thumbnail_Img = "Nothing"
        ThumbnailForm.Thumbnail_LabelName = ""
        ThumbnailForm.ShowDialog()
        If (ThumbnailForm.OkBtnClickFlag = True) Then
            If (ThumbnailList(CharIndex).RowCount = 0) Then
                ColumnIndex = 0
            Else
                ' The new entry goes just below the selected row, or at row 0 when the grid is
                ' empty.
                ColumnIndex = ThumbnailList(CharIndex).CurrentCell.RowIndex + 1
            End If
            ThumbnailList(CharIndex).Rows.Insert(ColumnIndex)
            ThumbnailList(CharIndex)(0, ColumnIndex).Value = ThumbnailForm.Thumbnail_Img
            ThumbnailList(CharIndex)(1, ColumnIndex).Value = GetFileName(ThumbnailForm.Thumbnail_Img, True)
            ThumbnailList(CharIndex)(2, ColumnIndex).Value = ThumbnailForm.Thumbnail_LabelName
            ' Column 1 of the new row is selected so that later edits and moves act on it.
            ThumbnailList(CharIndex).CurrentCell = ThumbnailList(CharIndex)(1, ColumnIndex)
            For i As Integer = 0 To ThumbnailList(CharIndex).RowCount - 1
                ' Every row adds `img :label>,<`. Removing the last two characters leaves a
                ' closing ">", and adding "<" in front gives the format LoadThumbnailSetting
                ' reads. For example, rows (a,L1),(b,L2) give `<a :L1>,<b :L2>`.
                SetLine = SetLine & CStr(ThumbnailList(CharIndex)(0, i).Value) & " :" & CStr(ThumbnailList(CharIndex)(2, i).Value) & ">,<"
            Next
            ps.ThumbnailSetting(CharIndex) = "<" & SetLine.Remove(SetLine.Length - 2)
            SetThumbnailEditBtnEnabled(CharIndex, True)
        End If
        ThumbnailForm.Dispose()
    End Sub
    '目次リストの画像ラベル名を編集
    Private Sub ThumbnailEditBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim CBtn As Button
        Dim CharIndex As Short
        Dim RowIndex As Integer
        Dim SetLine As String = ""
        Dim ThumbnailForm As ThumbnailSetForm
        CBtn = CType(sender, Button)
        CharIndex = CType(CBtn.Tag, Short)
        ' The selected row is edited in place. The row count does not change, so the button states
        ' stay as they are.
        RowIndex = ThumbnailList(CharIndex).CurrentCell.RowIndex
        ThumbnailForm = New ThumbnailSetForm(CharIndex, ps)
        ThumbnailForm.Thumbnail_Img = CStr(ThumbnailList(CharIndex)(0, RowIndex).Value)
        ThumbnailForm.Thumbnail_LabelName = CStr(ThumbnailList(CharIndex)(2, RowIndex).Value)
        ThumbnailForm.ShowDialog()
        If (ThumbnailForm.OkBtnClickFlag = True) Then
            ThumbnailList(CharIndex)(0, RowIndex).Value = ThumbnailForm.Thumbnail_Img
            ThumbnailList(CharIndex)(1, RowIndex).Value = GetFileName(ThumbnailForm.Thumbnail_Img, True)
            ThumbnailList(CharIndex)(2, RowIndex).Value = ThumbnailForm.Thumbnail_LabelName
            For i As Integer = 0 To ThumbnailList(CharIndex).RowCount - 1
                SetLine = SetLine & CStr(ThumbnailList(CharIndex)(0, i).Value) & " :" & CStr(ThumbnailList(CharIndex)(2, i).Value) & ">,<"
            Next
            ' The whole setting is rebuilt from all rows in the same `<img :label>,<...>` form,
            ' not patched for the one edited row.
            ps.ThumbnailSetting(CharIndex) = "<" & SetLine.Remove(SetLine.Length - 2)
        End If
        ThumbnailForm.Dispose()
    End Sub
    '編集　ダブルクリック
    Private Sub ThumbnailList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim tGrid As DataGridView
        Dim CharIndex As Short
        Dim RowIndex As Integer
        Dim SetLine As String = ""
        Dim ThumbnailForm As ThumbnailSetForm
        tGrid = CType(sender, DataGridView)
        CharIndex = CType(tGrid.Tag, Short)
        ' Unlike the edit button, a double-click can happen on an empty grid, so this check guards
        ' the CurrentCell access.
        If (ThumbnailList(CharIndex).RowCount > 0) Then
            RowIndex = ThumbnailList(CharIndex).CurrentCell.RowIndex
            ThumbnailForm = New ThumbnailSetForm(CharIndex, ps)
            ThumbnailForm.Thumbnail_Img = CStr(ThumbnailList(CharIndex)(0, RowIndex).Value)
            ThumbnailForm.Thumbnail_LabelName = CStr(ThumbnailList(CharIndex)(2, RowIndex).Value)
            ThumbnailForm.ShowDialog()
            If (ThumbnailForm.OkBtnClickFlag = True) Then
                ThumbnailList(CharIndex)(0, RowIndex).Value = ThumbnailForm.Thumbnail_Img
                ThumbnailList(CharIndex)(1, RowIndex).Value = GetFileName(ThumbnailForm.Thumbnail_Img, True)
                ThumbnailList(CharIndex)(2, RowIndex).Value = ThumbnailForm.Thumbnail_LabelName
                For i As Integer = 0 To ThumbnailList(CharIndex).RowCount - 1
                    SetLine = SetLine & CStr(ThumbnailList(CharIndex)(0, i).Value) & " :" & CStr(ThumbnailList(CharIndex)(2, i).Value) & ">,<"
                Next
                ' Same serialization as the other handlers, so the stored string matches the grid
                ' after the edit.
                ps.ThumbnailSetting(CharIndex) = "<" & SetLine.Remove(SetLine.Length - 2)
            End If
            ThumbnailForm.Dispose()
        End If
    End Sub
    '目次レコード削除
    Private Sub ThumbnailDelBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim CBtn As Button
        Dim CharIndex As Short
        Dim RowIndex As Integer
        Dim SetLine As String = ""
        CBtn = CType(sender, Button)
        CharIndex = CType(CBtn.Tag, Short)
        RowIndex = ThumbnailList(CharIndex).CurrentCell.RowIndex
        ThumbnailList(CharIndex).Rows.RemoveAt(RowIndex)
        For i As Integer = 0 To ThumbnailList(CharIndex).RowCount - 1
            SetLine = SetLine & CStr(ThumbnailList(CharIndex)(0, i).Value) & " :" & CStr(ThumbnailList(CharIndex)(2, i).Value) & ">,<"
        Next
        ' With no rows left, SetLine is empty and removing two characters would fail. The setting
        ' is therefore stored as "", which loading treats as no entries.
        If (SetLine <> "") Then
            ps.ThumbnailSetting(CharIndex) = "<" & SetLine.Remove(SetLine.Length - 2)
        Else
            ps.ThumbnailSetting(CharIndex) = SetLine
        End If
        If (ThumbnailList(CharIndex).RowCount = 0) Then
            SetThumbnailEditBtnEnabled(CharIndex, False)
        End If
    End Sub
    '上へ移動
    Private Sub ThumbnailUpBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim UpBtn As Button
        Dim CharIndex As Short
        Dim RowIndex As Integer
        Dim imgName As String
        Dim imgPath As String
        Dim LabelName As String
        Dim SetLine As String = ""
        UpBtn = CType(sender, Button)
        CharIndex = CType(UpBtn.Tag, Short)
        RowIndex = ThumbnailList(CharIndex).CurrentCell.RowIndex
        ' Row 0 cannot move up, so the user gets a message instead.
        If (RowIndex > 0) Then
            ' All three cell values are saved before removing the row, because the row is
            ' recreated empty one position higher.
            imgName = CStr(ThumbnailList(CharIndex)(0, RowIndex).Value)
            imgPath = CStr(ThumbnailList(CharIndex)(1, RowIndex).Value)
            LabelName = CStr(ThumbnailList(CharIndex)(2, RowIndex).Value)
            ThumbnailList(CharIndex).Rows.RemoveAt(RowIndex)
            ThumbnailList(CharIndex).Rows.Insert(RowIndex - 1)
            ThumbnailList(CharIndex)(0, RowIndex - 1).Value = imgName
            ThumbnailList(CharIndex)(1, RowIndex - 1).Value = imgPath
            ThumbnailList(CharIndex)(2, RowIndex - 1).Value = LabelName
            For i As Integer = 0 To ThumbnailList(CharIndex).RowCount - 1
                SetLine = SetLine & CStr(ThumbnailList(CharIndex)(0, i).Value) & " :" & CStr(ThumbnailList(CharIndex)(2, i).Value) & ">,<"
            Next
            ps.ThumbnailSetting(CharIndex) = "<" & SetLine.Remove(SetLine.Length - 2)
            ' The selection follows the moved row, so repeated clicks keep moving the same entry.
            ThumbnailList(CharIndex).CurrentCell = ThumbnailList(CharIndex)(1, RowIndex - 1)
        Else
            MessageBox.Show("移動できません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    '下へ移動
    Private Sub ThumbnailDownBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim DownBtn As Button
        Dim CharIndex As Short
        Dim RowIndex As Integer
        Dim imgName As String
        Dim imgPath As String
        Dim LabelName As String
        Dim SetLine As String = ""
        DownBtn = CType(sender, Button)
        CharIndex = CType(DownBtn.Tag, Short)
        RowIndex = ThumbnailList(CharIndex).CurrentCell.RowIndex
        ' The last row cannot move down, so the user gets a message instead.
        If (RowIndex < ThumbnailList(CharIndex).RowCount - 1) Then
            imgName = CStr(ThumbnailList(CharIndex)(0, RowIndex).Value)
            imgPath = CStr(ThumbnailList(CharIndex)(1, RowIndex).Value)
            LabelName = CStr(ThumbnailList(CharIndex)(2, RowIndex).Value)
            ThumbnailList(CharIndex).Rows.RemoveAt(RowIndex)
            ' After RemoveAt, inserting at RowIndex + 1 places the row just below its former
            ' neighbour. For example, with rows A,B,C, moving A gives B,A,C.
            ThumbnailList(CharIndex).Rows.Insert(RowIndex + 1)
            ThumbnailList(CharIndex)(0, RowIndex + 1).Value = imgName
            ThumbnailList(CharIndex)(1, RowIndex + 1).Value = imgPath
            ThumbnailList(CharIndex)(2, RowIndex + 1).Value = LabelName
            For i As Integer = 0 To ThumbnailList(CharIndex).RowCount - 1
                SetLine = SetLine & CStr(ThumbnailList(CharIndex)(0, i).Value) & " :" & CStr(ThumbnailList(CharIndex)(2, i).Value) & ">,<"
            Next
            ps.ThumbnailSetting(CharIndex) = "<" & SetLine.Remove(SetLine.Length - 2)
            ' The selection follows the moved entry, matching the behaviour of the up button.
            ThumbnailList(CharIndex).CurrentCell = ThumbnailList(CharIndex)(1, RowIndex + 1)
        Else
            MessageBox.Show("移動できません", "インフォメーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    '○○○はまだ？の一覧にて、BGMの選択ボタン
    Private Sub ExtraBGMSetBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExtraBGMSetBtn.Click
        ' SoundFileOpen receives the current value and a caption. Its return value replaces
        ' ps.ExtraBGM.
        ps.ExtraBGM = SoundFileOpen(ExtraBGMTxt, ps.ExtraBGM, "サウンド設定")
    End Sub
    '○○○はまだ？の一覧にて、SEの選択ボタン
    Private Sub ExtraSESetBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExtraSESetBtn.Click
        ' Same pattern as the BGM button, storing the result in ps.ExtraSE.
        ps.ExtraSE = SoundFileOpen(ExtraSETxt, ps.ExtraSE, "サウンド設定")
    End Sub
    '○○○はまだ？の一覧にて戻るボタン押し下げ
    Private Sub ExtraPrevBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExtraPrevBtn.Click
        ' The preview form receives the screen scale and the settings object. It is shown modally
        ' and disposed once closed.
        Dim ExtraPrevForm As New ExtraPrevForm(ScreenScale, ps)
        ExtraPrevForm.ShowDialog()
        ExtraPrevForm.Dispose()
    End Sub
End Class
