Partial Public Class GamePrevForm
    Private Sub SetGamePrevFormCtrlProperty()
    End Sub
    Private Sub GameStartSetting()
    End Sub
    Private Function InputWndSetting() As Boolean
        Return True
    End Function
    Private Sub DrawSelectStr()
    End Sub
End Class
