''' <summary>
''' Stand-in for the sound player that the game preview plays its BGM, sound effects and voices
''' through. Sound output is a device and is not rebuilt here: nothing is played. Each channel
''' keeps its state as the preview reads it: BGMPlaying is True from BGM_Play until BGM_Stop, and
''' a sound effect or voice is over at once, so SEPlaying and VoicePlaying stay False.
''' </summary>
Public Class MciSound
    Public BGMPlaying As Boolean
    Public SEPlaying As Boolean
    Public VoicePlaying As Boolean
    Public Sub New(ByVal ps As ProjectSetting)
    End Sub
    Public Sub BGM_Play(ByVal path As String, ByVal loopFlag As Boolean)
        BGMPlaying = True
    End Sub
    Public Sub BGM_Stop()
        BGMPlaying = False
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
