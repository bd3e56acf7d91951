' Handles telegrams that arrive on a receiving channel. The ReceiveRegister raises DataReady, and
' DataValidate takes over the bytes and checks them. It then takes the status byte, optionally
' logs, decodes each value of the sensor through CalculateValue and passes the event on. Telegrams
' flagged as a new profile skip decoding and raise NewProfile instead.
Imports PelsaFen.Register
Imports PelsaFen.SensorInfo
Namespace Data

Public Class ReceiveChannelData
    Inherits ChannelData(Of dtsPelsaFen.ReceiveChannelRow, ReceiveRegister)
    Implements ILogging

    ''' <summary>
    ''' Data object for the list of messages.
    ''' </summary>
    ''' <remarks></remarks>
    Private LogList As EventQueue(Of LogData)
    Public Event NewProfile As EventHandler(Of DataArgs)

    Public Sub New(ByVal rwChan As dtsPelsaFen.ReceiveChannelRow, ByVal lst As EventQueue(Of LogData), ByVal callbackGUI As Action(Of ModbusScheduler.Transaction), ByVal manu As dtsPelsaFen.ManufacturerDataTable)
        Register = New ReceiveRegister(rwChan, callbackGUI, manu)
        ' Every telegram from the register goes through DataValidate before any listener of this
        ' object sees it.
        AddHandler Register.DataReady, AddressOf DataValidate
        _rwChan = rwChan
        LogList = lst
    End Sub

    Private Sub DataValidate(ByVal sender As Object, ByVal dataArg As DataArgs)
        ' Data is replaced first because IsDataValid and CalculateValue both read the channel's
        ' Data, not the event argument.
        Data = dataArg.Data
        ' For org A5 the telegram counts as valid only when bit offset 28 is set; any other org is
        ' accepted, and an invalid telegram leaves Data empty.
        If IsDataValid(dataArg.prof.Org) Then
            _statusByte.StatusByte = dataArg.StatusByte
            If _rwChan.Logging AndAlso Not dataArg.prof.Empty Then
                AddLogData()
            End If
            If Not dataArg.prof.NewP Then
                'calculate values from profile for sensor
                Dim rwsMapDevVal As dtsPelsaFen.MapDeviceValueRow() = _rwChan.SensorRow.GetMapDeviceValueRows
                ' Only the value rows of the first MapDeviceValue row are decoded; a sensor
                ' without any mapping still raises DataReady, with nothing recalculated.
                If rwsMapDevVal.Count > 0 Then
                    Dim rwsValSen As dtsPelsaFen.ValueRow() = rwsMapDevVal(0).GetValueRows
                    For Each rwVal As dtsPelsaFen.ValueRow In rwsValSen
                        CalculateValue(rwVal, base.DEVICE.SENSOR)
                    Next
                End If
                'send DataReady event to SensorForm
                OnDataReady(Me, dataArg)
            End If
        Else
            Data.Clear()
        End If
        ' NewProfile is raised even when the data failed validation.
        If dataArg.prof.NewP Then RaiseEvent NewProfile(Me, dataArg)
    End Sub


    Public Sub AddLogData() Implements ILogging.AddLogData
        LogList.AddNew(New LogData("Receive", Now(), _rwChan.ChanID, _rwChan.SensorRow.ReceivingTime, _
                                   _rwChan.SensorRow.EnOceanID, _rwChan.SensorRow.ManufacturerRow.ManuValue, _
                                   _rwChan.SensorRow.RSSIPegel, _rwChan.SensorRow.ProfileRow.OrgByteRow.OrgByteValue, _
                                   _rwChan.SensorRow.ProfileRow.FuncByteRow.FuncByteValue, _
                                   _rwChan.SensorRow.ProfileRow.TypeByteValue, _statusByte.StatusByte, Data))
    End Sub


End Class
End Namespace
