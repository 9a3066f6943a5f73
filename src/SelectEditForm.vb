Public Class SelectEditForm

    '変数定義
    Private _ScriptLine As String
    Private _OkBtnClickFlag As Boolean
    Private CharIndex As Short

    '選択肢のテキストとジャンプ先ラベル（コントロール配列）
    Private SelectTxt() As TextBox
    Private SelectLabelCmb() As ComboBox

    '外部アクセス用プロパティー
    ' The value of a 【選択肢表示】 line: <"text":label>,<"text":label>, as GamePrevForm reads it.
    Public Property ScriptLine() As String
        Get
            Return _ScriptLine
        End Get
        Set(ByVal value As String)
            _ScriptLine = value
        End Set
    End Property

    Public ReadOnly Property OkBtnClickFlag() As Boolean
        Get
            Return _OkBtnClickFlag
        End Get
    End Property

    ''' <summary>
    ''' _CharIndex must be a valid index into MainForm.LabelList; its labels are the jump targets.
    ''' </summary>
    Public Sub New(ByVal _CharIndex As Short)
        ' この呼び出しは、 Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        CharIndex = _CharIndex
        SelectTxt = New TextBox() {SelectTxt1, SelectTxt2, SelectTxt3}
        SelectLabelCmb = New ComboBox() {SelectLabelCmb1, SelectLabelCmb2, SelectLabelCmb3}
    End Sub

    Private Sub SelectEditForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '各変数の初期化
        _OkBtnClickFlag = False

        For i As Integer = 0 To 2
            For Each LabelName As String In MainForm.LabelList(CharIndex).Items
                SelectLabelCmb(i).Items.Add(LabelName)
            Next
        Next

        ' The game shows up to three choices; the trial version keeps two (RestrictionConv).
        If MainForm.ActivationFlag = False Then
            SelectTxt(2).Enabled = False
            SelectLabelCmb(2).Enabled = False
        End If

        ' Drops the leading <" and the final >, then splits the choices at >,<" and each choice at
        ' its first ": into text and label. A label no longer in the list is left unselected.
        If _ScriptLine <> "" Then
            Dim Items() As String = _ScriptLine.Substring(2, _ScriptLine.Length - 3).Split(New String() {">,<"""}, StringSplitOptions.None)
            For i As Integer = 0 To Math.Min(Items.Length, 3) - 1
                Dim SeparatorIndex As Integer = Items(i).IndexOf(""":")
                SelectTxt(i).Text = Items(i).Remove(SeparatorIndex)
                SelectLabelCmb(i).SelectedIndex = SelectLabelCmb(i).Items.IndexOf(Items(i).Substring(SeparatorIndex + 2))
            Next
        End If
    End Sub

    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        Dim AllText As String = ""
        Dim ErrStr As String = ""
        Dim Line As String = ""

        ' Rows left empty are skipped; a row in use needs both its text and its label.
        For i As Integer = 0 To 2
            If SelectTxt(i).Text <> "" Or SelectLabelCmb(i).SelectedIndex > -1 Then
                If SelectTxt(i).Text = "" Or SelectLabelCmb(i).SelectedIndex = -1 Then
                    MessageBox.Show("選択肢" & (i + 1) & "のテキストとジャンプ先ラベルを設定して下さい", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
                AllText = AllText & SelectTxt(i).Text & vbLf
                Line = Line & ",<""" & SelectTxt(i).Text & """:" & CStr(SelectLabelCmb(i).SelectedItem) & ">"
            End If
        Next

        If Line = "" Then
            MessageBox.Show("選択肢を設定して下さい", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' "$$" ends a script line, >,<" separates the choices and ": the text from its label.
        If AllText.IndexOf("$$") > -1 Then
            ErrStr = ErrStr & "【$$】"
        End If

        If AllText.IndexOf(">,<") > -1 Then
            ErrStr = ErrStr & "【>,<】"
        End If

        If AllText.IndexOf(""":") > -1 Then
            ErrStr = ErrStr & "【"":】"
        End If

        If ErrStr <> "" Then
            MessageBox.Show("テキストに使用不可の並び文字（または記号）" & ErrStr & "が含まれています", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        _ScriptLine = Line.Substring(1)
        _OkBtnClickFlag = True
        Me.Close()
    End Sub

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        Me.Close()
    End Sub

End Class
