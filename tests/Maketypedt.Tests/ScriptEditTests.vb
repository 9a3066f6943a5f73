''' <summary>
''' Drives the event-script editor of the first character: adding and renaming labels, and adding or
''' editing text, choice and message lines through their dialogs. OpenEvent starts the program,
''' switches to the event page and reloads the given script into the lists. Answer installs a dialog
''' answer that fills a dialog, presses its buttons and closes it if it is still open; Press and
''' AddLine click the editor buttons on the UI thread. Assertions compare the list boxes, the stored
''' ps.EventScript text and the messages the program showed.
''' </summary>
Public Class ScriptEditTests
    Implements IDisposable
    ' Character 1's first event, loaded afresh from the given script with its first label shown,
    ' on its own tab so that the buttons can be pressed.
    Private ShownTab As TabPage

    Private Function OpenEvent(ByVal script As String) As MainForm
        Dim f As MainForm = Ui.StartProgram()
        Ui.Run(Sub()
                   ShownTab = f.DesignTab.SelectedTab
                   f.DesignTab.SelectedTab = f.EventEditPage
                   f.EventEditTab.SelectedTab = f.EE_Char1Page
                   f.ps.EventScript(0)(0) = script
                   ' Selecting index 1 and then 0 forces a selection change, so the lists reload
                   ' the new script even when index 0 was already selected.
                   f.EventList(0).SelectedIndex = 1
                   f.EventList(0).SelectedIndex = 0
               End Sub)
        ' Messages are cleared after loading, so only the test's own actions are asserted.
        Ui.Messages.Clear()
        Return f
    End Function

    ' Answers each dialog of type T with fill (which presses its buttons); one left open after a
    ' refusal is closed, as the window's close box would.
    Private Sub Answer(Of T As Form)(ByVal fill As Action(Of T))
        Ui.DialogAnswer = Function(d)
                              ' A dialog of another type returns False, so it is not counted as
                              ' answered.
                              If TypeOf d IsNot T Then Return False
                              Try
                                  fill(CType(d, T))
                              Finally
                                  ' Closing in Finally means a failed assertion inside fill does
                                  ' not leave a modal dialog open.
                                  If d.Visible Then d.Close()
                              End Try
                              Return True
                          End Function
    End Sub

    Private Sub Press(ByVal b As Button)
        Ui.Run(Sub() b.PerformClick())
    End Sub

    Private Sub AddLine(ByVal f As MainForm, ByVal kind As String)
        ' The kind is chosen by its item text, which must match an entry in the combo's list
        ' exactly.
        Ui.Run(Sub() f.ScriptAddCmb(0).SelectedItem = kind)
        Press(f.ScriptAddBtn(0))
    End Sub

    Private Function Lines(ByVal l As ListBox) As String()
        ' The items are copied on the UI thread into a String array.
        Return Ui.Run(Function() l.Items.Cast(Of String)().ToArray())
    End Function

    ' The tab shown before is shown again, for tests that press buttons on it.
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.DialogAnswer = Nothing
        ' The tab is reselected only when OpenEvent ran; ShownTab's parent is the tab control it
        ' came from.
        If ShownTab IsNot Nothing Then Ui.Run(Sub() CType(ShownTab.Parent, TabControl).SelectedTab = ShownTab)
    End Sub

    <Fact>
    Public Sub AddedLabelGoesIntoTheListAndTheEventScriptButNotUnderTheShownLabelsName()
        Dim f As MainForm = OpenEvent("<label メイン>$$</label メイン>$$")
        ' The first OK, with the taken name メイン, is refused with a message and the dialog stays
        ' open; the second, 分岐, is accepted.
        Answer(Of LabelNameEditForm)(Sub(d)
                                         d.LabelNameTxt.Text = "メイン"
                                         d.OkBtn.PerformClick()
                                         d.LabelNameTxt.Text = "分岐"
                                         d.OkBtn.PerformClick()
                                     End Sub)
        Press(f.LabelAddBtn(0))
        Assert.Equal({"このラベル名は既に使用されています"}, Ui.Messages)
        Assert.Equal({"メイン", "分岐"}, Lines(f.LabelList(0)))
        ' The new label is appended after the existing one as an empty block of opening and
        ' closing tags, each followed by $$.
        Assert.Equal("<label メイン>$$</label メイン>$$<label 分岐>$$</label 分岐>$$", f.ps.EventScript(0)(0))
    End Sub

    <Fact>
    Public Sub RenameRefusesATakenNameAndReservedSequencesButKeepsItsOwnName()
        Dim f As MainForm = OpenEvent("<label メイン>$$</label メイン>$$<label 分岐>$$</label 分岐>$$")
        Dim kept As Boolean
        Answer(Of LabelNameEditForm)(Sub(d)
                                         Assert.Equal("分岐", d.LabelNameTxt.Text)
                                         ' Each refused name adds one message: for the taken name,
                                         ' for the " And " sequence and for the backslash.
                                         For Each name As String In {"メイン", "a And b", "a\b"}
                                             d.LabelNameTxt.Text = name
                                             d.OkBtn.PerformClick()
                                         Next
                                         ' An empty name disables OK instead of showing a message.
                                         d.LabelNameTxt.Text = ""
                                         Assert.False(d.OkBtn.Enabled)
                                         d.LabelNameTxt.Text = "分岐"
                                         d.OkBtn.PerformClick()
                                         ' The label's own name is accepted unchanged, so the
                                         ' duplicate check leaves out the label being renamed.
                                         kept = d.OkBtnClickFlag
                                     End Sub)
        ' Index 1 selects 分岐, the name the dialog opens with.
        Ui.Run(Sub() f.LabelList(0).SelectedIndex = 1)
        Press(f.LabelEditBtn(0))
        Assert.True(kept)
        Assert.Equal({"このラベル名は既に使用されています",
                      "ラベル名に使用不可の並び文字（または記号）【 And 】が含まれています",
                      "ラベル名に使用不可の並び文字（または記号）【\】が含まれています"}, Ui.Messages)
        Assert.Equal({"メイン", "分岐"}, Lines(f.LabelList(0)))
    End Sub

    <Fact>
    Public Sub RenameChangesTheAlbumEntriesOfItsOwnEventOnly()
        Dim f As MainForm = OpenEvent("<label メイン>$$</label メイン>$$<label 分岐>$$</label 分岐>$$")
        ' The private LoadThumbnailSetting refreshes the editor's album entries from
        ' ThumbnailSetting for the given Short character index.
        Dim load As Reflection.MethodInfo = GetType(MainForm).GetMethod("LoadThumbnailSetting", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Ui.Run(Sub()
                   ' Both entries name a label 分岐, one under the opening event and one under the
                   ' ending.
                   f.ps.ThumbnailSetting(0) = "<a.png :オープニング\分岐>,<b.png :エンディング\分岐>"
                   load.Invoke(f, {CShort(0)})
               End Sub)
        Answer(Of LabelNameEditForm)(Sub(d)
                                         d.LabelNameTxt.Text = "枝"
                                         d.OkBtn.PerformClick()
                                     End Sub)
        Try
            Ui.Run(Sub() f.LabelList(0).SelectedIndex = 1)
            Press(f.LabelEditBtn(0))
            Assert.Equal({"メイン", "枝"}, Lines(f.LabelList(0)))
            ' Only the entry under オープニング follows the rename; the ending's 分岐 stays as it was.
            Assert.Equal("<a.png :オープニング\枝>,<b.png :エンディング\分岐>", f.ps.ThumbnailSetting(0))
        Finally
            ' The entries are emptied and reloaded, so the other tests start without album
            ' entries.
            Ui.Run(Sub()
                       f.ps.ThumbnailSetting(0) = ""
                       load.Invoke(f, {CShort(0)})
                   End Sub)
        End Try
    End Sub

    ' A code typed into the box, or none chosen, is not in its list.
    <Fact>
    Public Sub AddWithoutAChosenCodeAsksForOne()
        Dim f As MainForm = OpenEvent("<label メイン>$$</label メイン>$$")
        Ui.Run(Sub()
                   ' With the index at -1, the typed text is shown but no item is chosen.
                   f.ScriptAddCmb(0).SelectedIndex = -1
                   f.ScriptAddCmb(0).Text = "テキスト"
               End Sub)
        Press(f.ScriptAddBtn(0))
        Assert.Equal({"イベント（命令）コードを選択して下さい"}, Ui.Messages)
        ' Nothing is added when the message appears.
        Assert.Empty(Lines(f.ScriptList(0)))
    End Sub

    <Fact>
    Public Sub TextLineKeepsItsLineBreaksAsBrAndRefusesDollars()
        Dim f As MainForm = OpenEvent("<label メイン>$$</label メイン>$$")
        Answer(Of TextEditForm)(Sub(d)
                                    ' OK starts disabled while the text is empty.
                                    Assert.False(d.OkBtn.Enabled)
                                    ' $$ separates lines in the stored script, so text containing
                                    ' it is refused.
                                    d.WordTxt.Text = "a$$b"
                                    d.OkBtn.PerformClick()
                                    d.WordTxt.Text = "こんにちは" & vbCrLf & "さようなら"
                                    d.OkBtn.PerformClick()
                                End Sub)
        AddLine(f, "テキスト表示")
        Assert.Equal({"テキストに使用不可の並び文字【$$】が含まれています"}, Ui.Messages)
        ' Both the label's sub list and the script list show the new line, with CrLf stored as
        ' <br>.
        Assert.Equal({"【テキスト表示】//こんにちは<br>さようなら"}, Lines(f.ScriptSubList(0)))
        Assert.Equal({"【テキスト表示】//こんにちは<br>さようなら"}, Lines(f.ScriptList(0)))

        ' Editing shows the line breaks again.
        Dim shown As String = Nothing
        Answer(Of TextEditForm)(Sub(d)
                                    shown = d.WordTxt.Text
                                    d.CancelBtn.PerformClick()
                                End Sub)
        Press(f.ScriptEditBtn(0))
        ' Splitting on both CrLf and Lf makes the check hold whichever line ending the text box
        ' uses.
        Assert.Equal({"こんにちは", "さようなら"}, shown.Split({vbCrLf, vbLf}, StringSplitOptions.None))
    End Sub

    <Fact>
    Public Sub TwoWayChoiceIsWrittenAsGamePrevFormReadsIt()
        Dim f As MainForm = OpenEvent("<label メイン>$$</label メイン>$$<label 右>$$</label 右>$$")
        Answer(Of SelectEditForm)(Sub(d)
                                      d.SelectTxt1.Text = "左へ"
                                      d.SelectLabelCmb1.SelectedItem = "メイン"
                                      d.SelectTxt2.Text = "右へ"
                                      d.SelectLabelCmb2.SelectedItem = "右"
                                      d.OkBtn.PerformClick()
                                  End Sub)
        AddLine(f, "選択肢表示")
        ' Each choice is written as <"text":label>, and the choices are joined by commas.
        Const line As String = "【選択肢表示】//<""左へ"":メイン>,<""右へ"":右>"
        Assert.Equal({line}, Lines(f.ScriptSubList(0)))
        Assert.Equal({line}, Lines(f.ScriptList(0)))
        ' The line sits between its label's tags and is followed by $$.
        Assert.Equal("<label メイン>$$" & line & "$$</label メイン>$$<label 右>$$</label 右>$$", f.ps.EventScript(0)(0))
    End Sub

    <Fact>
    Public Sub ChoiceNeedsTextAndLabelRefusesReservedSequencesAndHasTwoRowsInTrial()
        Dim line As String = "【選択肢表示】//<""左へ"":メイン>,<""右へ"":右>"
        Dim f As MainForm = OpenEvent("<label メイン>$$" & line & "$$</label メイン>$$<label 右>$$</label 右>$$")
        Dim third As Boolean = True
        Answer(Of SelectEditForm)(Sub(d)
                                      Assert.Equal({"左へ", "メイン", "右へ", "右"}, {d.SelectTxt1.Text, CStr(d.SelectLabelCmb1.SelectedItem), d.SelectTxt2.Text, CStr(d.SelectLabelCmb2.SelectedItem)})
                                      ' Records whether the third row can be used at all; in trial
                                      ' mode it must be disabled.
                                      third = d.SelectTxt3.Enabled Or d.SelectLabelCmb3.Enabled
                                      ' Choice 2 with text but no label is refused.
                                      d.SelectLabelCmb2.SelectedIndex = -1
                                      d.OkBtn.PerformClick()
                                      d.SelectLabelCmb2.SelectedIndex = 0
                                      ' A ": inside the text would clash with the <"text":label>
                                      ' form, so it is refused.
                                      d.SelectTxt2.Text = "右"":へ"
                                      d.OkBtn.PerformClick()
                                      ' With both rows empty, the dialog asks for a choice to be
                                      ' set.
                                      d.SelectTxt1.Text = "" : d.SelectLabelCmb1.SelectedIndex = -1
                                      d.SelectTxt2.Text = "" : d.SelectLabelCmb2.SelectedIndex = -1
                                      d.OkBtn.PerformClick()
                                  End Sub)
        Ui.Run(Sub() f.ScriptList(0).SelectedIndex = 0)
        Press(f.ScriptEditBtn(0))
        Assert.False(third)
        Assert.Equal({"選択肢2のテキストとジャンプ先ラベルを設定して下さい",
                      "テキストに使用不可の並び文字（または記号）【"":】が含まれています",
                      "選択肢を設定して下さい"}, Ui.Messages)
        ' After three refusals Answer closes the dialog, and the line stays unchanged.
        Assert.Equal({line}, Lines(f.ScriptSubList(0)))
    End Sub

    <Fact>
    Public Sub WinMessageLineHoldsThreeMessagesWithTheirVoices()
        Dim f As MainForm = OpenEvent("<label メイン>$$</label メイン>$$")
        Answer(Of MsgReSettingEditForm)(Sub(d)
                                            d.MsgTxt1.Text = "やった"
                                            ' The empty second message is stored as an empty
                                            ' quoted text, and each voice left unset is written as
                                            ' Nothing.
                                            d.MsgTxt3.Text = "すごい"
                                            d.OkBtn.PerformClick()
                                        End Sub)
        AddLine(f, "入力成功時メッセージ")
        Const line As String = "【入力成功時メッセージ】//<""やった"":Nothing>,<"""":Nothing>,<""すごい"":Nothing>"
        Assert.Equal({line}, Lines(f.ScriptSubList(0)))
        Assert.Equal({line}, Lines(f.ScriptList(0)))
        Assert.Equal("<label メイン>$$" & line & "$$</label メイン>$$", f.ps.EventScript(0)(0))
    End Sub

    <Fact>
    Public Sub EditedMessageLineKeepsItsVoicePathsAndRefusesSeparators()
        Dim f As MainForm = OpenEvent("<label メイン>$$【入力失敗時メッセージ】//<""a"":C:\v\a.wav>,<""b"":Nothing>,<""c"":Nothing>$$</label メイン>$$")
        Dim shown As String() = Nothing
        Answer(Of MsgReSettingEditForm)(Sub(d)
                                            ' The dialog title names the kind of line; the voice
                                            ' box shows only the file name, while Voice(0) keeps
                                            ' the full path.
                                            shown = {d.Text, d.MsgTxt1.Text, d.VoiceTxt1.Text, d.Voice(0), d.MsgTxt3.Text}
                                            ' >,< would split the list of entries, so text
                                            ' containing it is refused.
                                            d.MsgTxt2.Text = "x>,<y"
                                            d.OkBtn.PerformClick()
                                            d.MsgTxt2.Text = "bb"
                                            d.OkBtn.PerformClick()
                                        End Sub)
        Press(f.ScriptEditBtn(0))
        Assert.Equal({"入力失敗時メッセージ設定", "a", "a.wav", "C:\v\a.wav", "c"}, shown)
        Assert.Equal({"テキストに使用不可の並び文字（または記号）【>,<】が含まれています"}, Ui.Messages)
        ' The sub list keeps the full voice path as stored, while the script list shows only the
        ' file name.
        Assert.Equal({"【入力失敗時メッセージ】//<""a"":C:\v\a.wav>,<""bb"":Nothing>,<""c"":Nothing>"}, Lines(f.ScriptSubList(0)))
        Assert.Equal({"【入力失敗時メッセージ】//<""a"":a.wav>,<""bb"":Nothing>,<""c"":Nothing>"}, Lines(f.ScriptList(0)))
        Assert.Equal("<label メイン>$$【入力失敗時メッセージ】//<""a"":C:\v\a.wav>,<""bb"":Nothing>,<""c"":Nothing>$$</label メイン>$$", f.ps.EventScript(0)(0))
    End Sub
End Class
