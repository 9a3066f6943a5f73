Public Class AppSetting
    Public CurrentPrjFilePath As String = "Nothing"
    Public CurrentRefFolderPath As String = "Nothing"
    Public ImgFilterIndex As Integer = 1
    Public SoundFilterIndex As Integer = 1
    Public UserInfo As String = ""
End Class
