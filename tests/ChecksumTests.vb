''' <summary>
''' Tests drive Form1 through its calculate button and read back its text and hex labels, check
''' crc_check against the CRC-16/ARC check value, and round-trip the hex helpers.
''' </summary>
Public Class ChecksumTests

    <Fact>
    Public Sub CalculateShowsLineAsAsciiAndHex()
        Using form As New Form1()
            ' PerformClick does nothing unless the button can be selected, so the form is shown
            ' before clicking.
            form.Show()

            form.CalculateBtn.PerformClick()
            Assert.Equal("#|R001|F001|SV01|20|98fa|" & vbCrLf, form.asciilbl.Text)
            ' The hex label holds each byte of the text label as two uppercase digits, so the
            ' closing CR LF appears as 0D0A.
            Assert.Equal("237C523030317C463030317C535630317C32307C393866617C0D0A", form.hexlbl.Text)

            ' An empty field stays an empty field; a checksum below 0x1000 is padded to four digits.
            form.sourcetb.Text = ""
            form.Argumentstb.Text = "1"
            form.CalculateBtn.PerformClick()
            Assert.Equal("#|R001||SV01|1|0597|" & vbCrLf, form.asciilbl.Text)
            Assert.Equal("237C523030317C7C535630317C317C303539377C0D0A", form.hexlbl.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CrcCheckGivesArcCheckValueAndClrStartsAfresh()
        Dim crc As New crc_check()
        ' The register carries over between calls, so each check starts with clr.
        crc.clr()
        Assert.Equal(&HBB3D, crc.get_crc(Form1.StrToByteArray("123456789"), 0, 9))

        ' Only buffer(start) through buffer(start + length - 1) are fed.
        crc.clr()
        Assert.Equal(&HBB3D, crc.get_crc(Form1.StrToByteArray("xx123456789yy"), 2, 9))
    End Sub

    <Fact>
    Public Sub HexHelpersRoundTripAndRejectAnInvalidDigit()
        Dim bytes = Form1.StrToByteArray("#|" & vbCrLf)
        Assert.Equal("237C0D0A", Form1.BytesToHexString(bytes))
        ' Decoding accepts lowercase and mixed-case digits.
        Assert.Equal(bytes, Form1.HexStringToBytes("237c0D0a"))

        Assert.Throws(Of ArgumentException)(Function() Form1.HexStringToBytes("1G"))
    End Sub

End Class
