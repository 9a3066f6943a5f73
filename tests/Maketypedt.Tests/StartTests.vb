''' <summary>
''' Checks how the program starts. Ui.StartProgram shows MainForm once and answers the licence
''' dialog with a made-up key, then Cancel, so this test sees trial mode and reads the start-up
''' message boxes from StartMessages. The second test sets its own dialog answer and restores it in
''' Finally, because the watcher uses DialogAnswer for every modal form.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub ProgramStartsInTrialModeAfterTheLicenceDialogRefusesAKey()
        Dim f As MainForm = Ui.StartProgram()
        ' MeStartingFlag is not public, so it is read by reflection, on the message-loop thread.
        Dim started As Boolean = Ui.Run(Function() CBool(GetType(MainForm).GetField("MeStartingFlag", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
        Assert.True(started)
        Assert.True(Ui.Run(Function() f.Visible))
        Assert.False(f.ActivationFlag)
        Assert.Contains("ライセンスキーが正しくありません", Ui.StartMessages)
        Assert.Contains("ライセンス認証が完了していないため、試用モードで起動します", Ui.StartMessages)
        Assert.Equal("", f.aps.UserInfo)
    End Sub

    <Fact>
    Public Sub LicenceDialogRefusesAnEmptyKey()
        ' Cleared so that only this test's message boxes are compared.
        Ui.Messages.Clear()
        Ui.DialogAnswer = Function(d)
                              Dim a = CType(d, ActivationForm)
                              ' OK with an empty key box is expected to show exactly one message
                              ' box, which the watcher records in Messages.
                              a.OkBtn.PerformClick()
                              a.CancelBtn.PerformClick()
                              Return True
                          End Function
        Try
            Dim flag As Boolean = Ui.Run(Function()
                                             Using a As New ActivationForm
                                                 a.ShowDialog()
                                                 Return a.ActivationFlag
                                             End Using
                                         End Function)
            Assert.False(flag)
            Assert.Equal({"ライセンスキーを入力してください"}, Ui.Messages)
        Finally
            ' Reset so that later modal forms are closed by the watcher rather than clicked
            ' through.
            Ui.DialogAnswer = Nothing
        End Try
    End Sub
End Class
