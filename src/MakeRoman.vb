#Region " MakeRomanクラスの使用方法 "
'　●初期化
'　Kana(カナ文字列)をメソッドの第一引数に渡す
'
'　●Romanは変数宣言のみでよい
'　ローマ字出力用の配列Roman()は、変数宣言を行うだけでよく、
'　出力されるデータ数に合わせて配列サイズを調節する必要はない。
#End Region

''' <summary>
''' Converts arrays of kana strings into romaji, one output string per input, using RomanTable
''' lookups and the spelling options in MainForm.ps. The table is built once in the constructor, so
''' one instance can be reused for many calls.
''' </summary>
Public Class MakeRoman
    Private rt As RomanTable  '　ローマ字テーブル変数

#Region " コンストラクタ "
    Public Sub New()
        rt = New RomanTable  '　コンストラクタでテーブルを初期化
    End Sub
#End Region

#Region " ローマ字変換メソッド MakeRomanStr()"
    ''' <summary>
    ''' 入力されたひらがな文字列をローマ字に変換し出力する
    ''' </summary>
    ''' <param name="Kana">入力用ひらがな文字列</param>
    ''' <param name="Roman">出力用ローマ字文字列</param>
    ''' <remarks>第二引数は参照渡しで</remarks>
    Public Sub MakeRomanStr(ByVal Kana() As String, ByRef Roman() As String)
        '　出力文字列配列のサイズを入力文字列に合わせて変更し初期化する
        '　ローマ字出力用の配列のサイズを自動的に変更する処理として再定義した。
        ReDim Roman(Kana.Length - 1)

        ' Roman now has Kana's length, so each output element lines up with the input at the same
        ' index; an empty Kana array gives an empty Roman.
        For i As Integer = 0 To Roman.Length - 1
            '------------------------------------------------------------------
            ' 入力文字から全てひらがなの文字列を作る
            '------------------------------------------------------------------
            Dim str As String = StrConv(Kana(i), VbStrConv.Hiragana Or VbStrConv.Wide Or VbStrConv.Lowercase, 0).Replace("ゔ", "ヴ").Replace("ゕ", "ヵ").Replace("ゖ", "ヶ")
            ' Before this, StrConv turned katakana into hiragana, widened half-width characters
            ' and lowercased letters. The Replace calls then turned ゔ, ゕ and ゖ back into ヴ, ヵ and
            ' ヶ, the forms that the range test and branches below compare against.
            Roman(i) = ""

            Dim j As Integer = 0
            ' j is moved forward inside each branch, not by the loop; a branch that uses up a
            ' two-kana sound moves it twice.
            Do While j < str.Length
                Dim s As String = str.Substring(j, 1)  ' 1文字づつ参照
                ' In code-point order, ぁ..ん is one block and ヴ, ヵ, ヶ sit next to each other, so
                ' these two ranges take in the hiragana plus the three mapped katakana.
                If (s >= "ぁ" And s <= "ん") Or _
                (s >= "ヴ" And s <= "ヶ") Then  ' ひらがな及びヴ～ヶの範囲
                    ' A small っ doubles the first letter of the next sound. j is moved onto the
                    ' next kana, and if っ ends the string, RomanOpt_Lx gives ltu (0), xtu (1) or
                    ' nothing for any other value.
                    If s = "っ" Then
                        j += 1
                        If j = str.Length Then
                            ' 促音表記が入力文字列末尾にある場合
                            Select Case MainForm.ps.RomanOpt_Lx
                                Case 0
                                    Roman(i) &= RomanStrConv("ltu")
                                Case 1
                                    Roman(i) &= RomanStrConv("xtu")
                                Case Else
                                    ' この場合は何もない(削除する)
                            End Select
                            Exit Do
                        End If
                        s = str.Substring(j, 1)
                        ' The kana after っ falls into one of three groups: a possible two-kana
                        ' sound, a plain large kana or a small kana. In each group the romaji T
                        ' gets its own first letter added in front, so if the table gives ka for
                        ' か, then っか gives kka.
                        If (s >= "き" And s <= "ぐ") Or _
                        s = "し" Or _
                        s = "じ" Or _
                        s = "ち" Or _
                        s = "ぢ" Or _
                        s = "つ" Or _
                        (s >= "て" And s <= "ど") Or _
                        s = "に" Or _
                        (s >= "ひ" And s <= "ふ") Or _
                        s = "み" Or _
                        s = "り" Or _
                        s = "ヴ" Then  ' 連続した2文字が1音になる場合を判定
                            j += 1
                            If j = str.Length Then
                                Dim T As String = BinarySearch_Youon(s)
                                Roman(i) &= RomanStrConv(T.Substring(0, 1) & T)
                                Exit Do
                            Else
                                Dim s2 As String = s
                                s = str.Substring(j, 1)
                                ' Only these eight small kana can join the head kana s2 into one
                                ' sound.
                                If s = "ぁ" Or _
                                s = "ぃ" Or _
                                s = "ぅ" Or _
                                s = "ぇ" Or _
                                s = "ぉ" Or _
                                s = "ゃ" Or _
                                s = "ゅ" Or _
                                s = "ょ" Then
                                    ' 前述条件を満たし連続した2文字がテーブルに存在する場合
                                    Dim T As String = BinarySearch_Youon(s2 & s)
                                    Roman(i) &= RomanStrConv(T.Substring(0, 1) & T)
                                    j += 1
                                Else
                                    ' 前述条件を満たすが連続した2文字がテーブルに存在しない場合
                                    Dim T As String = BinarySearch_Youon(s2)
                                    ' The second kana is not used up here: j still points at it,
                                    ' so the next pass through the loop converts it separately.
                                    Roman(i) &= RomanStrConv(T.Substring(0, 1) & T)
                                End If
                            End If
                        ElseIf s = "か" Or _
                        s = "が" Or _
                        (s >= "け" And s <= "ざ") Or _
                        (s >= "す" And s <= "だ") Or _
                        s = "づ" Or _
                        s = "な" Or _
                        (s >= "ぬ" And s <= "ぱ") Or _
                        (s >= "ぶ" And s <= "ま") Or _
                        (s >= "む" And s <= "も") Or _
                        s = "や" Or _
                        s = "ゆ" Or _
                        s = "よ" Or _
                        s = "ら" Or _
                        (s >= "る" And s <= "ろ") Or _
                        (s >= "わ" And s <= "を") Or _
                        s = "ヴ" Then
                            ' A plain kana after っ is looked up in the large table, and j moves
                            ' past it, so っ and the kana are consumed together.
                            Dim T As String = BinarySearch(rt.Large_Kana, rt.Large_Roman, s)
                            Roman(i) &= RomanStrConv(T.Substring(0, 1) & T)
                            j += 1
                        ElseIf s = "ぁ" Or _
                        s = "ぃ" Or _
                        s = "ぅ" Or _
                        s = "ぇ" Or _
                        s = "ぉ" Or _
                        s = "っ" Or _
                        s = "ゃ" Or _
                        s = "ゅ" Or _
                        s = "ょ" Or _
                        s = "ゎ" Or _
                        s = "ヵ" Or _
                        s = "ヶ" Then  ' 促音を表す場合の音を判定
                            ' A small kana after っ comes from the small table and is doubled like
                            ' the others.
                            Dim T As String = BinarySearch(rt.Small_Kana, rt.Small_Roman, s)
                            Roman(i) &= RomanStrConv(T.Substring(0, 1) & T)
                            j += 1
                        Else
                            ' 促音処理が通常の促音ではなかった場合
                            Select Case MainForm.ps.RomanOpt_Lx
                                ' This covers kana such as あ or ん and any non-kana after っ. Only っ
                                ' is written, as ltu, xtu or nothing, and j stays on the following
                                ' character, so the next pass converts it.
                                Case 0
                                    Roman(i) &= RomanStrConv("ltu")
                                Case 1
                                    Roman(i) &= RomanStrConv("xtu")
                                Case Else
                                    ' この場合は何もない(削除する)
                            End Select
                        End If

                    ElseIf s = "ぁ" Or _
                    s = "ぃ" Or _
                    s = "ぅ" Or _
                    s = "ぇ" Or _
                    s = "ぉ" Or _
                    s = "ゃ" Or _
                    s = "ゅ" Or _
                    s = "ょ" Or _
                    s = "ゎ" Or _
                    s = "ヵ" Or _
                    s = "ヶ" Then  ' 小さい文字の部分を判定
                        ' A small kana on its own is not doubled. GetCandidateNo sends all of
                        ' these to the RomanOpt_Lx column, so their spelling follows that setting.
                        Roman(i) &= RomanStrConv(BinarySearch(rt.Small_Kana, rt.Small_Roman, s))
                        j += 1

                    ElseIf s = "い" Or s = "う" Or _
                    (s >= "き" And s <= "ぐ") Or _
                    s = "し" Or _
                    s = "じ" Or _
                    s = "ち" Or _
                    s = "ぢ" Or _
                    s = "つ" Or _
                    (s >= "て" And s <= "ど") Or _
                    s = "に" Or _
                    (s >= "ひ" And s <= "ふ") Or _
                    s = "み" Or _
                    s = "り" Or _
                    s = "ヴ" Then   ' 連続した2文字が1音になる場合を判定
                        ' Unlike the group after っ, this group also takes い and う as head kana. If
                        ' the head is the last character, it is converted alone from column 0 of
                        ' its row.
                        j += 1
                        If j = str.Length Then
                            Roman(i) &= RomanStrConv(BinarySearch_Youon(s))
                            Exit Do
                        Else
                            Dim s2 As String = s
                            s = str.Substring(j, 1)
                            If s = "ぁ" Or _
                            s = "ぃ" Or _
                            s = "ぅ" Or _
                            s = "ぇ" Or _
                            s = "ぉ" Or _
                            s = "ゃ" Or _
                            s = "ゅ" Or _
                            s = "ょ" Then
                                ' 前述条件を満たし連続した2文字が存在する場合
                                Roman(i) &= RomanStrConv(BinarySearch_Youon(s2 & s))
                                ' Both kana are used up. The pair is passed whole, so the
                                ' candidate column is chosen for the pair rather than for the head
                                ' alone.
                                j += 1
                            Else
                                ' 前述条件を満たすが連続した2文字がテーブルに存在しない場合
                                Roman(i) &= RomanStrConv(BinarySearch_Youon(s2))
                            End If
                        End If
                    Else    ' 英数記号以外の割り振りはこの1パターンのみ
                        Roman(i) &= RomanStrConv(BinarySearch(rt.Large_Kana, rt.Large_Roman, s))
                        j += 1
                    End If

                    '------------------------------------------------------------------
                    ' 入力された１文字がテーブルに存在しない場合
                    '     設定により変換したり、空白にしたりする
                    '------------------------------------------------------------------
                    ' 全角数字・英字を半角に変換する
                    '------------------------------------------------------------------
                ElseIf (s >= "０" And s <= "９") Or (s >= "ａ" And s <= "ｚ") Then
                    ' With AlphaOpt set, the character is taken from the input converted without
                    ' lowercasing, so its original case survives. Otherwise the case follows RomanStyle.
                    If MainForm.ps.AlphaOpt = True Then
                        ' 入力された文字をそのまま半角に変換する
                        Roman(i) &= StrConv(StrConv(Kana(i), VbStrConv.Hiragana Or VbStrConv.Wide, 0).Substring(j, 1), VbStrConv.Narrow, 0)
                    Else
                        ' 半角に変換し、大文字小文字を設定に合わせる
                        Roman(i) &= RomanStrConv(StrConv(s, vbNarrow, 0))
                    End If
                    j += 1

                Else    ' その他の記号の変換
                    ' Narrowing comes first so that full-width symbols can match the ASCII
                    ' punctuation ranges below; ｡..･ is the half-width Japanese punctuation run.
                    s = StrConv(s, VbStrConv.Narrow, 0)
                    If (s >= " " And s <= "/") Or _
                    (s >= ":" And s <= "@") Or _
                    (s >= "[" And s <= "`") Or _
                    (s >= "{" And s <= "~") Or _
                    (s >= "｡" And s <= "･") Or _
                    s = "ｰ" Then  ' 半角記号の範囲から変換するべき文字を変換する
                        ' The Japanese punctuation marks become ASCII look-alikes. All matched
                        ' symbols are appended as they are, without RomanStrConv, so RomanStyle
                        ' does not apply to them.
                        If s = "｡" Then
                            s = "."
                        ElseIf s = "｢" Then
                            s = "["
                        ElseIf s = "｣" Then
                            s = "]"
                        ElseIf s = "､" Then
                            s = ","
                        ElseIf s = "･" Then
                            s = "/"
                        ElseIf s = "ｰ" Then
                            s = "-"
                        End If
                        Roman(i) &= s
                        j += 1
                    Else
                        ' Anything else, such as a kanji, becomes one space, so each character
                        ' that cannot be converted still takes exactly one output position.
                        s = " "
                        Roman(i) &= s
                        j += 1
                    End If
                End If
            Loop
        Next
    End Sub
#End Region

#Region " ローマ字変換後文字列の大文字小文字を変換するメソッド RomanStrConv() "
    ''' <summary>
    ''' Sets the case of converted text by RomanStyle: 0 gives lowercase and 1 gives uppercase. Any
    ''' other value reaches End Function with no Return, so the result is Nothing, which &amp;=
    ''' appends as an empty string.
    ''' </summary>
    Private Function RomanStrConv(ByVal TempRoman As String) As String
        Select Case MainForm.ps.RomanStyle
            Case 0      ' 小文字に変換
                Return StrConv(TempRoman, VbStrConv.Lowercase, 0)
            Case 1      ' 大文字に変換
                Return StrConv(TempRoman, VbStrConv.Uppercase, 0)
        End Select
    End Function
#End Region

#Region " ローマ字表記の候補の番号を判定するメソッド GetCandidateNo() "
    ''' <summary>
    ''' Chooses which spelling column of the romaji tables to use, based on the kana alone or on the
    ''' youon pair. Anything not listed gets 0, the first column; for example きゃ gets 0, because
    ''' only the し, じ and ち pairs have their own settings.
    ''' </summary>
    Private Function GetCandidateNo(ByVal s As String) As Short
        If s = "し" Then
            Return MainForm.ps.RomanOpt_Si
        ElseIf s = "じ" Then
            Return MainForm.ps.RomanOpt_Zi
        ElseIf s = "ち" Then
            Return MainForm.ps.RomanOpt_Ti
        ElseIf s = "つ" Then
            Return MainForm.ps.RomanOpt_Tu
        ElseIf s = "ふ" Then
            Return MainForm.ps.RomanOpt_Hu
        ElseIf s = "ん" Then
            Return MainForm.ps.RomanOpt_N
        ElseIf s = "しゃ" Or _
        s = "しぃ" Or _
        s = "しゅ" Or _
        s = "しぇ" Or _
        s = "しょ" Then
            Return MainForm.ps.RomanOpt_Sya
        ElseIf s = "じゃ" Or _
        s = "じぃ" Or _
        s = "じゅ" Or _
        s = "じぇ" Or _
        s = "じょ" Then
            Return MainForm.ps.RomanOpt_Zya
        ElseIf s = "ちゃ" Or _
        s = "ちぃ" Or _
        s = "ちゅ" Or _
        s = "ちぇ" Or _
        s = "ちょ" Then
            Return MainForm.ps.RomanOpt_Tya
        ElseIf s = "ぁ" Or _
        s = "ぃ" Or _
        s = "ぅ" Or _
        s = "ぇ" Or _
        s = "ぉ" Or _
        s = "っ" Or _
        s = "ゃ" Or _
        s = "ゅ" Or _
        s = "ょ" Or _
        s = "ゎ" Or _
        s = "ヵ" Or _
        s = "ヶ" Then
            Return MainForm.ps.RomanOpt_Lx
        End If

        Return 0

    End Function
#End Region

#Region " 二分探索メソッド(特殊表記、促音用) BinarySearch()"
    ''' <summary>
    ''' A binary search over Kana, which must be sorted in the order VB's &lt; uses. The romaji
    ''' comes from the matching row, in the column GetCandidateNo picks. With 5 entries the first
    ''' probe is mid = (0 + 4) \ 2 = 2. If TempChar is not found, the loop ends and the function
    ''' returns Nothing.
    ''' </summary>
    Private Function BinarySearch(ByVal Kana() As String, ByVal Roman(,) As String, ByVal TempChar As String) As String
        Dim front As Integer = 0               ' 配列の最初
        Dim behind As Integer = Kana.Length - 1   ' 配列の最後
        Dim mid As Integer                     ' 探索エリアの中心点
        Dim x As Integer = GetCandidateNo(TempChar)

        While (front <= behind)
            mid = (front + behind) \ 2
            If TempChar = Kana(mid) Then
                Return Roman(mid, x)
            ElseIf TempChar < Kana(mid) Then
                behind = mid - 1
            Else
                front = mid + 1
            End If
        End While
    End Function
#End Region

#Region " 二分探索メソッド(拗音用) BinarySearch_Youon() "
    ''' <summary>
    ''' Searches Youon_Kana by the head kana in column 0, which must be sorted. A single kana
    ''' returns the row's base romaji (third index 0), while a pair goes to LinearSearch on that
    ''' row. The candidate column is chosen from the whole string, so しゃ uses RomanOpt_Sya.
    ''' </summary>
    Private Function BinarySearch_Youon(ByVal TempStr As String) As String
        Dim front As Integer = 0               ' 配列の最初
        Dim behind As Integer = rt.Youon_Kana.GetLength(0) - 1   ' 配列の最後
        Dim mid As Integer                     ' 探索エリアの中心点
        Dim x As Integer = GetCandidateNo(TempStr)

        While (front <= behind)
            mid = (front + behind) \ 2
            If TempStr.Substring(0, 1) = rt.Youon_Kana(mid, 0) Then
                If TempStr.Length = 1 Then
                    Return rt.Youon_Roman(mid, x, 0)
                Else
                    Return LinearSearch(TempStr, mid)   ' 線形探索を行う
                End If
            ElseIf TempStr.Substring(0, 1) < rt.Youon_Kana(mid, 0) Then
                behind = mid - 1
            Else
                front = mid + 1
            End If
        End While
    End Function
#End Region

#Region " 線形探索メソッド(拗音用2) LinearSearch() "
    ''' <summary>
    ''' Looks through columns 1 onward of the head kana's row for the exact pair, and returns the
    ''' romaji at the same position in Youon_Roman.
    ''' </summary>
    Private Function LinearSearch(ByVal TempStr As String, ByVal FirstDimension As Integer) As String
        Dim ChkIndex As Integer = GetCandidateNo(TempStr)
        Dim SameFlag As Boolean = False
        For i As Integer = 1 To rt.Youon_Kana.GetLength(1) - 1
            If TempStr = rt.Youon_Kana(FirstDimension, i) Then
                Return rt.Youon_Roman(FirstDimension, ChkIndex, i)
            End If
        Next

        If SameFlag = False Then
            ' If the row has no such pair, the result is put together from parts: the head's base
            ' romaji plus the second kana's romaji from the small table.
            Return rt.Youon_Roman(FirstDimension, ChkIndex, 0) & BinarySearch(rt.Small_Kana, rt.Small_Roman, TempStr.Substring(1, 1))
        Else
            Return Nothing
        End If
    End Function
#End Region

End Class
