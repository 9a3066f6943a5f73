''' <summary>
''' Shows an error message beside an exclamation icon, one label per line, with an OK button that
''' closes the form. The constructor only stores the text. The Load handler counts CRLF breaks, then
''' places the lines on stacked labels and grows the form to fit the widest label and the lowest
''' one.
''' </summary>
Public Class ErrMessageForm
    Private ErrMsg As String
    ''' <summary>
    ''' Filled in Load with the eleven designer labels, so element n shows line n of the message.
    ''' </summary>
    Private ErrMsgLabel() As Label

    Public Sub New(ByVal _ErrMsg As String)
        InitializeComponent()
        ErrMsg = _ErrMsg
    End Sub

    Private Sub ErrMessageForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'IconPicに読み込む
        IconPic.Image = SystemIcons.Exclamation.ToBitmap()

        'ラベル郡を配列に入れる
        ErrMsgLabel = New Label() {ErrMsgLabel1, ErrMsgLabel2, ErrMsgLabel3, ErrMsgLabel4, ErrMsgLabel5, ErrMsgLabel6, _
                                   ErrMsgLabel7, ErrMsgLabel8, ErrMsgLabel9, ErrMsgLabel10, ErrMsgLabel11}

        'メッセージの行数を取得
        Dim BreakCount As Integer = 0
        Dim FlgBF As Boolean = False
        Dim Errmsgsubstr As String = ErrMsg
        While Not FlgBF
            ' Each CRLF pair ends a line, so the count is the number of lines minus one; for
            ' example, "A" + CRLF + "B" gives 1.
            Dim breakPosition As Integer = Errmsgsubstr.IndexOf(Chr(13) + Chr(10))
            If breakPosition > -1 Then
                BreakCount += 1
                Errmsgsubstr = Errmsgsubstr.Substring(breakPosition + 2)
            Else
                FlgBF = True
            End If
        End While

        Dim MaxLabelWidth As Integer = 0 'ラベル群中最長のもの
        Dim Breakposition1 As Integer   '改行文字の添字を格納
        Dim Margin As Point             'ラベルを書き込む場所
        If BreakCount > 1 Then          ', 改行一行目左端を保持
            Margin = New Point(61, 35)
        Else                            '改行が一行
            Margin = New Point(61, 38)
        End If

        For fc As Integer = 0 To BreakCount - 1
            ErrMsgLabel(fc).Location = Margin
            ErrMsgLabel(fc).Visible = True
            ' ErrMsg itself is consumed here, so after the loop it holds only the text after the
            ' last CRLF, which the final label shows.
            Breakposition1 = ErrMsg.IndexOf(Chr(13) + Chr(10))
            ErrMsgLabel(fc).Text = ErrMsg.Remove(Breakposition1)
            ErrMsg = ErrMsg.Substring(Breakposition1 + 2)
            ' The next label starts 6 pixels below the bottom of this one.
            Margin.Y = Margin.Y + ErrMsgLabel(fc).Height + 6
            If ErrMsgLabel(fc).Width > MaxLabelWidth Then
                MaxLabelWidth = ErrMsgLabel(fc).Width
            End If
        Next fc

        ErrMsgLabel(BreakCount).Location = Margin   'ラベルを一つ書き込む
        ErrMsgLabel(BreakCount).Visible = True
        ErrMsgLabel(BreakCount).Text = ErrMsg
        If ErrMsgLabel(BreakCount).Width > MaxLabelWidth Then
            MaxLabelWidth = ErrMsgLabel(BreakCount).Width
        End If

        ' The form only ever grows, keeping 38 pixels of padding to the right of the widest label.
        If Margin.X + MaxLabelWidth + 38 > Me.Width Then
            Me.Width = Margin.X + MaxLabelWidth + 38
        End If

        ' Margin.Y is now the top of the last label, and the form grows to leave 128 pixels below
        ' that point.
        If Margin.Y + 110 > Me.Height Then
            Me.Height = Margin.Y + 128
        End If

    End Sub

    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        Me.Close()
    End Sub
End Class
