' Builds a byte sequence from up to three checked inputs (an ID as one byte, text as ASCII, and
' hex tokens) and shows it, together with its MD5 hash, as lowercase hex. The click handler
' appends each source in turn through helpers that grow one ByRef array, so the checkbox order
' fixes the byte order. The ID spinner and its hex box update each other when either loses focus.
Imports System.Security.Cryptography
Imports System.Text

Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim bByte() As Byte

        Dim md5CSP As New System.Security.Cryptography.MD5CryptoServiceProvider()

        Dim bHash() As Byte

        If chkID.Checked = True Then addIntToByte(numID.Value, bByte) '1バイトの場合
        If chkPassword.Checked = True Then addStrToByte(txtOriginal.Text, bByte)
        If chkHex.Checked = True Then
            ' Dashes, colons and underscores all become spaces, so "0a-ff:1" splits into three
            ' tokens.
            Dim sHex As String = txtHex.Text.Replace("-", " ").Replace(":", " ").Replace("_", " ")
            Dim sHexString() As String = Split(sHex, " ")
            For i As Integer = 0 To sHexString.Length - 1
                ' Doubled separators leave empty tokens, which are skipped here.
                If sHexString(i) = "" Then Continue For

                Try
                    ' Each token becomes exactly one byte, and a non-hex character makes the
                    ' conversion throw into the Catch below.
                    addStrToByte(sHexString(i), bByte, True)
                Catch ex As Exception
                    MessageBox.Show("16進数を半角英数で入力して下さい。(0～9 , a～f)", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' The provider is disposed on this early exit as well as on the normal path
                    ' below.
                    md5CSP.Dispose()
                    Exit Sub
                End Try
            Next
        End If

        numByte.Value = bByte.Length

        txtBefore.Text = getHexStrings(bByte)

        'ハッシュ値を計算する
        bHash = md5CSP.ComputeHash(bByte)
        md5CSP.Dispose()

        txtMD5.Text = getHexStrings(bHash)

    End Sub
    ''' <summary>
    ''' Appends sStr to the end of bByte, either as ASCII bytes or as a single byte parsed from hex,
    ''' creating the array if it is Nothing.
    ''' </summary>
    Private Sub addStrToByte(ByVal sStr As String, ByRef bByte() As Byte, Optional ByVal bIsHexStr As Boolean = False)
        Dim i As Integer
        Dim bAddByte As Byte()
        Dim iOffset As Integer
        If bByte Is Nothing = True Then
            ReDim bByte(0)
            iOffset = 0
        Else
            iOffset = bByte.Length
        End If
        If bIsHexStr = False Then
            bAddByte = Encoding.ASCII.GetBytes(sStr)
        Else
            ReDim bAddByte(0)
            ' Padding and then keeping only the last two characters means "a" gives "0a" (10),
            ' while "1ff" gives "ff" (255).
            sStr = "00" & sStr
            sStr = sStr.Substring(sStr.Length - 2)
            bAddByte(0) = Convert.ToInt32(sStr, 16)
        End If
        ' With an empty text and a Nothing array, this resizes to bByte(-1), leaving an empty
        ' array.
        ReDim Preserve bByte(iOffset + bAddByte.Length - 1)
        For i = 0 To bAddByte.Length - 1
            bByte(iOffset + i) = bAddByte(i)
        Next
    End Sub
    Private Sub addIntToByte(ByVal iInt As Integer, ByRef bByte() As Byte)
        ' Values outside 0–255 do not fit one byte and are dropped silently.
        If iInt < 0 Or iInt > 255 Then
            Exit Sub
        End If
        Dim iOffset
        If bByte Is Nothing = True Then
            ReDim bByte(0)
            iOffset = 0
        Else
            iOffset = bByte.Length
        End If
        bByte(iOffset) = iInt
    End Sub
    Private Function getHexStrings(ByRef bByte() As Byte) As String
        Dim sResult As String = ""

        If bByte Is Nothing = True Then Return ""

        For i As Integer = 0 To bByte.Length - 1
            ' Each byte is written as two digits joined by dashes, for example {10, 255} gives
            ' "0a-ff".
            sResult = sResult & bByte(i).ToString("x2")
            If i <> bByte.Length - 1 Then sResult = sResult & "-"
        Next
        Return sResult
    End Function
    Private Function getAsciiStrings(ByRef bByte() As Byte, Optional ByVal sDelimiter As String = "") As String
        Dim sResult As String = ""

        If bByte Is Nothing = True Then Return ""

        For i As Integer = 0 To bByte.Length - 1
            ' Chr maps each byte to exactly one character.
            sResult = sResult & Chr(bByte(i))
        Next
        Return sResult
    End Function


    Private Sub numID_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles numID.GotFocus
        numID.Select(0, numID.ToString.Length)
    End Sub

    Private Sub numID_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles numID.LostFocus
        Dim bID(0) As Byte
        bID(0) = numID.Value
        ' An ID of 26 shows here as "1a".
        txtID_HEX.Text = getHexStrings(bID)
    End Sub

    Private Sub txtID_HEX_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtID_HEX.LostFocus
        Try
            ' Both unparsable text and a value outside the spinner's range throw, and either one
            ' is handled by the message below.
            Dim iIn As Integer = Convert.ToInt32(txtID_HEX.Text, 16)
            numID.Value = iIn
        Catch ex As Exception
            MessageBox.Show("16進数を半角英数で入力して下さい。(0～9 , a～f)", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtID_HEX.Focus()
            ' The text is reselected so the user can retype it directly.
            txtID_HEX.Select(0, txtID_HEX.Text.Length)
        End Try
    End Sub
End Class
