Public Class MakeRomanTests
    ''' <summary>
    ''' Runs the program's MakeRoman on the UI thread with a fresh ProjectSetting in MainForm.ps
    ''' (options set by opt), and puts the program's own settings back afterwards.
    ''' </summary>
    Private Shared Function Conv(ByVal opt As Action(Of ProjectSetting), ByVal ParamArray kana() As String) As String()
        Return Ui.Run(Function()
                          Dim f As MainForm = Maketype_dt.My.MyProject.Forms.MainForm
                          Dim old As ProjectSetting = f.ps
                          f.ps = New ProjectSetting
                          Try
                              If opt IsNot Nothing Then opt(f.ps)
                              Dim r() As String = Nothing
                              Call New MakeRoman().MakeRomanStr(kana, r)
                              Return r
                          Finally
                              f.ps = old
                          End Try
                      End Function)
    End Function

    <Fact>
    Public Sub KanaWordsGetTheirRomajiOnTheFirstCandidates()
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
        Assert.Equal(New String() {"abc123", "abc", ",.[]/-!", "  "}, Conv(Nothing, "ＡＢＣ１２３", "Abc", "、。「」・ー！", "漢字"))
        ' 英語オプション: 入力された大文字小文字のまま
        Assert.Equal(New String() {"ABC123", "Abc"}, Conv(Sub(p) p.AlphaOpt = True, "ＡＢＣ１２３", "Abc"))
    End Sub

    <Fact>
    Public Sub OptionsChooseTheOtherCandidates()
        Dim second As Action(Of ProjectSetting) = Sub(p)
                                                      p.RomanOpt_Si = 1 : p.RomanOpt_Zi = 1 : p.RomanOpt_Ti = 1 : p.RomanOpt_Tu = 1
                                                      p.RomanOpt_Hu = 1 : p.RomanOpt_N = 1 : p.RomanOpt_Sya = 1 : p.RomanOpt_Zya = 1
                                                      p.RomanOpt_Tya = 1 : p.RomanOpt_Lx = 1 : p.RomanStyle = 1
                                                  End Sub
        Assert.Equal(New String() {"SHINNJITSU", "FUFA", "SHAJACHACCHI", "XAAXTU", "XKA"},
                     Conv(second, "しんじつ", "ふふぁ", "しゃじゃちゃっち", "ぁあっ", "ヵ"))
        Assert.Equal(New String() {"jyajyucyacyo"}, Conv(Sub(p)
                                                              p.RomanOpt_Zya = 2 : p.RomanOpt_Tya = 2
                                                          End Sub, "じゃじゅちゃちょ"))
    End Sub
End Class
