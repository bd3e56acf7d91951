''' <summary>
''' A user control that shows one received channel record: channel, receive time, sensor ID,
''' manufacturer, profile bytes, status byte, the payload as hex labels, and the RSSI. The
''' constructor fills it once from the register's current row. After that, the register's DataReady
''' and InfoReady events refresh it, and each update is posted to the UI thread with BeginInvoke.
''' The Disposed handler drops the register so no further updates arrive.
''' </summary>
Public Class ucRecData
    Private WithEvents _recRegister As PelsaFen.Register.ReceiveRegister
    ''' <summary>
    ''' Payload labels in panel order; SetData reuses them only while their count matches the
    ''' incoming data.
    ''' </summary>
    Private lst As New List(Of Label)

    Public Sub New(ByVal reg As Register.ReceiveRegister)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        _recRegister = reg
        ' With no register, the labels keep their designer values until the first event.
        If _recRegister IsNot Nothing Then
            With _recRegister
                SetData(.rwChan.ChanID.ToString, .rwChan.SensorRow.ReceivingTime.ToString, .rwChan.SensorRow.EnOceanID, .rwChan.SensorRow.ManufacturerRow.ManuValue.ToString, .rwChan.SensorRow.ProfileRow.OrgByteRow.OrgByteValue, .rwChan.SensorRow.ProfileRow.FuncByteRow.FuncByteValue, .rwChan.SensorRow.ProfileRow.TypeByteValue, .rwChan.SensorRow.StatusByte, .Data)
                SetRSSI(.rwChan.SensorRow.RSSIPegel.ToString)
            End With
        End If
    End Sub

    Private Sub DataReady(ByVal sender As Object, ByVal e As SensorInfo.DataArgs) Handles _recRegister.DataReady
        ' BeginInvoke needs a window handle, so updates arriving before the control is shown or
        ' after it is disposed are dropped.
        If Me.IsHandleCreated AndAlso Not Me.IsDisposed Then
            Me.BeginInvoke(Sub() SetData(e.ChanID.ToString, e.sInfo.ReceivingTime.ToString, e.sInfo.EnOceanID.ToString("X8"), e.sInfo.Manufacturer.ToString, e.prof.Org, e.prof.Func, e.prof.Type, e.StatusByte.ToString("X2"), e.Data))
        End If
    End Sub

    Private Sub SetData(ByVal ChanID As String, ByVal recTime As String, ByVal EnOceanID As String, ByVal Man As String, ByVal Org As String, ByVal Func As String, ByVal Type As String, ByVal StatusByte As String, ByVal Data As List(Of Byte))
        lblChanID.Text = ChanID
        lblRecTime.Text = recTime
        lblEnOceanID.Text = EnOceanID
        lblMan.Text = Man
        lblOrg.Text = Org
        lblFunc.Text = Func
        lblType.Text = Type
        lblStatusByte.Text = StatusByte

        ' An equal byte count only rewrites text: 4 bytes followed by 4 bytes keeps the labels,
        ' while 4 followed by 6 rebuilds them all.
        If lst.Count = Data.Count Then
            For i As Integer = 0 To lst.Count - 1
                lst(i).Text = Data(i).ToString("X2")
            Next
        Else
            lst.Clear()
            With flpData
                ' Layout is suspended so the panel arranges the new labels once, not after each
                ' add.
                .SuspendLayout()
                While .Controls.Count > 0
                    ' Disposing a control removes it from its parent, so index 0 advances until
                    ' the panel is empty.
                    .Controls(0).Dispose()
                End While
                For Each b As Byte In Data
                    Dim lb As New Label With {.Margin = New Padding(1, 0, 0, 0), .Size = New System.Drawing.Size(20, 17), .Text = b.ToString("X2")}
                    .Controls.Add(lb)
                    lst.Add(lb)
                Next
                .ResumeLayout()
            End With
        End If
    End Sub

    Private Sub InfoReady(ByVal sender As Object, ByVal e As SensorInfo.RecInfoArgs) Handles _recRegister.InfoReady
        If Me.IsHandleCreated AndAlso Not Me.IsDisposed Then
            Me.BeginInvoke(Sub() SetRSSI(e.RSSI.ToString))
        End If
    End Sub

    Private Sub SetRSSI(ByVal RSSI As String)
        lblRSSI.Text = RSSI
    End Sub

    Private Sub ucRecData_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        ' Clearing the WithEvents field detaches the DataReady and InfoReady handlers from the register.
        _recRegister = Nothing
    End Sub

End Class
