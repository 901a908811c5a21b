' Joins the four text boxes into a pipe-delimited sentence, runs crc_check over its UTF-8 bytes,
' and frames the result with a leading # and a four-digit lowercase hex checksum. The framed
' sentence is shown as text and as uppercase hex, using the shared conversion helpers.
Imports System.Text

Class Form1

    Private Sub CalculateBtn_Click(sender As Object, e As EventArgs) Handles CalculateBtn.Click
        '#Doest|source|command|argument(s)|

        Dim sentence As String = "|" + destinationtb.Text + "|" + sourcetb.Text + "|" + commandtb.Text + "|" + Argumentstb.Text + "|"


        Dim crc As New crc_check()
        crc.clr()
        Dim calculationOutcome As Integer
        Dim fieldBytes() As Byte = StrToByteArray(sentence)
        ' The checksum covers only the pipe-wrapped fields, not the # or the CRLF added
        ' afterwards.
        calculationOutcome = crc.get_crc(fieldBytes, 0, fieldBytes.Length)

        Dim checksumString As String
        checksumString = calculationOutcome.ToString("X").ToLower()

        ' Pads to at least four digits: 0x1A becomes 1a, then 001a; longer values are neither
        ' padded nor cut.
        While checksumString.Length < 4
            checksumString = "0" + checksumString
        End While

        sentence = "#" + sentence + checksumString + "|" + vbCrLf

        asciilbl.Text = sentence

        ' The hex view includes the # and the CRLF, so it always ends in 0D0A.
        Dim sentencebytes() As Byte = StrToByteArray(sentence)
        hexlbl.Text = BytesToHexString(sentencebytes)

    End Sub

    Public Shared Function StrToByteArray(str As String) As Byte()
        Dim encoding = New System.Text.UTF8Encoding()
        Return encoding.GetBytes(str)
    End Function

    Public Shared Function BytesToHexString(bytes As Byte()) As String
        Dim hexString = New StringBuilder(bytes.Length * 2)

        For Each b As Byte In bytes
            hexString.AppendFormat("{0:X2}", b)
        Next

        Return hexString.ToString()
    End Function

    Const hexDigits As String = "0123456789ABCDEF"

    Public Shared Function HexStringToBytes(str As String) As Byte()
        ' Each two characters make one byte, with the first as the upper nibble: 1f gives 1*16+15
        ' = 31.
        Dim bytes = New Byte((str.Length >> 1) - 1) {}
        Dim hi As Integer
        Dim lo As Integer

        For i = 0 To str.Length - 1 Step 2
            hi = hexDigits.IndexOf(Char.ToUpperInvariant(str(i)))
            lo = hexDigits.IndexOf(Char.ToUpperInvariant(str(i + 1)))

            If hi = -1 OrElse lo = -1 Then
                Throw New ArgumentException("The string contains an invalid digit.", "s")
            End If

            bytes(i >> 1) = CByte((hi << 4) Or lo)
        Next

        Return bytes
    End Function

End Class
