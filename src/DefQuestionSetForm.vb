''' <summary>
''' Dialog for picking a question name: the caller may preset QuestionName, and on load the form
''' copies MainForm's QuestionNameList into its own list, shows the preset name and warns if it is
''' not listed. Double-clicking a list item copies it into the text box. OK accepts only an empty
''' name or one matching a list item, storing it in QuestionName and setting OkBtnClickFlag; Cancel
''' closes with the flag still False and QuestionName unchanged, so callers read both after the form
''' closes.
''' </summary>
Public Class DefQuestionSetForm
    Private _QuestionName As String                 '問題名
    Private _OkBtnClickFlag As Boolean              'OKボタンが押されたか

    Public Property QuestionName() As String
        ' 問題名参照
        Get
            Return _QuestionName
        End Get
        ' 問題名設定
        Set(ByVal Value As String)
            _QuestionName = Value
        End Set
    End Property

    Public ReadOnly Property OkBtnClickFlag() As Boolean
        ' OKボタンが押されたかフラグ参照
        Get
            Return _OkBtnClickFlag
        End Get
    End Property

    Private Sub DefQuestionSetForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        '初期処理
        _OkBtnClickFlag = False

        '指定された問題名をテキストボックス上に表示
        QuestionNameTxt.Text = _QuestionName

        With MainForm
            For i = 0 To .QuestionNameList.Items.Count - 1
                QuestionNameList.Items.Add(.QuestionNameList.Items(i))
            Next
        End With
        If QuestionNameList.Items.Count > 0 Then
            ' Selecting the first item up front gives a double-click a valid SelectedIndex to
            ' read.
            QuestionNameList.SelectedIndex = 0
        End If

        If QuestionNameTxt.Text <> "" Then
            If QuestionNameExistsCheck() = False Then
                MessageBox.Show("指定された問題はリストに登録されていません", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If
    End Sub

    Private Function QuestionNameExistsCheck() As Boolean
        Dim i As Integer

        '前処理
        QuestionNameExistsCheck = False

        For i = 0 To QuestionNameList.Items.Count - 1
            ' Exact text match against each listed item; stops at the first hit, and returns False
            ' for an empty list.
            If QuestionNameTxt.Text = CStr(QuestionNameList.Items.Item(i)) Then
                QuestionNameExistsCheck = True
                Exit For
            End If
        Next
    End Function

    Private Sub QuestionNameList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles QuestionNameList.DoubleClick
        '表示項目がある場合のみ処理を行う
        If QuestionNameList.Items.Count > 0 Then
            QuestionNameTxt.Text = QuestionNameList.Items.Item(QuestionNameList.SelectedIndex)
        End If
    End Sub

    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        Dim ErrMsgFlag As Boolean

        '初期処理
        ErrMsgFlag = False

        ' An empty name skips the check, so OK with a blank box closes with the flag True and
        ' QuestionName set to an empty string.
        If QuestionNameTxt.Text <> "" Then
            If QuestionNameExistsCheck() = False Then
                MessageBox.Show("指定された問題はリストに登録されていません", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ErrMsgFlag = True
            End If
        End If

        If ErrMsgFlag = False Then
            _QuestionName = QuestionNameTxt.Text
            _OkBtnClickFlag = True
            Me.Close()
        End If
    End Sub

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        Me.Close()
    End Sub
End Class
