''' <summary>
''' Dialog for entering a question name that must not repeat another entry in
''' MainForm.QuestionNameList. The caller passes a mode to the constructor, sets QuestionName and
''' shows the form. Afterwards it checks OkBtnClickFlag before reading QuestionName back. In mode 1
''' the list's currently selected entry may match, so an item can keep its own name. In any other
''' mode, any match is rejected.
''' </summary>
Public Class QuestionNameEditForm

    Public Property QuestionName() As String
        Get
            Return _QuestionName
        End Get
        Set(ByVal Value As String)
            _QuestionName = Value
        End Set
    End Property
    Private _QuestionName As String

    Public ReadOnly Property OkBtnClickFlag() As Boolean
        Get
            Return _OkBtnClickFlag
        End Get
    End Property
    Private _OkBtnClickFlag As Boolean

    ''' <summary>
    ''' This is set once by the constructor, and only the value 1 changes behaviour in OkBtn_Click.
    ''' </summary>
    Private sMode As Short

    Public Sub New(ByVal _sMode As Short)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        sMode = _sMode
    End Sub

    Private Sub QuestionNameEditForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _OkBtnClickFlag = False
        Me.QuestionNameTxt.Text = _QuestionName
    End Sub

    Private Sub QuestionNameTxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles QuestionNameTxt.TextChanged
        If Me.QuestionNameTxt.Text = "" Then
            Me.OkBtn.Enabled = False
        Else
            Me.OkBtn.Enabled = True
        End If
    End Sub

    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        Dim bError As Boolean = False
        ' For example, in mode 1 with items "A" and "B" and "B" selected, entering "B" skips index
        ' 1 and succeeds. Entering "A" shows the warning at index 0.
        For i As Integer = 0 To MainForm.QuestionNameList.Items.Count - 1
            If QuestionNameTxt.Text = CStr(MainForm.QuestionNameList.Items.Item(i)) Then
                If sMode = 1 Then
                    If i = MainForm.QuestionNameList.SelectedIndex Then
                        Continue For
                    Else
                        MessageBox.Show("この問題名は既に使用されています", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        bError = True
                        Exit For
                    End If
                Else
                    MessageBox.Show("この問題名は既に使用されています", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    bError = True
                    Exit For
                End If
            End If
        Next i

        ' On a duplicate the form stays open and QuestionName keeps its previous value.
        If bError = False Then
            _QuestionName = QuestionNameTxt.Text
            _OkBtnClickFlag = True

            Me.Close()
        End If

    End Sub

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        Me.Close()
    End Sub
End Class
