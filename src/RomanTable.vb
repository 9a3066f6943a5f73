''' <summary>
''' MakeRoman が参照するかな→ローマ字変換テーブル。
''' かなの列は MakeRoman の二分探索が比較する順(文字コード順)に並べる。
''' ローマ字の候補の列は MainForm の RomanOptCmb_* の項目の順(ps.RomanOpt_* の値)に対応する。
''' </summary>
Public Class RomanTable
    ''' <summary>
    ''' Large_Kana(i) and Large_Roman(i, j) share the row index i, and MakeTable copies the rows in
    ''' the order of the Large literal below, so a new kana must go in at its place by character
    ''' code.
    ''' </summary>
    Public Large_Kana() As String       '　清音・濁音・半濁音・撥音・ゔ/ヴ
    Public Large_Roman(,) As String     '　(かな, 候補)　候補：si/shi zi/ji ti/chi tu/tsu hu/fu n/nn
    Public Small_Kana() As String       '　小さい文字
    Public Small_Roman(,) As String     '　(かな, 候補)　候補：l/x
    ''' <summary>
    ''' Column k of Youon_Kana and column k of Youon_Roman describe the same kana; a column with no
    ''' pair holds "" in both arrays.
    ''' </summary>
    Public Youon_Kana(,) As String      '　(頭文字, 列)　列0は頭文字のみ、列1～8はぁぃぅぇぉゃゅょとの組
    Public Youon_Roman(,,) As String    '　(頭文字, 候補, 列)　候補：sya/sha zya/ja/jya tya/cha/cya

#Region " コンストラクタ "
    ''' <summary>
    ''' Candidate turns each spelling string into fixed candidate slots: two for the Large and Small
    ''' tables and three for the Youon table, so a lookup can index any slot without knowing how
    ''' many spellings a kana has.
    ''' </summary>
    Public Sub New()
        '　綴りの候補は "/" で区切る。候補が足りない分は最後の綴りを繰り返す
        Dim Large(,) As String = { _
            {"あ", "a"}, {"い", "i"}, {"う", "u"}, {"え", "e"}, {"お", "o"}, _
            {"か", "ka"}, {"が", "ga"}, {"き", "ki"}, {"ぎ", "gi"}, {"く", "ku"}, _
            {"ぐ", "gu"}, {"け", "ke"}, {"げ", "ge"}, {"こ", "ko"}, {"ご", "go"}, _
            {"さ", "sa"}, {"ざ", "za"}, {"し", "si/shi"}, {"じ", "zi/ji"}, {"す", "su"}, _
            {"ず", "zu"}, {"せ", "se"}, {"ぜ", "ze"}, {"そ", "so"}, {"ぞ", "zo"}, _
            {"た", "ta"}, {"だ", "da"}, {"ち", "ti/chi"}, {"ぢ", "di"}, {"つ", "tu/tsu"}, _
            {"づ", "du"}, {"て", "te"}, {"で", "de"}, {"と", "to"}, {"ど", "do"}, _
            {"な", "na"}, {"に", "ni"}, {"ぬ", "nu"}, {"ね", "ne"}, {"の", "no"}, _
            {"は", "ha"}, {"ば", "ba"}, {"ぱ", "pa"}, {"ひ", "hi"}, {"び", "bi"}, _
            {"ぴ", "pi"}, {"ふ", "hu/fu"}, {"ぶ", "bu"}, {"ぷ", "pu"}, {"へ", "he"}, _
            {"べ", "be"}, {"ぺ", "pe"}, {"ほ", "ho"}, {"ぼ", "bo"}, {"ぽ", "po"}, _
            {"ま", "ma"}, {"み", "mi"}, {"む", "mu"}, {"め", "me"}, {"も", "mo"}, _
            {"や", "ya"}, {"ゆ", "yu"}, {"よ", "yo"}, _
            {"ら", "ra"}, {"り", "ri"}, {"る", "ru"}, {"れ", "re"}, {"ろ", "ro"}, _
            {"わ", "wa"}, {"ゐ", "wyi"}, {"ゑ", "wye"}, {"を", "wo"}, {"ん", "n/nn"}, _
            {"ゔ", "vu"}, {"ヴ", "vu"}}
        ' Every Small entry has two spellings, so slot 0 is the l form and slot 1 the x form; っ
        ' gives ltu and xtu.
        Dim Small(,) As String = { _
            {"ぁ", "la/xa"}, {"ぃ", "li/xi"}, {"ぅ", "lu/xu"}, {"ぇ", "le/xe"}, {"ぉ", "lo/xo"}, _
            {"っ", "ltu/xtu"}, {"ゃ", "lya/xya"}, {"ゅ", "lyu/xyu"}, {"ょ", "lyo/xyo"}, _
            {"ゎ", "lwa/xwa"}, {"ヵ", "lka/xka"}, {"ヶ", "lke/xke"}}
        '　頭文字, 頭文字のみ, ～ぁ, ～ぃ, ～ぅ, ～ぇ, ～ぉ, ～ゃ, ～ゅ, ～ょ　("" は組なし)
        Dim Youon(,) As String = { _
            {"い", "i", "", "", "", "ye", "", "", "", ""}, _
            {"う", "u", "wha", "wi", "", "we", "who", "", "", ""}, _
            {"き", "ki", "", "kyi", "", "kye", "", "kya", "kyu", "kyo"}, _
            {"ぎ", "gi", "", "gyi", "", "gye", "", "gya", "gyu", "gyo"}, _
            {"く", "ku", "qa", "qi", "", "qe", "qo", "", "", ""}, _
            {"ぐ", "gu", "gwa", "gwi", "gwu", "gwe", "gwo", "", "", ""}, _
            {"し", "si/shi", "", "syi", "", "sye/she", "", "sya/sha", "syu/shu", "syo/sho"}, _
            {"じ", "zi/ji", "", "zyi/jyi", "", "zye/je/jye", "", "zya/ja/jya", "zyu/ju/jyu", "zyo/jo/jyo"}, _
            {"ち", "ti/chi", "", "tyi/cyi", "", "tye/che/cye", "", "tya/cha/cya", "tyu/chu/cyu", "tyo/cho/cyo"}, _
            {"ぢ", "di", "", "dyi", "", "dye", "", "dya", "dyu", "dyo"}, _
            {"つ", "tu/tsu", "tsa", "tsi", "", "tse", "tso", "", "", ""}, _
            {"て", "te", "", "thi", "", "the", "", "tha", "thu", "tho"}, _
            {"で", "de", "", "dhi", "", "dhe", "", "dha", "dhu", "dho"}, _
            {"と", "to", "twa", "twi", "twu", "twe", "two", "", "", ""}, _
            {"ど", "do", "dwa", "dwi", "dwu", "dwe", "dwo", "", "", ""}, _
            {"に", "ni", "", "nyi", "", "nye", "", "nya", "nyu", "nyo"}, _
            {"ひ", "hi", "", "hyi", "", "hye", "", "hya", "hyu", "hyo"}, _
            {"び", "bi", "", "byi", "", "bye", "", "bya", "byu", "byo"}, _
            {"ぴ", "pi", "", "pyi", "", "pye", "", "pya", "pyu", "pyo"}, _
            {"ふ", "hu/fu", "fa", "fi", "fwu", "fe", "fo", "fya", "fyu", "fyo"}, _
            {"み", "mi", "", "myi", "", "mye", "", "mya", "myu", "myo"}, _
            {"り", "ri", "", "ryi", "", "rye", "", "rya", "ryu", "ryo"}, _
            {"ヴ", "vu", "va", "vi", "", "ve", "vo", "vya", "vyu", "vyo"}}
        ' Character k-1 of SmallStr is the small kana of Youon column k+1, so its order must
        ' follow the column order of the Youon rows.
        Dim SmallStr As String = "ぁぃぅぇぉゃゅょ"

        ' MakeTable reads only slots 0 and 1, so a third spelling in Large or Small would be
        ' dropped; し gives si and shi, and か gives ka in both slots.
        Call MakeTable(Large, Large_Kana, Large_Roman)
        Call MakeTable(Small, Small_Kana, Small_Roman)

        ' Youon has ten columns because column 0 is the head kana used as the key; the output
        ' arrays have nine, so output column k reads Youon column k+1.
        ReDim Youon_Kana(Youon.GetLength(0) - 1, 8)
        ReDim Youon_Roman(Youon.GetLength(0) - 1, 2, 8)
        For i As Integer = 0 To Youon.GetLength(0) - 1
            For k As Integer = 0 To 8
                If k = 0 Then
                    Youon_Kana(i, k) = Youon(i, 0)
                ElseIf Youon(i, k + 1) <> "" Then
                    Youon_Kana(i, k) = Youon(i, 0) & SmallStr.Substring(k - 1, 1)
                Else
                    ' The Roman loop below still runs; Candidate of "" returns "" because
                    ' splitting an empty string yields one empty element.
                    Youon_Kana(i, k) = ""
                End If
                ' Three slots: じゃ gives zya, ja and jya, while しゃ has two spellings, so slot 2
                ' repeats sha.
                For j As Integer = 0 To 2
                    Youon_Roman(i, j, k) = Candidate(Youon(i, k + 1), j)
                Next
            Next
        Next
    End Sub
#End Region

    '　かなと綴り(候補2つ)の表から、かなの配列とローマ字の配列を作る
    Private Shared Sub MakeTable(ByVal Data(,) As String, ByRef Kana() As String, ByRef Roman(,) As String)
        ' Kana and Roman are ByRef, so these ReDims replace the caller's field arrays, with one
        ' row per Data row.
        ReDim Kana(Data.GetLength(0) - 1)
        ReDim Roman(Data.GetLength(0) - 1, 1)
        For i As Integer = 0 To Data.GetLength(0) - 1
            Kana(i) = Data(i, 0)
            For j As Integer = 0 To 1
                Roman(i, j) = Candidate(Data(i, 1), j)
            Next
        Next
    End Sub

    '　"/" 区切りの綴りから候補番号の綴りを返す(候補が足りなければ最後の綴り)
    Private Shared Function Candidate(ByVal Spell As String, ByVal No As Integer) As String
        Dim s() As String = Spell.Split("/"c)
        ' Math.Min clamps the slot to the last spelling: for n/nn, No = 2 picks index 1, nn; a
        ' single spelling is returned for every No.
        Return s(Math.Min(No, s.Length - 1))
    End Function

End Class
