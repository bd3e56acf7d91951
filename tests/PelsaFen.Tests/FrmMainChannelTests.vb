''' <summary>
''' frmMain's channel jobs (the Receive, Send and Actuator tabs), each run through its own code as
''' the program joins it, against the gateway stand-in on /dev/ttyUSB90 (see MainHarness). The
''' stand-in's taught sensor is an A5-02-05 temperature sensor, ID 0180A1B2, data 08 76 00 00
''' (about 21.5 °C). Each test puts the stand-in's registers back (Keeping); they use channels 20
''' and up, which other tests of the stand-in leave alone.
''' </summary>
Public Class FrmMainChannelTests

    ''' <summary>The receive block the stand-in's learn writes: func, type, manufacturer, ID, ..., org, status, DB0.., telegrams.</summary>
    Private Shared ReadOnly TaughtBlock As UShort() = {2, 5, &HB, &H180, &HA1B2, 0, 0, &HA5, 0, 8, &H76, 0, 0, 0, 0, 0, 0, 0, 0, 1}

    ''' <summary>
    ''' Start register of receive channel ch's block. Blocks begin at 200 and lie 20 registers
    ''' apart, so channel 23 starts at 200 + 20·22 = 640, and its offset 10, the temperature byte
    ''' DB1, is register 650.
    ''' </summary>
    Private Shared Function RecBlock(ch As Integer) As Integer
        Return 200 + 20 * (ch - 1)
    End Function

    ''' <summary>
    ''' Actuator blocks use the same spacing from 2000, so channel 22 starts at 2420. The tests read
    ''' offsets 0–5 as org, func, type, manufacturer and the two ID halves, offset 7 as position,
    ''' offset 8 as service flag and offset 10 as temperature in tenths.
    ''' </summary>
    Private Shared Function ActBlock(ch As Integer) As Integer
        Return 2000 + 20 * (ch - 1)
    End Function

    ''' <summary>The receive channel ch on the Receive tab, selected.</summary>
    Private Shared Function Receive(h As MainHarness, ch As Integer) As dtsPelsaFen.ReceiveChannelRow
        h.ShowTab("Receive")
        ' Position is zero-based while channel IDs start at 1, so channel 20 sits at position 19.
        ' This holds only while the binding lists the rows in ChanID order.
        h.Main.ReceiveChannelBindingSource.Position = ch - 1
        ' DoEvents lets the UI events queued by the tab switch and the position change run before
        ' the row is used.
        Application.DoEvents()
        ' The row is looked up by ChanID rather than taken from the binding's current item, so the
        ' assertions are made on the intended channel.
        Return h.Main.DtsPelsaFen.ReceiveChannel.First(Function(r) r.ChanID = ch)
    End Function

    ''' <summary>
    ''' Same steps as Receive, for the Send tab and its binding source.
    ''' </summary>
    Private Shared Function Send(h As MainHarness, ch As Integer) As dtsPelsaFen.SendChannelRow
        h.ShowTab("Send")
        h.Main.SendChannelBindingSource.Position = ch - 1
        Application.DoEvents()
        Return h.Main.DtsPelsaFen.SendChannel.First(Function(r) r.ChanID = ch)
    End Function

    ''' <summary>
    ''' Same steps as Receive, for the Actuator tab and its binding source.
    ''' </summary>
    Private Shared Function Actuator(h As MainHarness, ch As Integer) As dtsPelsaFen.ActuatorChannelRow
        h.ShowTab("Actuator")
        h.Main.ActuatorChannelBindingSource.Position = ch - 1
        Application.DoEvents()
        Return h.Main.DtsPelsaFen.ActuatorChannel.First(Function(r) r.ChanID = ch)
    End Function

    ''' <summary>The stand-in as if its learn had run on receive channel ch; the channel is then read.</summary>
    Private Shared Function Taught(h As MainHarness, ch As Integer) As dtsPelsaFen.ReceiveChannelRow
        ' Writes TaughtBlock into channel ch's registers in the state a learn would leave. Its
        ' 0x08 is DB0, the data-telegram learn bit, and its 0x76 is DB1, the temperature byte.
        h.Poke(RecBlock(ch), TaughtBlock)
        ' Writes a per-channel register pair whose pairs start at 20 and lie two apart, so channel
        ' 25 uses 68. Receive_ReadOnce expects the 67 written here to show as the RSSI text "-67".
        h.Poke(20 + 2 * (ch - 1), 1, 67)
        Dim rw = Receive(h, ch)
        ' Read once pulls the poked registers into the dataset. The wait ends only when the row is
        ' marked taught and exactly one value control, the temperature, has been built.
        h.Main.btReadOnce.PerformClick()
        Assert.True(MainHarness.WaitFor(Function() rw.IsTeachedIn AndAlso ValueTexts(h).Length = 1))
        Return rw
    End Function

    ''' <summary>The stand-in's actuator block of channel ch holding a device; the channel is then read.</summary>
    Private Shared Function TaughtActuator(h As MainHarness, ch As Integer) As dtsPelsaFen.ActuatorChannelRow
        ' Fills the actuator block laid out as in ActBlock: org 0xA5, func 2, type 5, manufacturer
        ' 0x00B and ID 0x0180/0xA1B2. It also puts position 40 at offset 7 and 215 at offset 10,
        ' which Actuator_ReadOnce reads back as 21.5 °C.
        h.Poke(ActBlock(ch), &HA5, 2, 5, &HB, &H180, &HA1B2, 0, 40, 0, &H13, 215)
        ' Actuator register pairs start at 84, so channel 24 uses 130. Its 70 is what
        ' Actuator_ReadOnce expects as the RSSI text "-70".
        h.Poke(84 + 2 * (ch - 1), 3, 70)
        Dim rw = Actuator(h, ch)
        h.Main.btReadOnceAct.PerformClick()
        ' Waits until the two ID registers, 0x0180 and 0xA1B2, have reached the transceiver row
        ' joined as "0180A1B2".
        Assert.True(MainHarness.WaitFor(Function() rw.IsTeachedIn AndAlso rw.TransceiverRow.EnoceanID = "0180A1B2"))
        Return rw
    End Function

    ''' <summary>Teach-in... with frmTeachIn set up by choose and confirmed, later forms handed to other.</summary>
    Private Shared Function TeachIn(button As Button, choose As Action(Of frmTeachIn), Optional other As Action(Of Form) = Nothing) As List(Of String)
        ' MainHarness.Dialogs runs the click and hands each form that opens to the handler. The
        ' tests compare its result with the type names of the forms seen, in order.
        Return MainHarness.Dialogs(Sub() button.PerformClick(),
                                   Sub(f)
                                       If TypeOf f Is frmTeachIn Then
                                           choose(CType(f, frmTeachIn))
                                           ' OK closes the teach-in form. Any later form, such as
                                           ' frmLearnMessage or frmProfile, goes to other when one
                                           ' is given and is otherwise left alone.
                                           CType(f, frmTeachIn).btOK.PerformClick()
                                       ElseIf other IsNot Nothing Then
                                           other(f)
                                       End If
                                   End Sub)
    End Function

    ''' <summary>An answer for frmProfile: manufacturer manu (its ID) and profile "ORG-FUNC-TYPE", then OK.</summary>
    Private Shared Function Choose(manu As String, profile As String) As Action(Of Form)
        ' The returned handler ignores every form but frmProfile, so it can be passed where
        ' several forms may open.
        Return Sub(f)
                   Dim p = TryCast(f, frmProfile)
                   If p Is Nothing Then Return
                   ' The manufacturer is found by its ManuValue code; "00B" is the entry the tests
                   ' show as "00B - EnOcean".
                   p.ManuBindingSource.Position = p.ManuBindingSource.Find("ManuValue", manu)
                   ' The profile position is the index, in the binding source's current view
                   ' order, of the row whose Name equals profile. It therefore follows any sort or
                   ' filter the form applies.
                   p.ProfileBindingSource.Position = p.ProfileBindingSource.Cast(Of DataRowView)().ToList().FindIndex(Function(v) Name(CType(v.Row, dtsPelsaFen.ProfileRow)) = profile)
                   p.btOK.PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' Builds the key from the related org, func and type rows, so A5, 02 and 05 give "A5-02-05".
    ''' </summary>
    Private Shared Function Name(p As dtsPelsaFen.ProfileRow) As String
        Return p.OrgByteRow.OrgByteValue & "-" & p.FuncByteRow.FuncByteValue & "-" & p.TypeByteValue
    End Function

    ''' <summary>Each shown value of the Receive tab as "title=text".</summary>
    Private Shared Function ValueTexts(h As MainHarness) As String()
        ' Entries follow flpRecData's control order. tbValue carries the unit, so a reading looks
        ' like "Temperature=21.5  °C".
        Return h.Main.flpRecData.Controls.OfType(Of ucRecValue)().Select(Function(u) u.lblValueTitle.Text & "=" & u.tbValue.Text).ToArray()
    End Function

    Private Shared Function SendBoxes(h As MainHarness) As String
        ' Reads the private list of send byte boxes through the harness. The boxes run from DB3
        ' down to DB0, so DB0 = 0x08 and DB1 = 0x76 show as "00 00 76 08".
        Return String.Join(" ", h.Field(Of List(Of TextBox))("lstSendTB").Select(Function(t) t.Text))
    End Function

    ''' <summary>Picks profile for the send channel ch through frmProfile (A5-02-05: no further dialog).</summary>
    Private Shared Function Simulate(h As MainHarness, ch As Integer, profile As String, Optional other As Action(Of Form) = Nothing) As List(Of String)
        ' The channel is selected first so that btEditSimSensor acts on it. frmProfile is answered
        ' with manufacturer 00B, and later forms such as frmNmb and frmData go to other.
        Send(h, ch)
        Return MainHarness.Dialogs(Sub() h.Main.btEditSimSensor.PerformClick(),
                                   Sub(f)
                                       If TypeOf f Is frmProfile Then Choose("00B", profile)(f) Else If other IsNot Nothing Then other(f)
                                   End Sub)
    End Function

    ''' <summary>
    ''' The boxes are sorted by Left because the Controls collection order need not match screen
    ''' order. Index 0 is then the leftmost box.
    ''' </summary>
    Private Shared Function Nuds(f As Form) As List(Of NumericUpDown)
        Return f.Controls.OfType(Of NumericUpDown)().OrderBy(Function(n) n.Left).ToList()
    End Function

#Region "Receive"

    <Fact>
    Public Sub Receive_TeachInAutomatic_LearnsTheSensorAndDecodesItsTemperature()
        Using h As New MainHarness
            ' The gateway port is opened before any button that talks to the gateway is pressed.
            h.OpenCom()
            h.Keeping(Sub()
                          Dim rw = Receive(h, 20)
                          ' Automatic teach-in shows frmLearnMessage after frmTeachIn. The
                          ' profile, ID and value then come from the block the gateway holds.
                          Assert.Equal({"frmTeachIn", "frmLearnMessage"}, TeachIn(h.Main.btEditSensor, Sub(f) f.rbTeachAuto.Checked = True))
                          ' If the wait fails, the message lists the value texts actually shown.
                          Assert.True(MainHarness.WaitFor(Function() rw.IsTeachedIn AndAlso ValueTexts(h).Length = 1), String.Join(",", ValueTexts(h)))
                          Assert.Equal("A5-02-05", Name(rw.SensorRow.ProfileRow))
                          Assert.Equal("0180A1B2", h.Main.SensorIDLongTextBox.Text)
                          ' On A5-02-05's inverted 0–40 °C scale, DB1 = 0x76 = 118 gives 40 −
                          ' 118·40/255 ≈ 21.5.
                          Assert.Equal("Temperature=21.5  °C", ValueTexts(h)(0))
                          Assert.True(h.Main.btWriteConfRec.Enabled)
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Receive_TeachInWithSmartAck_SetsTheSmartAckCoilAndLearns()
        Using h As New MainHarness
            h.OpenCom()
            h.Keeping(Sub()
                          Dim rw = Receive(h, 21)
                          Dim offered As Boolean
                          ' Whether the Smart Ack box is visible is captured as the form is set
                          ' up, before it is checked.
                          Assert.Equal({"frmTeachIn", "frmLearnMessage"}, TeachIn(h.Main.btEditSensor, Sub(f)
                                                                                                            offered = f.ckbSmartAck.Visible
                                                                                                            f.ckbSmartAck.Checked = True
                                                                                                        End Sub))
                          Assert.True(offered)
                          Assert.True(MainHarness.WaitFor(Function() rw.IsTeachedIn))
                          Assert.True(rw.HasSmartAck)
                          ' Channel 21's Smart Ack coil is 400 + 20, so coils start at 400 for
                          ' channel 1. It reads 1 after the teach-in.
                          Assert.Equal(New UShort() {1}, h.Run(ModbusScheduler.MB_COMMAND.READ_COIL, 400 + 20, 1))
                          ' Switches the coil back off so a later run starts with it cleared.
                          h.Run(ModbusScheduler.MB_COMMAND.WRITE_COIL, 400 + 20, 1, {0})
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Receive_TeachInManual_TakesTheIDAndTheProfileChosen()
        Using h As New MainHarness
            h.OpenCom()
            Dim rw = Receive(h, 22)
            ' Manual teach-in takes the typed ID and then asks for the profile through frmProfile,
            ' without a learn message.
            Assert.Equal({"frmTeachIn", "frmProfile"}, TeachIn(h.Main.btEditSensor, Sub(f)
                                                                                          f.rbTeachInManual.Checked = True
                                                                                          f.tbEnID.Text = "0180C3D4"
                                                                                      End Sub, Choose("00B", "A5-02-05")))
            Assert.Equal("0180C3D4", rw.SensorRow.EnOceanID)
            Assert.Equal("EnOcean", rw.SensorRow.ManufacturerRow.ManuTitle)
            Assert.Equal("A5-02-05", Name(rw.SensorRow.ProfileRow))
            ' A5-02-05 carries four data bytes, and the sensor row records that count.
            Assert.Equal(4, rw.SensorRow.NumberOfBytes)
            Assert.Equal({"Temperature"}, h.Main.flpRecData.Controls.OfType(Of ucRecValue)().Select(Function(u) u.lblValueTitle.Text))
            Assert.True(h.Main.btWriteConfRec.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Receive_Delete_ClearsTheChannelOnTheGateway()
        Using h As New MainHarness
            h.OpenCom()
            h.Keeping(Sub()
                          Dim rw = Taught(h, 23)
                          ' Delete asks nothing further, so only frmTeachIn opens.
                          Assert.Equal({"frmTeachIn"}, TeachIn(h.Main.btEditSensor, Sub(f) f.rbDelete.Checked = True))
                          Assert.False(rw.IsTeachedIn)
                          Assert.Equal(0, rw.SensorRow.ProfileRow.OrgByteRow.NumberOfDB)
                          ' After deletion the first five registers read func 0, type 0,
                          ' manufacturer 0x7FF and ID 0/0.
                          Assert.Equal(New UShort() {0, 0, &H7FF, 0, 0}, h.Regs(RecBlock(23), 5))
                          Assert.False(h.Main.btWriteConfRec.Enabled)
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Receive_WriteConfig_WritesProfileIDAndResponseChannel()
        Using h As New MainHarness
            h.OpenCom()
            h.Keeping(Sub()
                          Dim rw = Receive(h, 24)
                          rw.SensorRow.EnOceanID = "0180C3D4"
                          rw.SensorRow.ManufacturerRow = h.Main.DtsPelsaFen.Manufacturer.First(Function(m) m.ManuValue = "00B")
                          rw.ResponseChannel = 3
                          ' AddSensor is private, so it is invoked by name to give the row its
                          ' profile without going through frmProfile.
                          h.Call("AddSensor", rw, h.Main.DtsPelsaFen.Profile.First(Function(p) Name(p) = "A5-02-05"), False, True)
                          ' PerformClick raises Click only on an enabled button. The test skipped
                          ' the steps that would enable it, so it is enabled here by hand.
                          h.Main.btWriteConfRec.Enabled = True
                          h.Main.btWriteConfRec.PerformClick()
                          Assert.True(rw.IsConfSend)
                          ' The expected block is func 2, type 5, manufacturer 0x00B and ID
                          ' 0x0180/0xC3D4, then response channel 3 at offset 5 and org 0xA5 at
                          ' offset 7.
                          Assert.Equal(New UShort() {2, 5, &HB, &H180, &HC3D4, 3, 0, &HA5}, h.Regs(RecBlock(24), 8))
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Receive_ReadOnce_ShowsTheTelegramTheGatewayHolds()
        Using h As New MainHarness
            h.OpenCom()
            h.Keeping(Sub()
                          Taught(h, 25)
                          Assert.Equal("0180A1B2", h.Main.SensorIDLongTextBox.Text)
                          Assert.Equal("00B - EnOcean", h.Main.ManufactureTextBox.Text)
                          ' TaughtBlock's DB0..DB3 = 08 76 00 00 are shown reversed, with DB3
                          ' first.
                          Assert.Equal("00 00 76 08", String.Join(" ", h.Field(Of List(Of TextBox))("lstRecTB").Select(Function(t) t.Text)))
                          ' The RSSI text is waited for rather than checked at once, and the
                          ' failure message shows what appeared instead.
                          Assert.True(MainHarness.WaitFor(Function() h.Main.RSSIPegelTextBox.Text = "-67"), h.Main.RSSIPegelTextBox.Text)
                          Assert.Equal("1", h.Main.NumberTelegrammTextBox.Text)
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Receive_Poll_FollowsTheGatewayUntilUnchecked()
        Using h As New MainHarness
            h.OpenCom()
            h.Keeping(Sub()
                          Taught(h, 26)
                          h.Main.ckbPoll.Checked = True
                          ' The channel data list is zero-based, so index 25 is channel 26.
                          Assert.True(h.Field(Of List(Of Data.ReceiveChannelData))("lstRecChnData")(25).Register.Polling)
                          ' Sets DB1 to 0 on the gateway. With polling on, the display follows
                          ' without another read, and 0 on the inverted scale decodes to 40.0 °C.
                          h.Poke(RecBlock(26) + 10, 0)
                          Assert.True(MainHarness.WaitFor(Function() ValueTexts(h)(0) = "Temperature=40.0  °C"), ValueTexts(h)(0))
                          h.Main.ckbPoll.Checked = False
                          Assert.False(h.Field(Of List(Of Data.ReceiveChannelData))("lstRecChnData")(25).Register.Polling)
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Receive_ShowAll_ListsEveryChannel()
        Using h As New MainHarness
            h.OpenCom()
            h.Keeping(Sub()
                          Taught(h, 27)
                          ' Switches to expert mode before the all-channel view is opened.
                          h.Main.ExpertToolStripMenuItem.PerformClick()
                          Dim rows As List(Of ucRecData) = Nothing
                          Assert.Equal({"frmAll"}, MainHarness.Dialogs(Sub() h.Main.btShowAll.PerformClick(),
                                                                        Sub(f)
                                                                            ' The rows are captured while the form is open, and
                                                                            ' the form is then closed so the dialog run ends.
                                                                            rows = CType(f, frmAll).flpData.Controls.OfType(Of ucRecData)().ToList()
                                                                            f.Close()
                                                                        End Sub))
                          ' Expects one row per receive channel, 32 in all, with channel 27
                          ' carrying the taught ID.
                          Assert.Equal(32, rows.Count)
                          Assert.Contains(rows, Function(u) u.lblChanID.Text = "27" AndAlso u.lblEnOceanID.Text = "0180A1B2")
                      End Sub)
        End Using
    End Sub

#End Region

#Region "Send"

    <Fact>
    Public Sub Send_PickProfile_ShowsItsValuesToSet()
        Using h As New MainHarness
            h.OpenCom()
            ' A5-02-05 needs no byte entry, so frmProfile is the only dialog.
            Assert.Equal({"frmProfile"}, Simulate(h, 20, "A5-02-05"))
            Dim rw = h.Main.DtsPelsaFen.SendChannel.First(Function(r) r.ChanID = 20)
            Assert.Equal("A5-02-05", Name(rw.SimulSensorRow.ProfileRow))
            Assert.Equal(4, rw.SimulSensorRow.NumberOfBytes)
            Dim uc = h.Main.flpSendData.Controls.OfType(Of ucSendValue)().Single()
            Assert.Equal("Temperature", uc.lblValueTitle.Text)
            ' The Temperature control's upper bound is the end of the profile's 0–40 °C range.
            Assert.Equal(40D, uc.nudValue.Maximum)
            Assert.True(h.Main.btTeachInSend.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Send_PickRawProfile_AsksForByteCountAndBytes()
        Using h As New MainHarness
            h.OpenCom()
            ' The raw profile D2-00-00 leads on to frmNmb for the byte count (3) and then to
            ' frmData for the bytes themselves.
            Dim seen = Simulate(h, 21, "D2-00-00", Sub(f)
                                                      If TypeOf f Is frmNmb Then
                                                          CType(f, frmNmb).nudID.Value = 3
                                                          CType(f, frmNmb).btOK.PerformClick()
                                                      ElseIf TypeOf f Is frmData Then
                                                          Dim n = Nuds(f)
                                                          ' Nuds orders the boxes left to right, so 0x11, 0x22
                                                          ' and 0x33 appear in that order in the send boxes.
                                                          n(0).Value = &H11 : n(1).Value = &H22 : n(2).Value = &H33
                                                          CType(f, frmData).btOK.PerformClick()
                                                      End If
                                                  End Sub)
            Assert.Equal({"frmProfile", "frmNmb", "frmData"}, seen)
            Dim rw = h.Main.DtsPelsaFen.SendChannel.First(Function(r) r.ChanID = 21)
            Assert.Equal(3, rw.SimulSensorRow.NumberOfBytes)
            Assert.Equal("11 22 33", SendBoxes(h))
            Assert.True(h.Field(Of GroupBox)("grpSendData").Visible)
            ' With raw data the data group is shown and sending a teach-in stays disabled.
            Assert.False(h.Main.btTeachInSend.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Send_SetValueAndCalculate_ComposesTheDataBytes()
        Using h As New MainHarness
            h.OpenCom()
            h.Main.ExpertToolStripMenuItem.PerformClick()
            Simulate(h, 22, "A5-02-05")
            h.Main.flpSendData.Controls.OfType(Of ucSendValue)().Single().nudValue.Value = 21.5D
            ' Calculate maps the value back to a byte: (40 − 21.5)·255/40 ≈ 117.9, which rounds to
            ' 118 = 0x76 in DB1, with DB0 = 0x08.
            h.Main.btCalcSendData.PerformClick()
            Assert.Equal("00 00 76 08", SendBoxes(h))
        End Using
    End Sub

    <Fact>
    Public Sub Send_EnterDataByHand_SetsTheValuesFromTheBytes()
        Using h As New MainHarness
            h.OpenCom()
            h.Main.ExpertToolStripMenuItem.PerformClick()
            Simulate(h, 23, "A5-02-05")
            Assert.Equal({"frmData"}, MainHarness.Dialogs(Sub() h.Main.btSendManual.PerformClick(),
                                                           Sub(f)
                                                               ' Left to right the boxes are DB3..DB0, so DB1 is
                                                               ' set to 0 and DB0 to 0x08, the data-telegram learn
                                                               ' bit.
                                                               Dim n = Nuds(f)
                                                               n(2).Value = 0 : n(3).Value = 8
                                                               CType(f, frmData).btOK.PerformClick()
                                                           End Sub))
            ' DB1 = 0 decodes to 40 °C on the inverted scale and is written back into the value
            ' control.
            Assert.Equal(40D, h.Main.flpSendData.Controls.OfType(Of ucSendValue)().Single().nudValue.Value)
            Assert.Equal("00 00 00 08", SendBoxes(h))
        End Using
    End Sub

    <Fact>
    Public Sub Send_Send_WritesTheTelegramAndTriggersIt()
        Using h As New MainHarness
            h.OpenCom()
            h.Keeping(Sub()
                          Simulate(h, 24, "A5-02-05")
                          h.Main.flpSendData.Controls.OfType(Of ucSendValue)().Single().nudValue.Value = 21.5D
                          ' btWriteReg writes the composed telegram to the channel's send block
                          ' and triggers it.
                          h.Main.btWriteReg.PerformClick()
                          Dim rw = h.Main.DtsPelsaFen.SendChannel.First(Function(r) r.ChanID = 24)
                          Assert.True(rw.IsConfSend)
                          ' Send blocks start at 1000 + 20·(ch − 1), so channel 24 starts at 1460.
                          ' From offset 2 the test expects 0, org 0xA5 at offset 3, 0 at offset 4,
                          ' then DB0..DB3 = 08 76 00 00.
                          Assert.Equal(New UShort() {0, &HA5, 0, 8, &H76, 0, 0}, h.Regs(1000 + 20 * 23 + 2, 7))
                          ' Offsets 18 and 19 both read 1 once the send has been triggered.
                          Assert.Equal(New UShort() {1, 1}, h.Regs(1000 + 20 * 23 + 18, 2))
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Send_TeachIn_WritesTheTeachInTelegramAndTriggersIt()
        Using h As New MainHarness
            h.OpenCom()
            h.Keeping(Sub()
                          Simulate(h, 25, "A5-02-05")
                          h.Main.btTeachInSend.PerformClick()
                          ' After org 0xA5 and the 0 at offset 4 comes a 4BS teach-in in EEP
                          ' layout. DB0 0x80 has the learn bit clear and the type bit set, and DB1
                          ' 0x0B is the manufacturer's low byte. DB2 holds type 5 shifted left 3
                          ' and DB3 holds func 2 shifted left 2, both with zero high bits from
                          ' manufacturer 0x00B and type 5.
                          Assert.Equal(New UShort() {&HA5, 0, 128, &HB, 5 << 3, 2 << 2}, h.Regs(1000 + 20 * 24 + 3, 6))
                          Assert.Equal(New UShort() {1, 1}, h.Regs(1000 + 20 * 24 + 18, 2))
                      End Sub)
        End Using
    End Sub

#End Region

#Region "Actuator"

    <Fact>
    Public Sub Actuator_TeachInAutomatic_LearnsTheDevice()
        Using h As New MainHarness
            h.OpenCom()
            h.Keeping(Sub()
                          Dim rw = Actuator(h, 20)
                          ' Same automatic flow as on the Receive tab, started from btEditAct.
                          Assert.Equal({"frmTeachIn", "frmLearnMessage"}, TeachIn(h.Main.btEditAct, Sub(f) f.rbTeachAuto.Checked = True))
                          Assert.True(MainHarness.WaitFor(Function() rw.IsTeachedIn AndAlso rw.TransceiverRow.EnoceanID = "0180A1B2"))
                          Assert.Equal("A5-02-05", Name(rw.TransceiverRow.ProfileRow))
                          Assert.True(h.Main.btTeachInAct.Enabled)
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Actuator_TeachInManual_TakesTheIDWithTheEnOceanNAProfile()
        Using h As New MainHarness
            h.OpenCom()
            Dim rw = Actuator(h, 21)
            ' For actuators, manual teach-in asks for no profile. The device gets the EnOcean
            ' manufacturer and a profile whose type title is "NA".
            Assert.Equal({"frmTeachIn"}, TeachIn(h.Main.btEditAct, Sub(f)
                                                                       f.rbTeachInManual.Checked = True
                                                                       f.tbEnID.Text = "0180C3D4"
                                                                   End Sub))
            Assert.Equal("0180C3D4", rw.TransceiverRow.EnoceanID)
            Assert.Equal("EnOcean", rw.TransceiverRow.ManufacturerRow.ManuTitle)
            Assert.Equal("NA", rw.TransceiverRow.ProfileRow.TypeByteTitle)
            Assert.True(h.Main.btTeachInAct.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Actuator_Delete_ClearsTheChannelOnTheGateway()
        Using h As New MainHarness
            h.OpenCom()
            h.Keeping(Sub()
                          Dim rw = TaughtActuator(h, 22)
                          Assert.Equal({"frmTeachIn"}, TeachIn(h.Main.btEditAct, Sub(f) f.rbDelete.Checked = True))
                          Assert.False(rw.IsTeachedIn)
                          ' The cleared actuator block has org, func and type 0, manufacturer
                          ' 0x7FF, and zeros for the ID halves and offset 6.
                          Assert.Equal(New UShort() {0, 0, 0, &H7FF, 0, 0, 0}, h.Regs(ActBlock(22), 7))
                          Assert.False(h.Main.btTeachInAct.Enabled)
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Actuator_WriteProfile_WritesProfileManufacturerAndID()
        Using h As New MainHarness
            h.OpenCom()
            h.Keeping(Sub()
                          Dim rw = Actuator(h, 23)
                          rw.TransceiverRow.EnoceanID = "0180C3D4"
                          ' AddTrans is private, so it is called by name to set the profile
                          ' directly. The manufacturer is assigned after it.
                          h.Call("AddTrans", rw, h.Main.DtsPelsaFen.Profile.First(Function(p) Name(p) = "A5-02-05"), False)
                          rw.TransceiverRow.ManufacturerRow = h.Main.DtsPelsaFen.Manufacturer.First(Function(m) m.ManuValue = "00B")
                          ' As with btWriteConfRec, the button is enabled by hand so that
                          ' PerformClick raises Click.
                          h.Main.btTeachInAct.Enabled = True
                          h.Main.btTeachInAct.PerformClick()
                          Assert.True(rw.IsTeachedIn)
                          ' The expected block is org 0xA5, func 2, type 5, manufacturer 0x00B and
                          ' ID halves 0x0180 and 0xC3D4.
                          Assert.Equal(New UShort() {&HA5, 2, 5, &HB, &H180, &HC3D4}, h.Regs(ActBlock(23), 6))
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Actuator_ReadOnce_ShowsWhatTheGatewayHolds()
        Using h As New MainHarness
            h.OpenCom()
            h.Keeping(Sub()
                          Dim rw = TaughtActuator(h, 24)
                          Assert.Equal("0180A1B2", h.Main.tbEnOcAct.Text)
                          ' Offset 10 holds tenths of a degree, so 215 gives 21.5.
                          Assert.Equal(21.5, rw.TransceiverRow.Temperature)
                          ' The 40 at offset 7 appears as the set position.
                          Assert.Equal(40D, h.Main.SetPositionNumericUpDown.Value)
                          Assert.True(MainHarness.WaitFor(Function() h.Main.tbRSSIAct.Text = "-70"), h.Main.tbRSSIAct.Text)
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Actuator_Poll_FollowsTheGatewayUntilUnchecked()
        Using h As New MainHarness
            h.OpenCom()
            h.Keeping(Sub()
                          TaughtActuator(h, 25)
                          h.Main.ckbPollAct.Checked = True
                          Assert.True(h.Field(Of List(Of Data.ActChannelData))("lstActChnData")(24).Register.Polling)
                          ' Writes 180 tenths to the temperature register; polling then brings it
                          ' to the display as 18 °C.
                          h.Poke(ActBlock(25) + 10, 180)
                          Assert.True(MainHarness.WaitFor(Function() h.Main.TemperatureTextBox.Text = "18 °C"), h.Main.TemperatureTextBox.Text)
                          h.Main.ckbPollAct.Checked = False
                          Assert.False(h.Field(Of List(Of Data.ActChannelData))("lstActChnData")(24).Register.Polling)
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Actuator_SetPositionAndServiceFlag_SendWritesThem()
        Using h As New MainHarness
            h.OpenCom()
            h.Keeping(Sub()
                          TaughtActuator(h, 26)
                          Assert.True(h.Main.SetPositionNumericUpDown.Visible AndAlso h.Main.FlagTitleComboBox.Visible)
                          h.Main.SetPositionNumericUpDown.Value = 75
                          h.Main.FlagTitleComboBox.SelectedIndex = 1
                          ' Leaving the two boxes hands their values to the channel.
                          h.Main.SetPositionNumericUpDown.DataBindings(0).WriteValue()
                          h.Main.FlagTitleComboBox.DataBindings(0).WriteValue()
                          ' The expected register value is the FlagValue of the row behind the
                          ' chosen item, not the list index 1.
                          Dim flag = CType(CType(h.Main.FlagTitleComboBox.SelectedItem, DataRowView).Row, dtsPelsaFen.ServiceFlagsRow).FlagValue
                          h.Main.btSendAct.PerformClick()
                          ' Position 75 lands at offset 7 and the flag value at offset 8.
                          Assert.Equal(New UShort() {75, CUShort(flag)}, h.Regs(ActBlock(26) + 7, 2))
                      End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Actuator_ShowAll_ListsEveryChannel()
        Using h As New MainHarness
            h.OpenCom()
            h.Keeping(Sub()
                          TaughtActuator(h, 27)
                          h.Main.ExpertToolStripMenuItem.PerformClick()
                          Dim rows As List(Of ucActData) = Nothing
                          Assert.Equal({"frmAll"}, MainHarness.Dialogs(Sub() h.Main.btShowAllAct.PerformClick(),
                                                                        Sub(f)
                                                                            ' The rows are captured, then the form is closed so
                                                                            ' the dialog run returns.
                                                                            rows = CType(f, frmAll).flpData.Controls.OfType(Of ucActData)().ToList()
                                                                            f.Close()
                                                                        End Sub))
                          ' Expects one row per actuator channel, 32 in all, with channel 27
                          ' carrying the taught ID.
                          Assert.Equal(32, rows.Count)
                          Assert.Contains(rows, Function(u) u.lblChanID.Text = "27" AndAlso u.lblEnOceanID.Text = "0180A1B2")
                      End Sub)
        End Using
    End Sub

#End Region

End Class
