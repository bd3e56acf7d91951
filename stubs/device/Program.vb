' Stand-in for the gateway: the radio-to-Modbus device the program talks to. A Modbus slave on a
' serial line (here one end of a socat pseudo-terminal pair, see stubs/start and tests/run) that
' answers function codes 1, 3, 5, 6 and 16 in RTU or ASCII at one slave address, holds holding
' registers 0-2999 and coils 0-599 (start values from registers.txt), and gives the learn, delete
' and send coils the effects the program looks for. It prints one line per request it answers.
'
'   mono Device.exe <serial device> <slave address> rtu|ascii [values file] [learn milliseconds]
Imports System.IO
Imports System.IO.Ports
Imports System.Text
Imports System.Threading
Imports Modbus.Utility

''' <summary>
''' Serves requests one at a time in Main. Each frame is read with its framing checked, reduced to a
''' pdu, answered under the gate lock and sent back. The lock is shared with the learn timers, whose
''' callbacks run on pool threads and fill registers and clear coils. A written coil goes through
''' CoilWritten, which gives the learn, send and delete coils their effects by filling register
''' blocks from the teach values.
''' </summary>
Module Program

    Private Const RegisterCount As Integer = 3000
    Private Const CoilCount As Integer = 600

    ' Register map of the gateway, as the program's Register classes use it.
    Private Const ReceiveChannels As Integer = 32   ' learn coils 0-31, delete coils 300-331
    Private Const ActuatorChannels As Integer = 32  ' learn coils 32-63
    Private Const SendChannels As Integer = 50      ' send coils 200-249
    Private Const ReceiveBlock As Integer = 200, ReceiveInfo As Integer = 20
    Private Const ActuatorBlock As Integer = 2000, ActuatorInfo As Integer = 84
    Private Const SendBlock As Integer = 1000
    Private Const EmptyManufacturer As UShort = &H7FF

    Private ReadOnly regs(RegisterCount - 1) As UShort
    Private ReadOnly coils(CoilCount - 1) As Boolean
    Private ReadOnly gate As New Object()
    Private ReadOnly learnTimers As New Dictionary(Of Integer, Timer)
    Private ReadOnly teach As New Dictionary(Of String, Long())(StringComparer.OrdinalIgnoreCase)

    Private slave As Byte
    Private ascii As Boolean
    Private learnMs As Integer = 1000
    Private port As SerialPort

    Function Main(args As String()) As Integer
        Console.SetOut(New StreamWriter(Console.OpenStandardOutput()) With {.AutoFlush = True})
        If args.Length < 3 OrElse Not {"rtu", "ascii"}.Contains(args(2).ToLowerInvariant()) Then
            Console.Error.WriteLine("usage: mono Device.exe <serial device> <slave address> rtu|ascii [values file] [learn milliseconds]")
            Return 2
        End If
        slave = Byte.Parse(args(1))
        ascii = args(2).ToLowerInvariant() = "ascii"
        Dim valuesFile = If(args.Length > 3 AndAlso args(3) <> "", args(3), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "registers.txt"))
        If args.Length > 4 AndAlso args(4) <> "" Then learnMs = Integer.Parse(args(4))

        For ch As Integer = 1 To (ActuatorBlock - ReceiveBlock) \ 20
            regs(ReceiveBlock + 20 * (ch - 1) + 2) = EmptyManufacturer
        Next
        For ch As Integer = 1 To (RegisterCount - ActuatorBlock) \ 20
            regs(ActuatorBlock + 20 * (ch - 1) + 3) = EmptyManufacturer
        Next
        LoadValues(valuesFile)

        port = New SerialPort(args(0), 19200, Parity.None, 8, StopBits.One)
        port.Open()
        Console.WriteLine("device: slave {0}, {1}, on {2}, values from {3}", slave, If(ascii, "ASCII", "RTU"), args(0), valuesFile)

        Try
            Do
                Dim frame = If(ascii, ReadAsciiFrame(), ReadRtuFrame())
                If frame Is Nothing Then Continue Do
                If frame(0) <> slave Then Continue Do
                Dim pdu(frame.Length - 2) As Byte
                Array.Copy(frame, 1, pdu, 0, pdu.Length)
                Dim reply As Byte()
                SyncLock gate
                    reply = Answer(pdu)
                End SyncLock
                Send(reply)
            Loop
        Catch ex As IOException
            Console.WriteLine("device: line closed ({0})", ex.Message)
        End Try
        Return 0
    End Function

#Region "Start values"

    ''' <summary>"register value" lines and "teach field value..." lines; '#' starts a comment.</summary>
    Private Sub LoadValues(file As String)
        For Each raw In System.IO.File.ReadAllLines(file)
            Dim line = raw
            Dim hash = line.IndexOf("#"c)
            If hash >= 0 Then line = line.Substring(0, hash)
            Dim parts = line.Split({" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If parts.Length = 0 Then Continue For
            If parts(0).ToLowerInvariant() = "teach" AndAlso parts.Length >= 3 Then
                teach(parts(1)) = parts.Skip(2).Select(AddressOf Number).ToArray()
            ElseIf parts.Length = 2 Then
                regs(CInt(Number(parts(0)))) = CUShort(Number(parts(1)))
            Else
                Throw New FormatException(file & ": " & raw)
            End If
        Next
    End Sub

    Private Function Number(s As String) As Long
        If s.StartsWith("0x", StringComparison.OrdinalIgnoreCase) Then
            Return Long.Parse(s.Substring(2), Globalization.NumberStyles.AllowHexSpecifier)
        End If
        Return Long.Parse(s)
    End Function

    Private Function Field(name As String, Optional index As Integer = 0) As UShort
        Dim v As Long() = Nothing
        If teach.TryGetValue(name, v) AndAlso index < v.Length Then Return CUShort(v(index) And &HFFFF)
        Return 0
    End Function

#End Region

#Region "Framing"

    ''' <summary>An RTU request: ended by its expected length or by silence; Nothing if its CRC is wrong.</summary>
    Private Function ReadRtuFrame() As Byte()
        Dim buf As New List(Of Byte)
        port.ReadTimeout = SerialPort.InfiniteTimeout
        buf.Add(ReadOne())
        port.ReadTimeout = 50
        Try
            While buf.Count < 256
                Dim need = RtuRequestLength(buf)
                If need > 0 AndAlso buf.Count >= need Then Exit While
                buf.Add(ReadOne())
            End While
        Catch ex As TimeoutException
        End Try
        Dim frame = buf.ToArray()
        If frame.Length < 4 Then Return Bad("RTU frame too short", frame)
        Dim crc = Crc16(frame, frame.Length - 2)
        If frame(frame.Length - 2) <> (crc And &HFF) OrElse frame(frame.Length - 1) <> (crc >> 8) Then
            Return Bad("RTU frame with wrong CRC", frame)
        End If
        ReDim Preserve frame(frame.Length - 3)
        Return frame
    End Function

    Private Function RtuRequestLength(buf As List(Of Byte)) As Integer
        If buf.Count < 2 Then Return -1
        Select Case buf(1)
            Case 1, 3, 5, 6 : Return 8
            Case 16 : Return If(buf.Count < 7, -1, 9 + buf(6))
            Case Else : Return -1
        End Select
    End Function

    ''' <summary>An ASCII request: ':' hex LRC CR LF; Nothing if it is not hex or its LRC is wrong.</summary>
    Private Function ReadAsciiFrame() As Byte()
        port.ReadTimeout = SerialPort.InfiniteTimeout
        Do
        Loop Until ReadOne() = AscW(":"c)
        Dim sb As New StringBuilder()
        port.ReadTimeout = 1000
        Try
            Do
                Dim b = ReadOne()
                If b = 10 Then Exit Do
                sb.Append(ChrW(b))
            Loop While sb.Length < 600
        Catch ex As TimeoutException
            Return Bad("ASCII frame without end", Encoding.ASCII.GetBytes(sb.ToString()))
        End Try
        Dim raw = FromHex(sb.ToString().TrimEnd(ControlChars.Cr))
        If raw Is Nothing OrElse raw.Length < 3 Then Return Bad("ASCII frame not hex: " & sb.ToString(), {})
        If Lrc(raw, raw.Length - 1) <> raw(raw.Length - 1) Then Return Bad("ASCII frame with wrong LRC", raw)
        ReDim Preserve raw(raw.Length - 2)
        Return raw
    End Function

    Private Function ReadOne() As Byte
        Dim b = port.ReadByte()
        If b < 0 Then Throw New IOException("end of stream")
        Return CByte(b)
    End Function

    Private Function Bad(what As String, frame As Byte()) As Byte()
        Console.WriteLine("device: ignored {0}: {1}", what, ToHex(frame, frame.Length))
        Return Nothing
    End Function

    Private Sub Send(pdu As Byte())
        Dim raw(pdu.Length) As Byte
        raw(0) = slave
        Array.Copy(pdu, 0, raw, 1, pdu.Length)
        Dim frame As Byte()
        If ascii Then
            Dim withLrc(raw.Length) As Byte
            Array.Copy(raw, withLrc, raw.Length)
            withLrc(raw.Length) = Lrc(raw, raw.Length)
            frame = Encoding.ASCII.GetBytes(":" & ToHex(withLrc, withLrc.Length) & vbCrLf)
        Else
            Dim crc = Crc16(raw, raw.Length)
            frame = raw.Concat({CByte(crc And &HFF), CByte(crc >> 8)}).ToArray()
        End If
        port.Write(frame, 0, frame.Length)
    End Sub

#End Region

#Region "Requests"

    ''' <summary>The reply pdu to a request pdu; prints one line.</summary>
    Private Function Answer(pdu As Byte()) As Byte()
        Dim fc = pdu(0)
        Dim a = If(pdu.Length >= 3, (CInt(pdu(1)) << 8) Or pdu(2), -1)
        Dim n = If(pdu.Length >= 5, (CInt(pdu(3)) << 8) Or pdu(4), -1)
        Select Case fc
            Case 3
                If pdu.Length <> 5 OrElse n < 1 OrElse n > 125 Then Return Failed(fc, 3, "read registers", a, n)
                If a + n > RegisterCount Then Return Failed(fc, 2, "read registers", a, n)
                Dim reply As New List(Of Byte) From {fc, CByte(2 * n)}
                For i = a To a + n - 1
                    reply.Add(CByte(regs(i) >> 8))
                    reply.Add(CByte(regs(i) And &HFF))
                Next
                Print(fc, "read registers", a, n, RegText(a, n))
                Return reply.ToArray()
            Case 1
                If pdu.Length <> 5 OrElse n < 1 OrElse n > 2000 Then Return Failed(fc, 3, "read coils", a, n)
                If a + n > CoilCount Then Return Failed(fc, 2, "read coils", a, n)
                Dim bytes((n + 7) \ 8 - 1) As Byte
                For i = 0 To n - 1
                    If coils(a + i) Then bytes(i \ 8) = CByte(bytes(i \ 8) Or (1 << (i Mod 8)))
                Next
                Print(fc, "read coils", a, n, String.Join("", Enumerable.Range(a, n).Select(Function(c) If(coils(c), "1", "0"))))
                Return {fc, CByte(bytes.Length)}.Concat(bytes).ToArray()
            Case 5
                If pdu.Length <> 5 OrElse (n <> &HFF00 AndAlso n <> 0) Then Return Failed(fc, 3, "write coil", a, 1)
                If a >= CoilCount Then Return Failed(fc, 2, "write coil", a, 1)
                coils(a) = (n = &HFF00)
                Print(fc, "write coil", a, 1, If(coils(a), "1", "0"))
                CoilWritten(a, coils(a))
                Return pdu
            Case 6
                If pdu.Length <> 5 Then Return Failed(fc, 3, "write register", a, 1)
                If a >= RegisterCount Then Return Failed(fc, 2, "write register", a, 1)
                regs(a) = CUShort(n)
                Print(fc, "write register", a, 1, RegText(a, 1))
                Return pdu
            Case 16
                If pdu.Length < 6 OrElse n < 1 OrElse n > 123 OrElse pdu(5) <> 2 * n OrElse pdu.Length <> 6 + 2 * n Then
                    Return Failed(fc, 3, "write registers", a, n)
                End If
                If a + n > RegisterCount Then Return Failed(fc, 2, "write registers", a, n)
                For i = 0 To n - 1
                    regs(a + i) = CUShort((CInt(pdu(6 + 2 * i)) << 8) Or pdu(7 + 2 * i))
                Next
                Print(fc, "write registers", a, n, RegText(a, n))
                Return pdu.Take(5).ToArray()
            Case Else
                Return Failed(fc, 1, "unknown function", a, n)
        End Select
    End Function

    Private Function Failed(fc As Byte, code As Byte, what As String, a As Integer, n As Integer) As Byte()
        Print(fc, what, a, n, "exception " & code)
        Return {CByte(fc Or &H80), code}
    End Function

    Private Sub Print(fc As Byte, what As String, a As Integer, n As Integer, values As String)
        Console.WriteLine("{0} slave {1} FC{2:00} {3} address {4} count {5}: {6}",
                          If(ascii, "ASCII", "RTU"), slave, fc, what, a, n, values)
    End Sub

    Private Function RegText(a As Integer, n As Integer) As String
        Return String.Join(" ", Enumerable.Range(a, n).Select(Function(r) regs(r).ToString("X4")))
    End Function

#End Region

#Region "Coil effects"

    Private Sub CoilWritten(coil As Integer, value As Boolean)
        If coil < ReceiveChannels Then
            Learn(coil, value, AddressOf FillReceive, coil + 1)
        ElseIf coil < ReceiveChannels + ActuatorChannels Then
            Learn(coil, value, AddressOf FillActuator, coil - ReceiveChannels + 1)
        ElseIf coil >= 200 AndAlso coil < 200 + SendChannels AndAlso value Then
            coils(coil) = False
            Dim b = SendBlock + 20 * (coil - 200)
            regs(b + 18) = CUShort((regs(b + 18) + 1) And &HFFFF)
            regs(b + 19) = CUShort((regs(b + 19) + 1) And &HFFFF)
            Console.WriteLine("device: send channel {0} sent, telegram counters {1}", coil - 199, regs(b + 18))
        ElseIf coil >= 300 AndAlso coil < 300 + ReceiveChannels AndAlso value Then
            coils(coil) = False
            ClearReceive(coil - 299)
            Console.WriteLine("device: receive channel {0} deleted", coil - 299)
        End If
    End Sub

    ''' <summary>Learn coil 1: after a moment fill the channel and clear the coil. 0: stop.</summary>
    Private Sub Learn(coil As Integer, value As Boolean, fill As Action(Of Integer), ch As Integer)
        Dim old As Timer = Nothing
        If learnTimers.TryGetValue(coil, old) Then
            old.Dispose()
            learnTimers.Remove(coil)
        End If
        If Not value Then
            Console.WriteLine("device: learn coil {0} stopped", coil)
            Return
        End If
        Dim t As Timer = Nothing
        t = New Timer(Sub()
                          SyncLock gate
                              If Not learnTimers.ContainsKey(coil) OrElse learnTimers(coil) IsNot t Then Return
                              learnTimers.Remove(coil)
                              t.Dispose()
                              fill(ch)
                              coils(coil) = False
                              Console.WriteLine("device: learn coil {0} done, channel {1} taught in", coil, ch)
                          End SyncLock
                      End Sub)
        learnTimers(coil) = t
        t.Change(learnMs, Timeout.Infinite)
    End Sub

    Private Sub ClearReceive(ch As Integer)
        Dim b = ReceiveBlock + 20 * (ch - 1)
        Array.Clear(regs, b, 20)
        regs(b + 2) = EmptyManufacturer
        regs(ReceiveInfo + 2 * (ch - 1)) = 0
        regs(ReceiveInfo + 2 * (ch - 1) + 1) = 0
    End Sub

    ''' <summary>The taught sensor's telegram into a receive block (layout of RECEIVE_REG).</summary>
    Private Sub FillReceive(ch As Integer)
        ClearReceive(ch)
        Dim b = ReceiveBlock + 20 * (ch - 1)
        Dim id = If(teach.ContainsKey("id"), teach("id")(0), 0L)
        regs(b + 0) = Field("func")
        regs(b + 1) = Field("type")
        regs(b + 2) = Field("manufacturer")
        regs(b + 3) = CUShort((id >> 16) And &HFFFF)
        regs(b + 4) = CUShort(id And &HFFFF)
        regs(b + 5) = 0
        regs(b + 6) = Field("receiving-time")
        regs(b + 7) = Field("org")
        regs(b + 8) = Field("status")
        Dim data = If(teach.ContainsKey("data"), teach("data"), New Long() {})
        If {&HF6, &HD5, &HA5}.Contains(CInt(Field("org"))) Then
            ' One data byte per register from offset 9, DB0 first.
            For i = 0 To Math.Min(data.Length, 10) - 1
                regs(b + 9 + i) = CUShort(data(i) And &HFF)
            Next
        Else
            ' Offset 9 holds the count, then two bytes per register, low byte first.
            regs(b + 9) = CUShort(data.Length)
            For i = 0 To Math.Min(data.Length, 18) - 1
                regs(b + 10 + i \ 2) = CUShort(regs(b + 10 + i \ 2) Or ((data(i) And &HFF) << (8 * (i Mod 2))))
            Next
        End If
        regs(b + 19) = Field("telegrams")
        regs(ReceiveInfo + 2 * (ch - 1)) = Field("telegrams")
        regs(ReceiveInfo + 2 * (ch - 1) + 1) = Field("rssi")
    End Sub

    ''' <summary>The taught device into an actuator block (layout of ACTUATOR_REG).</summary>
    Private Sub FillActuator(ch As Integer)
        Dim b = ActuatorBlock + 20 * (ch - 1)
        Dim id = If(teach.ContainsKey("id"), teach("id")(0), 0L)
        regs(b + 0) = Field("org")
        regs(b + 1) = Field("func")
        regs(b + 2) = Field("type")
        regs(b + 3) = Field("manufacturer")
        regs(b + 4) = CUShort((id >> 16) And &HFFFF)
        regs(b + 5) = CUShort(id And &HFFFF)
        regs(b + 6) = Field("receiving-time")
        regs(ActuatorInfo + 2 * (ch - 1)) = Field("telegrams")
        regs(ActuatorInfo + 2 * (ch - 1) + 1) = Field("rssi")
    End Sub

#End Region

End Module
