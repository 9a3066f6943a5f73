Public Class ExtraPrevForm
    Inherits System.Windows.Forms.Form

    Public Sub New(ByVal ScreenScale As Single, ByVal ps As ProjectSetting)
        InitializeComponent()
    End Sub
End Class
