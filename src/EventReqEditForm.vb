''' <summary>
''' A dialog that edits one event-call condition, made of a life count and an event name. The caller
''' sets EventReq_Life and EventReq_EventName before showing it, and Load copies them into the
''' controls. Load also fills the pick list from ps.EventName(CharIndex), leaving out three special
''' events. The OK button checks that the name is in that list and that the life count is not
''' already used in column 0 of EventReqList. It asks for confirmation if the count exceeds
''' ps.C_Life(CharIndex), then stores both values and sets OkBtnClickFlag. The caller should read
''' the properties only when that flag is True.
''' </summary>
Public Class EventReqEditForm
    Private _EventReq_Life As Integer
    Private _EventReq_EventName As String
    ''' <summary>
    ''' Reset to False on every Load and set True only on the two OK paths that store values, so
    ''' closing by any other route leaves it False.
    ''' </summary>
    Private _OkBtnClickFlag As Boolean
    Private CharIndex As Int16
    Private EventReqList As DataGridView
    Private ps As ProjectSetting
    ''' <summary>
    ''' A value of 1 means an existing row is being edited: it enables the load-time warnings and
    ''' makes the overlap check ignore the current row. Any other value treats the entry as new.
    ''' </summary>
    Private sMode As Int16

    Public Sub New(ByVal _CharIndex As Int16, ByVal _EventReqList As DataGridView, ByVal _ps As ProjectSetting, ByVal _sMode As Int16)
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        CharIndex = _CharIndex
        EventReqList = _EventReqList
        ps = _ps
        sMode = _sMode
    End Sub

    Public Property EventReq_Life() As Integer
        Get
            Return _EventReq_Life
        End Get

        Set(ByVal value As Integer)
            _EventReq_Life = value
        End Set
    End Property

    Public Property EventReq_EventName() As String
        Get
            Return _EventReq_EventName
        End Get

        Set(ByVal value As String)
            _EventReq_EventName = value
        End Set
    End Property


    Public ReadOnly Property OkBtnClickFlag() As Boolean
        Get
            Return _OkBtnClickFlag
        End Get
    End Property

    Private Sub EventReqEditForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        _OkBtnClickFlag = False
        EventReq_LifeTxt.Value = _EventReq_Life
        EventReq_EventNameTxt.Text = _EventReq_EventName
        ' Events named オープニング, エンディング and ゲームオーバー are skipped, so they can never be picked or pass
        ' EventNameExistsCheck.
        For i = 0 To ps.EventName(CharIndex).Length - 1
            If ps.EventName(CharIndex)(i) <> "オープニング" And ps.EventName(CharIndex)(i) <> "エンディング" And ps.EventName(CharIndex)(i) <> "ゲームオーバー" Then
                EventReq_EventList.Items.Add(ps.EventName(CharIndex)(i))
            End If
        Next
        ' Selecting the first item gives the double-click handler a valid SelectedIndex.
        If EventReq_EventList.Items.Count > 0 Then
            EventReq_EventList.SelectedIndex = 0
        End If

        ' In edit mode the loaded values come from an existing row, so problems are only warned
        ' about here and do not block anything.
        If sMode = 1 Then
            If EventNameExistsCheck() = False Then
                MessageBox.Show("指定されたイベントはリストに登録されていません", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

            If EventReq_LifeTxt.Value > ps.C_Life(CharIndex) Then
                MessageBox.Show("ライフ数がキャラクターのライフ設定値を超えています", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If
    End Sub

    Private Sub EventReq_EventNameTxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EventReq_EventNameTxt.TextChanged
        ' An empty name disables OK, so OkBtn_Click never sees a blank name.
        If EventReq_EventNameTxt.Text <> "" Then
            OkBtn.Enabled = True
        Else
            OkBtn.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Uses an exact, case-sensitive match against the filtered list items.
    ''' </summary>
    Private Function EventNameExistsCheck() As Boolean
        Dim i As Integer

        For i = 0 To EventReq_EventList.Items.Count - 1
            If EventReq_EventNameTxt.Text = CStr(EventReq_EventList.Items(i)) Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Compares the life value with column 0 of every row. In edit mode the current row is the one
    ''' being edited, so it is skipped. For example, with rows holding 3 and 5 while editing the 5
    ''' row, keeping 5 passes but changing it to 3 is reported as an overlap.
    ''' </summary>
    Private Function EventReqOverlapCheck() As Boolean
        Dim i As Integer

        For i = 0 To EventReqList.RowCount - 1
            If EventReq_LifeTxt.Value = CInt(EventReqList.Item(0, i).Value) Then
                If sMode = 1 Then
                    If i <> EventReqList.CurrentCell.RowIndex Then
                        Return True
                    End If
                Else
                    Return True
                End If
            End If
        Next
        Return False
    End Function

    Private Sub EventReq_EventList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles EventReq_EventList.DoubleClick
        If EventReq_EventList.Items.Count > 0 Then
            EventReq_EventNameTxt.Text = CStr(EventReq_EventList.Items(EventReq_EventList.SelectedIndex))
        End If
    End Sub

    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        Dim selectedButton As DialogResult
        Dim MessageFlag As Boolean = False

        ' Both checks always run, so the user can see both warnings before the dialog stays open.
        If EventNameExistsCheck() = False Then
            MessageBox.Show("指定されたイベントはリストに登録されていません", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            MessageFlag = True
        End If

        If EventReqOverlapCheck() Then
            MessageBox.Show("呼び出し条件（ライフ数）を重複して登録する事は出来ません", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            MessageFlag = True
        End If

        If MessageFlag = False Then
            ' A count above the character's life setting is accepted only after a Yes answer.
            ' Answering No returns to the dialog without saving.
            If EventReq_LifeTxt.Value <= ps.C_Life(CharIndex) Then
                _EventReq_Life = Convert.ToInt32(EventReq_LifeTxt.Value)
                _EventReq_EventName = EventReq_EventNameTxt.Text
                _OkBtnClickFlag = True
                Me.Close()
            Else
                selectedButton = MessageBox.Show("ライフ数がキャラクターのライフ設定値を超えています" + ControlChars.CrLf + "この条件で登録しますか？", "警告", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                If selectedButton = DialogResult.Yes Then
                    _EventReq_Life = Convert.ToInt32(EventReq_LifeTxt.Value)
                    _EventReq_EventName = EventReq_EventNameTxt.Text
                    _OkBtnClickFlag = True
                    Me.Close()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing here leaves OkBtnClickFlag False, so the caller keeps its original values.
    ''' </summary>
    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        Me.Close()
    End Sub
End Class
