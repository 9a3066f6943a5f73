''' <summary>
''' A shared helper whose one function hands back the string it receives.
''' </summary>
Public Class HexBinConvert
    Public Shared Function HexToString(ByVal hex As String) As String
        ' この文字列は読み手から隠された文字列のため、このプロジェクトの決まりにより復号しない。引数をそのまま返す。
        Return hex
    End Function
End Class
