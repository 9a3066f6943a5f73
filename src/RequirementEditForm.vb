''' <summary>
''' A dialog for editing one branch rule: a list of "event\label" conditions joined by " And " or "
''' Or ", plus the label to jump to. The caller sets Requirement and DestLabelName, shows the form,
''' then reads OkBtnClickFlag. Load splits the incoming condition string into RequirementCmb items
''' and fills the event and destination lists from ps and MainForm for the character CharIndex.
''' Picking an event lists the label commands found in its script, and double-clicking a label adds
''' a condition. OK validates through ReqSettingExistsCheck, joins the items back into Requirement
''' and closes the form.
''' </summary>
Public Class RequirementEditForm

    ''' <summary>
    ''' Input before the form is shown and output after OK, e.g. "E1\a And E2\b". Load consumes the
    ''' backing field while splitting it, so after Load it holds only the text after the last
    ''' separator. OkBtn_Click rebuilds it.
    ''' </summary>
    Public Property Requirement() As String
        '読み出し設定時の分岐条件
        Get
            Return _Requirement
        End Get

        Set(ByVal Value As String)
            _Requirement = Value
        End Set
    End Property
    Private _Requirement As String
    Public Property DestLabelName() As String
        '読み出し設定時の分岐先ラベル名
        Get
            Return _DestLabelName
        End Get

        Set(ByVal Value As String)
            _DestLabelName = Value
        End Set
    End Property
    Private _DestLabelName As String
    ''' <summary>
    ''' Load resets this to False, and it becomes True only when OK passes validation. Cancel or
    ''' closing the window leaves it False.
    ''' </summary>
    Public ReadOnly Property OkBtnClickFlag() As Boolean
        'OKボタン押下の有無を返す
        Get
            Return _OkBtnClickFlag
        End Get
    End Property
    Private _OkBtnClickFlag As Boolean

    ''' <summary>
    ''' CharIndex selects the per-character arrays in ps and the per-character lists in MainForm.
    ''' ReqEventIndex is the event whose labels are currently shown in ReqLabelList, and -1 forces a
    ''' reload.
    ''' </summary>
    Private CharIndex As Short
    Private ps As ProjectSetting
    Private ReqEventIndex As Integer

#Region "各種イベント"

    ''' <summary>
    ''' Both values must be stored here, because Load indexes ps and MainForm with them.
    ''' </summary>
    Public Sub New( _
            ByVal _CharIndex As Short, _
            ByVal _ps As ProjectSetting)

        'フォームの初期化処理
        MyBase.New()

        'この呼び出しはデザイナで必要です。
        InitializeComponent()

        'ユーザーコードをここに入力します。
        CharIndex = _CharIndex
        ps = _ps

    End Sub

    Private Sub RequirementEditForm_Load( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs) Handles MyBase.Load

        'フォームロード時の処理
        Dim i As Integer    '汎用の添字

        Dim CheckFlag As Boolean
        Dim CheckIndex As Integer

        'OKボタン押下フラグを初期化
        _OkBtnClickFlag = False

        ' Offers every event of this character except "エンディング", "ゲームオーバー" and the event currently
        ' selected in MainForm's event list, so a condition cannot point at those.
        For i = 0 To ps.EventName(CharIndex).Length - 1

            If Not (ps.EventName(CharIndex)(i) = "エンディング") And _
                    Not (ps.EventName(CharIndex)(i) = "ゲームオーバー") And _
                    Not (ps.EventName(CharIndex)(i) = _
                            CStr(MainForm.EventList(CharIndex).Items( _
                            MainForm.EventList(CharIndex).SelectedIndex))) Then
                'エラーイベントと現イベント以外の場合

                'イベントの選択ボックスにイベント名を追加
                ReqEventList.Items.Add(ps.EventName(CharIndex)(i))

            End If

        Next

        'イベントの選択ボックスに値を設定
        ReqEventIndex = -1
        ' ReqEventIndex is set to -1 first so the guard in ReqEventList_SelectedIndexChanged sees
        ' a change and loads the labels. Selecting index 0 needs at least one event left after
        ' filtering.
        ReqEventList.SelectedIndex = 0

        ' The destination choices are copied from MainForm's label list. The second check in
        ' ReqSettingExistsCheck accepts only these names.
        For i = 0 To MainForm.LabelList(CharIndex).Items.Count - 1
            'コントロールの参照
            DestLabelList.Items.Add( _
                MainForm.LabelList(CharIndex).Items(i))

        Next

        'ラベル名の選択ボックスに値を設定
        DestLabelList.SelectedIndex = 0

        ' An existing condition is split on " And " first, and on " Or " only if no And is
        ' present. For example, "E1\a And E2\b And E3\c" becomes three items with AND checked. A
        ' string mixing both, "A\x Or B\y And C\z", splits only at And, giving "A\x Or B\y" and
        ' "C\z". An existing rule enables Delete and OK and is validated at once, so stale
        ' conditions warn on opening. A new rule starts with both buttons disabled.
        If Not _Requirement = "" Then
            '引き数に渡された条件がある場合

            '内部フラグの設定
            CheckFlag = False
            'ANDの位置を取得
            CheckIndex = _Requirement.IndexOf(" And ")

            ' The offset 5 skips the length of " And ", so the next piece starts right after the
            ' separator.
            If CheckIndex > -1 Then
                'ANDが存在する場合

                LogicalOpt_AND.Checked = True
                'ANDの注前を追加
                RequirementCmb.Items.Add( _
                    _Requirement.Remove(CheckIndex))
                'ANDの後を取得
                _Requirement = _Requirement. _
                    Substring(CheckIndex + 5)

                Do While Not CheckFlag
                    'すべてが処理されていない場合繰り返す

                    'ANDの位置を取得
                    CheckIndex = _Requirement.IndexOf(" And ")

                    If Not CheckIndex = -1 Then
                        'さらにANDが存在する場合

                        'ANDの注前を追加
                        RequirementCmb.Items.Add( _
                            _Requirement.Remove(CheckIndex))
                        'ANDの後を取得
                        _Requirement = _Requirement. _
                            Substring(CheckIndex + 5)

                    Else
                        '他にANDが存在しない場合

                        'ANDの後を全てラベルコンボボックスに追加
                        RequirementCmb.Items.Add( _
                            _Requirement)
                        'フラグをtrueに変更
                        CheckFlag = True

                    End If

                Loop

            Else
                ' ANDが存在しない場合

                'ORの位置を取得
                CheckIndex = _Requirement.IndexOf(" Or ")

                ' This mirrors the And branch, with 4 being the length of " Or ". A single
                ' condition with no separator falls to the Else branch, where AND is checked by
                ' default.
                If CheckIndex > -1 Then
                    'ORが存在する場合

                    LogicalOpt_OR.Checked = True
                    'ORの前をラベルコンボボックスに追加
                    RequirementCmb.Items.Add( _
                        _Requirement.Remove(CheckIndex))
                    'ORの後を取得
                    _Requirement = _Requirement. _
                        Substring(CheckIndex + 4)

                    Do While Not CheckFlag
                        'すべてが処理されていない場合繰り返す

                        'ORの位置を取得
                        CheckIndex = _Requirement.IndexOf(" Or ")

                        If Not CheckIndex = -1 Then
                            'さらにORが存在する場合

                            'ORの前をラベルコンボボックスに追加
                            RequirementCmb.Items.Add( _
                                _Requirement.Remove(CheckIndex))
                            'ORの後を取得
                            _Requirement = _
                                _Requirement.Substring(CheckIndex + 4)

                        Else
                            '他にORが存在しない場合

                            'ORの後をラベルコンボボックスに追加
                            RequirementCmb.Items.Add( _
                                _Requirement)
                            'フラグをtrueに変更
                            CheckFlag = True

                        End If

                    Loop

                Else
                    '条件が単一の場合

                    LogicalOpt_AND.Checked = True
                    'ラベルコンボボックスに追加
                    RequirementCmb.Items.Add( _
                        _Requirement)

                End If

            End If

            'ラベル名の選択ボックスに値を設定
            RequirementCmb.SelectedIndex = 0
            'ラベル名の入力ボックスに値を設定
            DestLabelNameTxt.Text = _
                _DestLabelName
            'イベントのチェック
            ReqSettingExistsCheck()

            '分岐条件削除ボタンを有効化
            ReqDelBtn.Enabled = True
            'OKボタンを有効化
            OkBtn.Enabled = True

        Else
            '新規作成の場合

            '分岐条件削除ボタンを無効化
            ReqDelBtn.Enabled = False
            'OKボタンを無効化
            OkBtn.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds ReqLabelList only when the selected index really changes, so reselecting the same
    ''' event keeps the current label selection.
    ''' </summary>
    Private Sub ReqEventList_SelectedIndexChanged( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles ReqEventList.SelectedIndexChanged

        '分岐条件用イベント選択が変更された場合の処理

        Dim DoneFlag As Boolean
        Dim EventScript As String
        Dim TmpStr As String
        Dim CheckIndex As Integer
        Dim CmsName As String
        Dim i As Integer

        If Not ReqEventIndex = ReqEventList.SelectedIndex Then

            'イベント選択インデックスの更新
            ReqEventIndex = ReqEventList.SelectedIndex

            'ラベル選択フラグの初期化
            DoneFlag = False
            'イベントスクリプトの初期化
            EventScript = ""

            'ラベル選択ボックスをクリア
            ReqLabelList.Items.Clear()

            ' The script is taken from the first event whose name matches. If none matches,
            ' EventScript stays "" and the label list stays empty.
            For i = 0 To ps.EventName(CharIndex).Length - 1

                If ps.EventName(CharIndex)(i) = _
                        CStr(ReqEventList.Items(ReqEventIndex)) Then
                    '選択されたイベント名の一致するイベントが存在する

                    'イベントスクリプトを取得
                    EventScript = ps.EventScript(CharIndex)(i)
                    Exit For

                End If

            Next

            ' The script is cut at each "$$". A segment before a "$$" that starts with "<label "
            ' contributes the text after that 7-character prefix, minus its final character. For
            ' example, "<label start>$$text$$<label end>$$" yields "start" and "end". Text after
            ' the last "$$" is never examined.
            Do While Not DoneFlag

                'ラベルコマンドの位置を取得
                CheckIndex = EventScript.IndexOf("$$")

                If Not CheckIndex = -1 Then
                    'ラベル選択が可能な場合

                    '一文を取得
                    TmpStr = EventScript.Remove(CheckIndex)
                    '一文の前に来る文をイベントスクリプトから削除
                    EventScript = EventScript.Substring(CheckIndex + 2)

                    If TmpStr.IndexOf("<label ") = 0 Then
                        'ラベルコマンドの場合

                        CmsName = TmpStr.Substring(7)
                        CmsName = CmsName.Remove(CmsName.Length - 1)

                        'ラベル選択リストボックスに追加
                        ReqLabelList.Items.Add(CmsName)

                    End If

                Else
                    'ラベルコマンドが存在しない場合

                    '次がラベルコマンドではない為、これより後はラベル選択不可能のため処理を終了
                    DoneFlag = True

                End If

            Loop

            ' The first label is selected only if one exists, since index 0 on an empty list would
            ' throw.
            If ReqLabelList.Items.Count > 0 Then
                'ラベル選択ボックスに値を設定
                ReqLabelList.SelectedIndex = 0
            End If

        End If

    End Sub

    ''' <summary>
    ''' Adds "event\label" built from the two current selections. Duplicates are not filtered out.
    ''' OK is enabled only if a destination label has already been typed, matching the rule in
    ''' DestLabelNameTxt_TextChanged.
    ''' </summary>
    Private Sub ReqLabelList_DoubleClick( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles ReqLabelList.DoubleClick

        'ラベル選択リストボックスがダブルクリックされた場合の処理

        If ReqLabelList.SelectedIndex = -1 Then
            'ラベルが選択されていない場合
            Exit Sub
        End If

        '分岐条件にラベルを設定
        RequirementCmb.Items.Add( _
            CStr(ReqEventList.Items(ReqEventList.SelectedIndex)) & "\" & _
            CStr(ReqLabelList.Items(ReqLabelList.SelectedIndex)))

        '分岐条件を選択状態にする
        RequirementCmb.SelectedIndex = RequirementCmb.Items.Count - 1

        '分岐条件削除ボタンを有効化
        ReqDelBtn.Enabled = True

        If Not DestLabelNameTxt.Text = "" Then
            'ラベル名が入力されていた場合

            'OKボタンを有効化
            OkBtn.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' After removal, the selection stays at the same position, or moves back one if the last item
    ''' was removed. For example, with three items, deleting index 2 selects 1, and deleting index 0
    ''' selects the former second item. When the list empties, Delete and OK are disabled, because
    ''' OK needs at least one condition.
    ''' </summary>
    Private Sub ReqDelBtn_Click( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles ReqDelBtn.Click

        Dim OldIndex As Integer

        '選択されている分岐条件のインデックスを取得
        OldIndex = RequirementCmb.SelectedIndex
        '分岐条件から、該当のアイテムを削除
        RequirementCmb.Items.RemoveAt(OldIndex)

        If RequirementCmb.Items.Count > 0 Then
            '空でない場合

            If OldIndex > RequirementCmb.Items.Count - 1 Then
                '削除された位置がリストの末尾である場合

                '一つ前を選択
                RequirementCmb.SelectedIndex = OldIndex - 1

            Else
                'それ以外の場合

                '同じインデックスを選択
                RequirementCmb.SelectedIndex = OldIndex

            End If

        Else
            '空である場合

            '分岐条件を空にする
            RequirementCmb.Text = ""
            '分岐条件削除ボタンを無効化
            ReqDelBtn.Enabled = False
            'OKボタンを無効化
            OkBtn.Enabled = False

        End If


    End Sub

    ''' <summary>
    ''' Setting the text fires DestLabelNameTxt_TextChanged, which then decides whether OK becomes
    ''' enabled.
    ''' </summary>
    Private Sub DestLabelList_DoubleClick( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs) Handles DestLabelList.DoubleClick

        '分岐先のラベル名選択リストボックスがダブルクリックされた場合の処理

        '分岐先のラベル名入力ボックスに選択中のラベル名を設定
        DestLabelNameTxt.Text = _
            CStr(DestLabelList.Items(DestLabelList.SelectedIndex))

    End Sub

    ''' <summary>
    ''' OK requires both a non-empty destination and at least one condition. A non-empty text with
    ''' no conditions leaves the button as it was.
    ''' </summary>
    Private Sub DestLabelNameTxt_TextChanged( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs) Handles DestLabelNameTxt.TextChanged

        'OKボタンの有効化チェック

        If Not DestLabelNameTxt.Text = "" Then
            'ラベル名入力ボックスに内容が存在する場合

            If Not RequirementCmb.Items.Count = 0 Then
                '分岐条件が存在する場合

                'OKボタンを有効か
                OkBtn.Enabled = True

            End If

        Else
            'ラベル名入力ボックスに内容が存在しない場合

            'OKボタンを無効化
            OkBtn.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' If validation fails, the warnings are shown and the form stays open with nothing changed.
    ''' </summary>
    Private Sub OkBtn_Click( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles OkBtn.Click

        'OKボタンが操作された場合の処理

        Dim ErrFlag As Boolean
        Dim Logicalopt As String
        Dim i As Integer

        ' ReqSettingExistsCheck returns True when an error exists, so the commit only runs on
        ' False.
        ErrFlag = ReqSettingExistsCheck()

        If Not ErrFlag Then
            'イベントとラベルのチェックが終了している場合

            '設定を確定

            If LogicalOpt_AND.Checked Then
                'ANDが選択されている場合

                'AND
                Logicalopt = " And "

            Else
                '"OR"が選択されている場合

                'OR
                Logicalopt = " Or "

            End If

            '条件の初期化
            _Requirement = ""

            ' The items are joined with the chosen separator, with none after the last one. For
            ' example, "A\x" and "B\y" with OR give "A\x Or B\y". This is the same format Load
            ' splits.
            For i = 0 To RequirementCmb.Items.Count - 1
                '条件コンボボックスの項目数分繰り返す

                If Not i = RequirementCmb.Items.Count - 1 Then
                    '末尾でない場合

                    '条件とAND/OR文を追加
                    _Requirement = _
                        _Requirement & CStr(RequirementCmb.Items(i)) & Logicalopt

                Else
                    '末尾である場合

                    '条件を追加のみ
                    _Requirement = _
                        _Requirement & CStr(RequirementCmb.Items(i))

                End If

            Next

            'ラベル名の確定
            _DestLabelName = DestLabelNameTxt.Text

            'OKボタン押下フラグをオン
            _OkBtnClickFlag = True

            'フォームを閉じる
            Me.Close()

        End If

    End Sub

    ''' <summary>
    ''' Closes without touching Requirement or DestLabelName, so OkBtnClickFlag stays False.
    ''' </summary>
    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        '取消ボタンが押された場合の処理

        'フォームを閉じる
        Me.Close()

    End Sub

#End Region

    ''' <summary>
    ''' Returns True if either check fails, and each failed check shows its own warning. The first
    ''' check verifies that every condition names an event of this character whose script contains a
    ''' matching label command. Events filtered out of ReqEventList still pass here. The second
    ''' check verifies that the destination text exactly equals an entry in DestLabelList.
    ''' </summary>
    Private Function ReqSettingExistsCheck() As Boolean

        Dim ErrStr As String
        Dim ErrFlag1 As Boolean
        Dim ErrFlag2 As Boolean
        Dim i As Integer
        Dim j As Integer

        Dim ContinueFlag As Boolean
        Dim EventName As String
        Dim Label As String
        Dim EventScript As String
        Dim CheckStr As String
        Dim CheckIndex As Integer
        Dim LabelName As String
        Dim CheckFlag As Boolean

        ErrStr = ""
        ErrFlag1 = False
        ErrFlag2 = False
        'エラーチェック1

        For i = 0 To RequirementCmb.Items.Count - 1
            '指定可能条件一覧の項目数分繰り返す

            'イベント名とラベル名に切り分け
            CheckIndex = CStr(RequirementCmb.Items(i)).IndexOf("\")
            ' The item is split at its first backslash: "E1\start" gives event "E1" and label
            ' "start". Any further backslashes stay in the label.
            EventName = CStr(RequirementCmb.Items(i)).Remove(CheckIndex)
            Label = CStr(RequirementCmb.Items(i)).Substring( _
                CheckIndex + 1)

            'フラグ、スクリプトの初期化
            ContinueFlag = False
            EventScript = ""

            For j = 0 To ps.EventName(CharIndex).Length - 1
                '全てのイベントに対し検索

                If ps.EventName(CharIndex)(j) = EventName Then
                    '一致するイベント名を取得

                    ContinueFlag = True
                    EventScript = _
                        ps.EventScript(CharIndex)(j)
                    Exit For

                End If

            Next

            If ContinueFlag Then
                '一致するイベント名が存在する場合

                'フラグを初期化
                ContinueFlag = False
                CheckFlag = False

                '該当ラベルが存在する場合に処理が終了する
                Do While Not CheckFlag

                    'ラベルコマンドの位置を取得
                    CheckIndex = EventScript.IndexOf("$$")

                    If Not CheckIndex = -1 Then
                        'ラベルコマンドが存在する場合

                        'ラベルコマンドを取得
                        CheckStr = _
                            EventScript.Remove(CheckIndex)
                        '該当ラベルコマンドを削除
                        EventScript = _
                            EventScript.Substring(CheckIndex + 2)

                        If CheckStr.IndexOf("<label ") = 0 Then
                            'ラベルコマンドの場合

                            'ラベル名の部分を取得
                            LabelName = _
                                CheckStr.Substring(7)
                            LabelName = _
                                LabelName.Remove(LabelName.Length - 1)

                            If LabelName = Label Then
                                '該当のラベルが存在する場合

                                '内部フラグを立てる
                                ContinueFlag = True
                                CheckFlag = True

                            End If

                        End If

                    Else
                        'ラベルコマンドが存在しない場合

                        'チェック完了
                        CheckFlag = True
                    End If

                Loop

                ' Every failing item is collected so one message lists them all, rather than
                ' warning once per item.
                If Not ContinueFlag Then
                    '該当のラベルが存在しない場合

                    'エラー文字列に選択項目を追加
                    ErrStr = ErrStr & CStr(RequirementCmb.Items(i)) & ", "
                    ErrFlag1 = True

                End If

            Else
                'イベント名が存在しない場合

                'エラー文字列に選択項目を追加
                ErrStr = ErrStr & CStr(RequirementCmb.Items(i)) & ", "
                ErrFlag1 = True

            End If

        Next

        ' The trailing ", " is removed, so "A\x, B\y, " becomes "A\x, B\y".
        If ErrFlag1 Then
            'エラーが存在する場合

            'エラー文字列の末尾の", "を削除
            ErrStr = ErrStr.Remove( _
                ErrStr.Length - 2)
            'エラーフラグを立てる
            ErrFlag2 = True
            'エラーメッセージの表示
            MessageBox.Show( _
                "分岐条件で指定されたラベル（" & ErrStr & "）はリストに登録されていません", _
                "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End If

        'エラーチェック2
        ErrFlag1 = True

        ' ErrFlag1 is reused and starts as True, and it is cleared only by an exact match. An
        ' empty destination therefore fails unless the list contains an empty name.
        For i = 0 To DestLabelList.Items.Count - 1
            '登録可能ラベルリストを全て繰り返し

            If DestLabelNameTxt.Text = _
                    CStr(DestLabelList.Items(i)) Then
                '該当のラベルが存在する場合

                ErrFlag1 = False

                Exit For

            End If

        Next

        ' ErrFlag2 accumulates both checks, so a failure in the first check is still returned even
        ' if this one passes.
        If ErrFlag1 Then
            'エラーが存在する場合

            'エラーフラグを立てる
            ErrFlag2 = True
            'エラーメッセージの表示
            MessageBox.Show( _
                "分岐先で指定されたラベル（" & DestLabelNameTxt.Text & "）はリストに登録されていません", _
                "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End If

        'エラーフラグを返す
        Return ErrFlag2

    End Function

End Class
