' Turns readings from an actuator channel's ActRegister into channel data. The register's
' DataReady event runs DataValidate, which copies the reading's bytes and status byte into the
' channel. It queues a log entry when the channel has logging on and the reading's profile is not
' empty. It then either passes the reading on as ordinary data or raises NewProfile when the
' profile is flagged as new.
Imports PelsaFen.SensorInfo
Imports PelsaFen.Register

Namespace Data
    Public Class ActChannelData
        Inherits ChannelData(Of dtsPelsaFen.ActuatorChannelRow, ActRegister)

        Private LogList As EventQueue(Of LogData)

        Public Event NewProfile As EventHandler(Of DataArgs)

        Public Sub New(rwChan As dtsPelsaFen.ActuatorChannelRow, dts As dtsPelsaFen, lst As EventQueue(Of LogData), callbackGUI As Action(Of ModbusScheduler.Transaction))
            Register = New ActRegister(rwChan, dts, callbackGUI)
            AddHandler Register.DataReady, AddressOf DataValidate
            _rwChan = rwChan
            LogList = lst
        End Sub

        Private Sub DataValidate(sender As Object, dataArg As DataArgs)
            ' The reading's flag bytes are the channel's data (GetData), as a receive channel keeps
            ' its telegram's bytes.
            Data = dataArg.Data
            ' Set before AddLogData because the log entry reads this status byte.
            _statusByte.StatusByte = dataArg.StatusByte
            If _rwChan.Logging AndAlso Not dataArg.prof.Empty Then AddLogData(dataArg.Data)
            ' A reading with a new profile goes only to NewProfile subscribers, never through
            ' OnDataReady.
            If Not dataArg.prof.NewP Then
                OnDataReady(Me, dataArg)
            Else
                RaiseEvent NewProfile(Me, dataArg)
            End If
        End Sub

        Private Sub AddLogData(dat As List(Of Byte))
            LogList.AddNew(New LogData("Actuator", Now, _rwChan.ChanID, _rwChan.TransceiverRow.ReceivingTime, _rwChan.TransceiverRow.EnoceanID, _rwChan.TransceiverRow.ManufacturerRow.ManuValue, _rwChan.TransceiverRow.RSSIPegel, _rwChan.TransceiverRow.ProfileRow.OrgByteRow.OrgByteValue,
                                        _rwChan.TransceiverRow.ProfileRow.FuncByteRow.FuncByteValue, _rwChan.TransceiverRow.ProfileRow.TypeByteValue, _statusByte.StatusByte, dat))
        End Sub

    End Class
End Namespace
