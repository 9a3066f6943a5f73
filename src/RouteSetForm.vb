''' <summary>
''' Edits the branch routes, up to ten, of the event currently selected in MainForm's event list for
''' one character; each route is a condition plus a destination label. On load, the form gathers its
''' row controls into parallel arrays indexed 0 to 9, parses the stored route string from the
''' ProjectSetting instance into those rows, and then validates them. The shared set and delete
''' handlers edit one row each, picked by the clicked button's Tag. The OK button validates again,
''' rebuilds the string in the same format and writes it back to the same slot; Cancel closes
''' without writing.
''' </summary>
Public Class RouteSetForm

    ' ルート（ラベル）
    Private Route() As Label

    ' 分岐条件
    Private RequirementTxt() As TextBox

    ' 分岐先
    Private DestLabelNameTxt() As TextBox

    ' ルート設定ボタン（行単位）
    Private RouteSetBtn() As Button

    ' ルート削除ボタン（行単位）
    Private RouteDelBtn() As Button


    '　キャラクタIndex
    Private CharIndex As Short

    ' ProjectSettingクラスのインスタンスをこのフォーム内で使えるようにする
    Private ps As ProjectSetting


    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <param name="_CharIndex">MainFormのキャラクタIndex</param>
    ''' <param name="_ps">ProjectSettingクラスのインスタンス</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal _CharIndex As Short, ByVal _ps As ProjectSetting)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        CharIndex = _CharIndex
        ' Load and OK both index the route string by CharIndex and the event selected in
        ' MainForm.EventList, so they read and write the same slot only if that selection is
        ' unchanged in between.
        ps = _ps

    End Sub

    ''' <summary>
    ''' Form_Load
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub RouteSetForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim line As String
        Dim notfound As Boolean
        Dim CountIndex As Integer
        Dim SeparaterIndex As Integer
        Dim text As String
        Dim i As Integer, j As Integer

        ' ルート（ラベル）
        Route = New Label(9) {Route1, Route2, Route3, Route4, Route5, Route6, Route7, Route8, Route9, Route10}

        ' 分岐条件
        RequirementTxt = New TextBox(9) {Requirement1Txt, Requirement2Txt, Requirement3Txt, Requirement4Txt, Requirement5Txt, Requirement6Txt, _
                                         Requirement7Txt, Requirement8Txt, Requirement9Txt, Requirement10Txt}

        ' 分岐先
        DestLabelNameTxt = New TextBox(9) {DestLabelName1Txt, DestLabelName2Txt, DestLabelName3Txt, DestLabelName4Txt, DestLabelName5Txt, DestLabelName6Txt, _
                                           DestLabelName7Txt, DestLabelName8Txt, DestLabelName9Txt, DestLabelName10Txt}

        ' ルート設定ボタン（行単位）
        RouteSetBtn = New Button(9) {Route1SetBtn, Route2SetBtn, Route3SetBtn, Route4SetBtn, Route5SetBtn, Route6SetBtn, _
                                     Route7SetBtn, Route8SetBtn, Route9SetBtn, Route10SetBtn}

        ' ルート削除ボタン（行単位）
        RouteDelBtn = New Button(9) {Route1DelBtn, Route2DelBtn, Route3DelBtn, Route4DelBtn, Route5DelBtn, Route6DelBtn, _
                                     Route7DelBtn, Route8DelBtn, Route9DelBtn, Route10DelBtn}

        ' All ten set buttons share one handler, and so do all ten delete buttons; the handlers
        ' tell rows apart by the button's Tag, so each Tag must hold the zero-based row index.
        For i = 0 To 9 Step 1
            ' イベントハンドラ追加
            AddHandler RouteSetBtn(i).Click, AddressOf RouteSetBtn_Click
            AddHandler RouteDelBtn(i).Click, AddressOf RouteDelBtn_Click
        Next

        ' マトリクスが起動時でない場合は非活性にする
        If MainForm.ActivationFlag = False Then

            ' Rows 6 to 10 (indices 5 to 9) lose their label, both text boxes and set button,
            ' leaving five editable rows.
            For j = 5 To 9 Step 1
                Route(j).Enabled = False
                RequirementTxt(j).Enabled = False
                DestLabelNameTxt(j).Enabled = False
                RouteSetBtn(j).Enabled = False
            Next

        End If


        ' ルート設定文字列を取得
        line = ps.RouteSetting(CharIndex)(MainForm.EventList(CharIndex).SelectedIndex)

        ' ループに入る。
        notfound = False

        ' The stored string looks like "<cond :dest>,<>,...,< :メイン>". Example: "<e\a :L1>,<>,<
        ' :メイン>" loses its leading "<", yields "e\a :L1" for row 0, then an empty text for row 1,
        ' and stops at " :メイン>", which has no separator and is never shown in a row.
        CountIndex = 0

        ' 先頭の"<"を削除
        line = line.Substring(1)

        ' notfoundがTrueになるまで繰り返す。
        Do Until notfound = True

            ' 区切り文字">,<"の位置を取得し、その手前をtextに分ける
            SeparaterIndex = line.IndexOf(">,<")

            ' SeparaterIndex が区切り文字を発見できなかったら処理を終える
            If SeparaterIndex > -1 Then

                ' テキストに分離対象文字を代入
                text = line.Remove(SeparaterIndex)

                ' 元の行に得られた文字列と分離記号を削除
                line = line.Substring(SeparaterIndex + 3)

                If (text <> "") Then

                    ' ルート設定リストを更新
                    SeparaterIndex = text.IndexOf(" :")
                    ' The condition is everything before the first " :" and the destination
                    ' everything after it; a non-empty segment without " :" would make Remove(-1)
                    ' throw.
                    RequirementTxt(CountIndex).Text = text.Remove(SeparaterIndex)
                    DestLabelNameTxt(CountIndex).Text = text.Substring(SeparaterIndex + 2)

                    RouteDelBtn(CountIndex).Enabled = True

                Else

                    ' ルート削除ボタンを非活性化
                    RouteDelBtn(CountIndex).Enabled = False

                End If

                ' A string written by OkBtn_Click has exactly ten separators, so the count reaches
                ' 10 just before the final main segment.
                CountIndex = CountIndex + 1

            Else

                ' 分離記号を検知できない場合、以降のルートが設定されていないので、ボタンも非活性にする。
                If CountIndex < 10 Then
                    ' When fewer than ten row segments were found, only the delete button of the
                    ' first row without a segment is disabled here; the guard keeps a full ten-row
                    ' string from indexing past the arrays.
                    RouteDelBtn(CountIndex).Enabled = False
                    CountIndex = CountIndex + 1
                End If

                notfound = True

            End If

        Loop

        '----------------------------
        ' 登録されていないラベル名・イベント名が存在するかチェックする
        '----------------------------
        RouteSettingExistsCheck()

    End Sub

    ''' <summary>
    ''' 登録されていないラベル名・イベント名が存在するかチェックする
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function RouteSettingExistsCheck() As Boolean

        Dim ErrMsg As String
        Dim ErrFlag As Boolean
        Dim isCancel As Boolean = False
        Dim OSInfo As System.OperatingSystem

        ' Two passes, conditions then destinations, each collect their own messages and can each
        ' show a dialog, so one call may show two; the result is True if either pass found
        ' anything, which lets OkBtn_Click keep the form open.
        ErrMsg = ""
        ErrFlag = False

        ' 分岐条件のチェック
        For i As Integer = 0 To 9 Step 1
            ' A condition containing " And " is split only on " And ", even if it also holds " Or
            ' ", and its pieces are checked whole; a condition with neither operator must itself
            ' be one Event\Label reference.
            If RequirementTxt(i).Text <> "" Then
                If RequirementTxt(i).Text.IndexOf(" And ") > -1 Then
                    ReqExistsCheck(i, " And ", ErrMsg, ErrFlag)
                ElseIf RequirementTxt(i).Text.IndexOf(" Or ") > -1 Then
                    ReqExistsCheck(i, " Or ", ErrMsg, ErrFlag)
                Else
                    If LabelExistsCheck(RequirementTxt(i).Text) = False Then
                        ErrMsg &= "ルート設定" & (i + 1) & "の分岐条件（" & RequirementTxt(i).Text & "）" & ControlChars.CrLf
                        ErrFlag = True
                    End If
                End If
            End If
        Next

        ' OSのバージョンを取得
        OSInfo = System.Environment.OSVersion

        ' エラーがあり
        If ErrFlag = True Then
            ' OS versions with major number 6 or higher get the ErrMessageForm, disposed right
            ' after its modal display; older ones get a plain warning box.
            If OSInfo.Version.Major >= 6 Then
                Dim ErrMsgFrm As ErrMessageForm = New ErrMessageForm(ErrMsg & "はリストに登録されていません")
                ErrMsgFrm.ShowDialog()
                ErrMsgFrm.Dispose()
            Else
                MessageBox.Show(ErrMsg & "はリストに登録されていません", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            isCancel = True
        End If

        ' The buffer and flag are reset so the destination pass reports only its own findings,
        ' while isCancel keeps the first pass's result.
        ErrMsg = ""
        ErrFlag = False

        ' 分岐先ラベルのチェック
        For i As Integer = 0 To 9 Step 1

            If DestLabelNameTxt(i).Text <> "" Then
                ' 分岐先ラベルがラベルリストに存在するかチェック
                Dim findLabel As Boolean = False
                ' Each non-empty destination is compared as a whole string against every item of
                ' this character's label list, stopping at the first hit.
                For Index As Integer = 0 To MainForm.LabelList(CharIndex).Items.Count - 1
                    ' ヒットした
                    If DestLabelNameTxt(i).Text = CStr(MainForm.LabelList(CharIndex).Items(Index)) Then
                        findLabel = True
                        Exit For
                    End If
                Next
                If findLabel = False Then
                    ErrMsg &= "ルート設定" & (i + 1) & "の分岐先（" & DestLabelNameTxt(i).Text & "）" & ControlChars.CrLf
                    ErrFlag = True
                End If
            End If

        Next

        ' エラーがあり
        If ErrFlag = True Then
            If OSInfo.Version.Major >= 6 Then
                Dim ErrMsgFrm2 As ErrMessageForm = New ErrMessageForm(ErrMsg & "はリストに登録されていません")
                ErrMsgFrm2.ShowDialog()
                ErrMsgFrm2.Dispose()
            Else
                MessageBox.Show(ErrMsg & "はリストに登録されていません", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            isCancel = True
        End If

        Return isCancel

    End Function

    ''' <summary>
    ''' ifラベルにおいて、登録されていないラベル名・イベント名が存在するかチェック
    ''' </summary>
    ''' <param name="RouteIndex">ルートラベルのIndex</param>
    ''' <param name="Logical">"And"or"Or"のいずれか</param>
    ''' <param name="ErrMsg">エラー文字追加用</param>
    ''' <param name="ErrFlag">エラーフラグ用</param>
    ''' <remarks></remarks>
    Private Sub ReqExistsCheck(ByVal RouteIndex As Integer, ByVal Logical As String, ByRef ErrMsg As String, ByRef ErrFlag As Boolean)

        ' Splits the condition on Logical and checks each operand with LabelExistsCheck, appending
        ' this row's failing operands to the caller's ErrMsg on one line. Example: with " And "
        ' and "e1\a And e2\b And e3\c", where e1\a and e3\c fail, ErrMsg gains "ルート設定1の分岐条件（e1\a,
        ' e3\c）" and a line break for row index 0.
        Dim isCancel As Boolean = False
        Dim separaterIndex As Integer
        Dim line As String
        Dim CalcLeft As String
        Dim isAppend As Boolean = False

        line = RequirementTxt(RouteIndex).Text

        ' The loop ends after the operand following the last operator has been checked.
        Do Until isCancel = True

            separaterIndex = line.IndexOf(Logical)

            ' 論理演算子で条件を分離
            If separaterIndex > -1 Then

                ' 論理演算子までのデータを取得
                CalcLeft = line.Remove(separaterIndex)

                ' Skips the whole operator, spaces included, so the next operand starts clean.
                line = line.Substring(separaterIndex + Logical.Length)

            Else

                ' これ以降論理演算子が存在していないので残りのデータを取得
                CalcLeft = line
                ' ループ終了処理
                isCancel = True
            End If

            ' ラベル存在有りの呼び出し
            If LabelExistsCheck(CalcLeft) = False Then

                ' １回目の処理でエラーが存在した場合
                If isAppend = False Then
                    ' The first failing operand opens the row's entry; later ones are appended
                    ' after it.
                    ErrMsg &= "ルート設定" & (RouteIndex + 1) & "の分岐条件（" & CalcLeft & ", "
                    isAppend = True
                Else
                    ErrMsg &= CalcLeft & ", "
                End If

                ErrFlag = True

            End If

        Loop

        ' 繰り返し条件分（","と" "）のカットを行う
        If isAppend = True Then
            ' Every failing operand leaves a trailing ", ", so the last two characters are cut
            ' before the closing parenthesis; when no operand failed, ErrMsg is left untouched.
            ErrMsg = ErrMsg.Remove(ErrMsg.Length - 2)
            ErrMsg &= "）" & ControlChars.CrLf
        End If

    End Sub

    ''' <summary>
    ''' 登録されたラベル名・イベント名が存在するかチェックする
    ''' </summary>
    ''' <param name="Requirement">ルート設定条件</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function LabelExistsCheck(ByVal Requirement As String) As Boolean

        Dim separaterIndex As Integer
        Dim EventName As String
        Dim LavelName As String
        Dim notfound As Boolean
        Dim temp As String
        Dim Index As Integer

        ' A requirement has the form Event\Label, split at the first backslash; the result is True
        ' only when this character has that event and its script holds a "<label Label>" entry.
        ' Without a backslash, Remove(-1) throws.
        separaterIndex = Requirement.IndexOf("\")
        EventName = Requirement.Remove(separaterIndex)
        LavelName = Requirement.Substring(separaterIndex + 1)

        '-------------------------
        ' イベントがイベントリストに登録されているか？
        '-------------------------
        notfound = False
        temp = ""
        ' The first event name that matches exactly supplies the script stored at the same index
        ' of ps.EventScript.
        For Index = 0 To ps.EventName(CharIndex).Length - 1
            ' 発見された場合
            If ps.EventName(CharIndex)(Index) = EventName Then
                notfound = True
                ' スクリプトを格納
                temp = ps.EventScript(CharIndex)(Index)
                Exit For
            End If
        Next

        If notfound = True Then

            notfound = False
            Dim str As String

            ' The script is read as entries ended by "$$", and only text before a "$$" is
            ' examined; the loop stops at the first matching label or when no "$$" remains.
            Do Until notfound = True
                separaterIndex = temp.IndexOf("$$")
                If separaterIndex > -1 Then
                    str = temp.Remove(separaterIndex)

                    ' 文字列を更新
                    temp = temp.Substring(separaterIndex + 2)

                    ' Example: "<label start>" loses its 7-character "<label " prefix and its
                    ' closing ">" to become "start".
                    If str.IndexOf("<label ") = 0 Then
                        ' "<label "を削除
                        str = str.Substring(7)
                        ' 末尾の">"を削除
                        str = str.Remove(str.Length - 1)

                        If str = LavelName Then
                            ' ラベル一致なので存在確認済み
                            notfound = True
                            ' Assigning to the function name sets the value returned below; it
                            ' stays at its default False when the event or label is not found.
                            LabelExistsCheck = True
                        End If

                    End If
                Else
                    ' リストに登録されていない
                    notfound = True
                End If

            Loop

            Return LabelExistsCheck

        Else

            Return LabelExistsCheck

        End If

    End Function


    ''' <summary>
    ''' 条件を設定するボタンをクリックしたときの処理
    ''' </summary>
    ''' <param name="sender">This button</param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub RouteSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens RequirementEditForm modally, prefilled with this row, and copies its values back
        ' only when its OK flag is set; a row that receives values gets its delete button enabled.
        Dim RequirementEditFrm As RequirementEditForm
        Dim RouteIndex As Integer

        ' タグからルートのIndex取得
        RouteIndex = CInt(CType(sender, Button).Tag)

        ' 条件設定フォームのインスタンスを生成
        RequirementEditFrm = New RequirementEditForm(CharIndex, ps)

        ' 既存の設定内容をセット
        RequirementEditFrm.Requirement = RequirementTxt(RouteIndex).Text
        RequirementEditFrm.DestLabelName = DestLabelNameTxt(RouteIndex).Text

        ' 条件設定フォーム起動
        RequirementEditFrm.ShowDialog()
        ' 条件設定フォームで設定完了ボタンが押されたとき
        If RequirementEditFrm.OkBtnClickFlag = True Then
            RequirementTxt(RouteIndex).Text = RequirementEditFrm.Requirement
            DestLabelNameTxt(RouteIndex).Text = RequirementEditFrm.DestLabelName
            RouteDelBtn(RouteIndex).Enabled = True

        End If

        ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
        RequirementEditFrm.Dispose()


    End Sub

    ''' <summary>
    ''' 条件を削除するボタンをクリックしたときの処理
    ''' </summary>
    ''' <param name="sender">This button</param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub RouteDelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim result As DialogResult
        Dim RouteIndex As Integer

        ' タグからルートのIndex取得
        RouteIndex = CInt(CType(sender, Button).Tag)

        ' ルート削除ダイアログ表示
        result = MessageBox.Show("ルート設定" & (RouteIndex + 1) & " の分岐条件＆分岐先を削除しますか？", _
                                 "インフォメーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' Only the row's boxes are cleared; the stored route string changes only when OK is
        ' pressed.
        If result = DialogResult.Yes Then
            ' ルート削除ボタンをクリックしたときいったん解体
            RequirementTxt(RouteIndex).Text = ""
            DestLabelNameTxt(RouteIndex).Text = ""
            RouteDelBtn(RouteIndex).Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' OKボタンをクリックした時
    ''' </summary>
    ''' <param name="sender">This button</param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click

        Dim isCancel As Boolean

        '----------------------------
        ' 登録されていないラベル名・イベント名が存在するかチェックする
        '----------------------------
        isCancel = RouteSettingExistsCheck()
        ' On a validation failure the form stays open and the stored string is left unchanged.
        If isCancel = True Then
            Exit Sub
        End If

        Dim RouteSetting As String

        RouteSetting = ""

        ' Always writes ten row entries followed by the fixed main route, which is the shape Load
        ' expects. Example: with only row 1 set to e\a and L1, the result is "<e\a
        ' :L1>,<>,<>,<>,<>,<>,<>,<>,<>,<>,< :メイン>".
        For i As Integer = 0 To 9 Step 1
            ' A row whose condition is empty is written as "<>" even if its destination box holds
            ' text, so that destination is not kept.
            If RequirementTxt(i).Text <> "" Then

                RouteSetting &= "<" & RequirementTxt(i).Text & " :" & _
                                DestLabelNameTxt(i).Text & ">,"

            Else

                RouteSetting &= "<>,"

            End If
        Next

        RouteSetting &= "< :メイン>"

        ' Writes to the slot of the event selected in MainForm.EventList at the moment OK is
        ' clicked.
        ps.RouteSetting(CharIndex)(MainForm.EventList(CharIndex).SelectedIndex) = RouteSetting

        ' フォームを閉じる
        Me.Close()

    End Sub

    ''' <summary>
    ''' キャンセルボタンをクリックしたとき
    ''' </summary>
    ''' <param name="sender">This button</param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        ' フォームを閉じる
        Me.Close()
    End Sub

End Class
