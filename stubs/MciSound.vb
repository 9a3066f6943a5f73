Public Class MciSound
    Public BGMPlaying As Boolean
    Public SEPlaying As Boolean
    Public VoicePlaying As Boolean
    Public Sub New(ByVal ps As ProjectSetting)
    End Sub
    Public Sub BGM_Play(ByVal path As String, ByVal loopFlag As Boolean)
    End Sub
    Public Sub BGM_Stop()
    End Sub
    Public Sub SE_Play(ByVal path As String)
    End Sub
    Public Sub SE_Stop()
    End Sub
    Public Sub Voice_Play(ByVal path As String)
    End Sub
    Public Sub Voice_Stop()
    End Sub
End Class
