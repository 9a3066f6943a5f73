''' <summary>
''' Dialog for choosing a thumbnail image file and a target label, written as "event\label", for the
''' character at CharIndex in the ProjectSetting passed to the constructor. On load it fills the
''' event list from that character's event names. Selecting an event scans the matching event script
''' to fill the label list, and double-clicking a label writes "event\label" into the text box. The
''' caller sets Thumbnail_Img and Thumbnail_LabelName before showing the form and should read them
''' back only when OkBtnClickFlag is True, which is set only after LabelNameExistsCheck finds both
''' the event and the label.
''' </summary>
Public Class ThumbnailSetForm

    '/*---初期化-------------------------------------------------------------------------

    Private _Thumbnail_Img As String
    Public Property Thumbnail_Img() As String
        Get
            Return _Thumbnail_Img
        End Get
        Set(ByVal value As String)
            _Thumbnail_Img = value
        End Set
    End Property

    Private _Thumbnail_LabelName As String
    Public Property Thumbnail_LabelName() As String
        Get
            Return _Thumbnail_LabelName
        End Get
        Set(ByVal value As String)
            _Thumbnail_LabelName = value
        End Set
    End Property

    Private _OkBtnClickFlag As Boolean
    Public ReadOnly Property OkBtnClickFlag() As Boolean
        Get
            Return _OkBtnClickFlag
        End Get
    End Property

    ''' <summary>
    ''' Picks the character whose entries are used in ps.EventName and ps.EventScript, which are
    ''' read as parallel arrays: EventScript(CharIndex)(i) is the script of EventName(CharIndex)(i).
    ''' </summary>
    Private CharIndex As Int16
    Private ps As ProjectSetting

    Public Sub New(ByVal _CharIndex As Int16, ByVal _ps As ProjectSetting)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加して下さい。
        CharIndex = _CharIndex
        ps = _ps
    End Sub

    Private Sub ThumbnailSetForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        ' Stays False unless OkBtn_Click passes the check, so closing the form any other way reads
        ' as cancelled.
        _OkBtnClickFlag = False

        ' The text box shows what MainForm.GetFileName returns, while the full path stays in
        ' _Thumbnail_Img.
        Thumbnail_ImgTxt.Text = MainForm.GetFileName(_Thumbnail_Img, True)
        Thumbnail_LabelNameTxt.Text = _Thumbnail_LabelName

        'イベントリストへイベント名を追加
        For i = 0 To ps.EventName(CharIndex).Length - 1
            Thumbnail_EventList.Items.Add(ps.EventName(CharIndex)(i))
        Next i
        ' Set to -1 so that setting SelectedIndex to 0 is not skipped by the same-index guard in
        ' the selection handler, and the label list gets filled for the first event.
        SelectEventIndex = -1
        Thumbnail_EventList.SelectedIndex = 0

        'すでに指定ラベル名が記述されていた場合→すでに記述されているラベル名をラベルリストで選択する
        If Thumbnail_LabelNameTxt.Text <> "" Then
            ' Only the warnings matter here; the returned error flag is ignored on load.
            LabelNameExistsCheck()
        End If

    End Sub

    '/*---指定ラベル関連-----------------------------------------------------------------

    '指定されたイベント及びラベルがそれぞれイベント一覧とラベル一覧に存在するかをチェックする
    Private Function LabelNameExistsCheck() As Boolean
        Dim ErrorFlag As Boolean = False
        ' Returns True on error. The text splits at its first backslash, so "Start\Intro" gives
        ' event "Start" and label "Intro"; text without a backslash is a format error.
        Dim SplitPos As Integer = Thumbnail_LabelNameTxt.Text.IndexOf("\")
        If SplitPos > -1 Then
            Dim TargetEventName As String = Thumbnail_LabelNameTxt.Text.Remove(SplitPos)
            Dim TargetLabelName As String = Thumbnail_LabelNameTxt.Text.Substring(SplitPos + 1)
            Dim ExistsFlag As Boolean = False
            Dim TargetEventScript As String = ""

            ' The first event whose name matches exactly supplies the script to search.
            For i As Integer = 0 To ps.EventName(CharIndex).Length - 1
                If ps.EventName(CharIndex)(i) = TargetEventName Then
                    ExistsFlag = True
                    TargetEventScript = ps.EventScript(CharIndex)(i)
                    Exit For
                End If
            Next i

            If ExistsFlag Then
                ExistsFlag = False
                Dim EndFlag As Boolean = False
                While EndFlag = False
                    ' The script is cut into expressions ending in "$$"; any text after the last
                    ' "$$" is never examined.
                    SplitPos = TargetEventScript.IndexOf("$$")
                    If SplitPos > -1 Then
                        Dim SExpression As String = TargetEventScript.Remove(SplitPos)
                        TargetEventScript = TargetEventScript.Substring(SplitPos + 2)
                        ' Only expressions that begin with "<label " count. Substring(7) drops
                        ' that prefix and Remove drops the last character, so "<label Intro>"
                        ' yields "Intro".
                        If SExpression.IndexOf("<label ") = 0 Then
                            Dim SLabelName As String = SExpression.Substring(7)
                            SLabelName = SLabelName.Remove(SLabelName.Length - 1)
                            If SLabelName = TargetLabelName Then
                                ExistsFlag = True
                                ' The search stops at the first matching label.
                                EndFlag = True
                            End If
                        End If
                    Else
                        EndFlag = True
                    End If
                End While
                If ExistsFlag = False Then
                    MessageBox.Show("指定されたラベルはリストに登録されていません", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ErrorFlag = True
                End If
            Else
                MessageBox.Show("指定されたイベントはリストに登録されていません", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ErrorFlag = True
            End If
        Else
            MessageBox.Show("指定ラベルの書式が正しくありません" & vbCrLf & _
                            "書式）イベント名\ラベル名", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ErrorFlag = True
        End If
        Return ErrorFlag
    End Function

    '/*---イメージ関連-------------------------------------------------------------------

    Private Sub Thumbnail_ImgSetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Thumbnail_ImgSetBtn.Click
        ' The filter string uses the description|pattern pairs of a file dialog filter, and the
        ' last entry covers all four formats.
        Dim isForm As New ImageSetForm(0, False, "JPEG(*.jpg;*.jpeg)|*.jpg;*.jpeg|" & _
                                                 "GIF(*.gif)|*.gif|" & _
                                                 "PNG(*.png)|*.png|" & _
                                                 "ﾋﾞｯﾄﾏｯﾌﾟ(*.bmp)|*.bmp|" & _
                                                 "すべてのファイル|*.jpg;*.jpeg;*.gif;*.png;*.bmp")
        isForm.FilePath = _Thumbnail_Img
        isForm.ShowDialog()
        If isForm.OkBtnClickFlag = True Then
            ' The field changes at once, so the new path is kept even if the dialog is later
            ' closed with Cancel.
            _Thumbnail_Img = isForm.FilePath
            Thumbnail_ImgTxt.Text = MainForm.GetFileName(_Thumbnail_Img, True)
        End If
        ' A form shown with ShowDialog is not disposed on close, so it is disposed here after its
        ' values are read.
        isForm.Dispose()
    End Sub

    '/*---指定ラベル編集-----------------------------------------------------------------

    Private Sub Thumbnail_LabelNameTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Thumbnail_LabelNameTxt.TextChanged
        ' Keeps OK disabled while the text is empty, so the check on OK never runs on an empty
        ' label.
        If Thumbnail_LabelNameTxt.Text = "" Then
            OkBtn.Enabled = False
        Else
            OkBtn.Enabled = True
        End If
    End Sub

    '/*---イベントリスト選択-------------------------------------------------------------

    Private SelectEventIndex As Integer
    ''' <summary>
    ''' Rebuilds the label list from the labels in the selected event's script. SelectEventIndex
    ''' remembers the last event handled.
    ''' </summary>
    Private Sub Thumbnail_EventList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Thumbnail_EventList.SelectedIndexChanged
        Dim EndFlag As Boolean
        Dim Expression As String
        Dim SplitPos As Integer

        ' Skips the rebuild when the same event is reported again.
        If SelectEventIndex = Thumbnail_EventList.SelectedIndex Then Exit Sub

        SelectEventIndex = Thumbnail_EventList.SelectedIndex
        EndFlag = False
        Expression = ""

        'ラベルリストをクリアする
        Thumbnail_LabelList.Items.Clear()

        'ラベルリストの内容を更新する
        For i As Integer = 0 To ps.EventName(CharIndex).Length - 1
            ' If no event name matches, Expression stays empty, the loop below ends at once and
            ' the label list stays empty.
            If ps.EventName(CharIndex)(i) = CStr(Thumbnail_EventList.Items(SelectEventIndex)) Then
                Expression = ps.EventScript(CharIndex)(i)
                Exit For
            End If
        Next i

        While EndFlag = False
            SplitPos = Expression.IndexOf("$$")
            If SplitPos > -1 Then

                Dim SExpression As String = Expression.Remove(SplitPos)
                Expression = Expression.Substring(SplitPos + 2)

                ' Label names are taken in the same way as in LabelNameExistsCheck: the "<label "
                ' prefix and the last character are dropped.
                If SExpression.IndexOf("<label ") = 0 Then
                    Dim SLabelName As String = SExpression.Substring(7)
                    SLabelName = SLabelName.Remove(SLabelName.Length - 1)
                    Thumbnail_LabelList.Items.Add(SLabelName)
                End If
            Else
                EndFlag = True
            End If
        End While

        '選択されているラベルリスト中の項目を一番目にする
        If Thumbnail_LabelList.Items.Count > 0 Then
            ' Preselects the first label so a double-click without a prior click still has a
            ' selection.
            Thumbnail_LabelList.SelectedIndex = 0
        End If

    End Sub

    '/*---ラベルリスト選択-------------------------------------------------------------

    Private Sub Thumbnail_LabelList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Thumbnail_LabelList.DoubleClick
        ' Nothing is written unless both an event and a label are selected.
        If Thumbnail_EventList.SelectedIndex < 0 OrElse Thumbnail_LabelList.SelectedIndex < 0 Then Exit Sub
        ' Setting the text fires TextChanged, which enables OK.
        Thumbnail_LabelNameTxt.Text = CStr(Thumbnail_EventList.Items(Thumbnail_EventList.SelectedIndex)) & "\" & CStr(Thumbnail_LabelList.Items(Thumbnail_LabelList.SelectedIndex))
    End Sub

    '/*---Ok/キャンセル-----------------------------------------------------------------

    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        ' On failure the warning has already been shown, the dialog stays open and
        ' Thumbnail_LabelName keeps its old value.
        Dim ErrorFlag As Boolean = LabelNameExistsCheck()
        If ErrorFlag = False Then
            _Thumbnail_LabelName = Thumbnail_LabelNameTxt.Text
            _OkBtnClickFlag = True
            Me.Close()
        End If
    End Sub

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        ' Closes without setting the label name or OkBtnClickFlag.
        Me.Close()
    End Sub

End Class
