''' <summary>
''' frmAll's row for one actuator channel, the counterpart of ucRecData for an ActRegister: channel,
''' receiving time, ID, manufacturer, org/func/type, temperature, the status flags and RSSI.
''' </summary>
Public Class ucActData
    Private WithEvents _actRegister As PelsaFen.Register.ActRegister

    Public Sub New(ByVal reg As Register.ActRegister)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _actRegister = reg
        ' With no register the designer placeholder texts stay and no events are handled. The
        ' flags are kept by the register only, so they show what it read last (nothing before the
        ' first reading).
        If _actRegister IsNot Nothing Then
            With _actRegister.rwChan.TransceiverRow
                SetData(_actRegister.rwChan.ChanID.ToString, .ReceivingTime.ToString, .EnoceanID, .ManufacturerRow.ManuValue.ToString, .ProfileRow.OrgByteRow.OrgByteValue, .ProfileRow.FuncByteRow.FuncByteValue, .ProfileRow.TypeByteValue, .Temperature.ToString("0.0"), FlagsText(_actRegister.FlagsData))
                SetRSSI(.RSSIPegel.ToString)
            End With
        End If
    End Sub

    ''' <summary>
    ''' BeginInvoke needs a window handle, so readings arriving before it exists or after disposal
    ''' are dropped; the update itself runs on the UI thread. The temperature comes in tenths of a
    ''' degree, for example 215 gives "21.5".
    ''' </summary>
    Private Sub DataReady(ByVal sender As Object, ByVal e As SensorInfo.DataArgs) Handles _actRegister.DataReady
        If Me.IsHandleCreated AndAlso Not Me.IsDisposed Then
            Me.BeginInvoke(Sub() SetData(e.ChanID.ToString, e.sInfo.ReceivingTime.ToString, e.sInfo.EnOceanID.ToString("X8"), e.sInfo.Manufacturer.ToString, e.prof.Org, e.prof.Func, e.prof.Type, (e.sInfo.TemperatureAct / 10).ToString("0.0"), FlagsText(e.Data)))
        End If
    End Sub

    ''' <summary>The flag bytes in hex, for example &amp;H13 gives "13".</summary>
    Private Shared Function FlagsText(ByVal flags As List(Of Byte)) As String
        Return String.Join(" ", flags.Select(Function(b) b.ToString("X2")))
    End Function

    Private Sub SetData(ByVal ChanID As String, ByVal recTime As String, ByVal EnOceanID As String, ByVal Man As String, ByVal Org As String, ByVal Func As String, ByVal Type As String, ByVal Temperature As String, ByVal Flags As String)
        lblChanID.Text = ChanID
        lblRecTime.Text = recTime
        lblEnOceanID.Text = EnOceanID
        lblMan.Text = Man
        lblOrg.Text = Org
        lblFunc.Text = Func
        lblType.Text = Type
        lblTemperature.Text = Temperature
        lblFlags.Text = Flags
    End Sub

    Private Sub InfoReady(ByVal sender As Object, ByVal e As SensorInfo.RecInfoArgs) Handles _actRegister.InfoReady
        If Me.IsHandleCreated AndAlso Not Me.IsDisposed Then
            Me.BeginInvoke(Sub() SetRSSI(e.RSSI.ToString))
        End If
    End Sub

    Private Sub SetRSSI(ByVal RSSI As String)
        lblRSSI.Text = RSSI
    End Sub

    Private Sub ucActData_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        ' Clearing the WithEvents field detaches the DataReady and InfoReady handlers from the register.
        _actRegister = Nothing
    End Sub

End Class
