Public Class RomanTable
    Public Large_Kana() As String
    Public Large_Roman(,) As String
    Public Small_Kana() As String
    Public Small_Roman(,) As String
    Public Youon_Kana(,) As String
    Public Youon_Roman(,,) As String
End Class
