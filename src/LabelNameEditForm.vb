Public Class LabelNameEditForm
    Inherits System.Windows.Forms.Form
    Public LabelName As String
    Public OkBtnClickFlag As Boolean
    Public Sub New(ByVal CharIndex As Short, ByVal mode As Integer)
        InitializeComponent()
    End Sub
End Class
