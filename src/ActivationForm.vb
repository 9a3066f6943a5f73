Public Class ActivationForm
    Inherits System.Windows.Forms.Form
    Public ActivationFlag As Boolean
    Public LicenseKey As String = ""
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
