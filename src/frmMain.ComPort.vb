' Builds one live data object per receive, send and actuator channel row of the dataset, and wires
' their profile, data and info events to handlers on this form. It also runs the serial Modbus
' connection. OpenCOM configures and opens the port, registers device key 0 in dictDev, starts the
' scheduler and reads the info registers. ContinueOpen hands the same device to every channel
' register and fills the register-address labels. NoComm and CheckForDevice undo this. The state
' shared across these steps is ModbusSchedule, mbDev, dictDev, IsOpen, IsInit and the rw*ChanOld
' rows that the binding-source handlers compare against to detect a row switch, stop polling and
' refresh the display.
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Threading
Imports Modbus.Device
Imports PelsaFen.Data

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Channel objects are appended in dataset row order, and the rest of this class finds them
    ''' with lstRecChnData(ChanID - 1) and lstActChnData(ChanID - 1), so each list only lines up
    ''' when rows are ordered by ChanID starting at 1.
    ''' </summary>
    Private Sub CreateChan()

        With DtsPelsaFen

            For Each rwRec In .ReceiveChannel

                ' Every receiver shares the same lstLogData and RedirectData callback, and gets
                ' the manufacturer value from the dataset.
                Dim rec As New ReceiveChannelData(rwRec, lstLogData, AddressOf RedirectData, .Manufacturer)
                AddHandler rec.NewProfile, AddressOf NewProfile
                AddHandler rec.DataReady, AddressOf RecDataReady
                ' RSSI and telegram count come after the data; Mono's bound boxes show them on a reset.
                AddHandler rec.Register.InfoReady, Sub(s, e) SensorBindingSource.ResetBindings(False)
                lstRecChnData.Add(rec)

            Next

            For Each rwSend In .SendChannel

                Dim send As New SendChannelData(rwSend, AddressOf RedirectData)
                AddHandler send.DataReady, AddressOf SendDataReady
                lstSendChnData.Add(send)

            Next

            For Each rwAct In .ActuatorChannel

                Dim act As New ActChannelData(rwAct, DtsPelsaFen, lstLogData, AddressOf RedirectData)
                AddHandler act.NewProfile, AddressOf NewActProfile

                AddHandler act.DataReady, AddressOf ActDataReady
                ' Resetting TransceiverBindingSource when the actuator's info registers arrive
                ' makes the bound controls read the new values again, as the receive side does for
                ' SensorBindingSource.
                AddHandler act.Register.InfoReady, Sub(s, e) TransceiverBindingSource.ResetBindings(False)
                lstActChnData.Add(act)
            Next

            ' The first row of each table seeds the "old row" references that the CurrentChanged
            ' handlers compare and dereference, so each table needs at least one row or this
            ' indexing throws.
            rwRecChanOld = .ReceiveChannel(0)
            rwSendChanOld = .SendChannel(0)
            rwActChanOld = .ActuatorChannel(0)

        End With

    End Sub

    ''' <summary>
    ''' Applies one flag to every button that talks to the device; ContinueOpen passes True once the
    ''' device is set up and NoComm passes False.
    ''' </summary>
    Public Sub ButtonEnable(ByVal enbl As Boolean)

        Dim ctrlLst() As Control = {btReadAll, btReadOnce, btReadOnceAct, ckbPoll, ckbPollAct, btSendManual, btWriteReg, btSendAct, ckbPollInfo, btReadInfo, btWriteInfo}

        For Each ctrl In ctrlLst
            ctrl.Enabled = enbl
        Next

    End Sub

    Public Sub MenuEnable(ByVal enbl As Boolean)

        Dim ctrlLst() As ToolStripMenuItem = {SendConfigurationToolStripMenuItem, ExpertToolStripMenuItem}

        For Each ctrl In ctrlLst
            ctrl.Enabled = enbl
        Next

    End Sub

    ''' <summary>
    ''' Expert mode checks exactly one of the Expert/Standard menu items, shows the register-address
    ''' labels and narrows the value text boxes to 131 px, against 188 px in standard mode.
    ''' </summary>
    Public Sub SetExpertMode(ByVal enbl As Boolean)

        ExpertToolStripMenuItem.Checked = enbl
        StandardToolStripMenuItem.Checked = Not enbl

        Dim ctrlLst() As ToolStripMenuItem = {ChangeBaseIDToolStripMenuItem, StartLoggingToolStripMenuItem}

        For Each ctrl In ctrlLst
            ctrl.Enabled = enbl
        Next

        Dim ctrlL() As Control = {grpRecData, lblExpert, btShowAll, btShowAllAct}

        For Each ctrl In ctrlL
            ctrl.Visible = enbl
        Next

        Dim rwSend As dtsPelsaFen.SendChannelRow = SendChannelBindingSource.At(Of dtsPelsaFen.SendChannelRow)()

        ' The send-data group appears only in expert mode and only when the current send channel's
        ' simulated sensor profile has data bytes; NumberOfDB = 0 keeps it hidden in either mode.
        If rwSend.SimulSensorRow.ProfileRow.OrgByteRow.NumberOfDB <> 0 AndAlso enbl <> False Then
            grpSendData.Visible = True
        Else
            grpSendData.Visible = False
        End If

        Dim ctrlData() As TextBox = {NumberTelegrammTextBox, RSSIPegelTextBox, ManufactureTextBox, SensorIDLongTextBox, ReceivingTimeTextBox, StatusByteTextBox, TelCountTextBox, StatusByteSendTextBox,
                                        EnOceanIDTextBox, TelCountAllTextBox, TelCountTrigTextBox, tbRSSIAct, tbManuAct, tbRecTimeAct, tbEnOcAct}

        For Each tb In ctrlData
            If enbl Then
                tb.Size = New Size(131, tb.Size.Height)
            Else
                tb.Size = New Size(188, tb.Size.Height)
            End If
        Next

        Dim ctrlLs() As Label = {lblRegRec, lblRegNmbRec, lblRegRSSIRec, lblRegManRec, lblRegEnRec, lblRegTimeRec, lblRegStRec, lblRegTelRec, lblRegSend, lblRegStSend, lblRegEnSend,
                                 lblRegCountSend, lblRegCTrigSend, lblRegCom, lblRegFWCom, lblRegDevCom, lblRegEnOcCom, lblRegOpCom, lblRegRxCom, lblRegRxStCom, lblRegCom2,
                                 lblRegRepCom, lblRegResCom, lblRegMinCom, lblRegTxCom, lblRegTxTrigCom, lblRegAct, lblRegRSSIAct, lblRegManAct, lblRegEnAct, lblRegRecTAct, lblRegChipID, lblRegSmartAckNumber}

        For Each ctrl In ctrlLs
            ctrl.Visible = enbl
        Next

        ' Stored last; UpdateSensorDisplay reads ExpertMode to decide whether grpRecData shows for
        ' non-D1/D2 profiles.
        ExpertMode = enbl

    End Sub

    Public Sub PBVisible(ByVal vsbl As Boolean)
        Dim arrPict() As PictureBox = {pbEnOcean, pbSTC, pbModbus, pbWaves, pbArrows}
        For Each ctrl In arrPict
            ctrl.Visible = vsbl
        Next
    End Sub

    Public Function InitUserControls() As Boolean
        Return True
    End Function

#Region "ComPort"
    ''' <summary>
    ''' With the port already open, answering No keeps the current connection untouched, while Yes
    ''' tears it down through NoComm before the port dialog opens; OpenCOM runs only when that
    ''' dialog returns OK.
    ''' </summary>
    Private Sub InitCOMToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles InitComToolStripMenuItem.Click
        If MySerialPort.IsOpen = True Then
            If MessageBox.Show("Already open, do you want to close first?", "Serial Port", MessageBoxButtons.YesNo) <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            Else
                Call NoComm()
            End If
        End If
        Using COM As New frmCOM
            If COM.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Call OpenCOM(COM.Modbus)
            End If
        End Using
    End Sub

    Private Sub OpenCOM(ModbusArg As clModbus)

        Dim rwInfo = DtsPelsaFen.Info(0)
        Dim Timeout As Integer = rwInfo.Timeout
        ' Interframe delay in ms computed as 55 / baud * 1000 with floating division, then rounded
        ' by CInt, e.g. 9600 baud gives 5.73 -> 6 and 19200 gives 2.86 -> 3; a baud rate of 0
        ' makes Infinity and CInt throws.
        Dim interframe As Integer = CInt(55 / ModbusArg.Baudrate * 1000)
        mbDev = New mbDevice(ModbusArg.ModbusAddr, Timeout, interframe)

        With MySerialPort     'Open Com-Port
            .PortName = ModbusArg.ComName
            .BaudRate = ModbusArg.Baudrate
            .DataBits = ModbusArg.DataBits
            .Parity = ModbusArg.Parity
            .StopBits = ModbusArg.StoppBits
        End With
        ' Leaves before any scheduler or device state is created, so nothing needs undoing on this
        ' path.
        If MySerialPort.IsOpen = True Then
            MessageBox.Show("Already open", "Serial Port")
            Exit Sub
        End If

        ' IsOpen is raised before the open attempt and cleared again in the Catch.
        IsOpen = True
        ' Clears any earlier key 0 so the following dictDev.Add(0, ...) cannot throw on a
        ' duplicate key.
        Call CheckForDevice()
        dictDev.Add(0, mbDev)
        ' The scheduler gets the device dictionary, the RTU/ASCII choice and the port, and is
        ' started before the port itself is opened.
        ModbusSchedule = New ModbusScheduler.ModbusScheduler(dictDev, ModbusArg.IsRTUModus, MySerialPort)
        With ModbusSchedule
            .StartMB()          'Start modbus communication
        End With

        Try
            ' A failed Open is reported in a message box and the scheduler is stopped again.
            MySerialPort.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Rolls back in setup order: stop and drop the scheduler, remove device 0, clear
            ' IsOpen; InfoReg has not been given the scheduler yet at this point.
            ModbusSchedule.StoppMB()
            ModbusSchedule = Nothing
            dictDev.Remove(0)
            IsOpen = False
            Exit Sub
        End Try

        ' While IsInit is True the CurrentChanged handlers return immediately and
        ' UpdateSensorDisplay does not reveal splRec.Panel2; ContinueOpen clears the flag after
        ' the wait dialog closes.
        IsInit = True

        'alle Parameter in der Liste auslesen
        InfoReg.InitModbus(ModbusSchedule)
        ' InfoReg is the first register set bound to the scheduler and device 0, and its Read
        ' starts the info-register transfer.
        InfoReg.AddDevice(0, mbDev)
        InfoReg.Read()

    End Sub

    ''' <summary>
    ''' Gives each channel's register object the shared scheduler and device 0 and queues a full
    ''' read, then shows the register addresses, enables the controls and blocks in the wait dialog.
    ''' </summary>
    Private Sub ContinueOpen(mbDev As mbDevice)

        For Each recChn In lstRecChnData

            recChn.Register.InitModbus(ModbusSchedule)
            recChn.Register.AddDevice(0, mbDev)

            'alle Register einlesen
            recChn.Register.Read()
        Next

        For Each sendChn In lstSendChnData

            sendChn.Register.InitModbus(ModbusSchedule)
            sendChn.Register.AddDevice(0, mbDev)

            'alle Register einlesen
            sendChn.Register.Read()
        Next

        ' Parsed as (Version = Rx64) = False, so actuator registers are set up and read only when
        ' the firmware is not Rx64.
        If Version = SensorInfo.FW_VERSION.Rx64 = False Then
            For Each actChn In lstActChnData

                actChn.Register.InitModbus(ModbusSchedule)
                actChn.Register.AddDevice(0, mbDev)

                'alle Register einlesen
                actChn.Register.Read()

            Next
        End If


        ' The right-hand panels stay hidden while the wait dialog runs and are shown again only
        ' after UpdateTab.
        splRec.Panel2.Visible = False
        splSend.Panel2.Visible = False
        splAct.Panel2.Visible = False

        'Steuerung aktivieren
        Dim BaseAddr As UShort = Register.InfoRegister.start_info_reg
        Dim RegStartAddr As UShort

        RegStartAddr = BaseAddr + Register.INFO_REGISTER.FIRMWARE
        lblRegFWCom.Text = RegStartAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X")

        RegStartAddr = BaseAddr + Register.INFO_REGISTER.DEVICE_CODING
        lblRegDevCom.Text = RegStartAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X")

        Dim RegEndAddr As UShort

        RegStartAddr = BaseAddr + Register.INFO_REGISTER.BASE_ID_BYTE_3
        RegEndAddr = BaseAddr + Register.INFO_REGISTER.BASE_ID_BYTE_0
        lblRegEnOcCom.Text = RegStartAddr.ToString & " - " & RegEndAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X") & " - 0x" & RegEndAddr.ToString("X")

        RegStartAddr = BaseAddr + Register.INFO_REGISTER.OPERATING_TIME_HIGH
        RegEndAddr = BaseAddr + Register.INFO_REGISTER.OPERATING_TIME_LOW
        lblRegOpCom.Text = RegStartAddr.ToString & " - " & RegEndAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X") & " - 0x" & RegEndAddr.ToString("X")

        RegStartAddr = BaseAddr + Register.INFO_REGISTER.TELEGRAM_COUNTER_ALL_IDS_HIGH
        RegEndAddr = BaseAddr + Register.INFO_REGISTER.TELEGRAM_COUNTER_ALL_IDS_LOW
        lblRegRxCom.Text = RegStartAddr.ToString & " - " & RegEndAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X") & " - 0x" & RegEndAddr.ToString("X")

        RegStartAddr = BaseAddr + Register.INFO_REGISTER.TELEGRAM_COUNTER_ID_HIGH
        RegEndAddr = BaseAddr + Register.INFO_REGISTER.TELEGRAM_COUNTER_ID_LOW
        lblRegRxStCom.Text = RegStartAddr.ToString & " - " & RegEndAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X") & " - 0x" & RegEndAddr.ToString("X")

        RegStartAddr = BaseAddr + Register.INFO_REGISTER.REPEATER
        lblRegRepCom.Text = RegStartAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X")

        RegStartAddr = BaseAddr + Register.INFO_REGISTER.RESET_RX_COIL_NEC
        lblRegResCom.Text = RegStartAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X")

        RegStartAddr = BaseAddr + Register.INFO_REGISTER.MIN_RESPONSE_TIME
        lblRegMinCom.Text = RegStartAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X")

        RegStartAddr = BaseAddr + Register.INFO_REGISTER.Tx_TELEGRAM_COUNTER_ALL
        lblRegTxCom.Text = RegStartAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X")

        RegStartAddr = BaseAddr + Register.INFO_REGISTER.Tx_TELEGRAM_COUNTER_TRIG
        lblRegTxTrigCom.Text = RegStartAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X")

        ' Smart-ack info registers use their own base address, so offsets from here add to
        ' start_info_smart_reg.
        BaseAddr = Register.InfoRegister.start_info_smart_reg

        RegStartAddr = BaseAddr + Register.INFO_SMARTACK_REGISTER.CHIP_ID_HIGH
        lblRegChipID.Text = RegStartAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X")

        RegStartAddr = BaseAddr + Register.INFO_SMARTACK_REGISTER.DEVICE_COUNTER
        lblRegSmartAckNumber.Text = RegStartAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X")

        tlpInfo.Visible = True
        Call ButtonEnable(True)
        Call MenuEnable(True)
        Call PBVisible(False)

        ' ShowDialog blocks here with the scheduler passed in, so IsInit and the hidden panels
        ' stay as they are until the dialog closes.
        Using info As New frmWait(ModbusSchedule)
            info.ShowDialog(Me)
        End Using

        IsInit = False

        Call UpdateTab()

        splRec.Panel2.Visible = True
        splSend.Panel2.Visible = True
        splAct.Panel2.Visible = True
    End Sub

    ''' <summary>
    ''' Removes device key 0 from dictDev, InfoReg and every channel register together, so they stay
    ''' consistent; with no key 0 it does nothing.
    ''' </summary>
    Public Sub CheckForDevice()

        If dictDev.ContainsKey(0) Then
            dictDev.Remove(0)

            InfoReg.RemDevice(0)

            For Each recChn In lstRecChnData
                recChn.Register.RemDevice(0)
            Next

            For Each sendChn In lstSendChnData
                sendChn.Register.RemDevice(0)
            Next

            For Each actChn In lstActChnData
                actChn.Register.RemDevice(0)
            Next


        End If

    End Sub

    ''' <summary>
    ''' Does nothing when the port is not open, so NoComm never runs without an active scheduler
    ''' from this menu.
    ''' </summary>
    Private Sub CloseComToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CloseComToolStripMenuItem.Click

        If MySerialPort.IsOpen = False Then Exit Sub
        Call NoComm()

    End Sub

    ''' <summary>
    ''' Disables the UI, clears the poll check boxes and leaves expert mode before stopping the
    ''' scheduler; the port is closed and device 0 unregistered only after that.
    ''' </summary>
    Private Sub NoComm()

        Call ButtonEnable(False)
        IsOpen = False
        btWriteConfRec.Enabled = False
        btTeachInAct.Enabled = False
        ckbPollInfo.Checked = False
        ckbPoll.Checked = False
        ckbPollAct.Checked = False

        Call MenuEnable(False)
        Call SetExpertMode(False)

        'Stop Modbus
        ModbusSchedule.StoppMB()
        ' Close runs only after a fixed 500 ms pause following StoppMB, so the scheduler is given
        ' that long to stop before its port is closed.
        Thread.Sleep(500)
        ModbusSchedule = Nothing
        MySerialPort.Close()
        Call CheckForDevice()

    End Sub

    ''' <summary>
    ''' Runs on every current-row change of the receive grid, but returns at once during init, when
    ''' a one-shot NotChangeRecBS suppression is pending (which it consumes), or when the row is
    ''' unchanged and no update is forced through IsUpdate.
    ''' </summary>
    Private Sub ReceiveChannelBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiveChannelBindingSource.CurrentChanged

        If IsInit Then Exit Sub
        If NotChangeRecBS Then NotChangeRecBS = False : Exit Sub

        'Abfrage wenn keine neue Zeile angewählt wurde
        Dim rwRec = ReceiveChannelBindingSource.At(Of dtsPelsaFen.ReceiveChannelRow)()
        If rwRec Is rwRecChanOld AndAlso IsUpdate = False Then Exit Sub   'Wenn neue Zeile angewählt wird
        ' Leaving a row whose grid values were not edited and whose configuration was not sent
        ' resets its ResponseChannel to 0. If a grid edit flagged DGVRecValChang, the flag is
        ' consumed and this row change is ignored entirely, so rwRecChanOld stays on the previous
        ' row.
        If DGVRecValChang = False AndAlso rwRecChanOld.IsConfSend = False Then
            rwRecChanOld.ResponseChannel = 0
        Else
            If DGVRecValChang Then
                DGVRecValChang = False
                Exit Sub
            End If
        End If
        If rwRec IsNot rwRecChanOld Then
            ' When moving to another channel, polling of the channel left behind is stopped unless
            ' global Rx polling (PollingRx) is on; the poll check box is cleared either way.
            If PollingRx = False AndAlso lstRecChnData(rwRecChanOld.ChanID - 1).Register.Polling = True Then lstRecChnData(rwRecChanOld.ChanID - 1).Register.StopPollingRead()
            ckbPoll.Checked = False
        End If

        rwRecChanOld = rwRec

        Call UpdateSensor(rwRecChanOld)
        lblRecSmartAck.Visible = rwRecChanOld.HasSmartAck

        ' Writing a receive configuration is offered only with an open port and a taught-in
        ' channel.
        If IsOpen = True AndAlso rwRecChanOld.IsTeachedIn = True Then
            btWriteConfRec.Enabled = True
        Else
            btWriteConfRec.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Unlike the receive handler, no same-row check is made, so any change passing the flags
    ''' refreshes the simulated-sensor display; an unedited, unsent old row gets RecChannelToLRN
    ''' reset to 0.
    ''' </summary>
    Private Sub SendChannelBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendChannelBindingSource.CurrentChanged

        'Abfrage wenn keine neue Zeile angewählt wurde
        If IsInit Then Exit Sub
        If NotChangeSendBS Then NotChangeSendBS = False : Exit Sub
        If DGVSendValChang = False AndAlso rwSendChanOld.IsConfSend = False Then
            rwSendChanOld.RecChannelToLRN = 0

        Else
            If DGVSendValChang Then
                DGVSendValChang = False
                Exit Sub
            End If
        End If

        rwSendChanOld = SendChannelBindingSource.At(Of dtsPelsaFen.SendChannelRow)()

        UpdateSimulSensorDisplay()
        UpdateValues(DEVICE.SIMUL_SENSOR)

    End Sub

    ''' <summary>
    ''' Same row-switch handling as the receive grid but without the suppression or edit flags; the
    ''' old actuator channel stops polling unless PollingVAx is set.
    ''' </summary>
    Private Sub ActuatorChannelBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActuatorChannelBindingSource.CurrentChanged

        If IsInit Then Exit Sub

        'Abfrage wenn keine neue Zeile angewählt wurde
        Dim rwAct = ActuatorChannelBindingSource.At(Of dtsPelsaFen.ActuatorChannelRow)()
        If rwAct Is rwActChanOld AndAlso IsUpdate = False Then Exit Sub   'Wenn neue Zeile angewählt wird

        If rwAct IsNot rwActChanOld Then
            If PollingVAx = False AndAlso lstActChnData(rwActChanOld.ChanID - 1).Register.Polling = True Then lstActChnData(rwActChanOld.ChanID - 1).Register.StopPollingRead()
            ckbPollAct.Checked = False
        End If

        rwActChanOld = rwAct
        Call UpdateTrans(rwActChanOld)

        If IsOpen = True AndAlso rwActChanOld.IsTeachedIn = True Then
            btTeachInAct.Enabled = True
        Else
            btTeachInAct.Enabled = False
        End If

    End Sub

#End Region

    ''' <summary>
    ''' A sensor with 0 data bytes hides both data panels and returns before the labels, text boxes
    ''' or filters are touched, so they keep showing the previous channel.
    ''' </summary>
    Private Sub UpdateSensorDisplay(ByVal rwChan As dtsPelsaFen.ReceiveChannelRow)

        Dim DataLen As UShort = rwChan.SensorRow.NumberOfBytes

        If DataLen = 0 Then
            splSensData.Panel1.Visible = False
            splSensData.Panel2.Visible = False
            Exit Sub
        End If

        If IsInit = False Then splRec.Panel2.Visible = True

        If IsOpen = True Then

            ' The data panel appears only when the receiver object already holds received data.
            If lstRecChnData(rwChan.ChanID - 1).GetData.Count > 0 Then
                splSensData.Panel2.Visible = True
            Else
                splSensData.Panel2.Visible = False
            End If

            ' D1 and D2 profiles always show the received-data group; other profiles show it only
            ' in expert mode unless NewProfile is set.
            Select Case rwChan.SensorRow.ProfileRow.OrgByteRow.OrgByteValue
                Case "D1", "D2"
                    grpRecData.Visible = True
                Case Else
                    If rwChan.SensorRow.NewProfile = False Then
                        grpRecData.Visible = Me.ExpertMode
                    Else
                        grpRecData.Visible = True
                    End If
            End Select

        End If

        Dim BaseAddr As UShort = lstRecChnData(rwChan.ChanID - 1).Register.info_rec_reg_addr
        Dim RegStartAddr, RegEndAddr As UShort

        RegStartAddr = BaseAddr + Register.RECEIVE_INFO_REG.NUMBER_AVAIL_TELEGRAMS
        lblRegNmbRec.Text = RegStartAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X")

        RegStartAddr = BaseAddr + Register.RECEIVE_INFO_REG.RSSI_LEVEL
        lblRegRSSIRec.Text = RegStartAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X")

        BaseAddr = lstRecChnData(rwChan.ChanID - 1).Register.rec_reg_addr

        RegStartAddr = BaseAddr + Register.RECEIVE_REG.MANUFACTURER
        lblRegManRec.Text = RegStartAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X")

        RegStartAddr = BaseAddr + Register.RECEIVE_REG.ID_BYTE_2_3
        RegEndAddr = BaseAddr + Register.RECEIVE_REG.ID_BYTE_0_1
        lblRegEnRec.Text = RegStartAddr.ToString & " - " & RegEndAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X") & " - 0x" & RegEndAddr.ToString("X")

        RegStartAddr = BaseAddr + Register.RECEIVE_REG.REC_TIME_BYTE_01
        lblRegTimeRec.Text = RegStartAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X")

        RegStartAddr = BaseAddr + Register.RECEIVE_REG.STATUS
        lblRegStRec.Text = RegStartAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X")

        RegStartAddr = BaseAddr + Register.RECEIVE_REG.TEL_COUNT
        lblRegTelRec.Text = RegStartAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X")

        ' Controls.Clear only detaches the boxes, so each old text box is disposed explicitly
        ' before the list is emptied and rebuilt with one read-only box per data byte.
        flpRec.Controls.Clear()
        For Each oldTB In lstRecTB
            oldTB.Dispose()
        Next
        lstRecTB.Clear()

        For i As Integer = 0 To DataLen - 1
            Dim tb As New TextBox
            tb.Margin = New Padding(0, 3, 1, 3)
            tb.Size = New Size(20, 17)
            tb.Dock = DockStyle.Left
            tb.ReadOnly = True
            flpRec.Controls.Add(tb)
            lstRecTB.Add(tb)

        Next

        ' The data-register label depends on the org byte: F6 and D5 use the single register
        ' DB_0_01, and A5 spans DB_0_01 + 4 down to DB_0_01, listed as DB3..DB0.
        RegStartAddr = BaseAddr + Register.RECEIVE_REG.DB_0_01
        Select Case rwChan.SensorRow.ProfileRow.OrgByteRow.OrgByteValue
            Case "F6", "D5"  ' Data on 1 Byte
                lblRegDtR.Text = RegStartAddr.ToString & Environment.NewLine & "0x" & RegStartAddr.ToString("X")
                lblRecDB.Text = "DB0"
            Case "A5"
                RegEndAddr = RegStartAddr + 4
                lblRegDtR.Text = RegEndAddr.ToString & " - " & RegStartAddr.ToString & Environment.NewLine & "0x" & RegEndAddr.ToString("X") & " - 0x" & RegStartAddr.ToString("X")
                lblRecDB.Text = "DB3..DB0"
            Case Else
                ' Other profiles start one register above DB_0_01 and span ceil(DataLen / 2)
                ' registers, e.g. 5 bytes give end = start + 2 and 4 bytes give end = start + 1;
                ' the label lists high to low.
                RegStartAddr = RegStartAddr + 1
                RegEndAddr = RegStartAddr + If(DataLen Mod 2 > 0, DataLen \ 2, DataLen \ 2 - 1)
                lblRegDtR.Text = RegEndAddr.ToString & " - " & RegStartAddr.ToString & Environment.NewLine & "0x" & RegEndAddr.ToString("X") & " - 0x" & RegStartAddr.ToString("X")
                lblRecDB.Text = "DB" & (DataLen - 1).ToString & "..DB0"
        End Select

        ' Narrows the org byte, func byte, profile and sensor binding sources to this channel's
        ' chain, so the bound detail controls show its values before Panel1 is made visible.
        OrgByteBindingSource.FilterX("OrgByteID=?", rwChan.SensorRow.ProfileRow.ORGByteID)
        FuncByteBindingSource.FilterX("FuncByteID=?", rwChan.SensorRow.ProfileRow.FuncByteID)
        ProfileBindingSource.FilterX("ProfileID=?", rwChan.SensorRow.ProfileRow.ProfileID)
        SensorBindingSource.FilterX("SensorID=?", rwChan.SensorID)
        splSensData.Panel1.Visible = True

    End Sub

End Class
