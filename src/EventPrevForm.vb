Public Class EventPrevForm
    Inherits System.Windows.Forms.Form

    Public Sub New(ByVal CharIndex As Short, ByVal StartLabel As String, ByVal ps As ProjectSetting)
        InitializeComponent()
    End Sub
End Class
