Public Class StaffrollPrevForm
    Inherits System.Windows.Forms.Form

    Public Sub New(ByVal ps As ProjectSetting)
        InitializeComponent()
    End Sub
End Class
