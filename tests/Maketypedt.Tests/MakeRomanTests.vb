''' <summary>
''' Checks the program's kana-to-romaji conversion, both by calling MakeRoman directly and through
''' the question editor's list. Direct checks go through Conv, which puts a fresh ProjectSetting
''' into the main form's ps for one call. That way each case starts from default options, and the
''' running program's settings come back even when the conversion throws. The editor test answers
''' the add dialogs through Ui.DialogAnswer and switches the option combo boxes. In a Finally it
''' then resets those boxes and deletes its question set, so later tests find the program as they
''' left it.
''' </summary>
Public Class MakeRomanTests
    ''' <summary>
    ''' Runs the program's MakeRoman on the UI thread with a fresh ProjectSetting in MainForm.ps
    ''' (options set by opt), and puts the program's own settings back afterwards.
    ''' </summary>
    Private Shared Function Conv(ByVal opt As Action(Of ProjectSetting), ByVal ParamArray kana() As String) As String()
        ' The swap, the call and the restore all run inside one Ui.Run, so no other UI work sees
        ' the fresh ProjectSetting in between.
        Return Ui.Run(Function()
                          Dim f As MainForm = Maketype_dt.My.MyProject.Forms.MainForm
                          Dim old As ProjectSetting = f.ps
                          f.ps = New ProjectSetting
                          Try
                              ' Passing Nothing keeps every option at its default; otherwise opt
                              ' sets fields on the fresh settings before the conversion reads
                              ' them.
                              If opt IsNot Nothing Then opt(f.ps)
                              Dim r() As String = Nothing
                              ' MakeRomanStr fills r through its second argument with one result
                              ' per input string, in input order, as the expected arrays below
                              ' rely on.
                              Call New MakeRoman().MakeRomanStr(kana, r)
                              Return r
                          Finally
                              f.ps = old
                          End Try
                      End Function)
    End Function

    <Fact>
    Public Sub AddedQuestionShowsRomajiThatFollowsTheOptions()
        Dim f As MainForm = Ui.StartProgram()
        ' The same array drives both the change to the second entry and the reset in Finally, so
        ' exactly these three boxes are put back.
        Dim Cmbs() As ComboBox = {f.RomanOptCmb_Si, f.RomanOptCmb_N, f.RomanStyleCmb}
        ' Answers the set-name dialog first and then the question dialog that the two add buttons
        ' open; any other dialog returns False, so it is not counted as answered.
        Ui.DialogAnswer = Function(d)
                              If TypeOf d Is QuestionNameEditForm Then
                                  CType(d, QuestionNameEditForm).QuestionNameTxt.Text = "ローマ字テスト"
                                  CType(d, QuestionNameEditForm).OkBtn.PerformClick()
                              ElseIf TypeOf d Is QuestionEditForm Then
                                  CType(d, QuestionEditForm).KanaTxt.Text = "しんぶん"
                                  CType(d, QuestionEditForm).QuestionTxt.Text = "新聞"
                                  CType(d, QuestionEditForm).OkBtn.PerformClick()
                              Else
                                  Return False
                              End If
                              Return True
                          End Function
        Try
            Ui.Run(Sub()
                       f.DesignTab.SelectedTab = f.QuestionEditPage
                       f.QuestionNameAddBtn.PerformClick()
                       f.QuestionAddBtn.PerformClick()
                   End Sub)
            ' Column 2 of row 0 holds the romaji; with default options し gives "si" and ん before a
            ' consonant gives a single "n".
            Assert.Equal("sinbun", Ui.Run(Function() CStr(f.QuestionList.Item(2, 0).Value)))
            Ui.Run(Sub()
                       For Each c As ComboBox In Cmbs
                           c.SelectedIndex = 1
                       Next
                   End Sub)
            ' The same row now reads SHINNBUNN: the second Si candidate gives "shi", the second N
            ' candidate gives "nn", and style 1 upper-cases, so the list follows option changes
            ' without re-adding the question.
            Assert.Equal("SHINNBUNN", Ui.Run(Function() CStr(f.QuestionList.Item(2, 0).Value)))
        Finally
            Ui.DialogAnswer = Nothing
            ' Yes answers the confirmation that deleting the set raises; OK is put back afterwards
            ' as the default answer the other tests expect.
            Ui.MessageAnswer = DialogResult.Yes
            Ui.Run(Sub()
                       For Each c As ComboBox In Cmbs
                           c.SelectedIndex = 0
                       Next
                       ' The set is deleted only if one exists, so the cleanup does not fail when
                       ' adding was what went wrong.
                       If f.QuestionNameList.Items.Count > 0 Then f.QuestionNameDelBtn.PerformClick()
                   End Sub)
            Ui.MessageAnswer = DialogResult.OK
        End Try
    End Sub

    <Fact>
    Public Sub KanaWordsGetTheirRomajiOnTheFirstCandidates()
        ' Default candidates: ideographic spaces stay spaces, ふぁ gives "fa", a lone small kana
        ' takes "l", and small tsu doubles the next consonant (っち gives "tti", and っょ gives
        ' "lly"). With nothing to double it becomes "ltu", ヶ gives "lke", and katakana converts
        ' like hiragana.
        Assert.Equal(New String() {
            "kyouha ii tenki", "sinbun", "fairu", "vaiorin", "ili",
            "gakkou", "mattya", "atti", "issiki", "altu", "eltu?", "allyo",
            "la", "lke ", "kyou"},
            Conv(Nothing,
            "きょうは　いい　てんき", "しんぶん", "ふぁいる", "ヴァイオリン", "いぃ",
            "がっこう", "まっちゃ", "あっち", "いっしき", "あっ", "えっ？", "あっょ",
            "ぁ", "ヶ月", "キョウ"))
    End Sub

    <Fact>
    Public Sub LettersDigitsAndSymbolsAreMappedToKeys()
        ' Full-width letters and digits become lower-case keys, and punctuation becomes the key
        ' typed for it (、 to ",", 「 to "[", ・ to "/", ー to "-"). Each kanji becomes one space.
        Assert.Equal(New String() {"abc123", "abc", ",.[]/-!", "  "}, Conv(Nothing, "ＡＢＣ１２３", "Abc", "、。「」・ー！", "漢字"))
        ' 英語オプション: 入力された大文字小文字のまま
        Assert.Equal(New String() {"ABC123", "Abc"}, Conv(Sub(p) p.AlphaOpt = True, "ＡＢＣ１２３", "Abc"))
    End Sub

    <Fact>
    Public Sub OptionsChooseTheOtherCandidates()
        ' Every option is set to its second candidate at once; style 1 also turns the whole output
        ' upper-case.
        Dim second As Action(Of ProjectSetting) = Sub(p)
                                                      p.RomanOpt_Si = 1 : p.RomanOpt_Zi = 1 : p.RomanOpt_Ti = 1 : p.RomanOpt_Tu = 1
                                                      p.RomanOpt_Hu = 1 : p.RomanOpt_N = 1 : p.RomanOpt_Sya = 1 : p.RomanOpt_Zya = 1
                                                      p.RomanOpt_Tya = 1 : p.RomanOpt_Lx = 1 : p.RomanStyle = 1
                                                  End Sub
        ' The second candidates show through: し to SHI, ん to NN, じ to JI, つ to TSU, ふ to FU,
        ' しゃ/じゃ/ちゃ to SHA/JA/CHA, small kana with X, and っち doubled as CCHI.
        Assert.Equal(New String() {"SHINNJITSU", "FUFA", "SHAJACHACCHI", "XAAXTU", "XKA"},
                     Conv(second, "しんじつ", "ふふぁ", "しゃじゃちゃっち", "ぁあっ", "ヵ"))
        ' A third candidate exists for じゃ and ちゃ ("jya", "cya"); style stays 0 here, so the result
        ' is lower-case.
        Assert.Equal(New String() {"jyajyucyacyo"}, Conv(Sub(p)
                                                              p.RomanOpt_Zya = 2 : p.RomanOpt_Tya = 2
                                                          End Sub, "じゃじゅちゃちょ"))
    End Sub
End Class
