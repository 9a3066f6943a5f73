Public Class TextEditForm

    '変数定義
    Private _WordText As String
    Private _OkBtnClickFlag As Boolean

    '外部アクセス用プロパティー
    ' The text as a 【テキスト表示】 line stores it: line breaks are written as <br>, as the other
    ' messages of a project are stored (ReplaceCrLf in MainForm.QuestionSets.vb).
    Public Property WordText() As String
        Get
            Return _WordText
        End Get
        Set(ByVal value As String)
            _WordText = value
        End Set
    End Property

    Public ReadOnly Property OkBtnClickFlag() As Boolean
        Get
            Return _OkBtnClickFlag
        End Get
    End Property

    Private Sub TextEditForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '各変数の初期化
        _OkBtnClickFlag = False
        ' Setting Text raises TextChanged, so a non-empty preset text enables OK.
        WordTxt.Text = _WordText.Replace("<br>", vbCrLf)
    End Sub

    Private Sub WordTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WordTxt.TextChanged
        If WordTxt.Text = "" Then
            OkBtn.Enabled = False
        Else
            OkBtn.Enabled = True
        End If
    End Sub

    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        ' "$$" ends a script line, so the text may not hold it.
        If WordTxt.Text.IndexOf("$$") > -1 Then
            MessageBox.Show("テキストに使用不可の並び文字【$$】が含まれています", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' A CrLf pair (or a lone Lf, as the text box gives under Mono) becomes one <br>.
        _WordText = WordTxt.Text.Replace(vbCrLf, "<br>").Replace(vbLf, "<br>")
        _OkBtnClickFlag = True
        Me.Close()
    End Sub

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        Me.Close()
    End Sub

End Class
