Public Class SelectEditForm
    Inherits System.Windows.Forms.Form
    Public ScriptLine As String
    Public OkBtnClickFlag As Boolean
    Public Sub New(ByVal CharIndex As Short)
        InitializeComponent()
    End Sub
End Class
