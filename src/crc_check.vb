''' <summary>
''' CRC-16/ARC: polynomial 0x8005 taken reflected (0xA001), bytes fed low bit first,
''' register set to 0 by clr(), no final XOR. The register carries over between calls
''' to get_crc until clr() is called.
''' </summary>
Class crc_check

    Private crc As Integer

    Public Sub clr()
        crc = 0
    End Sub

    Public Function get_crc(buffer As Byte(), start As Integer, length As Integer) As Integer
        For i = start To start + length - 1
            crc = crc Xor buffer(i)
            For bit = 1 To 8
                If (crc And 1) <> 0 Then
                    crc = (crc >> 1) Xor &HA001
                Else
                    crc = crc >> 1
                End If
            Next
        Next

        Return crc
    End Function

End Class
