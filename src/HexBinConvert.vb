Public Class HexBinConvert
    Public Shared Function HexToString(ByVal hex As String) As String
        Return hex
    End Function
End Class
