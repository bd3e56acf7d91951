''' <summary>
''' frmMain's jobs, each run through its own code as the program joins it, against the gateway
''' stand-in on /dev/ttyUSB90 (see MainHarness); then the rules these jobs rest on.
''' </summary>
Public Class FrmMainTests

    Private Shared ReadOnly Here As String = AppDomain.CurrentDomain.BaseDirectory

    <Fact>
    Public Sub InitCom_ReadsTheInfoAndEveryChannel_CloseComClosesThePort_InitComOpensItAgain()
        Using h As New MainHarness
            MainHarness.Answering(Of frmCOM)(Sub() h.Main.InitComToolStripMenuItem.PerformClick(),
                                             Sub(f)
                                                 f.cbComName.SelectedItem = "/dev/ttyUSB90"
                                                 f.cbBaudRate.SelectedIndex = 1
                                                 f.cbParity.SelectedItem = IO.Ports.Parity.Even
                                                 f.cbRTU.SelectedIndex = 0
                                                 f.nudModbusAddr.Value = 1
                                                 f.btOK.PerformClick()
                                             End Sub)
            ' Init COM reads the info block and then every channel, so the wait allows up to 30
            ' seconds; the dialog is done only when tlpInfo shows and the IsInit flag has dropped.
            Assert.True(MainHarness.WaitFor(Function() h.Main.tlpInfo.Visible AndAlso Not h.Field(Of Boolean)("IsInit"), 30000), "Init COM did not finish")
            Assert.True(h.Main.MySerialPort.IsOpen)
            ' The base ID text is filled after init reports done, so it is polled for rather than
            ' read at once.
            Assert.True(MainHarness.WaitFor(Function() h.Main.tbBaseID.Text <> ""))
            Assert.Equal("FF800000", h.Main.tbBaseID.Text)
            Assert.Equal("3.4.1.0", h.Main.tbFirmware.Text)
            Assert.True(h.Main.btReadAll.Enabled)
            Assert.Equal(32, h.Main.DtsPelsaFen.ReceiveChannel.Count)
            h.Main.CloseComToolStripMenuItem.PerformClick()
            Assert.False(h.Main.MySerialPort.IsOpen)
            Assert.False(h.Main.btReadAll.Enabled)
            ' A second open of the line in this process, again with even parity.
            h.OpenCom()
            Assert.True(h.Main.MySerialPort.IsOpen)
            Assert.True(h.Main.btReadAll.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ReadInfo_ShowsWhatTheGatewayHolds()
        Using h As New MainHarness
            h.OpenCom()
            ' Keeping saves holding registers 0 to 2999 and writes them back afterwards, so the
            ' values poked here cannot leak into other tests.
            h.Keeping(Sub()
                          h.Poke(4, 1, 2)
                          h.Main.btReadInfo.PerformClick()
                          ' Registers 4 and 5 are read as one 32-bit count with the high word
                          ' first: 1 × 65536 + 2 = 65538. The failure message carries the text
                          ' actually shown.
                          Assert.True(MainHarness.WaitFor(Function() h.Main.tbRxTelCount.Text = "65538"), h.Main.tbRxTelCount.Text)
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub WriteInfo_WritesRepeaterResponseTimeAndResetCoil()
        Using h As New MainHarness
            h.OpenCom()
            h.Keeping(Sub()
                          h.Main.ckbResetCoil.Checked = True
                          h.Main.btWriteInfo.PerformClick()
                          ' Registers 15 to 17 after the write. With the reset coil checked, the
                          ' third one, register 17, holds 1.
                          Assert.Equal(New UShort() {0, 0, 1}, h.Regs(15, 3))
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub PollInfo_FollowsTheGatewayUntilUnchecked()
        Using h As New MainHarness
            h.OpenCom()
            h.Keeping(Sub()
                          h.Main.ckbPollInfo.Checked = True
                          ' Checking the box turns polling on at once, before any answer arrives.
                          Assert.True(h.Main.InfoReg.Polling)
                          h.Poke(7, 33)
                          ' Register 7 is changed behind the form's back, so 33 can only reach
                          ' tbRxTelStored through a later poll.
                          Assert.True(MainHarness.WaitFor(Function() h.Main.tbRxTelStored.Text = "33"), h.Main.tbRxTelStored.Text)
                          h.Main.ckbPollInfo.Checked = False
                          Assert.False(h.Main.InfoReg.Polling)
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub LoadConfiguration_Confirmed_SendsEveryProfileToTheGateway()
        Dim file = Path.Combine(Here, "User", "mainA-load.xml")
        Using h As New MainHarness
            h.OpenCom()
            ' The edits go to a copy, and the live data set stays as it was; only the load can
            ' bring them in.
            Dim dts = CType(h.Main.DtsPelsaFen.Copy(), dtsPelsaFen)
            Dim sensor = dts.ReceiveChannel.First(Function(r) r.ChanID = 2).SensorRow
            ' First throws if dts.xml holds no A5-02-05 profile, so the test depends on that row
            ' being present.
            sensor.ProfileRow = dts.Profile.First(Function(p) p.OrgByteRow.OrgByteValue = "A5" AndAlso p.FuncByteRow.FuncByteValue = "02" AndAlso p.TypeByteValue = "05")
            sensor.EnOceanID = "0180A1B2"
            dts.WriteXml(file)
            Try
                h.Keeping(Sub()
                              ' The file dialog gets the path typed in, frmAttention is confirmed,
                              ' and any message box lands in Said.
                              MainHarness.Answering(Of Form)(Sub() h.Main.LoadConfigurationToolStripMenuItem.PerformClick(), h.Reply(file))
                              Assert.Empty(h.Said)
                              Assert.Equal("0180A1B2", h.Main.DtsPelsaFen.ReceiveChannel.First(Function(r) r.ChanID = 2).SensorRow.EnOceanID)
                              ' Channel 2 starts at 200 + 20 = 220. The function and type bytes
                              ' "02" and "05" land in 220 and 221 as {2, 5}.
                              Assert.Equal(New UShort() {2, 5}, h.Regs(220, 2))
                              ' At 223 and 224 the ID "0180A1B2" is split into high word &H180 and
                              ' low word &HA1B2, and 227 holds the org byte A5.
                              Assert.Equal(New UShort() {&H180, &HA1B2, 0, 0, &HA5}, h.Regs(223, 5))
                          End Sub)
            Finally
                IO.File.Delete(file)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SendConfiguration_WritesTheInfo()
        Using h As New MainHarness
            h.OpenCom()
            h.Keeping(Sub()
                          ' Register 17 is set to 1 first, so the 0 read back proves the info
                          ' block was written with the reset coil unchecked.
                          h.Poke(17, 1)
                          h.Main.SendConfigurationToolStripMenuItem.PerformClick()
                          Assert.Equal(New UShort() {0}, h.Regs(17, 1))
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SaveConfiguration_WritesTheDataSetIntoTheChosenFile()
        Dim file = Path.Combine(Here, "User", "mainA-save.xml")
        Using h As New MainHarness
            ' No port is opened, because saving only serialises the data set.
            h.Main.DtsPelsaFen.ReceiveChannel(0).SensorRow.EnOceanID = "01020304"
            MainHarness.Answering(Of Form)(Sub() h.Main.SaveConfigurationToolStripMenuItem.PerformClick(), h.Reply(file))
            Try
                Dim back As New dtsPelsaFen
                back.ReadXml(file)
                Assert.Equal("01020304", back.ReceiveChannel(0).SensorRow.EnOceanID)
                ' Equal profile counts show that the whole data set was written, not just the
                ' channels.
                Assert.Equal(h.Main.DtsPelsaFen.Profile.Count, back.Profile.Count)
            Finally
                IO.File.Delete(file)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ExpertMode_ShowsRegistersAndExtras_StandardModeHidesThem()
        Using h As New MainHarness
            h.OpenCom()
            h.Main.ExpertToolStripMenuItem.PerformClick()
            Assert.True(h.Main.ExpertToolStripMenuItem.Checked)
            Assert.True(h.Main.lblRegFWCom.Visible)
            Assert.True(h.Main.StartLoggingToolStripMenuItem.Enabled AndAlso h.Main.ChangeBaseIDToolStripMenuItem.Enabled)
            h.Main.StandardToolStripMenuItem.PerformClick()
            Assert.True(h.Main.StandardToolStripMenuItem.Checked)
            Assert.False(h.Main.lblRegFWCom.Visible)
            Assert.False(h.Main.StartLoggingToolStripMenuItem.Enabled OrElse h.Main.ChangeBaseIDToolStripMenuItem.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Logging_PollsEveryChannelIntoAWorkbookMadeFromTheTemplate()
        ' The harness creates the UserLog folder before the form starts, so the save dialog can
        ' open there.
        Dim file = Path.Combine(Here, "UserLog", "mainA-log.xlsx")
        Using h As New MainHarness
            h.OpenCom()
            h.Main.ExpertToolStripMenuItem.PerformClick()
            h.Keeping(Sub()
                          ' A taught-in 4BS sensor (A5-02-05, 0180A1B2) in receive channel 1.
                          h.Poke(200, 2, 5, &HB, &H180, &HA1B2, 0, 0, &HA5, 0, 8, &H76, 0, 0)
                          MainHarness.Answering(Of Form)(Sub() h.Main.StartLoggingToolStripMenuItem.PerformClick(), h.Reply(file))
                          Try
                              Assert.True(IO.File.Exists(file))
                              Assert.Equal("Stopp logging", h.Main.StartLoggingToolStripMenuItem.Text)
                              Assert.True(h.Main.lblLogging.Visible)
                              ' Starting the log switches polling on for every receive channel.
                              Assert.True(h.Field(Of List(Of Data.ReceiveChannelData))("lstRecChnData").All(Function(c) c.Register.Polling))
                              ' Logging needs at least two queued readings; their rows are checked
                              ' after logging stops.
                              Assert.True(MainHarness.WaitFor(Function() h.Field(Of EventQueue(Of Data.LogData))("lstLogData").Count >= 2))
                              ' Stopping is answered with Reply() and no file, so any message box
                              ' would be closed and recorded in Said.
                              MainHarness.Answering(Of Form)(Sub() h.Main.StartLoggingToolStripMenuItem.PerformClick(), h.Reply())
                              Assert.Empty(h.Said)
                              Assert.Equal("Start logging", h.Main.StartLoggingToolStripMenuItem.Text)
                              Assert.False(h.Field(Of List(Of Data.ReceiveChannelData))("lstRecChnData").Any(Function(c) c.Register.Polling))
                              Using xl As New OfficeOpenXml.ExcelPackage(New FileInfo(file))
                                  Dim ws = xl.Workbook.Worksheets(1)
                                  Assert.NotEqual("", CStr(ws.Cells("A1").Value))
                                  ' Row 2 holds the first logged entry: its kind in column B,
                                  ' channel 1 in column C and the sensor ID in column E.
                                  Assert.Equal({"Receive", "1", "0180A1B2"}, {CStr(ws.Cells("B2").Value), CStr(ws.Cells("C2").Value), CStr(ws.Cells("E2").Value)})
                                  ' The first reading is logged before the channel takes the sensor's profile.
                                  Assert.Equal({"A5", "02", "05"}, {CStr(ws.Cells("H3").Value), CStr(ws.Cells("I3").Value), CStr(ws.Cells("J3").Value)})
                              End Using
                          Finally
                              IO.File.Delete(file)
                          End Try
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ChangeBaseId_BehindThePassword_WritesTheNewIdToTheGateway()
        Using h As New MainHarness
            h.OpenCom()
            h.Main.ExpertToolStripMenuItem.PerformClick()
            ' frmPassword compares against this user setting; the Finally clears it again so later
            ' tests do not inherit it.
            MainHarness.SetPassword("Pw-mainA")
            Try
                h.Keeping(Sub()
                              ' Two of the program's forms come in turn, frmPassword first and
                              ' then frmID, and both go to the same handler.
                              MainHarness.Answering(Of Form)(Sub() h.Main.ChangeBaseIDToolStripMenuItem.PerformClick(), h.Reply(other:=
                                  Sub(f)
                                      If TypeOf f Is frmPassword Then
                                          CType(f, frmPassword).tbPassword.Text = "Pw-mainA"
                                          CType(f, frmPassword).btOK.PerformClick()
                                      Else
                                          CType(f, frmID).tbID.Text = "FF800080"
                                          CType(f, frmID).btOK.PerformClick()
                                      End If
                                  End Sub))
                              Assert.Equal("FF800080", h.Main.tbBaseID.Text)
                              ' Each byte of "FF800080" goes into its own register, from 8 to 11.
                              Assert.Equal(New UShort() {&HFF, &H80, 0, &H80}, h.Regs(8, 4))
                          End Sub)
            Finally
                MainHarness.SetPassword("")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub GatewayNotAnswering_GivesNoCommunication()
        Using h As New MainHarness
            MainHarness.Answering(Of Form)(Sub()
                                               ' The call uses slave address 9 instead of the
                                               ' harness's 1, and this test expects no answer to
                                               ' it.
                                               h.Call("OpenCOM", New clModbus("/dev/ttyUSB90", 19200, IO.Ports.Parity.Even, True, 9))
                                               ' The form closes the port again after the failed
                                               ' exchange, so the wait watches for IsOpen to turn
                                               ' False, for up to 30 seconds.
                                               MainHarness.WaitFor(Function() Not h.Main.MySerialPort.IsOpen, 30000)
                                           End Sub, h.Reply())
            Assert.False(h.Main.MySerialPort.IsOpen)
            Assert.Contains(h.Said, Function(s) s.Contains("No communication"))
            Assert.False(h.Main.btReadAll.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Start_FromAnotherWorkingDirectory_FindsTheProfileDatabaseBesideTheProgram()
        ' The temp directory holds no XML\dts.xml, so the 32 channels can only come from the copy
        ' next to the program.
        Environment.CurrentDirectory = Path.GetTempPath()
        Try
            Using f As New frmMain
                Assert.Equal(32, f.DtsPelsaFen.ReceiveChannel.Count)
            End Using
        Finally
            ' The directory is reset in the Finally, so later tests that build frmMain themselves
            ' start where the harness would.
            Environment.CurrentDirectory = Here
        End Try
    End Sub

    <Fact>
    Public Sub InitCom_OnAMissingPort_ShowsTheErrorAndStaysClosed()
        Using h As New MainHarness
            ' Exactly one modal form, the port error, must appear. Answering(Of Form) with no
            ' answer closes it.
            Assert.Equal(1, MainHarness.Answering(Of Form)(Sub() h.Call("OpenCOM", New clModbus("/dev/ttyUSB99", 19200, IO.Ports.Parity.Even, True, 1))))
            Assert.False(h.Field(Of Boolean)("IsOpen"))
            ' Failing to open leaves no scheduler, so nothing is left polling a port that is
            ' closed.
            Assert.Null(h.Field(Of ModbusScheduler.ModbusScheduler)("ModbusSchedule"))
        End Using
    End Sub

    ' ---- Rules ----

    <Fact>
    Public Sub FirmwareWithoutSmartAck_TakesSmartAckFromEveryChannel()
        Using h As New MainHarness
            ' CheckVersion is called by name with no port open; only the data set's SmartAck flags
            ' are affected.
            h.Call("CheckVersion", SensorInfo.FW_VERSION.ACT_WITHOUT_SMART)
            Assert.All(h.Main.DtsPelsaFen.ReceiveChannel, Sub(r) Assert.False(r.SmartAckAvail))
        End Using
    End Sub

    <Fact>
    Public Sub FirmwareClass_Rx64GivesSixtyFourChannelsWithoutActuators_ActGivesThirtyTwoBack()
        Using h As New MainHarness
            h.OpenCom()
            h.Keeping(Sub()
                          h.Poke(1, &H501)
                          h.Main.btReadInfo.PerformClick()
                          Assert.True(MainHarness.WaitFor(Function() h.Main.DtsPelsaFen.ReceiveChannel.Count = 64))
                          Assert.Equal(64, h.Main.DtsPelsaFen.SendChannel.Count)
                          Assert.Equal(64, h.Field(Of List(Of Data.ReceiveChannelData))("lstRecChnData").Count)
                          Assert.Empty(h.Field(Of List(Of Data.ActChannelData))("lstActChnData"))
                          ' The tree has one node fewer when there are no actuator channels (3
                          ' instead of 4).
                          Assert.Equal(3, h.Main.tvFrame.Nodes.Count)
                          h.Poke(1, &H500)
                          h.Main.btReadInfo.PerformClick()
                          Assert.True(MainHarness.WaitFor(Function() h.Main.DtsPelsaFen.ReceiveChannel.Count = 32))
                          Assert.Equal(32, h.Main.DtsPelsaFen.SendChannel.Count)
                          Assert.Equal(32, h.Field(Of List(Of Data.ActChannelData))("lstActChnData").Count)
                          Assert.Equal(4, h.Main.tvFrame.Nodes.Count)
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SendConfig_WritesEveryChannelsProfile()
        Using h As New MainHarness
            h.OpenCom()
            For Each r In h.Main.DtsPelsaFen.ReceiveChannel
                ' Each ID encodes its channel. Channel 5 gets "01000005", which is sent as the
                ' words {&H100, 5}.
                r.SensorRow.EnOceanID = (&H1000000 + r.ChanID).ToString("X8")
            Next
            For Each a In h.Main.DtsPelsaFen.ActuatorChannel
                a.TransceiverRow.EnoceanID = (&H2000000 + a.ChanID).ToString("X8")
            Next
            h.Keeping(Sub()
                          ' Calling SendConfig directly skips the confirmation dialog that the
                          ' menu path shows.
                          h.Main.SendConfig()
                          For ch = 1 To 32
                              ' Receive IDs sit at offset 3 of each 20-register block from 200,
                              ' and actuator IDs at offset 4 from 2000. Channel 32 therefore uses
                              ' 823 and 2624, both inside the range Keeping restores.
                              Assert.Equal(New UShort() {&H100, CUShort(ch)}, h.Regs(200 + 20 * (ch - 1) + 3, 2))
                              Assert.Equal(New UShort() {&H200, CUShort(ch)}, h.Regs(2000 + 20 * (ch - 1) + 4, 2))
                          Next
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub WriteLog_AppendsRowsBelowTheLast()
        Dim file = Path.Combine(Here, "UserLog", "mainA-writelog.xlsx")
        Using h As New MainHarness
            ' The workbook is created from LogTemplate.xlsx and saved before WriteLog sees it,
            ' just as starting a log does.
            Using xl As New OfficeOpenXml.ExcelPackage(New FileInfo(file), New FileInfo(Path.Combine(Here, "Log", "LogTemplate.xlsx")))
                xl.Save()
            End Using
            Try
                h.Main.pathLogFile = file
                Dim queue = h.Field(Of EventQueue(Of Data.LogData))("lstLogData")
                ' There are two rounds, channels 1 and 2, then channel 3, so the second WriteLog
                ' must append below the rows the first one wrote.
                For Each round In {New Integer() {1, 2}, New Integer() {3}}
                    For Each ch In round
                        queue.Add(New Data.LogData("Receive", Now, ch, 0, "0180A1B2", "00B", 67, "A5", "02", "05", 0, New List(Of Byte) From {8, &H76}))
                    Next
                    Assert.True(CBool(h.Call("WriteLog")))
                Next
                Using xl As New OfficeOpenXml.ExcelPackage(New FileInfo(file))
                    Dim ws = xl.Workbook.Worksheets(1)
                    ' Column C of rows 2 to 5 is read. The & "" turns an empty cell's Nothing into
                    ' "", so row 5 shows nothing was written past the last entry.
                    Assert.Equal({"1", "2", "3", ""}, Enumerable.Range(2, 4).Select(Function(r) CStr(ws.Cells(r, 3).Value) & "").ToArray())
                    ' 118 is &H76, the second data byte, as it appears in the third written row.
                    Assert.Equal("118", CStr(ws.Cells(4, 13).Value))
                End Using
                ' A save that fails (the workbook made immutable, as when another program holds it)
                ' keeps its entry for the next one.
                queue.Add(New Data.LogData("Receive", Now, 4, 0, "0180A1B2", "00B", 67, "A5", "02", "05", 0, New List(Of Byte) From {8, &H76}))
                ' chattr +i sets the Linux immutable flag, which needs the right to change file
                ' attributes; then the save fails.
                Process.Start("chattr", "+i " & file).WaitForExit()
                Try
                    ' The failed save shows one modal form, and WriteLog returns False.
                    Assert.Equal(1, MainHarness.Answering(Of Form)(Sub() Assert.False(CBool(h.Call("WriteLog")))))
                Finally
                    ' The flag is cleared in the Finally, so the retry and the final delete can
                    ' touch the file.
                    Process.Start("chattr", "-i " & file).WaitForExit()
                End Try
                ' The entry kept from the failed save is written now, as channel 4 in row 5.
                Assert.True(CBool(h.Call("WriteLog")))
                Using xl As New OfficeOpenXml.ExcelPackage(New FileInfo(file))
                    Assert.Equal("4", CStr(xl.Workbook.Worksheets(1).Cells(5, 3).Value))
                End Using
            Finally
                IO.File.Delete(file)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub LoadConfiguration_ReplacesTheDataSetsRows()
        Dim file = Path.Combine(Here, "User", "mainA-replace.xml")
        Using h As New MainHarness
            Dim dts = h.Main.DtsPelsaFen
            ' The file is written before the changes below, so only a load that replaces rows can
            ' undo them.
            dts.WriteXml(file)
            Dim profiles = dts.Profile.Count
            ' An extra profile row, which the load must drop rather than merge.
            dts.Profile.AddProfileRow(dts.OrgByte(0), dts.FuncByte(0), "7E", "", False, False)
            dts.ReceiveChannel(0).SensorRow.EnOceanID = "0A0B0C0D"
            Try
                MainHarness.Answering(Of Form)(Sub() h.Main.LoadConfigurationToolStripMenuItem.PerformClick(), h.Reply(file))
                Assert.Equal(profiles, dts.Profile.Count)
                Assert.Equal(32, dts.ReceiveChannel.Count)
                Assert.NotEqual("0A0B0C0D", dts.ReceiveChannel(0).SensorRow.EnOceanID)
                ' The form's own channel list is rebuilt from the loaded rows, and it also comes
                ' back to 32 entries.
                Assert.Equal(32, h.Field(Of List(Of Data.ReceiveChannelData))("lstRecChnData").Count)
                ' With no port open, the confirmed sending asks for Init COM.
                Assert.Contains(h.Said, Function(s) s.Contains("Init COM"))
            Finally
                IO.File.Delete(file)
            End Try
        End Using
    End Sub

End Class
