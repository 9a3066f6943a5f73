Public Class LabelNameEditForm

    '変数定義
    Private _LabelName As String
    Private _OkBtnClickFlag As Boolean
    Private CharIndex As Short
    Private sMode As Short

    '外部アクセス用プロパティー
    Public Property LabelName() As String
        Get
            Return _LabelName
        End Get
        Set(ByVal value As String)
            _LabelName = value
        End Set
    End Property

    Public ReadOnly Property OkBtnClickFlag() As Boolean
        Get
            Return _OkBtnClickFlag
        End Get
    End Property

    ''' <summary>
    ''' _CharIndex must be a valid index into MainForm.LabelList. _sMode 0 adds a label, 1 renames
    ''' the label selected in the list.
    ''' </summary>
    Public Sub New(ByVal _CharIndex As Short, ByVal _sMode As Short)
        ' この呼び出しは、 Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        CharIndex = _CharIndex
        sMode = _sMode
    End Sub

    Private Sub LabelNameEditForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '各変数の初期化
        _OkBtnClickFlag = False
        ' Setting Text raises TextChanged, so a non-empty preset name enables OK.
        LabelNameTxt.Text = _LabelName
    End Sub

    Private Sub LabelNameTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelNameTxt.TextChanged
        If LabelNameTxt.Text = "" Then
            OkBtn.Enabled = False
        Else
            OkBtn.Enabled = True
        End If
    End Sub

    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        Dim Re_Flag As Boolean
        Dim ErrStr As String

        Re_Flag = False
        ErrStr = ""

        ' A label name is written into <label X>, choice targets ("text":X), route settings
        ' (Event\X joined by " And " / " Or ", " :X") and album settings, so the same sequences as
        ' for event names are refused.
        If LabelNameTxt.Text.IndexOf("//") > -1 Then
            ErrStr = ErrStr & "【//】"
        End If

        If LabelNameTxt.Text.IndexOf("\") > -1 Then
            ErrStr = ErrStr & "【\】"
        End If

        If LabelNameTxt.Text.IndexOf("$$") > -1 Then
            ErrStr = ErrStr & "【$$】"
        End If

        If LabelNameTxt.Text.IndexOf(">,<") > -1 Then
            ErrStr = ErrStr & "【>,<】"
        End If

        If LabelNameTxt.Text.IndexOf(" :") > -1 Then
            ErrStr = ErrStr & "【 :】"
        End If

        If LabelNameTxt.Text.IndexOf(" And ") > -1 Then
            ErrStr = ErrStr & "【 And 】"
        End If

        If LabelNameTxt.Text.IndexOf(" Or ") > -1 Then
            ErrStr = ErrStr & "【 Or 】"
        End If

        If ErrStr <> "" Then
            MessageBox.Show("ラベル名に使用不可の並び文字（または記号）" & ErrStr & "が含まれています", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Re_Flag = True
        End If

        ' Label names are unique within the event shown; "メイン" is always in the list.
        For ListCount As Integer = 0 To MainForm.LabelList(CharIndex).Items.Count - 1
            If LabelNameTxt.Text = CStr(MainForm.LabelList(CharIndex).Items(ListCount)) Then
                ' With sMode 1 the label being renamed may keep its own name.
                If sMode = 1 And ListCount = MainForm.LabelList(CharIndex).SelectedIndex Then
                    'セレクトラベルならスルー
                Else
                    MessageBox.Show("このラベル名は既に使用されています", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Re_Flag = True
                    Exit For
                End If
            End If
        Next

        If Re_Flag = False Then
            _LabelName = LabelNameTxt.Text
            _OkBtnClickFlag = True
            Me.Close()
        End If
    End Sub

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        Me.Close()
    End Sub

End Class
