Public Class StartTests
    <Fact>
    Public Sub ProgramStartsToItsMainWindowInTrialMode()
        Dim f As MainForm = Ui.StartProgram()
        Dim started As Boolean = Ui.Run(Function() CBool(GetType(MainForm).GetField("MeStartingFlag", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
        Assert.True(started)
        Assert.False(f.ActivationFlag)
        Assert.True(Ui.Run(Function() f.Visible))
    End Sub
End Class
