''' <summary>
''' Plays the event selected in the character's event list from the given label, as the game
''' plays its events: this is the game preview (GamePrevForm) run for that one event, which ends
''' the preview where the event ends instead of going on to the game.
''' </summary>
Public Class EventPrevForm

    Public Sub New(ByVal CharIndex As Short, ByVal StartLabel As String, ByVal ps As ProjectSetting)
        MyBase.New(CharIndex, True, ps)

        ' この呼び出しは、Windows フォーム デザイナに必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        PrevEventName = ps.EventName(CharIndex)(MainForm.EventList(CharIndex).SelectedIndex)
        PrevLabel = StartLabel
    End Sub
End Class
