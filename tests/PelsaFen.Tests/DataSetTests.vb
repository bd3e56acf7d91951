Public Class DataSetTests

    Private Shared Function Load() As dtsPelsaFen
        Dim dts As New dtsPelsaFen()
        dts.ReadXml(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "XML", "dts.xml"))
        Return dts
    End Function

    Private Shared Function ProfileOf(dts As dtsPelsaFen, org As String, func As String, type As String) As dtsPelsaFen.ProfileRow
        Return dts.Profile.First(Function(p) p.OrgByteRow.OrgByteValue = org AndAlso p.FuncByteRow.FuncByteValue = func AndAlso p.TypeByteValue = type)
    End Function

    <Fact>
    Public Sub DataFileLoadsWithConstraintsAndEveryChannelOnTheEmptyProfile()
        Dim dts = Load()

        Assert.True(dts.EnforceConstraints)
        Assert.Equal(Enumerable.Range(1, 32), dts.ReceiveChannel.Select(Function(r) r.ChanID))
        Assert.Equal(Enumerable.Range(1, 32), dts.SendChannel.Select(Function(r) r.ChanID))
        Assert.Equal(Enumerable.Range(1, 32), dts.ActuatorChannel.Select(Function(r) r.ChanID))
        Assert.All(dts.ReceiveChannel, Sub(r) Assert.Equal(0, r.SensorRow.ProfileRow.OrgByteRow.NumberOfDB))
        Assert.All(dts.SendChannel, Sub(r) Assert.Equal(0, r.SimulSensorRow.ProfileRow.OrgByteRow.NumberOfDB))
        Assert.All(dts.ActuatorChannel, Sub(r) Assert.Equal(0, r.TransceiverRow.ProfileRow.OrgByteRow.NumberOfDB))
        ' The empty profile's bytes are blank, which WriteProfile sends as 0.
        Dim empty = dts.ReceiveChannel(0).SensorRow.ProfileRow
        Assert.Equal({"", "", ""}, {empty.OrgByteRow.OrgByteValue, empty.FuncByteRow.FuncByteValue, empty.TypeByteValue})
    End Sub

    <Fact>
    Public Sub DataFileHoldsTheRowsTheProgramLooksUp()
        Dim dts = Load()

        Assert.NotNull(dts.Info(0).RepeaterRow)
        Assert.All(dts.Manufacturer, Sub(m) Assert.Matches("^[0-9A-F]{3}$", m.ManuValue))
        Assert.Single(dts.Manufacturer.Where(Function(m) m.ManuTitle = "EnOcean"))
        Assert.NotEqual(0, dts.Profile.Single(Function(p) p.TypeByteTitle = "NA").OrgByteRow.NumberOfDB)
        For Each v As UShort In {0US, 1US}
            Assert.Single(dts.BatteryStatus.Where(Function(r) r.BatteryStatusValue = v))
            Assert.Single(dts.WindowStatus.Where(Function(r) r.WindowStatusValue = v))
            Assert.Single(dts.ErrorStatus.Where(Function(r) r.ErrorStatusValue = v))
        Next
    End Sub

    <Fact>
    Public Sub ChannelLeadsThroughProfileToBytesFunctionsEnumsAndAvailability()
        Dim dts = Load()
        Dim rwChan = dts.ReceiveChannel(0)
        rwChan.SensorRow.ProfileRow = ProfileOf(dts, "F6", "02", "01")

        Assert.Equal("F6", rwChan.SensorRow.ProfileRow.OrgByteRow.OrgByteValue)
        Assert.Equal("02", rwChan.SensorRow.ProfileRow.FuncByteRow.FuncByteValue)
        Dim funcs = rwChan.SensorRow.ProfileRow.GetMapProfFuncRows()
        Dim rocker1 = funcs.Select(Function(m) m.EnumFuncRow).First(Function(e) e.FunctionTitle = "Rocker 1st action")
        Assert.Equal({"Button AI", "Button AO", "Button BI", "Button BO"}, rocker1.GetEnumTRows().Select(Function(t) t.Value))
        Dim rocker2 = funcs.Single(Function(m) m.AvailFuncRow IsNot Nothing)
        Assert.Equal("Rocker 2nd action", rocker2.EnumFuncRow.FunctionTitle)
        Assert.Equal(7UI, rocker2.EnumFuncRow.GetAvailFuncRows().Single().Offset)
        Assert.Contains("NU-1", rocker2.GetMapProfFuncCommRows().Select(Function(c) c.ProfileCommandRow.CommandTitle))
    End Sub

    <Fact>
    Public Sub AddRowsWithParentRowsSetTheKeysTheAccessorsFollow()
        Dim dts = Load()
        Dim rwSensor = dts.Sensor.AddSensorRow(ProfileOf(dts, "A5", "02", "05"), False, 0, 0, dts.Manufacturer(0), "0", 0, "00", 0, 0)
        Dim rwChan = dts.ReceiveChannel.AddReceiveChannelRow(33, rwSensor, 0, False, False, False, False, False)
        Dim rwLin = rwSensor.ProfileRow.GetMapProfFuncRows().Single().LinFuncRow
        Dim rwDev = dts.MapDeviceValue.AddMapDeviceValueRow(rwSensor, Nothing, Nothing)
        Dim rwVal = dts.Value.AddValueRow(dts.MapValFunc.AddMapValFuncRow(Nothing, rwLin), rwDev, "Temperature", "", 1, True)

        Assert.Equal(rwSensor.SensorID, rwChan.SensorID)
        Assert.Equal(rwSensor.SensorID, rwDev.SensorID)
        Assert.True(rwDev.IsSimulSensorIDNull())
        Assert.Same(rwVal, rwChan.SensorRow.GetMapDeviceValueRows().Single().GetValueRows().Single())
        Assert.Same(rwLin, rwVal.MapValFuncRow.LinFuncRow)
    End Sub

    <Fact>
    Public Sub WriteXmlThenReadXmlIntoAFreshDataSetGivesTheSameRows()
        Dim dts = Load()
        Dim rwSensor = dts.ReceiveChannel(2).SensorRow
        rwSensor.ProfileRow = ProfileOf(dts, "D5", "00", "01")
        dts.MapDeviceValue.AddMapDeviceValueRow(rwSensor, Nothing, Nothing)

        Dim copy As New dtsPelsaFen()
        Using ms As New MemoryStream()
            dts.WriteXml(ms)
            ms.Position = 0
            copy.ReadXml(ms)
        End Using

        For Each tb As DataTable In dts.Tables
            Dim rowsOf = Function(t As DataTable) t.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)).ToList()
            Assert.Equal(rowsOf(tb), rowsOf(copy.Tables(tb.TableName)))
        Next
    End Sub

End Class
