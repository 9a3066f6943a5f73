Imports System.Text
Imports System.IO
Imports System.Security.Cryptography

''' <summary>
''' 共通処理クラス
''' </summary>
''' <remarks>　</remarks>
Public Class Crypto
    ''' <summary>
    ''' ファイル暗号化
    ''' </summary>
    ''' <param name="encFilePath"></param>
    ''' <param name="outFolderPath"></param>
    ''' <param name="FileName"></param>
    ''' <param name="key"></param>
    ''' <remarks></remarks>
    Public Shared Sub Encryption(ByVal encFilePath As String, ByVal outFolderPath As String _
         , ByVal FileName As String, ByVal key As String, Optional ByVal CursorChange As Boolean = True)
        ' A path equal to the literal text "Nothing" (not a null reference) skips encryption
        ' entirely, so no output file is created and CopyErrorFlag is left as it was.
        If encFilePath <> "Nothing" Then
            '暗号化ファイル
            Dim fs As System.IO.FileStream = Nothing
            Dim fso As System.IO.FileStream = Nothing
            Dim desSource As System.Security.Cryptography.CryptoStream = Nothing
            Dim bSource() As Byte
            Dim bKey() As Byte
            '暗号化ヘッダーが付いている場合は，
            '「,true」を削除する
            Dim iPos As Integer = encFilePath.LastIndexOf(",true")
            ' Remove(iPos) cuts from the last ",true" to the end of the string, so
            ' "C:\data\a.txt,true" opens "C:\data\a.txt"; any text after the marker is dropped
            ' too.
            If iPos > -1 Then
                '「,true」の削除
                encFilePath = encFilePath.Remove(iPos)
            End If
            Try
                '一括読み込み
                fs = New System.IO.FileStream(encFilePath, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                ' ReDim takes an upper bound, hence Length - 1; a 0-byte file gives an empty
                ' array, which still encrypts to one 16-byte padding block under the default PKCS7
                ' padding.
                ReDim bSource(fs.Length - 1)
                fs.Read(bSource, 0, bSource.Length)
                fs.Close()

                'Rijndaelオブジェクトの作成
                Dim rijndael As New System.Security.Cryptography.RijndaelManaged()

                'パスワードから共有キーと初期化ベクトルを作成
                bKey = System.Text.Encoding.UTF8.GetBytes(key)
                ' With the default 256-bit key and 128-bit block, Key needs 32 bytes and IV 16;
                ' both come from the same password bytes, so Decryption must derive them the same
                ' way to read the file back.
                rijndael.Key = ResizeBytesArray(bKey, rijndael.Key.Length)
                rijndael.IV = ResizeBytesArray(bKey, rijndael.IV.Length)

                '出力ファイル（暗号化）
                Dim sFileName As String = FileName

                fso = New System.IO.FileStream(outFolderPath & "\" & sFileName, System.IO.FileMode.Create, System.IO.FileAccess.Write)
                Dim encryptor As System.Security.Cryptography.ICryptoTransform = rijndael.CreateEncryptor()
                desSource = New System.Security.Cryptography.CryptoStream(fso, encryptor, _
                    System.Security.Cryptography.CryptoStreamMode.Write)
                desSource.Write(bSource, 0, bSource.Length)
                ' Closing the CryptoStream writes the final padded block, so output length is the
                ' input rounded up to the next multiple of 16, e.g. 100 bytes become 112 and 32
                ' bytes become 48.
                desSource.Close()
                fso.Close()

            Catch ex As Exception
                ' Any exception in the block, not only a missing file, ends here; the cursor is
                ' reset so the message box is usable, then set back to the wait cursor only when
                ' CursorChange is True.
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                MessageBox.Show("指定ファイルが存在しません" & vbCrLf & "ファイルパス：" & encFilePath, "暗号化エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                If CursorChange Then
                    System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                End If
                ' Failure reaches the caller only through the shared MainForm.CopyErrorFlag; this
                ' method sets it but never clears it.
                MainForm.CopyErrorFlag = True
            End Try
        End If
    End Sub

    ''' <summary>
    ''' ファイル複号
    ''' </summary>
    ''' <param name="decFilePath"></param>
    ''' <param name="outFolderPath"></param>
    ''' <param name="FileName"></param>
    ''' <param name="key"></param>
    ''' <remarks></remarks>
    Public Shared Sub Decryption(ByVal decFilePath As String, ByVal outFolderPath As String _
        , ByVal FileName As String, ByVal key As String)
        If decFilePath <> "Nothing" Then
            Dim fs As System.IO.FileStream = Nothing
            Dim desSource As System.Security.Cryptography.CryptoStream = Nothing
            Dim fso As System.IO.FileStream = Nothing
            Try
                'Rijndaelオブジェクトの作成
                Dim rijndael As New System.Security.Cryptography.RijndaelManaged()

                'パスワードから共有キーと初期化ベクトルを作成
                Dim bKey() As Byte = System.Text.Encoding.UTF8.GetBytes(key)
                ' Must match the derivation in Encryption exactly; a different password yields a
                ' different Key and IV, which normally shows up as an exception during the read
                ' loop.
                rijndael.Key = ResizeBytesArray(bKey, rijndael.Key.Length)
                rijndael.IV = ResizeBytesArray(bKey, rijndael.IV.Length)

                '読み込み（複号化）
                fs = New System.IO.FileStream( _
                    decFilePath, System.IO.FileMode.Open, System.IO.FileAccess.Read)

                Dim decryptor As System.Security.Cryptography.ICryptoTransform = _
                    rijndael.CreateDecryptor()
                desSource = _
                    New System.Security.Cryptography.CryptoStream(fs, decryptor, _
                    System.Security.Cryptography.CryptoStreamMode.Read)

                '出力ファイル

                Dim sFileName As String = FileName
                fso = New System.IO.FileStream(outFolderPath & "\" & sFileName, _
                    System.IO.FileMode.Create, System.IO.FileAccess.Write)

                Dim bDecFile() As Byte
                ReDim bDecFile(255)

                '実ファイルへの保存がされるまで（ファイル終端まで)繰り返し
                Dim readSize As Integer
                ' Read returns 0 only at the end of the decrypted stream; each positive count is
                ' written as-is, so the output ends at the plaintext length once padding is
                ' stripped.
                Do
                    '256バイトずつ複号
                    readSize = desSource.Read(bDecFile, 0, bDecFile.Length)
                    If readSize > 0 Then
                        fso.Write(bDecFile, 0, readSize)
                    End If
                Loop While readSize > 0

                desSource.Close()
                fs.Close()
                fso.Close()
            Catch ex As Exception
                ' An error after some reads leaves the bytes already written in the output file;
                ' only the flag tells the caller it is incomplete.
                MainForm.CopyErrorFlag = True
            Finally
                If fso IsNot Nothing Then fso.Close()
                ' Closing the CryptoStream finishes its final block and can throw again after a
                ' failed decrypt, so that error is swallowed here to let fs still be closed.
                Try
                    If desSource IsNot Nothing Then desSource.Close()
                Catch
                End Try
                If fs IsNot Nothing Then fs.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    '''指定されたバイト配列を指定された長さに変換して返す 
    ''' </summary>
    ''' <param name="Bytes">もとになるバイト配列</param>
    ''' <param name="newSize">新しい長さ(バイト数)</param>
    ''' <returns>新しい長さのバイト配列</returns>
    ''' <remarks></remarks>
    Private Shared Function ResizeBytesArray(ByVal bytes() As Byte, ByVal newSize As Integer) As Byte()
        Dim newBytes(newSize - 1) As Byte
        Dim i, j As Integer
        ' A shorter or equal input is copied to the front of zero-filled bytes, e.g. a 5-byte
        ' password sized to 16 is those 5 bytes followed by 11 zeros.
        If bytes.Length <= newSize Then
            '新しい長さの方が大きいときはそのままコピー
            For i = 0 To bytes.Length - 1
                newBytes(i) = bytes(i)
            Next
        Else
            '新しい配列に合うまで XOR する
            j = 0
            ' A longer input is folded by XOR with j wrapping to 0; 40 bytes into 32 makes
            ' positions 0-7 each the XOR of bytes i and i+32, and positions 8-31 the bytes
            ' themselves.
            For i = 0 To bytes.Length - 1
                newBytes(j) = newBytes(j) Xor bytes(i)
                j += 1
                If j >= newBytes.Length Then
                    j = 0
                End If
            Next
        End If
        Return newBytes
    End Function
End Class
