Public Class MsgDraw
    Public fnt As Font
    Public FontColor As Color
    Public ShadowColor As Color
    Public ShadowOpt As Boolean
    Public MW_Margin As Integer
    Public MW_Drawing As Boolean
    Public MW_Cancel As Boolean
    Public WithEvents DrawMsgTimer As New Timer

    Public Sub New(ByVal pic As PictureBox, ByVal framePic As PictureBox)
    End Sub
    Public Sub DrawMsgStr(ByVal str As String)
    End Sub
    Public Sub DrawMsgChar(ByVal str As String)
    End Sub
    Public Function CarriageReturnConv(ByVal str As String) As String
        Return str
    End Function
End Class
