''' <summary>
''' Stand-in for the licence check that a real licence server or key list would make. No such
''' server or list can be had here, so every key is refused and the program stays in trial mode.
''' </summary>
Public Module LicenseCheck
    Public Function IsValidKey(ByVal userName As String, ByVal key As String) As Boolean
        Return False
    End Function
End Module
