Public Class TextEditForm
    Inherits System.Windows.Forms.Form
    Public WordText As String
    Public OkBtnClickFlag As Boolean
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
