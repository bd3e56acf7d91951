' Stand-in for the Modbus master library's checksum helpers: CRC-16 of RTU frames and LRC of
' ASCII frames. The device stand-in (stubs/device) uses them too.
Namespace Modbus.Utility

    Public Module Checksums

        ''' <summary>CRC-16 (polynomial 0xA001 reflected, start 0xFFFF) of data(0 .. count-1).</summary>
        Public Function Crc16(data As Byte(), count As Integer) As UShort
            Dim crc As Integer = &HFFFF
            For i As Integer = 0 To count - 1
                crc = crc Xor data(i)
                For b As Integer = 1 To 8
                    If (crc And 1) <> 0 Then
                        crc = (crc >> 1) Xor &HA001
                    Else
                        crc >>= 1
                    End If
                Next
            Next
            Return CUShort(crc)
        End Function

        ''' <summary>LRC: two's complement of the byte sum of data(0 .. count-1).</summary>
        Public Function Lrc(data As Byte(), count As Integer) As Byte
            Dim sum As Integer = 0
            For i As Integer = 0 To count - 1
                sum = (sum + data(i)) And &HFF
            Next
            Return CByte((256 - sum) And &HFF)
        End Function

        ''' <summary>Upper-case hex of each byte, two characters per byte.</summary>
        Public Function ToHex(data As Byte(), count As Integer) As String
            Dim sb As New System.Text.StringBuilder(count * 2)
            For i As Integer = 0 To count - 1
                sb.Append(data(i).ToString("X2"))
            Next
            Return sb.ToString()
        End Function

        ''' <summary>Bytes of a hex string; Nothing if it is not an even count of hex digits.</summary>
        Public Function FromHex(hex As String) As Byte()
            If hex.Length Mod 2 <> 0 Then Return Nothing
            Dim result(hex.Length \ 2 - 1) As Byte
            For i As Integer = 0 To result.Length - 1
                Dim v As Integer
                If Not Integer.TryParse(hex.Substring(2 * i, 2), Globalization.NumberStyles.AllowHexSpecifier,
                                        Globalization.CultureInfo.InvariantCulture, v) Then Return Nothing
                result(i) = CByte(v)
            Next
            Return result
        End Function

    End Module

End Namespace
