Imports System.IO.Ports
Imports System.Threading
Imports PelsaFen.ModbusScheduler
Imports PelsaFen.Register
Imports PelsaFen.SensorInfo

' The registers as the program joins them: each built on a row of XML/dts.xml, InitModbus with a
' ModbusScheduler on the virtual line to the gateway stand-in, AddDevice(0, mbDevice). Each test
' first writes the register values it reads (the stand-in keeps what earlier tests wrote).
Public Class RegisterTests
    Implements IDisposable

    ''' <summary>
    ''' Open sets the port, scheduler and device, and every helper below shares them; Dispose treats
    ''' a sched of Nothing as a test that never called Open.
    ''' </summary>
    Private port As SerialPort
    Private sched As ModbusScheduler.ModbusScheduler
    Private dev As mbDevice
    Private dts As dtsPelsaFen

    ''' <summary>
    ''' Builds the whole chain for each test: clModbus supplies the line settings, the scheduler
    ''' holds the only device under key 0, and a new data set is loaded from the XML beside the test
    ''' binary, so row edits do not carry over between tests.
    ''' </summary>
    Private Sub Open(Optional rtu As Boolean = True, Optional slave As Byte = 1)
        ' The line settings the program takes for each mode.
        Dim m As New clModbus(If(rtu, "/dev/ttyUSB90", "/dev/ttyUSB91"), 19200, Parity.Even, rtu, slave)
        port = New SerialPort(m.ComName, m.Baudrate, m.Parity, m.DataBits, m.StoppBits)
        port.Open()
        dev = New mbDevice(slave, 1, 3)
        ' Key 0 matches the index that Join passes to AddDevice.
        sched = New ModbusScheduler.ModbusScheduler(New Dictionary(Of Integer, mbDevice) From {{0, dev}}, rtu, port)
        sched.StartMB()
        dts = New dtsPelsaFen
        dts.ReadXml(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "XML", "dts.xml"))
    End Sub

    ''' <summary>
    ''' The Stopp handler is attached before StoppMB so the event cannot be missed; the wait is
    ''' capped at 10 s, and only then is the port closed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If sched Is Nothing Then Return
        Dim stopped As New ManualResetEventSlim
        AddHandler sched.Stopp, Sub(s, e) stopped.Set()
        sched.StoppMB()
        stopped.Wait(10000)
        port.Close()
    End Sub

    ''' <summary>
    ''' Wires any register the way the program does, scheduler first and then the device at index 0,
    ''' and returns the same register so a constructor call can be wrapped in place.
    ''' </summary>
    Private Function Join(Of T As IRegister)(reg As T) As T
        reg.InitModbus(sched)
        reg.AddDevice(0, dev)
        Return reg
    End Function

    ''' <summary>Queues a transaction behind what is queued and waits for its result.</summary>
    Private Function Run(cmd As MB_COMMAND, start As Integer, count As Integer, Optional data As UShort() = Nothing) As UShort()
        Dim done As New ManualResetEventSlim
        ' The completion lambda is the only signal, and RecBuffer is read only after it has set
        ' the event.
        Dim tr As New Transaction(cmd, dev.slaveID, CUShort(start), CUShort(count), data, Nothing, Sub(x) done.Set())
        sched.Add(tr)
        ' The 10 s limit turns a silent line into a failed assert that names the command and start
        ' address, instead of a hung test.
        Assert.True(done.Wait(10000), cmd.ToString & " at " & start & " got no answer")
        Return tr.RecBuffer
    End Function

    Private Function Regs(start As Integer, count As Integer) As UShort()
        Return Run(MB_COMMAND.READ_REGISTERS, start, count)
    End Function

    ''' <summary>
    ''' The register count sent is the number of values, so Poke(150, a, b, c) writes registers 150
    ''' to 152.
    ''' </summary>
    Private Sub Poke(start As Integer, ParamArray values As UShort())
        Run(MB_COMMAND.WRITE_MULT_REGISTER, start, values.Length, values)
    End Sub

    ''' <summary>
    ''' Polls every 20 ms; the final assert checks the condition once more, so a condition that
    ''' becomes true right at the deadline still passes.
    ''' </summary>
    Private Shared Sub WaitUntil(cond As Func(Of Boolean), Optional ms As Integer = 10000)
        Dim sw = Stopwatch.StartNew()
        While Not cond() AndAlso sw.ElapsedMilliseconds < ms
            Thread.Sleep(20)
        End While
        Assert.True(cond(), "timed out")
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub InfoRead_FillsInfoRow_RaisesCheckFWThenDataReadyThenEmpty(rtu As Boolean)
        Open(rtu)
        ' Registers 0-19 are saved and written back in Finally, so the values poked here do not
        ' remain for later tests.
        Dim saved = Regs(0, 20)
        Try
            Poke(0, &H3410, &H500, 1, 2, 0, 57, 0, 12, &HFF, &H80, &H12, &H34, 10, 0, 0, 1, 5, 1, 7, 3)
            ' Registers 150-151 form the chip ID high word first (&H100, &H2345 → &H1002345), and
            ' 152 holds the smart-ack number 4.
            Poke(150, &H100, &H2345, 4)
            Dim info = Join(New InfoRegister(dts.Info(0), dts.Repeater, Nothing))
            Dim events As New Concurrent.ConcurrentQueue(Of String)
            Dim fw As FWArgs = Nothing
            AddHandler info.CheckFW, Sub(s, e)
                                         fw = e
                                         events.Enqueue("CheckFW")
                                     End Sub
            AddHandler info.DataReady, Sub(s, e) events.Enqueue("DataReady")
            AddHandler sched.Empty, Sub(s, e) events.Enqueue("Empty")
            info.Read()
            ' Waiting until Empty is the last event makes sure every read queued by Read has
            ' finished before the row is checked.
            WaitUntil(Function() events.Contains("DataReady") AndAlso events.Last = "Empty")

            ' CheckFW must come before DataReady, with the firmware judged current and the device
            ' judged right.
            Assert.True(events.ToList.IndexOf("CheckFW") < events.ToList.IndexOf("DataReady"))
            Assert.Equal(FW_VERSION.ACT, fw.Version)
            Assert.True(fw.IsRightDevice)
            Dim r = dts.Info(0)
            Assert.Equal("3.4.1.0", r.FirmwareVersion)
            Assert.Equal("500", r.DeviceCoding)
            Assert.Equal(65538UI, r.OperatingTimeSinceReset)
            Assert.Equal(57UI, r.TelegramCounterAllIDs)
            Assert.Equal(12UI, r.TelegramCounterStoredIDs)
            Assert.Equal(&HFF801234UL, r.BaseID)
            Assert.Equal(10US, r.RemainingWriteCycles)
            Assert.Equal(1US, r.RepeaterRow.RepeaterNr)
            Assert.Equal(5US, r.MinResponseTime)
            Assert.True(r.ResetRXCoilNecessary)
            Assert.Equal(7US, r.TxTelegramCounterAll)
            Assert.Equal(3US, r.TxTelegramCounterTrigg)
            Assert.Equal(&H1002345UI, r.ChipID)
            Assert.Equal(4UI, r.SmartAckNumber)
        Finally
            Poke(0, saved)
        End Try
    End Sub

    <Fact>
    Public Sub InfoWrite_PutsRepeaterResponseTimeReset_WriteID_PutsBaseIDBytesAndPassword()
        Open()
        Dim saved = Regs(0, 20)
        Try
            Dim info = Join(New InfoRegister(dts.Info(0), dts.Repeater, Nothing))
            Dim r = dts.Info(0)
            ' The repeater is chosen by row but written as its number, so the row with number 2
            ' appears as the value 2 in register 15.
            r.RepeaterRow = dts.Repeater.First(Function(x) x.RepeaterNr = 2)
            r.MinResponseTime = 9
            r.ResetRXCoilNecessary = True
            r.BaseID = &HFF8A5B3CUL
            info.Write()
            ' Write covers registers 15-17; WriteID covers the base ID at 8-11, one byte per
            ' register, and two password words at 13-14.
            info.WriteID()

            Assert.Equal(New UShort() {2, 9, 1}, Regs(15, 3))
            Assert.Equal(New UShort() {&HFF, &H8A, &H5B, &H3C}, Regs(8, 4))
            ' These are the password words WriteID is expected to place after the base ID.
            Assert.Equal(New UShort() {21332, 17253}, Regs(13, 2))
        Finally
            Poke(0, saved)
        End Try
    End Sub

    ''' <summary>
    ''' Receive channel n owns the 20-register block at 200 + 20 × (n - 1) and two info registers at
    ''' 20 + 2 × (n - 1), as the Poke addresses in these tests use.
    ''' </summary>
    Private Function RecReg(ch As Integer) As ReceiveRegister
        Return Join(New ReceiveRegister(dts.ReceiveChannel.First(Function(x) x.ChanID = ch), Nothing, dts.Manufacturer))
    End Function

    <Fact>
    Public Sub ReceiveRead_DecodesOneBytePerRegister_AddsUnknownManufacturer_InfoReady()
        Open()
        ' Channel 5's block, offset by offset: func 2, type 5, manufacturer &HAB, ID words &H180
        ' and &HA1B2, response channel 3, receiving time 77, org &HA5, status &H30, the four data
        ' bytes at one per register, zeros, then the telegram count 4 at offset 19.
        Poke(200 + 20 * 4, 2, 5, &HAB, &H180, &HA1B2, 3, 77, &HA5, &H30, &H8, &H76, &H11, &H22, 0, 0, 0, 0, 0, 0, 4)
        ' Telegram count 4 and level 67, which the register reports as RSSI -67.
        Poke(20 + 2 * 4, 4, 67)
        Dim reg = RecReg(5)
        Dim args As DataArgs = Nothing
        Dim inf As RecInfoArgs = Nothing
        AddHandler reg.DataReady, Sub(s, e) args = e
        AddHandler reg.InfoReady, Sub(s, e) inf = e
        ' The count is taken first because &HAB must add exactly one manufacturer row, shown as
        ' "0AB".
        Dim manus = dts.Manufacturer.Count
        reg.Read()
        WaitUntil(Function() args IsNot Nothing AndAlso inf IsNot Nothing)

        Assert.Equal(5, args.ChanID)
        Assert.Equal(New Byte() {&H8, &H76, &H11, &H22}, args.Data.ToArray())
        Assert.Equal(&H30, CInt(args.StatusByte))
        Assert.Equal({"A5", "02", "05"}, {args.prof.Org, args.prof.Func, args.prof.Type})
        Assert.True(args.prof.NewP)
        Assert.False(args.prof.Empty)
        Assert.Equal(&H180A1B2UI, args.sInfo.EnOceanID)
        Dim sensor = dts.ReceiveChannel.First(Function(x) x.ChanID = 5).SensorRow
        Assert.Equal("0180A1B2", sensor.EnOceanID)
        Assert.Equal(manus + 1, dts.Manufacturer.Count)
        Assert.Equal("0AB", sensor.ManufacturerRow.ManuValue)
        Assert.Equal(4US, sensor.NumberOfBytes)
        Assert.Equal(77US, sensor.ReceivingTime)
        Assert.Equal("30", sensor.StatusByte)
        Assert.Equal(4US, sensor.TelCount)
        Assert.Equal(3, dts.ReceiveChannel.First(Function(x) x.ChanID = 5).ResponseChannel)
        Assert.Equal(4, CInt(inf.nmbOfTelegramm))
        Assert.Equal(-67, inf.RSSI)
        Assert.Equal(-67, sensor.RSSIPegel)
    End Sub

    <Fact>
    Public Sub ReceiveRead_UnpacksOtherOrgBytesAfterTheirCount()
        Open()
        ' Channel 6 with org &HD2: offset 9 holds the byte count 3, and the bytes follow at two
        ' per register, low byte first, so &HBBAA and &HCC unpack to &HAA, &HBB, &HCC.
        Poke(200 + 20 * 5, 1, 0, &HB, 0, 1, 0, 0, &HD2, 0, 3, &HBBAA, &HCC)
        Dim reg = RecReg(6)
        Dim args As DataArgs = Nothing
        AddHandler reg.DataReady, Sub(s, e) args = e
        reg.Read()
        WaitUntil(Function() args IsNot Nothing)

        Assert.Equal(New Byte() {&HAA, &HBB, &HCC}, args.Data.ToArray())
        Assert.Equal(3US, dts.ReceiveChannel.First(Function(x) x.ChanID = 6).SensorRow.NumberOfBytes)
        Assert.Equal("EnOcean", dts.ReceiveChannel.First(Function(x) x.ChanID = 6).SensorRow.ManufacturerRow.ManuTitle)
    End Sub

    <Fact>
    Public Sub ReceiveWriteProfile_WritesTheLayoutReadDecodes()
        Open()
        Dim rc = dts.ReceiveChannel.First(Function(x) x.ChanID = 8)
        rc.SensorRow.ProfileRow = dts.Profile.First(Function(p) p.ProfileID = 4)
        rc.SensorRow.ManufacturerRow = dts.Manufacturer.First(Function(m) m.ManuValue = "00B")
        rc.SensorRow.EnOceanID = "0180A1B2"
        rc.ResponseChannel = 2
        Dim reg = RecReg(8)
        reg.WriteProfile()

        ' Profile 4 with manufacturer 00B is written as func 2, type 5, manufacturer &HB, the ID
        ' split into two words, response channel 2, receiving time 0, and org &HA5 at offset 7.
        Assert.Equal(New UShort() {2, 5, &HB, &H180, &HA1B2, 2, 0, &HA5}, Regs(200 + 20 * 7, 8))
        Dim args As DataArgs = Nothing
        AddHandler reg.DataReady, Sub(s, e) args = e
        reg.Read()
        WaitUntil(Function() args IsNot Nothing)
        ' Reading the block just written finds the row's own profile, so the profile is not
        ' flagged as new.
        Assert.False(args.prof.NewP)
        Assert.Equal("0180A1B2", rc.SensorRow.EnOceanID)
    End Sub

    <Fact>
    Public Sub ReceiveLearn_EndsTeachedIn_AndReadsTheTaughtTelegram()
        Open()
        Dim reg = RecReg(7)
        ' Clear runs first so the channel holds no earlier sensor when teach-in starts.
        reg.Clear()
        Dim result As LearnArgs = Nothing
        Dim args As DataArgs = Nothing
        AddHandler reg.LearnReady, Sub(s, e) result = e
        AddHandler reg.DataReady, Sub(s, e) args = e
        reg.Learn()
        ' Learn is expected to raise both LearnReady with TEACHEDIN and DataReady for the taught
        ' telegram, whose ID then lands in the sensor row.
        WaitUntil(Function() result IsNot Nothing AndAlso args IsNot Nothing)

        Assert.Equal(TEACHIN_RESULT.TEACHEDIN, result.TeachInResult)
        Assert.Equal("A5", args.prof.Org)
        Assert.Equal(New Byte() {&H8, &H76, 0, 0}, args.Data.ToArray())
        Assert.Equal("0180A1B2", dts.ReceiveChannel.First(Function(x) x.ChanID = 7).SensorRow.EnOceanID)
    End Sub

    <Fact>
    Public Sub ReceiveStopLearn_DuringALearn_EndsCanceled_AndStopsTheCoil()
        Open()
        Dim reg = RecReg(10)
        Dim result As LearnArgs = Nothing
        AddHandler reg.LearnReady, Sub(s, e) result = e
        reg.Learn()
        ' StopLearn is called right after Learn, before teach-in can finish, and must end it as
        ' CANCELED and leave coil 9 reading 0.
        reg.StopLearn()
        WaitUntil(Function() result IsNot Nothing)

        Assert.Equal(TEACHIN_RESULT.CANCELED, result.TeachInResult)
        Assert.Equal(New UShort() {0}, Run(MB_COMMAND.READ_COIL, 9, 1))
    End Sub

    <Fact>
    Public Sub ReceiveClear_EmptiesTheChannel()
        Open()
        ' Channel 11 is filled first so Clear has something to remove.
        Poke(200 + 20 * 10, 2, 5, &HB, &H180, &HA1B2, 0, 0, &HA5, 0, 1)
        Poke(20 + 2 * 10, 4, 67)
        RecReg(11).Clear()

        Dim block = Regs(200 + 20 * 10, 20)
        ' After Clear only offset 2 is non-zero, holding &H7FF, and both info registers are 0.
        Assert.Equal(&H7FFUS, block(2))
        Assert.True(block.Where(Function(v, i) i <> 2).All(Function(v) v = 0))
        Assert.Equal(New UShort() {0, 0}, Regs(20 + 2 * 10, 2))
    End Sub

    ''' <summary>
    ''' Sets the simulated sensor's status byte, profile and manufacturer 00B, and RecChannelToLRN
    ''' 3, on the row before the register is built; send channel n owns the block at 1000 + 20 × (n
    ''' - 1).
    ''' </summary>
    Private Function SendReg(ch As Integer, profileID As Integer) As SendRegister
        Dim sc = dts.SendChannel.First(Function(x) x.ChanID = ch)
        sc.RecChannelToLRN = 3
        sc.SimulSensorRow.StatusByte = "30"
        sc.SimulSensorRow.ProfileRow = dts.Profile.First(Function(p) p.ProfileID = profileID)
        sc.SimulSensorRow.ManufacturerRow = dts.Manufacturer.First(Function(m) m.ManuValue = "00B")
        Return Join(New SendRegister(sc, Nothing))
    End Function

    <Fact>
    Public Sub SendSend_WritesOneBytePerRegisterForA5_PackedForOthers_ThenTheCoil()
        Open()
        ' Offset 18 is read before and after the send, and one Send must raise it by one.
        Dim before = Regs(1000 + 18, 1)(0)
        SendReg(1, 4).Send(New List(Of Byte) From {1, 2, 3, 4})
        ' Org &HA5 goes one byte per register: offset 2 holds 3, matching RecChannelToLRN,
        ' followed by the org, status &H30 and the four bytes.
        Assert.Equal(New UShort() {3, &HA5, &H30, 1, 2, 3, 4}, Regs(1000 + 2, 7))
        Assert.Equal(CUShort(before + 1), Regs(1000 + 18, 1)(0))

        SendReg(2, 7).Send(New List(Of Byte) From {&H11, &H22, &H33})
        ' Profile 7 (org &HD2) stores the count 3 and packs bytes low byte first: &H11 and &H22
        ' become &H2211, and the odd &H33 stands alone.
        Assert.Equal(New UShort() {3, &HD2, &H30, 3, &H2211, &H33}, Regs(1020 + 2, 6))
        ' One byte still gets its count slot.
        SendReg(6, 7).Send(New List(Of Byte) From {&H44})
        Assert.Equal(New UShort() {3, &HD2, &H30, 1, &H44}, Regs(1100 + 2, 5))
    End Sub

    <Fact>
    Public Sub SendLearn_WritesTeachInTelegramForA5AndD5_NothingForF6()
        Open()
        SendReg(3, 5).Learn()
        ' Profile 5 (org A5) and profile 3 (org D5) each put their teach-in telegram from offset 3
        ' on.
        Assert.Equal(New UShort() {&HA5, 0, 240, &HB, &H8, &H80}, Regs(1040 + 3, 6))
        SendReg(4, 3).Learn()
        Assert.Equal(New UShort() {&HD5, 0, 128}, Regs(1060 + 3, 3))

        ' The 7s mark the block so the asserts can show that an F6 Learn writes nothing and leaves
        ' the counter at offset 18 unchanged.
        Poke(1080 + 3, 7, 7, 7)
        Dim before = Regs(1080 + 18, 1)(0)
        SendReg(5, 2).Learn()
        Assert.Equal(New UShort() {7, 7, 7}, Regs(1080 + 3, 3))
        Assert.Equal(before, Regs(1080 + 18, 1)(0))
    End Sub

    Private Function ActReg(ch As Integer) As ActRegister
        ' Actuator channel n owns the block at 2000 + 20 × (n - 1); channel 1's info registers are
        ' at 84.
        Return Join(New ActRegister(dts.ActuatorChannel.First(Function(x) x.ChanID = ch), dts, Nothing))
    End Function

    <Fact>
    Public Sub ActRead_DecodesStatusBitsTemperatureSetPositionServiceFlags()
        Open()
        ' Offsets: org, func, type, manufacturer &HB, ID words, status 9, set position 40, service
        ' flags 64, data byte &H13, and 215, which reads back as 21.5 °C.
        Poke(2000, &HA5, &H20, 1, &HB, &H180, &HA1B2, 9, 40, 64, &H13, 215)
        Poke(84, 3, 72)
        Dim reg = ActReg(1)
        Dim args As DataArgs = Nothing
        Dim inf As RecInfoArgs = Nothing
        AddHandler reg.DataReady, Sub(s, e) args = e
        AddHandler reg.InfoReady, Sub(s, e) inf = e
        reg.Read()
        WaitUntil(Function() args IsNot Nothing AndAlso inf IsNot Nothing)

        Dim tr = dts.ActuatorChannel.First(Function(x) x.ChanID = 1).TransceiverRow
        Assert.Equal(1, CInt(tr.BatteryStatusRow.BatteryStatusValue))
        Assert.Equal(1, CInt(tr.WindowStatusRow.WindowStatusValue))
        Assert.Equal(1, CInt(tr.ErrorStatusRow.ErrorStatusValue))
        Assert.Equal(21.5, tr.Temperature)
        Assert.Equal(40US, tr.SetPosition)
        Assert.Equal(64US, tr.ServiceFlagsRow.FlagValue)
        Assert.Equal("0180A1B2", tr.EnoceanID)
        Assert.Equal("00B", tr.ManufacturerRow.ManuValue)
        Assert.Equal({"A5", "20", "01"}, {args.prof.Org, args.prof.Func, args.prof.Type})
        Assert.Equal(New Byte() {&H13}, args.Data.ToArray())
        Assert.Equal(-72, tr.RSSIPegel)
    End Sub

    <Fact>
    Public Sub ActSetData_WritesSetPositionAndServiceFlagsToOffsets7And8()
        Open()
        Dim tr = dts.ActuatorChannel.First(Function(x) x.ChanID = 2).TransceiverRow
        tr.SetPosition = 55
        tr.ServiceFlagsRow = dts.ServiceFlags.First(Function(f) f.FlagValue = 128)
        ActReg(2).SetData()
        ' SetData writes the set position and the service flag value at offsets 7 and 8 of channel
        ' 2's block.
        Assert.Equal(New UShort() {55, 128}, Regs(2020 + 7, 2))
    End Sub

    <Fact>
    Public Sub StartPollingRead_RepeatsTheReadsUntilStopPollingRead()
        Open()
        Dim reg = RecReg(12)
        Dim reads As Integer = 0
        AddHandler reg.DataReady, Sub(s, e) Interlocked.Increment(reads)
        reg.StartPollingRead(True)
        WaitUntil(Function() reads >= 3)
        reg.StopPollingRead()
        ' A blocking read after StopPollingRead waits out any poll still queued, so the count
        ' taken next cannot grow from earlier requests.
        Regs(0, 1)
        Dim after = reads
        Thread.Sleep(500)
        ' Half a second with no new DataReady shows that polling has ended.
        Assert.Equal(after, reads)
    End Sub

    <Fact>
    Public Sub ASlaveThatDoesNotAnswer_RaisesNoComm()
        ' Slave 7 gets no answer on this line, so the scheduler raises NoComm within 15 s and
        ' DataReady is never raised.
        Open(slave:=7)
        Dim info = Join(New InfoRegister(dts.Info(0), dts.Repeater, Nothing))
        Dim noComm As New ManualResetEventSlim
        Dim ready As Boolean = False
        AddHandler sched.NoComm, Sub(s, e) noComm.Set()
        AddHandler info.DataReady, Sub(s, e) ready = True
        info.Read()
        Assert.True(noComm.Wait(15000))
        Assert.False(ready)
    End Sub

End Class
