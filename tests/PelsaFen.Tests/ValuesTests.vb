' Channel data (Data/*.vb), Values and ucSendValue as frmMain joins them (CreateChan, AddSensor,
' UpdateValues, EditSimSensor, AddUcSendVal, ComposeAllValues, btSend_Click), on the rows of
' XML/dts.xml. Telegrams are written first byte first.
Public Class ValuesTests

    ''' <summary>frmMain's data set, channel data lists, value controls and Values.</summary>
    Private Class Main
        ''' <summary>
        ''' The data set, channel data, row-to-control map and Values share these instances, so a
        ''' row changed through one is seen by all.
        ''' </summary>
        Public ReadOnly Dts As New dtsPelsaFen()
        Public ReadOnly Rec As New List(Of Global.PelsaFen.Data.ReceiveChannelData)
        Public ReadOnly Send As New List(Of Global.PelsaFen.Data.SendChannelData)
        ''' <summary>
        ''' Maps each bound value row to its control; Panel refills it, and Compose and Control read
        ''' it.
        ''' </summary>
        Public ReadOnly Dict As New Dictionary(Of dtsPelsaFen.ValueRow, ucSendValue)
        Public ReadOnly Value As Values

        ''' <summary>
        ''' Channel data are built one per row in table order, and Receive finds a channel's data at
        ''' ChanID - 1, which relies on IDs 1, 2, … in row order.
        ''' </summary>
        Public Sub New()
            HelpersSmallEd.FormX.Fill(HelpersSmallEd.FormX.DataFile(Dts, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "XML", "dts.xml")))
            Dim logs As New EventQueue(Of Global.PelsaFen.Data.LogData)(100, New Object)
            ' There is no scheduler: whatever the channel data hand to this callback completes at
            ' once on the calling thread through the transaction's own callbackResult.
            Dim callback As Action(Of Global.PelsaFen.ModbusScheduler.Transaction) = Sub(t) t.callbackResult.Invoke(t)
            For Each rw In Dts.ReceiveChannel
                Rec.Add(New Global.PelsaFen.Data.ReceiveChannelData(rw, logs, callback, Dts.Manufacturer))
            Next
            For Each rw In Dts.SendChannel
                Send.Add(New Global.PelsaFen.Data.SendChannelData(rw, callback))
            Next
            Value = New Values(Dts, Rec, Send, Dict)
        End Sub

        ''' <summary>
        ''' Splits an EEP such as "A5-02-05" into org, func and type and returns the matching
        ''' profile row; First throws if there is none.
        ''' </summary>
        Public Function Profile(eep As String) As dtsPelsaFen.ProfileRow
            Dim p = eep.Split("-"c)
            Return Dts.Profile.First(Function(r) r.OrgByteRow.OrgByteValue = p(0) AndAlso r.FuncByteRow.FuncByteValue = p(1) AndAlso r.TypeByteValue = p(2))
        End Function

        ''' <summary>AddSensor (manual) and the first channel's row.</summary>
        Public Function AddSensor(eep As String) As dtsPelsaFen.ReceiveChannelRow
            Dim rwChan = Dts.ReceiveChannel(0)
            Dim rwProfile = Profile(eep)
            rwChan.SensorRow.ProfileRow = rwProfile
            ' NumberOfBytes and InitData both use the org's data byte count, so the buffer matches
            ' the telegram length before the values are generated.
            rwChan.SensorRow.NumberOfBytes = rwProfile.OrgByteRow.NumberOfDB
            Rec(0).InitData(CInt(rwProfile.OrgByteRow.NumberOfDB))
            Value.GenerateSensorValues(rwChan)
            Return rwChan
        End Function

        ''' <summary>The receive register reports a telegram of the channel's profile.</summary>
        Public Sub Receive(rwChan As dtsPelsaFen.ReceiveChannelRow, status As Byte, newProfile As Boolean, ParamArray telegram As Byte())
            Dim p = rwChan.SensorRow.ProfileRow
            ' The register lists the data bytes last telegram byte first.
            Dim args As New Global.PelsaFen.SensorInfo.DataArgs(rwChan.ChanID, Enumerable.Reverse(telegram).ToList(), status,
                New Global.PelsaFen.SensorInfo.Profile(p.OrgByteRow.OrgByteValue, p.FuncByteRow.FuncByteValue, p.TypeByteValue, newProfile, False), Nothing)
            Dim reg = Rec(rwChan.ChanID - 1).Register
            ' OnDataReady is non-public on BaseRegister, so it is called by reflection; this runs
            ' the channel data's DataReady handler as after a real read.
            GetType(BaseRegister(Of dtsPelsaFen.ReceiveChannelRow)).GetMethod("OnDataReady", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                .Invoke(reg, New Object() {reg, args})
        End Sub

        ''' <summary>UpdateValues for a sensor: new values when NU changed, then each value calculated.</summary>
        Public Function Update(rwChan As dtsPelsaFen.ReceiveChannelRow) As dtsPelsaFen.ValueRow()
            ' When the last telegram changed NU, the value rows are rebuilt for the new function
            ' set before they are calculated.
            If Rec(0).IsNUChanged() Then
                Value.DeleteSensorValues(rwChan)
                Value.GenerateSensorValues(rwChan)
            End If
            Dim rows = Values(rwChan.SensorRow.GetMapDeviceValueRows())
            For Each rwVal In rows
                Rec(0).CalculateValue(rwVal, DEVICE.SENSOR)
            Next
            Return rows
        End Function

        ''' <summary>EditSimSensor (OK, not D1/D2) for the first send channel; returns the button's visibility.</summary>
        Public Function AddSimSensor(eep As String, button As Boolean) As Boolean
            Dim rwChan = Dts.SendChannel(0)
            Dim rwProfile = Profile(eep)
            rwChan.SimulSensorRow.ProfileRow = rwProfile
            rwChan.SimulSensorRow.NumberOfBytes = rwProfile.OrgByteRow.NumberOfDB
            ' Values are generated before InitData; the Boolean returned is whether the button is
            ' shown.
            Dim visible = Value.GenerateSimSensorValues(rwChan, button)
            Send(0).InitData(CInt(rwProfile.OrgByteRow.NumberOfDB))
            Return visible
        End Function

        ''' <summary>AddUcSendVal: one prepared control per value, then Init.</summary>
        Public Function Panel() As List(Of ucSendValue)
            Dim bs As New BindingSource(Dts, "Value")
            ' Only the values of the first send channel's first map row are bound, one control
            ' each.
            bs.Filter = "MapDevValID = " & Dts.SendChannel(0).SimulSensorRow.GetMapDeviceValueRows()(0).MapDevValID
            Dict.Clear()
            Dim lst As New List(Of ucSendValue)
            For i As Integer = 0 To bs.Count - 1
                Dim uc As New ucSendValue(Value)
                ' The designer binding sources are Friend, so they are set through Part.
                Part(Of BindingSource)(uc, "srcMain").DataSource = Dts
                Part(Of BindingSource)(uc, "ValueBindingSource").DataSource = bs(i)
                Dim rwVal = HelpersSmallEd.BindingSourceX.At(Of dtsPelsaFen.ValueRow)(bs, i)
                Dict.Add(rwVal, uc)
                Send(0).PrepareValue(uc, rwVal)
                lst.Add(uc)
            Next
            ' Init runs only after every control is prepared and in Dict, and changed is cleared
            ' afterwards, so each test starts from untouched controls.
            For Each uc In lst
                uc.Init()
            Next
            For Each uc In lst
                uc.changed = False
            Next
            Return lst
        End Function

        ''' <summary>ComposeAllValues; returns the telegram.</summary>
        Public Function Compose() As Byte()
            Dim rwChan = Dts.SendChannel(0)
            ' ClearData empties the buffer, each value is written in place, ResetOffsets follows,
            ' and SetNoLearnTelegram then sets the data bit for the org; a second Compose starts
            ' from an empty buffer again.
            Send(0).ClearData()
            For Each rwVal In SimValues()
                Send(0).ComposeValue(Dict(rwVal), rwVal)
            Next
            Send(0).ResetOffsets()
            Send(0).SetNoLearnTelegram(rwChan.SimulSensorRow.ProfileRow.OrgByteRow.OrgByteValue)
            Return Telegram(Send(0))
        End Function

        Public Function SimValues() As dtsPelsaFen.ValueRow()
            Return Values(Dts.SendChannel(0).SimulSensorRow.GetMapDeviceValueRows())
        End Function

        Public Function Control(title As String) As ucSendValue
            Return Dict.First(Function(kv) kv.Key.ValueTitle = title).Value
        End Function

        Public Shared Function Values(rows As dtsPelsaFen.MapDeviceValueRow()) As dtsPelsaFen.ValueRow()
            ' Only the first map row's values count, and an empty array is returned when there is
            ' no map row.
            Return If(rows.Length = 0, New dtsPelsaFen.ValueRow() {}, rows(0).GetValueRows())
        End Function

        Public Shared Function Titles(rows As IEnumerable(Of dtsPelsaFen.ValueRow)) As String()
            Return rows.Select(Function(r) r.ValueTitle).ToArray()
        End Function

        Public Shared Function Telegram(data As Global.PelsaFen.Data.SendChannelData) As Byte()
            ' GetData holds the last telegram byte first, so reversing it gives the
            ' first-byte-first order the asserts use.
            Return Enumerable.Reverse(data.GetData()).ToArray()
        End Function
    End Class

    ''' <summary>A designer member of the control (Friend, so not reachable by name from here).</summary>
    Private Shared Function Part(Of T)(uc As ucSendValue, name As String) As T
        ' Looks up the non-public instance property by name and casts it; a wrong name or type
        ' fails only at run time.
        Return CType(GetType(ucSendValue).GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(uc), T)
    End Function

    Private Shared Function Combo(uc As ucSendValue) As ComboBox
        Return Part(Of ComboBox)(uc, "cbEnum")
    End Function

    Private Shared Function Nud(uc As ucSendValue) As NumericUpDown
        Return Part(Of NumericUpDown)(uc, "nudValue")
    End Function

    Private Shared Function Box(uc As ucSendValue) As CheckBox
        Return Part(Of CheckBox)(uc, "ckbAvail")
    End Function

    Private Shared Function Text(rows As IEnumerable(Of dtsPelsaFen.ValueRow), title As String) As String
        Return rows.Single(Function(r) r.ValueTitle = title).ValueText
    End Function

    ' --- bit fields ---

    <Fact>
    Public Sub EnumFieldsAreReadMostSignificantBitFirstAndPickTheEnumTRowHoldingTheRawValue()
        Dim m As New Main()
        Dim rwChan = m.AddSensor("F6-02-01")
        ' Rocker 1st action: bits 0-2, energy bow: bit 3, rocker 2nd action: bits 4-6, its availability: bit 7.
        m.Receive(rwChan, &H30, False, &H53)
        Dim rows = m.Update(rwChan)

        Assert.Equal("Button BI", Text(rows, "Rocker 1st action"))
        Assert.Equal("pressed", Text(rows, "Energy bow"))
        Assert.Equal("Button AO", Text(rows, "Rocker 2nd action"))
    End Sub

    <Fact>
    Public Sub FieldsAreWrittenInPlaceAndRefusedWhenTooWideOrPastTheEnd()
        Dim m As New Main()
        m.AddSimSensor("F6-02-01", True)
        m.Panel()
        Combo(m.Control("Rocker 1st action")).SelectedIndex = 3     ' Button BO: 3
        Combo(m.Control("Energy bow")).SelectedIndex = 1            ' pressed: 1
        Combo(m.Control("Rocker 2nd action")).SelectedIndex = 1     ' Button AO: 1, available: bit 7 set
        ' Read from the left, 011 for BO, 1 for pressed, 001 for AO and 1 for available give 0111
        ' 0011 = &H73.
        Assert.Equal({CByte(&H73)}, m.Compose())

        ' A raw value of 8 does not fit the 3 bits of rocker 1st action: the field stays 0.
        Dim bo = m.Dts.EnumT.Single(Function(r) r.EnumFuncRow.FunctionTitle = "Rocker 1st action" AndAlso r.Value = "Button BO")
        bo.RangeMin = 8UI
        bo.RangeMax = 8UI
        ' With the field left at 000, the byte becomes 0001 0011 = &H13.
        Assert.Equal({CByte(&H13)}, m.Compose())

        ' The 4BS data bit (bit 28) lies past the end of a one-byte telegram.
        m.Send(0).SetNoLearnTelegram("A5")
        ' Bit 28 would fall in a fourth byte, so setting it on this one-byte buffer leaves &H13 as
        ' it was.
        Assert.Equal({CByte(&H13)}, Main.Telegram(m.Send(0)))
    End Sub

    ' --- CalculateValue ---

    <Theory>
    <InlineData("A5-02-05", "Temperature", &H0, &H33, "32.0  °C")>    ' bits 16-23, raw 255..0 to 0..40 °C, step 0.1
    <InlineData("A5-20-01", "Current value", &H32, &H0, "50  %")>     ' bits 0-7, raw 0..100 to 0..100 %, step 1
    Public Sub LinearFunctionScalesTheRawValueWithTheDecimalsOfItsIncrementAndItsUnit(eep As String, title As String, db3 As Integer, db1 As Integer, expected As String)
        Dim m As New Main()
        Dim rwChan = m.AddSensor(eep)
        ' Bytes run DB3, DB2, DB1, DB0, and &H8 in DB0 is bit 28, the data bit; for the
        ' temperature, raw &H33 = 51 on the inverted scale gives (255 - 51) / 255 × 40 = 32.0, and
        ' for the valve, raw &H32 = 50 gives 50.
        m.Receive(rwChan, 0, False, db3, 0, db1, &H8)

        ' The text carries one decimal for step 0.1 and none for step 1, then two spaces and the
        ' unit.
        Assert.Equal(expected, Text(m.Update(rwChan), title))
    End Sub

    <Fact>
    Public Sub FunctionIsAvailableOnlyWhileItsAvailFuncRowsAreMet()
        Dim m As New Main()
        Dim rwChan = m.AddSensor("F6-02-01")
        m.Receive(rwChan, &H30, False, &H52)     ' bit 7 clear: rocker 2nd action not available
        Dim rows = m.Update(rwChan)
        Dim second = rows.Single(Function(r) r.ValueTitle = "Rocker 2nd action")

        Assert.False(second.Avail)
        ' CalculateValue returns False for a value whose availability conditions are not met.
        Assert.False(m.Rec(0).CalculateValue(second, DEVICE.SENSOR))
        Assert.All(rows.Where(Function(r) r IsNot second), Sub(r) Assert.True(r.Avail))

        ' No Update follows: the DataReady path alone recalculates, and the second action becomes
        ' available again.
        m.Receive(rwChan, &H30, False, &H53)     ' bit 7 set
        Assert.True(second.Avail)
        Assert.Equal("Button AO", second.ValueText)
    End Sub

    ' --- ReceiveChannelData ---

    <Fact>
    Public Sub ValidTelegramUpdatesValuesAndRaisesDataReadyWhileInvalidOneEmptiesTheData()
        Dim m As New Main()
        Dim rwChan = m.AddSensor("A5-02-05")
        Dim ready As Integer = 0
        AddHandler m.Rec(0).DataReady, Sub(s, e) ready += 1
        Dim temperature = Main.Values(rwChan.SensorRow.GetMapDeviceValueRows()).Single()

        ' With the data bit set there is one DataReady, the temperature is computed, and the
        ' status byte is stored.
        m.Receive(rwChan, &H30, False, 0, 0, &H33, &H8)
        Assert.Equal(1, ready)
        Assert.Equal("32.0  °C", temperature.ValueText)
        Assert.Equal(CByte(&H30), m.Rec(0).GetStatusByte())

        m.Receive(rwChan, 0, False, 0, 0, &H66, &H0)   ' data bit clear: a teach-in telegram
        ' No DataReady is raised and the data are emptied, while the value text and status byte
        ' keep the earlier telegram's results.
        Assert.Equal(1, ready)
        Assert.Empty(m.Rec(0).GetData())
        Assert.Equal("32.0  °C", temperature.ValueText)
        Assert.Equal(CByte(&H30), m.Rec(0).GetStatusByte())
    End Sub

    <Fact>
    Public Sub TelegramOfANewProfileRaisesNewProfileInsteadOfDataReady()
        Dim m As New Main()
        Dim rwChan = m.AddSensor("A5-02-05")
        Dim ready As Integer = 0, newProfile As Integer = 0
        AddHandler m.Rec(0).DataReady, Sub(s, e) ready += 1
        AddHandler m.Rec(0).NewProfile, Sub(s, e) newProfile += 1

        ' Marked as a new profile, the telegram raises only NewProfile and leaves the value
        ' uncalculated, with empty text.
        m.Receive(rwChan, 0, True, 0, 0, &H33, &H8)

        Assert.Equal({0, 1}, {ready, newProfile})
        Assert.Equal("", Main.Values(rwChan.SensorRow.GetMapDeviceValueRows()).Single().ValueText)
    End Sub

    ' --- SendChannelData ---

    <Fact>
    Public Sub PreparedEnumChoiceAndLinearValueAreComposedIntoTheTelegram()
        Dim m As New Main()
        m.AddSimSensor("A5-20-01", False)
        m.Panel()
        Dim rcu = m.Control("Temperature from RCU")
        ' The control's range and decimals come from the linear function: 0 to 40 with one decimal
        ' place.
        Assert.Equal({0D, 40D, 1D}, {Nud(rcu).Minimum, Nud(rcu).Maximum, CDec(Nud(rcu).DecimalPlaces)})
        Nud(m.Control("Valve position")).Value = 50D         ' bits 0-7: 50
        Nud(rcu).Value = 20D                                  ' bits 8-15: 20 °C of 0..40 is raw 127.5, written 128
        Combo(m.Control("Summer bit")).SelectedIndex = 1      ' bit 20: true
        ' Valve position is available (bit 21 = 0); the set point is not.
        Assert.Equal(New Byte() {&H32, &H80, &H8, &H8}, m.Compose())
    End Sub

    <Theory>
    <InlineData("A5-02-05", "0000FF08")>    ' 4BS: bit 28 (temperature 0 °C is raw 255)
    <InlineData("D5-00-01", "08")>          ' 1BS: bit 4 (contact open is 0)
    Public Sub ComposedTelegramCarriesTheDataBit(eep As String, expected As String)
        Dim m As New Main()
        m.AddSimSensor(eep, False)
        m.Panel()

        ' BitConverter gives dash-separated hex, which is joined here to compare with the expected
        ' string.
        Assert.Equal(expected, BitConverter.ToString(m.Compose()).Replace("-", ""))
    End Sub

    <Theory>
    <InlineData("F6-02-01", True, "30")>     ' NU-1 and NU-0: the button decides; T21-1
    <InlineData("F6-02-01", False, "20")>
    <InlineData("D5-00-01", True, "00")>     ' no commands: status byte unchanged
    Public Sub SendChannelSetsNUAndT21FromTheProfileCommands(eep As String, button As Boolean, status As String)
        Dim m As New Main()
        m.AddSimSensor(eep, Not button)
        Dim reg = m.Send(0).Register
        ' SendChannel is given a device and a scheduler built on a new, unopened SerialPort, and
        ' StartMB is never called.
        reg.AddDevice(0, New mbDevice(1, 1000, 0))
        reg.InitModbus(New Global.PelsaFen.ModbusScheduler.ModbusScheduler(New Dictionary(Of Integer, mbDevice), True, New IO.Ports.SerialPort()))

        m.Send(0).SendChannel(button)

        ' The status byte is kept as hex text: "30" has NU and T21 set, "20" only T21, and a
        ' profile without commands leaves "00".
        Assert.Equal(status, m.Dts.SendChannel(0).SimulSensorRow.StatusByte)
    End Sub

    ' --- Values ---

    <Fact>
    Public Sub ValuesOfARockerFollowNUAndT21InOrder()
        Dim m As New Main()
        Dim rwChan = m.AddSensor("F6-02-01")
        ' Before any telegram the status byte has NU and T21 clear, and no function of this
        ' profile matches that.
        Assert.Empty(Main.Values(rwChan.SensorRow.GetMapDeviceValueRows()))   ' NU-0, T21-0: no function

        m.Receive(rwChan, &H30, False, 0)
        Assert.Equal({"Rocker 1st action", "Energy bow", "Rocker 2nd action"}, Main.Titles(m.Update(rwChan)))
        ' With NU clear the rocker profile switches to another function set, so Update regenerates
        ' the values.
        m.Receive(rwChan, &H20, False, 0)
        Assert.Equal({"Number of buttons pressed simultaneously", "Energy bow"}, Main.Titles(m.Update(rwChan)))

        ' The simulated sensor gets the button-driven function set and status byte "30"; the True
        ' result means the button is shown.
        Assert.True(m.AddSimSensor("F6-02-01", True))
        Assert.Equal({"Rocker 1st action", "Energy bow", "Rocker 2nd action"}, Main.Titles(m.SimValues()))
        Assert.Equal("30", m.Dts.SendChannel(0).SimulSensorRow.StatusByte)
    End Sub

    <Fact>
    Public Sub ValuesOfAnActuatorProfileFollowDirectionAndActuatorOffsets()
        Dim m As New Main()
        Dim profile = m.Profile("A5-20-01")
        Dim flags = {"Service on", "Energy input enabled", "Energy storage sufficiently charged", "Battery capacity: change battery next days",
                     "Contact, cover open", "Failure temperature sensor, out of range", "Detection, window open", "Actuator obstructed"}

        Dim rwRec = m.AddSensor("A5-20-01")
        ' In the receive direction there are 10 values: the current value, the eight flags and the
        ' temperature.
        Assert.Equal({"Current value"}.Concat(flags).Concat({"Temperature"}), Main.Titles(Main.Values(rwRec.SensorRow.GetMapDeviceValueRows())))

        Assert.False(m.AddSimSensor("A5-20-01", True))
        ' In the send direction there are 4 values, and False means no button.
        Assert.Equal({"Valve position", "Temperature set point", "Temperature from RCU", "Summer bit"}, Main.Titles(m.SimValues()))

        Dim rwAct = m.Dts.ActuatorChannel(0)
        rwAct.TransceiverRow.ProfileRow = profile
        m.Value.GenerateTransValues(rwAct, profile)
        ' In the actuator direction there are only the eight flags.
        Assert.Equal(flags, Main.Titles(Main.Values(rwAct.TransceiverRow.GetMapDeviceValueRows())))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheValuesWithTheirMapValFuncRows()
        Dim m As New Main()
        Dim profile = m.Profile("A5-20-01")
        Dim rwRec = m.AddSensor("A5-20-01")
        m.AddSimSensor("A5-20-01", False)
        Dim rwAct = m.Dts.ActuatorChannel(0)
        rwAct.TransceiverRow.ProfileRow = profile
        m.Value.GenerateTransValues(rwAct, profile)
        ' There are 10 receive, 4 send and 8 actuator values, each with one MapValFunc row.
        Assert.Equal(10 + 4 + 8, m.Dts.Value.Count)
        Assert.Equal(10 + 4 + 8, m.Dts.MapValFunc.Count)

        m.Value.DeleteSensorValues(rwRec)
        ' Deleting the sensor removes its 10 values, its 10 MapValFunc rows and its map row,
        ' leaving the 2 map rows of the send and actuator channels.
        Assert.Equal({4 + 8, 4 + 8, 2}, {m.Dts.Value.Count, m.Dts.MapValFunc.Count, m.Dts.MapDeviceValue.Count})
        m.Value.DeleteSimSensorValues(m.Dts.SendChannel(0))
        m.Value.DeleteTransValues(rwAct)
        Assert.Equal({0, 0, 0}, {m.Dts.Value.Count, m.Dts.MapValFunc.Count, m.Dts.MapDeviceValue.Count})
    End Sub

    <Fact>
    Public Sub AvailabilityOfValuesSharingAnOffsetIsSwitchedTogether()
        Dim m As New Main()
        m.AddSimSensor("A5-20-01", False)
        m.Panel()
        Dim valve = m.Control("Valve position"), setPoint = m.Control("Temperature set point")
        Dim rwValve = m.Dict.First(Function(kv) kv.Value Is valve).Key, rwSetPoint = m.Dict.First(Function(kv) kv.Value Is setPoint).Key
        ' Init: valve position (bit 21 = 0) keeps its availability, the set point (bit 21 = 1) loses it.
        Assert.Equal({True, False}, {rwValve.Avail, rwSetPoint.Avail})
        Assert.Equal({True, False}, {Box(valve).Checked, Box(setPoint).Checked})

        ' The user ticks the set point's box.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Box(setPoint), New Object() {EventArgs.Empty})
        Assert.Equal({False, True}, {rwValve.Avail, rwSetPoint.Avail})
        Assert.Equal({False, True}, {Box(valve).Checked, Box(setPoint).Checked})
        Assert.False(valve.changed)
        Nud(m.Control("Temperature set point")).Value = 20D
        ' Byte 0 holds the set point as &H80 where the valve position was, byte 2 &H4 is bit 21
        ' set, and byte 3 &H8 is the data bit; the summer bit stays 0.
        Assert.Equal(New Byte() {&H80, &H0, &H4, &H8}, m.Compose())
    End Sub

End Class
