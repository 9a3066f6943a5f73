Public Module XmlSerialize
    Public Sub A_Serialize(ByVal path As String, ByVal aps As AppSetting)
    End Sub
    Public Sub A_DeSerialize(ByVal path As String, ByRef aps As AppSetting)
    End Sub
    Public Sub P_Serialize(ByVal path As String, ByVal ps As ProjectSetting)
    End Sub
    Public Sub P_DeSerialize(ByVal path As String, ByRef ps As ProjectSetting)
    End Sub
    Public Function P_Serialize2(ByVal path As String, ByVal ps As ProjectSetting) As Boolean
        Return True
    End Function
    Public Sub U_Serialize(ByVal path As String, ByVal us As UserSetting)
    End Sub
End Module
