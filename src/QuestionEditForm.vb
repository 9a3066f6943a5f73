''' <summary>
''' Dialog for editing a pair of texts, a kana reading and a question. The caller sets Kana and
''' Question before showing it, and Load copies them into the text boxes. After the form closes, the
''' caller checks OkBtnClickFlag to learn whether the edited values were committed. The TextChanged
''' handlers enable OK only while both boxes are non-empty. OK rejects text containing "$$" or the
''' quote-comma-quote sequence with a warning and keeps the form open. Cancel closes the form
''' without touching the properties.
''' </summary>
Public Class QuestionEditForm

    Public Property Kana() As String
        Get
            Return _Kana
        End Get
        Set(ByVal Value As String)
            _Kana = Value
        End Set
    End Property
    Private _Kana As String

    Public Property Question() As String
        Get
            Return _Question
        End Get
        Set(ByVal Value As String)
            _Question = Value
        End Set
    End Property
    Private _Question As String

    Public ReadOnly Property OkBtnClickFlag() As Boolean
        Get
            Return _OkBtnClickFlag
        End Get
    End Property
    Private _OkBtnClickFlag As Boolean

    Private Sub QuestionEditForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The flag is reset on every load, so a reused form instance does not report an earlier
        ' OK.
        _OkBtnClickFlag = False
        Me.KanaTxt.Text = _Kana
        Me.QuestionTxt.Text = _Question
    End Sub

    ''' <summary>
    ''' This is the same check as in QuestionTxt_TextChanged. Both handlers are needed because
    ''' either box can be the one that becomes empty.
    ''' </summary>
    Private Sub KanaTxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KanaTxt.TextChanged
        If Me.KanaTxt.Text <> "" And Me.QuestionTxt.Text <> "" Then
            Me.OkBtn.Enabled = True
        Else
            Me.OkBtn.Enabled = False
        End If

    End Sub

    Private Sub QuestionTxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles QuestionTxt.TextChanged
        If Me.KanaTxt.Text <> "" And Me.QuestionTxt.Text <> "" Then
            Me.OkBtn.Enabled = True
        Else
            Me.OkBtn.Enabled = False
        End If
    End Sub

    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click

        ' In bError, index 0 is the kana box and index 1 is the question box. In bSpecialText,
        ' index 0 is "$$" and index 1 is the quote-comma-quote sequence. Together the two arrays
        ' choose the wording of the warning.
        Dim bError(1) As Boolean
        Dim bSpecialText(1) As Boolean
        Dim sEMsg As String = ""
        Dim sSMsg As String = ""
        bError(0) = False
        bError(1) = False
        bSpecialText(0) = False
        bSpecialText(1) = False

        If KanaTxt.Text.IndexOf("$$") > -1 Then
            bError(0) = True
            bSpecialText(0) = True
        End If

        ' Chr(34) is a double quote, so this searches for the three characters ",".
        If KanaTxt.Text.IndexOf(Chr(34) & "," & Chr(34)) > -1 Then
            bError(0) = True
            bSpecialText(1) = True
        End If

        If QuestionTxt.Text.IndexOf("$$") > -1 Then
            bError(1) = True
            bSpecialText(0) = True
        End If

        If QuestionTxt.Text.IndexOf(Chr(34) & "," & Chr(34)) > -1 Then
            bError(1) = True
            bSpecialText(1) = True
        End If

        ' For example, "$$" only in the kana box and "," only in the question box sets both bError
        ' flags and both bSpecialText flags. The message then names both fields and both
        ' sequences.
        If bError(0) = True And bError(1) = True Then
            sEMsg = Chr(34) & "かな" & Chr(34) & "及び" & Chr(34) & "問題" & Chr(34)
        ElseIf bError(0) = True And bError(1) = False Then
            sEMsg = Chr(34) & "かな" & Chr(34)
        ElseIf bError(0) = False And bError(1) = True Then
            sEMsg = Chr(34) & "問題" & Chr(34)
        End If

        If bSpecialText(0) = True And bSpecialText(1) = True Then
            sSMsg = "【$$】【" & Chr(34) & "," & Chr(34) & "】"
        ElseIf bSpecialText(0) = True And bSpecialText(1) = False Then
            sSMsg = "【$$】"
        ElseIf bSpecialText(0) = False And bSpecialText(1) = True Then
            sSMsg = "【" & Chr(34) & "," & Chr(34) & "】"
        End If

        ' Returning here leaves the form open and the properties unchanged, so the user can
        ' correct the text.
        If bError(0) = True Or bError(1) = True Then
            MessageBox.Show(sEMsg & "に使用不可の並び文字" & sSMsg & "が含まれています", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If


        ' The properties and the flag are written only after validation passes. Callers should
        ' read Kana and Question only when OkBtnClickFlag is True.
        _Kana = KanaTxt.Text
        _Question = QuestionTxt.Text
        _OkBtnClickFlag = True

        Me.Close()
    End Sub

    ''' <summary>
    ''' The flag keeps the False set in Load, so the caller sees the dialog as cancelled.
    ''' </summary>
    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        Me.Close()
    End Sub
End Class
