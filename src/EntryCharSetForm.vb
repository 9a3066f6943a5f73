''' <summary>
''' Dialog for editing one character's entry setting: its name, its entry type (0 unregistered, 1
''' initial entry, other values additional entry), and a list of other characters joined by And or
''' Or that forms its additional-entry requirement. The caller sets CharName, EntryType and
''' AddEntryReq before showing it, then reads OkBtnClickFlag and, when it is True, reads back the
''' rebuilt properties. Load turns the requirement string of zero-based indexes into labels of the
''' form "キャラクターN：name", where N is one-based, and offers as candidates the other characters whose
''' stored type is above zero. OK checks the choice against every other character's
''' "type,requirement" string in the project settings, asks about conflicts, and SetEntryCharData
''' turns the labels back into indexes and closes the form.
''' </summary>
Public Class EntryCharSetForm
    Dim _EntryType As Short
    Dim _CharName As String
    Dim _AddEntryReq As String
    Dim _OkBtnClickFlag As Boolean
    ''' <summary>
    ''' Zero-based index of the character being edited. It is excluded from every scan of the other
    ''' characters, and shown plus one in labels and in the title.
    ''' </summary>
    Dim CharIndex As Short
    Dim ps As ProjectSetting
    Public Property CharName() As String
        Get
            Return _CharName
        End Get
        Set(ByVal Value As String)
            _CharName = Value
        End Set
    End Property
    Public Property EntryType() As Short
        Get
            Return _EntryType
        End Get
        Set(ByVal Value As Short)
            _EntryType = Value
        End Set
    End Property
    Public Property AddEntryReq() As String
        Get
            Return _AddEntryReq
        End Get
        Set(ByVal Value As String)
            _AddEntryReq = Value
        End Set
    End Property
    Public ReadOnly Property OkBtnClickFlag() As Boolean
        Get
            Return _OkBtnClickFlag
        End Get
    End Property
    ''' <summary>
    ''' CharIndex and ps are only stored here; Load reads them later, so both must be valid before
    ''' the form is shown.
    ''' </summary>
    Public Sub New(ByVal _CharIndex As Short, ByVal _ps As ProjectSetting)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()
        CharIndex = _CharIndex
        ps = _ps
        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
    Private Sub EntryCharSetForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim Pos As Integer
        Dim TypeIdx As Boolean
        Dim Value As Integer
        Dim RequestChrName As String

        ' Adding one gives the one-based number used in the title, matching the numbers in the
        ' list labels.
        Me.Text = "キャラクター登録 （キャラクター" & CharIndex + 1 & "）"
        ' Reset on every load so that Cancel or closing the window leaves the flag False; only
        ' SetEntryCharData sets it True.
        _OkBtnClickFlag = False
        '初期値を表示
        CharNameTxt.Text = _CharName
        ' The stored type is used directly as the combo index, so the type values must follow the
        ' order of the combo items.
        EntryTypeCmb.SelectedIndex = _EntryType
        '参照可能リストを作成
        For i = 0 To ps.EntryCount - 1
            ' Each entry string has the form "type,requirement". Remove(Pos) keeps the text before
            ' the first comma; for example "2,0 And 3" gives type 2.
            Pos = ps.EntrySetting(i).IndexOf(",")
            If i <> CharIndex Then
                ' Only characters registered as initial or additional can be picked as requirement
                ' targets. Because the current character is skipped, it never appears as its own
                ' candidate.
                If CShort(ps.EntrySetting(i).Remove(Pos)) > 0 Then
                    AvailableCharList.Items.Add("キャラクター" & i + 1 & "：" & ps.C_Name(i))
                End If
            End If
        Next i
        ' Pre-selecting the first candidate means a double-click without an explicit choice still
        ' adds an item.
        If AvailableCharList.Items.Count > 0 Then AvailableCharList.SelectedIndex = 0
        ' The requirement string holds zero-based indexes joined by one operator, for example "1
        ' And 4". An empty string means there is no requirement.
        If _AddEntryReq <> "" Then
            'AND条件又はOR条件のいずれかを判断する。
            TypeIdx = False
            ' The presence of " And " decides the operator. Each step adds the text before the
            ' separator as a label and keeps the text after it; Pos + 5 skips the five characters
            ' of " And ". For "1 And 4" the loop first adds "キャラクター2：…", the remainder becomes
            ' "4", and the last token adds "キャラクター5：…".
            Pos = _AddEntryReq.IndexOf(" And ")
            If Pos > -1 Then
                LogicalOpt_AND.Checked = True
                AddEntryReqCharCmb.Items.Add("キャラクター" & CInt(_AddEntryReq.Remove(Pos)) + 1 & "：" & ps.C_Name(CInt(_AddEntryReq.Remove(Pos))))
                _AddEntryReq = _AddEntryReq.Substring(Pos + 5)
                ' The loop runs until no separator is left, and the final token is then added by
                ' itself.
                While TypeIdx = False
                    Pos = _AddEntryReq.IndexOf(" And ")
                    If Pos > -1 Then
                        '次のデータが残っている場合....
                        AddEntryReqCharCmb.Items.Add("キャラクター" & CInt(_AddEntryReq.Remove(Pos)) + 1 & "：" & ps.C_Name(CInt(_AddEntryReq.Remove(Pos))))
                        _AddEntryReq = _AddEntryReq.Substring(Pos + 5)
                    Else
                        '次のデータが残っていない場合....
                        AddEntryReqCharCmb.Items.Add("キャラクター" & CInt(_AddEntryReq) + 1 & "：" & ps.C_Name(CInt(_AddEntryReq)))
                        TypeIdx = True
                    End If
                End While
            Else
                ' This is the same walk for " Or ", using Pos + 4 because that separator is four
                ' characters long.
                Pos = _AddEntryReq.IndexOf(" Or ")
                '上記の記述と主旨は同じだが、ORの時の状況を表している。
                If Pos > -1 Then
                    LogicalOpt_OR.Checked = True
                    AddEntryReqCharCmb.Items.Add("キャラクター" & CInt(_AddEntryReq.Remove(Pos)) + 1 & "：" & ps.C_Name(CInt(_AddEntryReq.Remove(Pos))))
                    _AddEntryReq = _AddEntryReq.Substring(Pos + 4)
                    While TypeIdx = False
                        Pos = _AddEntryReq.IndexOf(" Or ")
                        If Pos > -1 Then
                            AddEntryReqCharCmb.Items.Add("キャラクター" & CInt(_AddEntryReq.Remove(Pos)) + 1 & "：" & ps.C_Name(CInt(_AddEntryReq.Remove(Pos))))
                            _AddEntryReq = _AddEntryReq.Substring(Pos + 4)
                        Else
                            AddEntryReqCharCmb.Items.Add("キャラクター" & CInt(_AddEntryReq) + 1 & "：" & ps.C_Name(CInt(_AddEntryReq)))
                            TypeIdx = True
                        End If
                    End While
                Else
                    '区切り文字がないので、一つのキャラクター要求の場合である。
                    LogicalOpt_AND.Checked = True
                    ' A single index has no separator, so the AND option is checked by default;
                    ' SetEntryCharData then saves it without any operator.
                    AddEntryReqCharCmb.Items.Add("キャラクター" & CInt(_AddEntryReq) + 1 & "：" & ps.C_Name(CInt(_AddEntryReq)))
                End If
            End If
            ' Only the additional-entry type depends on its requirement targets, so only that type
            ' checks here whether each one is still among the registered candidates.
            If EntryTypeCmb.SelectedIndex = 2 Then
                '既に登録されたキャラクターが指定されていれば、それが解消されているかをチェック
                RequestChrName = AddEntryReqExistsCheck()
                If RequestChrName <> "" Then _
                MessageBox.Show("追加登録条件で指定された " & RequestChrName & " は未登録です", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            ' Selecting the first item gives the delete button a valid index to remove.
            AddEntryReqCharCmb.SelectedIndex = 0
            AddEntryReqCharDelBtn.Enabled = True
        Else
            ' With no requirement, AND is the default operator and the delete button stays off
            ' because there is nothing to remove.
            LogicalOpt_AND.Checked = True
            AddEntryReqCharDelBtn.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Compares each requirement label with the candidate labels as text. Any label that has no
    ''' match names a character that is not registered, or is the current character, and it is
    ''' collected as "【label】". For example, if the requirement holds characters 2 and 4 but only 2
    ''' is a candidate, the result is "【キャラクター4：…】". The trailing comma is removed, and an empty
    ''' result means every target is registered.
    ''' </summary>
    Private Function AddEntryReqExistsCheck() As String
        Dim i As Integer
        Dim j As Integer
        Dim same As Boolean
        Dim Ret As String = ""

        For i = 0 To AddEntryReqCharCmb.Items.Count - 1
            same = False
            For j = 0 To AvailableCharList.Items.Count - 1
                ' The match is made on the whole label text, so a character renamed since the list
                ' was built no longer matches.
                If CStr(AddEntryReqCharCmb.Items(i)) = CStr(AvailableCharList.Items(j)) Then
                    same = True
                    Exit For
                End If
            Next j
            If same = False Then Ret = Ret & "【" & CStr(AddEntryReqCharCmb.Items(i)) & "】,"
        Next i
        If Ret <> "" Then Ret = Ret.Remove(Ret.Length - 1)
        AddEntryReqExistsCheck = Ret
    End Function

    Private Sub EntryTypeCmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryTypeCmb.SelectedIndexChanged
        ' The requirement editor is enabled only for the additional-entry type; for unregistered
        ' and initial entries it is greyed out.
        If EntryTypeCmb.SelectedIndex = 0 Or EntryTypeCmb.SelectedIndex = 1 Then
            AddEntryReqEditField.Enabled = False
        Else
            AddEntryReqEditField.Enabled = True
        End If
    End Sub

    Private Sub AddEntryReqCharDelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEntryReqCharDelBtn.Click
        ' After the removal, the selection stays at the same position, or moves back one if the
        ' last item was removed. For example, removing index 2 of three items selects index 1.
        Dim Pos As Integer = AddEntryReqCharCmb.SelectedIndex
        AddEntryReqCharCmb.Items.RemoveAt(Pos)
        If AddEntryReqCharCmb.Items.Count > 0 Then
            If Pos > (AddEntryReqCharCmb.Items.Count - 1) Then
                AddEntryReqCharCmb.SelectedIndex = Pos - 1
            Else
                AddEntryReqCharCmb.SelectedIndex = Pos
            End If
        Else
            ' Once the list is empty, the button is disabled so that RemoveAt is never called on
            ' an empty list.
            AddEntryReqCharDelBtn.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking a candidate adds it to the requirement unless an identical label is already
    ''' there, so no duplicates are added. The new item is then selected.
    ''' </summary>
    Private Sub AvailableCharList_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AvailableCharList.DoubleClick
        Dim i As Integer
        Dim same As Boolean
        Dim Ret As String

        If AvailableCharList.SelectedIndex < 0 Then Exit Sub
        Ret = CStr(AvailableCharList.Items(AvailableCharList.SelectedIndex))
        If AddEntryReqCharCmb.Items.Count > 0 Then
            same = False
            For i = 0 To AddEntryReqCharCmb.Items.Count - 1
                If CStr(AddEntryReqCharCmb.Items(i)) = Ret Then
                    same = True
                    Exit For
                End If
            Next i
            If same = False Then
                AddEntryReqCharCmb.Items.Add(Ret)
                AddEntryReqCharCmb.SelectedIndex = AddEntryReqCharCmb.Items.Count - 1
            End If
        Else
            AddEntryReqCharCmb.Items.Add(Ret)
            AddEntryReqCharCmb.SelectedIndex = AddEntryReqCharCmb.Items.Count - 1
            ' The delete button is only switched on when the first item is added, because it is
            ' already enabled whenever the list has items.
            AddEntryReqCharDelBtn.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Used before making this character unregistered. It scans every other character with type 2
    ''' and returns the labels of those whose requirement string names CharIndex, each in brackets
    ''' and separated by commas; an empty result means no other character depends on it.
    ''' </summary>
    Private Function EntryCharRefCheck() As String

        Dim i As Integer
        Dim Pos As Integer
        Dim Temp As Short
        Dim AddEntryReqs As String
        Dim Finish As Boolean
        Dim ErrCharName As String

        Dim Ret As String = ""

        '既存の追加登録条件に、今登録しようとしているキャラクターが参照されていないか調査（未登録の場合を考える）
        For i = 0 To ps.EntryCount - 1
            If i <> CharIndex Then
                '登録フラグを調査
                Pos = ps.EntrySetting(i).IndexOf(",")
                ' The stored type comes from the text before the comma, and the requirement is the
                ' text after it.
                Temp = CShort(ps.EntrySetting(i).Remove(Pos))
                AddEntryReqs = ps.EntrySetting(i).Substring(Pos + 1)
                If Temp = 2 Then
                    Finish = False
                    Pos = AddEntryReqs.IndexOf(" And ")
                    If Pos > -1 Then
                        ' The first token is tested before the loop. A match sets Finish, so the
                        ' loop is skipped and each dependent character is listed at most once.
                        If CharIndex = CShort(AddEntryReqs.Remove(Pos)) Then
                            ErrCharName = ErrCharName & "【キャラクター" & i + 1 & "：" & ps.C_Name(i) & "】,"
                            Finish = True
                        Else
                            AddEntryReqs = AddEntryReqs.Substring(Pos + 5)
                        End If
                        While Finish = False
                            Pos = AddEntryReqs.IndexOf(" And ")
                            If Pos > -1 Then
                                If CharIndex = CShort(AddEntryReqs.Remove(Pos)) Then
                                    ErrCharName = ErrCharName & "【キャラクター" & i + 1 & "：" & ps.C_Name(i) & "】,"
                                    Finish = True
                                Else
                                    AddEntryReqs = AddEntryReqs.Substring(Pos + 5)
                                End If
                            Else
                                ' Last token with no separator left: it is compared once, and the
                                ' walk ends whether or not it matched.
                                If CharIndex = CShort(AddEntryReqs) Then
                                    ErrCharName = ErrCharName & "【キャラクター" & i + 1 & "：" & ps.C_Name(i) & "】,"
                                End If
                                Finish = True
                            End If
                        End While
                    Else
                        Pos = AddEntryReqs.IndexOf(" Or ")
                        If Pos > -1 Then
                            If CharIndex = CShort(AddEntryReqs.Remove(Pos)) Then
                                ErrCharName = ErrCharName & "【キャラクター" & i + 1 & "：" & ps.C_Name(i) & "】,"
                                Finish = True
                            Else
                                AddEntryReqs = AddEntryReqs.Substring(Pos + 4)
                            End If
                            While Finish = False
                                Pos = AddEntryReqs.IndexOf(" Or ")
                                If Pos > -1 Then
                                    If CharIndex = CShort(AddEntryReqs.Remove(Pos)) Then
                                        ErrCharName = ErrCharName & "【キャラクター" & i + 1 & "：" & ps.C_Name(i) & "】,"
                                        Finish = True
                                    Else
                                        AddEntryReqs = AddEntryReqs.Substring(Pos + 4)
                                    End If
                                Else
                                    If CharIndex = CShort(AddEntryReqs) Then
                                        ErrCharName = ErrCharName & "【キャラクター" & i + 1 & "：" & ps.C_Name(i) & "】,"
                                    End If
                                    Finish = True
                                End If
                            End While
                        Else
                            ' A requirement with no separator is a single index and is compared
                            ' directly.
                            If CharIndex = CShort(AddEntryReqs) Then
                                ErrCharName = ErrCharName & "【キャラクター" & i + 1 & "：" & ps.C_Name(i) & "】,"
                            End If
                        End If
                    End If
                End If
            End If
        Next i
        If ErrCharName <> "" Then Ret = ErrCharName.Remove(ErrCharName.Length - 1)
        EntryCharRefCheck = Ret
    End Function
    ''' <summary>
    ''' Used for the additional-entry type. For each chosen target, it checks whether that target's
    ''' own stored requirement (type 2) names this character, which would make two characters wait
    ''' on each other. It returns the conflicting labels in brackets, separated by commas, or an
    ''' empty string.
    ''' </summary>
    Private Function AddEntryReqCrossRefCheck() As String

        Dim i As Integer
        Dim Pos As Integer
        Dim TargetChr As Integer
        Dim Temp As Short
        Dim AddEntryReqs As String
        Dim Finish As Boolean

        Dim Ret As String = ""

        '指定キャラクターの追加登録条件に、今登録しようとしているキャラクターが参照されていないか調査
        For i = 0 To AddEntryReqCharCmb.Items.Count - 1
            Pos = CStr(AddEntryReqCharCmb.Items(i)).IndexOf("キャラクター")
            ' The label starts with the six-character word キャラクター, followed by the number. Only
            ' the one character after that word is read, so this parse expects character numbers 1
            ' to 9; for example "キャラクター3：…" gives index 2.
            TargetChr = CInt(CStr(AddEntryReqCharCmb.Items(i)).Substring(Pos + 6, 1)) - 1
            '登録フラグを調査
            Pos = ps.EntrySetting(TargetChr).IndexOf(",")
            Temp = CShort(ps.EntrySetting(TargetChr).Remove(Pos))
            AddEntryReqs = ps.EntrySetting(TargetChr).Substring(Pos + 1)
            ' Only targets that are themselves additional entries have a requirement that could
            ' refer back to this character.
            If Temp = 2 Then
                Finish = False
                Pos = AddEntryReqs.IndexOf(" And ")
                If Pos > -1 Then
                    If CharIndex = CShort(AddEntryReqs.Remove(Pos)) Then
                        Ret = Ret & "【" & CStr(AddEntryReqCharCmb.Items(i)) & "】,"
                        Finish = True
                    Else
                        AddEntryReqs = AddEntryReqs.Substring(Pos + 5)
                    End If
                    While Finish = False
                        Pos = AddEntryReqs.IndexOf(" And ")
                        If Pos > -1 Then
                            If CharIndex = CShort(AddEntryReqs.Remove(Pos)) Then
                                Ret = Ret & "【" & CStr(AddEntryReqCharCmb.Items(i)) & "】,"
                                Finish = True
                            Else
                                AddEntryReqs = AddEntryReqs.Substring(Pos + 5)
                            End If
                        Else
                            If CharIndex = CShort(AddEntryReqs) Then
                                Ret = Ret & "【" & CStr(AddEntryReqCharCmb.Items(i)) & "】,"
                            End If
                            Finish = True
                        End If
                    End While
                Else
                    Pos = AddEntryReqs.IndexOf(" Or ")
                    If Pos > -1 Then
                        If CharIndex = CShort(AddEntryReqs.Remove(Pos)) Then
                            Ret = Ret & "【" & CStr(AddEntryReqCharCmb.Items(i)) & "】,"
                            Finish = True
                        Else
                            AddEntryReqs = AddEntryReqs.Substring(Pos + 4)
                        End If
                        While Finish = False
                            Pos = AddEntryReqs.IndexOf(" Or ")
                            If Pos > -1 Then
                                If CharIndex = CShort(AddEntryReqs.Remove(Pos)) Then
                                    Ret = Ret & "【" & CStr(AddEntryReqCharCmb.Items(i)) & "】,"
                                    Finish = True
                                Else
                                    AddEntryReqs = AddEntryReqs.Substring(Pos + 4)
                                End If
                            Else
                                If CharIndex = CShort(AddEntryReqs) Then
                                    Ret = Ret & "【" & CStr(AddEntryReqCharCmb.Items(i)) & "】,"
                                End If
                                Finish = True
                            End If
                        End While
                    Else
                        If CharIndex = CShort(AddEntryReqs) Then
                            Ret = Ret & "【" & CStr(AddEntryReqCharCmb.Items(i)) & "】,"
                        End If
                    End If
                End If
            End If
        Next i
        If Ret <> "" Then Ret = Ret.Remove(Ret.Length - 1)
        AddEntryReqCrossRefCheck = Ret
    End Function

    ''' <summary>
    ''' Returns True as soon as another character has type 1. The current character is excluded
    ''' because the callers are about to set it to a type other than initial, and at least one
    ''' initial entry must remain.
    ''' </summary>
    Private Function InitialEntryCheck() As Boolean
        Dim i As Integer
        Dim Pos As Integer
        Dim Ret As Boolean = False

        '初期登録キャラクターが存在しないなら、呼び出し元でメッセージを表示する。
        For i = 0 To ps.EntryCount - 1
            If i <> CharIndex Then
                Pos = ps.EntrySetting(i).IndexOf(",")
                If CShort(ps.EntrySetting(i).Remove(Pos)) = 1 Then
                    Ret = True
                    Exit For
                End If
            End If
        Next i
        InitialEntryCheck = Ret
    End Function

    ''' <summary>
    ''' Copies the name and type from the controls, then rebuilds the requirement string from the
    ''' labels using the selected operator. For example, labels 2 and 5 with AND give "1 And 4 And
    ''' ", and removing the trailing five characters leaves "1 And 4". It then sets the OK flag and
    ''' closes the form.
    ''' </summary>
    Private Sub SetEntryCharData()
        Dim Logical As String
        Dim Temp As String
        Dim Pos As Integer
        Dim i As Integer

        'フォームのデータを設定
        _CharName = CharNameTxt.Text
        _EntryType = EntryTypeCmb.SelectedIndex
        If LogicalOpt_AND.Checked = True Then
            Logical = " And "
        Else
            Logical = " Or "
        End If
        _AddEntryReq = ""
        For i = 0 To AddEntryReqCharCmb.Items.Count - 1
            Temp = CStr(AddEntryReqCharCmb.Items(i))
            Pos = Temp.IndexOf("キャラクター")
            ' The same one-digit parse as in the cross-reference check turns the one-based label
            ' number back into a zero-based index.
            _AddEntryReq = _AddEntryReq & CStr(CInt(Temp.Substring(Pos + 6, 1)) - 1) & Logical
        Next i
        ' The trailing separator is trimmed by its own length: five for " And ", four for " Or ".
        ' An empty list leaves an empty string.
        If _AddEntryReq <> "" Then
            If Logical = " And " Then
                _AddEntryReq = _AddEntryReq.Remove(_AddEntryReq.Length - 5)
            Else
                _AddEntryReq = _AddEntryReq.Remove(_AddEntryReq.Length - 4)
            End If
        End If
        _OkBtnClickFlag = True
        Me.Close()
    End Sub

    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        Dim UseCheck As String
        Dim Ret As DialogResult

        ' Each entry type is validated differently. Initial entry saves at once. Unregistered and
        ' additional entry both need another initial entry first, and their other conflicts are
        ' shown as Yes/No warnings, where answering Yes still saves.
        Select Case EntryTypeCmb.SelectedIndex
            Case 0
                '未登録
                If InitialEntryCheck() = True Then
                    ' Making this character unregistered can stop the characters whose
                    ' requirements name it from ever being added, so the user must confirm.
                    UseCheck = EntryCharRefCheck()
                    If UseCheck = "" Then
                        SetEntryCharData()
                    Else
                        Ret = MessageBox.Show("このキャラクターは " & UseCheck & " から追加登録条件として参照されています" & ControlChars.CrLf & ControlChars.CrLf & _
                                              "これらのキャラクターが追加登録されなくなる可能性がありますが、この条件で登録しますか？", _
                                              "警告", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                        If Ret = DialogResult.Yes Then SetEntryCharData()
                    End If
                Else
                    MessageBox.Show("初期登録キャラクターが存在しないため、未登録に設定出来ません" & _
                                    ControlChars.CrLf & "ゲーム実行のためには、1人以上の初期登録が必要です", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Case 1
                '初期登録
                SetEntryCharData()
            Case Else
                '追加登録
                If InitialEntryCheck() = True Then
                    ' An additional entry with no requirement characters is refused outright
                    ' rather than saved.
                    If AddEntryReqCharCmb.Items.Count > 0 Then
                        Dim NoEntryChr As String
                        Dim AffectChr As String
                        ' Two independent checks are made: requirement targets that are not
                        ' registered, and targets that in turn require this character. Each of the
                        ' four combinations gets its own message.
                        NoEntryChr = AddEntryReqExistsCheck()
                        If NoEntryChr = "" Then
                            AffectChr = AddEntryReqCrossRefCheck()
                            If AffectChr = "" Then
                                SetEntryCharData()
                            Else
                                Ret = MessageBox.Show("追加登録条件で指定された " & AffectChr & " は、このキャラクターを追加登録条件として参照しています" & ControlChars.CrLf & ControlChars.CrLf & _
                                                      "条件が互いに参照し合っているため、いずれのキャラクターも追加登録されなくなる可能性がありますが、この条件で登録しますか？", _
                                                      "警告", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                                If Ret = DialogResult.Yes Then SetEntryCharData()
                            End If
                        Else
                            AffectChr = AddEntryReqCrossRefCheck()
                            If AffectChr = "" Then
                                Ret = MessageBox.Show("追加登録条件で指定された " & NoEntryChr & " は未登録です" & ControlChars.CrLf & ControlChars.CrLf & _
                                                      "このキャラクターは追加登録されなくなる可能性がありますが、この条件で登録しますか？", _
                                                      "警告", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                                If Ret = DialogResult.Yes Then SetEntryCharData()
                            Else
                                Ret = MessageBox.Show("追加登録条件で指定された " & NoEntryChr & " は未登録です" & ControlChars.CrLf & _
                                                      "このキャラクターは追加登録されなくなる可能性があります" & ControlChars.CrLf & ControlChars.CrLf & _
                                                      "また、 " & AffectChr & " は、このキャラクターを追加登録条件として参照しています" & ControlChars.CrLf & ControlChars.CrLf & _
                                                      "条件が互いに参照し合っているため、いずれのキャラクターも追加登録されなくなる可能性がありますが、この条件で登録しますか？", _
                                                      "警告", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                                If Ret = DialogResult.Yes Then SetEntryCharData()
                            End If
                        End If
                    Else
                        MessageBox.Show("追加登録条件を設定して下さい", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                Else
                    MessageBox.Show("初期登録キャラクターが存在しないため、追加登録に設定出来ません" & ControlChars.CrLf & _
                                    "ゲーム実行のためには、1人以上の初期登録が必要です", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Closes without saving; OkBtnClickFlag stays False from Load, so the caller can tell that
    ''' nothing was confirmed.
    ''' </summary>
    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        Me.Close()
    End Sub
End Class
