Public Class ImageSetForm
    Inherits System.Windows.Forms.Form
    Public FilePath As String = "Nothing"
    Public OkBtnClickFlag As Boolean
    Public Sub New(ByVal mode As Integer, ByVal flag As Boolean, ByVal filter As String)
        InitializeComponent()
    End Sub
End Class
