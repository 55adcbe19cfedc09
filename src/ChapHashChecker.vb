' Builds an MD5 hash from an ID, a password and a challenge. On button click, the ID byte, the
' ASCII password bytes and the hex challenge bytes are appended in that order to one growing byte
' array. That array is shown as dash-separated hex with its length, then hashed. The helpers
' append to the array passed ByRef and create it when it is Nothing, and a formatter turns bytes
' into hex. Focus handlers keep the decimal ID box and its hex text box in step.
Imports System.Security.Cryptography

Public Class ChapHashChecker

    Private Sub numID_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numID.GotFocus
        'すべて選択
        numID.Select(0, numID.ToString.Length)
    End Sub

    Private Sub numID_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numID.LostFocus
        'NumericUpDownの値を16進数でテキストボックスに反映
        Dim bID(0) As Byte
        ' The ID is mirrored as a single byte in hex, e.g. 31 becomes "1f".
        bID(0) = System.Convert.ToByte(numID.Value)
        txtID_HEX.Text = getHexStrings(bID)
    End Sub

    Private Sub txtID_HEX_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtID_HEX.LostFocus
        '16進数のテキストボックスの値を10進数に変換してNumericUpDown反映
        Dim iVal As Integer
        Try
            ' Parses base 16, e.g. "1f" gives 31. A bad digit throws here, and the assignment
            ' below throws if the value is outside the numeric box's range; both land in the
            ' Catch.
            iVal = System.Convert.ToInt32(txtID_HEX.Text, 16)
            numID.Value = iVal
        Catch ex As Exception
            MessageBox.Show("16進数を半角英数で入力して下さい。(0～9 , a～f)", Me.Text, _
                             MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Focus returns to the hex box with its text selected, so the entry can be retyped at
            ' once.
            txtID_HEX.Focus()
            txtID_HEX.Select(0, txtID_HEX.Text.Length)
        End Try
    End Sub

    Private Sub cmdMake_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMake.Click

        'MD5ハッシュクラス
        Dim md5 As New System.Security.Cryptography.MD5CryptoServiceProvider()

        'ID・パスワード・チャレンジを結合するバイト列
        Dim bByte() As Byte

        'チャレンジの16進数バイト列
        Dim sChallenge As String
        Dim sChallenges() As String
        Dim bHash() As Byte

        'IDをバイト列に
        If chkID.Checked = True Then
            ' Order matters: the hash covers ID, password, then challenge, each appended in turn
            ' to the same array.
            addIntToByte(System.Convert.ToInt32(numID.Value), bByte)
        End If

        'パスワードをバイト列に
        If chkPassword.Checked = True Then
            addStrToByte(txtPassword.Text, bByte)
        End If

        '16進数半角スペース区切りされたチャレンジデータからバイト列に
        If chkHex.Checked = True Then
            'チャレンジの値に区切り文字はハイフンコロンアンダースコアスペース
            '全部スペースに置換して分割
            sChallenge = txtChallenge.Text.Replace("-", " ").Replace(":", " ").Replace("_", " ")
            ' After replacement every separator is a space. Runs of separators produce empty
            ' pieces, which the loop skips.
            sChallenges = Split(sChallenge, " ")

            For i As Integer = 0 To sChallenges.Length - 1
                If sChallenges(i) = "" Then Continue For
                Try
                    ' Each piece becomes one byte. A non-hex piece throws, and the whole
                    ' calculation stops after the hasher is disposed.
                    addStrToByte(sChallenges(i), bByte, True)
                Catch ex As Exception
                    MessageBox.Show("16進数を半角英数で入力して下さい。(0～9 , a～f)", Me.Text, _
                                     MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    md5.Dispose()
                    Exit Sub
                End Try
            Next
        End If

        '結合された16進数をテキストボックスに反映
        numByte.Value = bByte.Length
        ' Shows the exact bytes fed to MD5, e.g. ID 1, password "ab" and challenge "ff" give
        ' "01-61-62-ff" with length 4.
        txtMargedHex.Text = getHexStrings(bByte)

        'ハッシュ値計算
        bHash = md5.ComputeHash(bByte)
        md5.Dispose()

        'ハッシュを16進数に変換して表示
        txtMD5Hash.Text = getHexStrings(bHash)

    End Sub

    ''' <summary>
    ''' Appends to the caller's array in place through ByRef. A Nothing array is treated as empty.
    ''' </summary>
    Private Sub addStrToByte(ByVal sStr As String, ByRef bByte() As Byte, Optional ByVal bIsHexStr As Boolean = False)
        '引数の文字列をバイト配列の末尾に追加

        Dim bStr() As Byte
        Dim iLenByte As Integer

        If bByte Is Nothing Then
            ReDim bByte(0)
            iLenByte = 0
        Else
            iLenByte = bByte.Length
        End If

        If Not bIsHexStr Then
            '文字列をバイト列に
            bStr = System.Text.Encoding.ASCII.GetBytes(sStr)
        Else
            '2桁の16進数表記文字列をバイトに
            ReDim bStr(0)
            ' Left-pads, then keeps the last two characters: "a" becomes "0a" (10), while "123"
            ' keeps only "23" (35).
            sStr = "00" & sStr
            sStr = sStr.Substring(sStr.Length - 2)
            bStr(0) = Convert.ToByte(Convert.ToInt32(sStr, 16))

        End If

        'バイト配列をリサイズ
        ReDim Preserve bByte(iLenByte + (bStr.Length - 1))

        'バイト配列の末尾に追加
        For i As Integer = 0 To bStr.Length - 1
            ' New bytes are copied after the old length. An empty password leaves bStr empty, so
            ' the resize yields a zero-length array.
            bByte(iLenByte + i) = bStr(i)
        Next

    End Sub
    ''' <summary>
    ''' Appends one byte for the ID. Values outside 0 to 255 return early and leave the array
    ''' untouched.
    ''' </summary>
    Private Sub addIntToByte(ByVal iInt As Integer, ByRef bByte() As Byte)
        '0～255までバイト配列末尾に追加する
        If iInt < 0 Or iInt > 255 Then Exit Sub
        Dim iLenByte

        ' In cmdMake bByte is always Nothing here, because the ID is the first item appended.
        If bByte Is Nothing Then
            ReDim bByte(0)
            iLenByte = 0
        Else
            iLenByte = bByte.Length
        End If

        bByte(iLenByte) = iInt
    End Sub

    Private Function getHexStrings(ByRef bByte() As Byte) As String
        getHexStrings = ""
        ' A Nothing array yields an empty string rather than throwing.
        If bByte Is Nothing Then
            getHexStrings = ""
            Exit Function
        End If

        Dim hashStr As String = ""
        For i As Integer = 0 To bByte.Length - 1
            ' Writes two lowercase hex digits per byte joined by dashes, e.g. {1, 171} gives
            ' "01-ab". No dash follows the last byte.
            hashStr = hashStr & bByte(i).ToString("x2")
            If i <> bByte.Length - 1 Then hashStr = hashStr & "-"
        Next
        getHexStrings = hashStr
    End Function
    Private Function getAsciiStrings(ByRef bByte() As Byte) As String
        getAsciiStrings = ""
        If bByte Is Nothing Then
            getAsciiStrings = ""
            Exit Function
        End If
        Dim st As String = ""
        For i As Integer = 0 To bByte.Length - 1
            ' Maps each byte to a character with Chr, with no separator between them.
            st = st & Chr(bByte(i))
        Next
        getAsciiStrings = st
    End Function

End Class
