''' <summary>
''' Shows a dialog for entering or renaming an event name. The caller sets EventName before showing
''' the form and, after it closes, reads OkBtnClickFlag and then EventName. OK accepts the text only
''' when it contains none of the listed character sequences and does not already appear in
''' MainForm.EventList(CharIndex).
''' </summary>
Public Class EventNameEditForm

    '変数定義
    Private _EventName As String
    ''' <summary>
    ''' Set False on Load and True only after the OK checks pass, so a cancelled or closed dialog
    ''' reports False.
    ''' </summary>
    Private _OkBtnClickFlag As Boolean
    Private CharIndex As Short
    ''' <summary>
    ''' A value of 1 lets the name match the list row that is currently selected.
    ''' </summary>
    Private sMode As Short

    '外部アクセス用プロパティー
    Public Property EventName() As String
        Get
            Return _EventName
        End Get
        Set(ByVal value As String)
            _EventName = value
        End Set
    End Property

    Public ReadOnly Property OkBtnClickFlag() As Boolean
        Get
            Return _OkBtnClickFlag
        End Get
    End Property

    Public Sub New(ByVal _CharIndex As Short, ByVal _sMode As Short)
        ' この呼び出しは、 Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        CharIndex = _CharIndex
        sMode = _sMode
    End Sub

    Private Sub EventEditForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '各変数の初期化
        _OkBtnClickFlag = False
        ' EventName must be set before the form loads, because Load copies it into the text box.
        EventNameTxt.Text = _EventName
    End Sub

    Private Sub EventNameTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventNameTxt.TextChanged
        ' Empty text disables OK, so the checks below never see an empty name.
        If EventNameTxt.Text = "" Then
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

        ' Each match adds its sequence in brackets, so one message lists them all; "a//b\c" gives
        ' "【//】【\】".
        If EventNameTxt.Text.IndexOf("//") > -1 Then
            ErrStr = ErrStr & "【//】"
        End If

        If EventNameTxt.Text.IndexOf("\") > -1 Then
            ErrStr = ErrStr & "【\】"
        End If

        If EventNameTxt.Text.IndexOf("$$") > -1 Then
            ErrStr = ErrStr & "【$$】"
        End If

        If EventNameTxt.Text.IndexOf(">,<") > -1 Then
            ErrStr = ErrStr & "【>,<】"
        End If

        If EventNameTxt.Text.IndexOf(" :") > -1 Then
            ErrStr = ErrStr & "【 :】"
        End If

        If EventNameTxt.Text.IndexOf(" And ") > -1 Then
            ErrStr = ErrStr & "【 And 】"
        End If

        If EventNameTxt.Text.IndexOf(" Or ") > -1 Then
            ErrStr = ErrStr & "【 Or 】"
        End If

        If ErrStr <> "" Then
            MessageBox.Show("イベント名に使用不可の並び文字（または記号）" & ErrStr & "が含まれています", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Re_Flag = True
        End If

        ' This check runs even after a sequence warning, so the user can see two messages.
        For ListCount As Integer = 0 To MainForm.EventList(CharIndex).Items.Count - 1
            If EventNameTxt.Text = CStr(MainForm.EventList(CharIndex).Items(ListCount)) Then
                If sMode = 1 Then
                    ' In mode 1, a match on the selected row, for example renaming "Start" to
                    ' "Start", is allowed.
                    If ListCount = MainForm.EventList(CharIndex).SelectedIndex Then
                        'セレクトイベントならスルー
                    Else
                        MessageBox.Show("このイベント名は既に使用されています", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Re_Flag = True
                        Exit For
                    End If
                Else
                    MessageBox.Show("このイベント名は既に使用されています", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Re_Flag = True
                    Exit For
                End If
            End If
        Next

        ' If either check failed, the form stays open for correction.
        If Re_Flag = False Then
            _EventName = EventNameTxt.Text
            _OkBtnClickFlag = True
            Me.Close()
        End If
    End Sub

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        ' Closing here leaves the flag False and EventName unchanged.
        Me.Close()
    End Sub


End Class
