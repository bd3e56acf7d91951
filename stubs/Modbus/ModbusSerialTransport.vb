' Stand-in for the Modbus master library's serial transport: sends a request frame over the
' SerialPort it is given and reads the reply, in RTU (binary, CRC-16) or ASCII (':' hex LRC CR LF),
' with the settings the program makes: ReadTimeout, Retries, WaitToRetryMilliseconds, CheckFrame.
Imports System.IO
Imports System.IO.Ports
Imports System.Text
Imports System.Threading
Imports Modbus.Utility

Namespace Modbus.IO

    Public MustInherit Class ModbusSerialTransport

        Protected ReadOnly Port As SerialPort
        Private ReadOnly gate As New Object()

        ''' <summary>Milliseconds to wait for (each part of) a reply.</summary>
        Public Property ReadTimeout As Integer = 1000
        ''' <summary>How often a request whose reply does not come is sent again.</summary>
        Public Property Retries As Integer = 3
        Public Property WaitToRetryMilliseconds As Integer = 250
        ''' <summary>When True a reply with a wrong checksum, slave or function fails with IOException.</summary>
        Public Property CheckFrame As Boolean = True

        Friend Sub New(port As SerialPort)
            If port Is Nothing Then Throw New ArgumentNullException(NameOf(port))
            Me.Port = port
        End Sub

        ''' <summary>Sends pdu (function code and data) to slave; returns the reply's pdu.</summary>
        Friend Function Request(slave As Byte, pdu As Byte()) As Byte()
            SyncLock gate
                For attempt As Integer = 0 To Math.Max(0, Retries)
                    Try
                        Port.DiscardInBuffer()
                        Port.ReadTimeout = ReadTimeout
                        Dim frame As Byte() = BuildFrame(slave, pdu)
                        Port.Write(frame, 0, frame.Length)
                        Return CheckReply(slave, pdu(0), ReadFrame())
                    Catch ex As TimeoutException
                        If attempt < Retries Then Thread.Sleep(Math.Max(0, WaitToRetryMilliseconds))
                    End Try
                Next
                Throw New TimeoutException(String.Format("No reply from slave {0} to function {1} after {2} retries.",
                                                         slave, pdu(0), Retries))
            End SyncLock
        End Function

        ''' <summary>The whole frame on the line for slave and pdu.</summary>
        Friend MustOverride Function BuildFrame(slave As Byte, pdu As Byte()) As Byte()

        ''' <summary>Reads one reply frame; returns slave address and pdu, checksum checked and removed.</summary>
        Friend MustOverride Function ReadFrame() As Byte()

        Private Function CheckReply(slave As Byte, functionCode As Byte, frame As Byte()) As Byte()
            If frame.Length < 2 Then Throw New IOException("Reply too short.")
            If CheckFrame AndAlso frame(0) <> slave Then
                Throw New IOException(String.Format("Reply from slave {0}, expected {1}.", frame(0), slave))
            End If
            Dim fc As Byte = frame(1)
            If fc = (functionCode Or &H80) Then
                Throw New SlaveException(frame(0), fc, If(frame.Length > 2, frame(2), CByte(0)))
            End If
            If CheckFrame AndAlso fc <> functionCode Then
                Throw New IOException(String.Format("Reply with function {0}, expected {1}.", fc, functionCode))
            End If
            Dim pdu(frame.Length - 2) As Byte
            Array.Copy(frame, 1, pdu, 0, pdu.Length)
            Return pdu
        End Function

        ''' <summary>Reads exactly count bytes into buffer at offset; TimeoutException when they don't come.</summary>
        Protected Sub ReadExactly(buffer As Byte(), offset As Integer, count As Integer)
            While count > 0
                Dim n As Integer = Port.Read(buffer, offset, count)
                If n <= 0 Then Throw New TimeoutException("Reply incomplete.")
                offset += n
                count -= n
            End While
        End Sub

    End Class

    ''' <summary>RTU: slave, pdu, CRC-16 low byte first; the reply's length follows from its function.</summary>
    Friend Class ModbusRtuTransport
        Inherits ModbusSerialTransport

        Friend Sub New(port As SerialPort)
            MyBase.New(port)
        End Sub

        Friend Overrides Function BuildFrame(slave As Byte, pdu As Byte()) As Byte()
            Dim frame(pdu.Length + 2) As Byte
            frame(0) = slave
            Array.Copy(pdu, 0, frame, 1, pdu.Length)
            Dim crc As UShort = Crc16(frame, pdu.Length + 1)
            frame(pdu.Length + 1) = CByte(crc And &HFF)
            frame(pdu.Length + 2) = CByte(crc >> 8)
            Return frame
        End Function

        Friend Overrides Function ReadFrame() As Byte()
            Dim buf(259) As Byte
            ReadExactly(buf, 0, 2)
            Dim total As Integer
            Dim fc As Byte = buf(1)
            If (fc And &H80) <> 0 Then
                total = 5
            ElseIf fc = 1 OrElse fc = 3 Then
                ReadExactly(buf, 2, 1)
                total = 3 + buf(2) + 2
            ElseIf fc = 5 OrElse fc = 6 OrElse fc = 16 Then
                total = 8
            Else
                SkipToSilence()
                Throw New IOException(String.Format("Reply with unknown function {0}.", fc))
            End If
            Dim have As Integer = If(fc = 1 OrElse fc = 3, 3, 2)
            ReadExactly(buf, have, total - have)
            If CheckFrame Then
                Dim crc As UShort = Crc16(buf, total - 2)
                If buf(total - 2) <> (crc And &HFF) OrElse buf(total - 1) <> (crc >> 8) Then
                    Throw New IOException("Reply with wrong CRC.")
                End If
            End If
            Dim frame(total - 3) As Byte
            Array.Copy(buf, frame, total - 2)
            Return frame
        End Function

        ''' <summary>Drops what still comes until the line is silent (end of an RTU frame).</summary>
        Private Sub SkipToSilence()
            Dim old As Integer = Port.ReadTimeout
            Port.ReadTimeout = 50
            Try
                Dim scratch(255) As Byte
                While Port.Read(scratch, 0, scratch.Length) > 0
                End While
            Catch ex As TimeoutException
            Finally
                Port.ReadTimeout = old
            End Try
        End Sub
    End Class

    ''' <summary>ASCII: ':' then slave, pdu and LRC as hex, then CR LF.</summary>
    Friend Class ModbusAsciiTransport
        Inherits ModbusSerialTransport

        Friend Sub New(port As SerialPort)
            MyBase.New(port)
        End Sub

        Friend Overrides Function BuildFrame(slave As Byte, pdu As Byte()) As Byte()
            Dim raw(pdu.Length + 1) As Byte
            raw(0) = slave
            Array.Copy(pdu, 0, raw, 1, pdu.Length)
            raw(pdu.Length + 1) = Lrc(raw, pdu.Length + 1)
            Return Encoding.ASCII.GetBytes(":" & ToHex(raw, raw.Length) & vbCrLf)
        End Function

        Friend Overrides Function ReadFrame() As Byte()
            Dim one(0) As Byte
            Do
                ReadExactly(one, 0, 1)
            Loop Until one(0) = AscW(":"c)
            Dim sb As New StringBuilder()
            Do
                ReadExactly(one, 0, 1)
                If one(0) = 10 Then Exit Do
                If sb.Length > 600 Then Throw New IOException("Reply without end of line.")
                sb.Append(ChrW(one(0)))
            Loop
            Dim hex As String = sb.ToString().TrimEnd(ChrW(13))
            Dim raw As Byte() = FromHex(hex)
            If raw Is Nothing OrElse raw.Length < 3 Then Throw New IOException("Reply is not a hex frame.")
            If CheckFrame AndAlso Lrc(raw, raw.Length - 1) <> raw(raw.Length - 1) Then
                Throw New IOException("Reply with wrong LRC.")
            End If
            Dim frame(raw.Length - 2) As Byte
            Array.Copy(raw, frame, raw.Length - 1)
            Return frame
        End Function
    End Class

End Namespace
