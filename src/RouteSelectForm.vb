''' <summary>
''' Lets the user choose a route for the event selected in MainForm's event list for one character,
''' then previews it. Loading splits that event's route setting into segments, enabling one radio
''' button per non-empty segment and storing its destination label, and OK passes the checked
''' button's label to EventPrevForm.
''' </summary>
Public Class RouteSelectForm
    Private CharIndex As Short
    Private ps As ProjectSetting
    Private Route As RadioButton()
    Private DestLabelName(10) As String

    Public Sub New(ByVal _CharIndex As Short, ByVal _ps As ProjectSetting)
        InitializeComponent()
        CharIndex = _CharIndex
        ps = _ps
    End Sub

    Private Sub RouteSelectForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '各ルートに対するRadioButtonを登録
        Route = New RadioButton() {Route1, Route2, Route3, Route4, Route5, Route6, Route7, Route8, Route9, Route10, Route11}

        Dim count As Integer = 0    '何番目のルートかを記録するカウンタ
        'MainFormのイベントリストのルート設定文字列を取得
        Dim RouteSettingString As String = ps.RouteSetting(CharIndex)(MainForm.EventList(CharIndex).SelectedIndex)

        ' Drops the first character, then splits the rest on ">,<". For example, "a :X>,<>,<b"
        ' gives label X, then a disabled route, then a final route labelled メイン.
        RouteSettingString = RouteSettingString.Substring(1)
        Dim stopflag As Boolean = False
        While Not stopflag
            Dim LoopLimitAndDestNum As Integer = RouteSettingString.IndexOf(">,<")
            If LoopLimitAndDestNum > -1 Then
                Dim LoopLimitAndDest As String = RouteSettingString.Remove(LoopLimitAndDestNum)

                If LoopLimitAndDest <> "" Then
                    Route(count).Enabled = True
                    Dim DestNameStart As Integer = LoopLimitAndDest.IndexOf(" :")
                    DestLabelName(count) = LoopLimitAndDest.Substring(DestNameStart + 2)
                Else
                    Route(count).Enabled = False
                    DestLabelName(count) = ""
                End If
                RouteSettingString = RouteSettingString.Substring(LoopLimitAndDestNum + 3)
                count += 1
            Else
                ' The text after the last separator is never parsed, so this route is always
                ' labelled メイン.
                Route(count).Enabled = True
                DestLabelName(count) = "メイン"
                stopflag = True
            End If
        End While
    End Sub

    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        Me.Visible = False
        ' Stays 0 when no button is checked, so the first route's label is used.
        Dim Selected_Index As Integer
        For Count As Integer = 0 To 10

            If Route(Count).Checked Then
                Selected_Index = Count
                Exit For
            End If
        Next Count

        Dim EventPrevWindow As New EventPrevForm(CharIndex, DestLabelName(Selected_Index), ps)
        EventPrevWindow.ShowDialog()
        EventPrevWindow.Dispose()
        Me.Close()
    End Sub


End Class
