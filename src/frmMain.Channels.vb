' Drives the channel pages of the main form for the current receive (sensor), send (simulated
' sensor) and actuator channel rows. It shows or hides panels, writes register-address labels,
' rebuilds data text boxes and value user controls, and runs the dialogs that attach or remove a
' device. A row's ChanID is 1-based and indexes the per-channel lists lstRecChnData,
' lstSendChnData and lstActChnData at ChanID - 1. Their Register objects supply base addresses and
' do learning, clearing, reading and polling. A button click leads to an Edit method, which
' changes the row's profile through Add/No helpers and then refreshes through the Update methods.
' Those methods reset and filter binding sources before the value controls are rebuilt from them.
Imports Modbus.Device
Imports System.ComponentModel
Imports HelpersSmallEd

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Refreshes the send page for the row current in SendChannelBindingSource. A stored byte count
    ''' of zero means there is no simulated sensor: everything that shows data is hidden and writing
    ''' is disabled. Otherwise the page is rebuilt from the sensor's profile. That covers the
    ''' register labels, one read-only text box per data byte, the data-register range, and the
    ''' filters that show the profile's details.
    ''' </summary>
    Private Sub UpdateSimulSensorDisplay()
        Dim rwChan As dtsPelsaFen.SendChannelRow
        rwChan = BindingSourceX.At(Of dtsPelsaFen.SendChannelRow)(SendChannelBindingSource)
        Dim nmb As UInt16
        ' For D1/D2 profiles this count comes from the count dialog in EditSimSensor; for other
        ' profiles it comes from the profile's NumberOfDB.
        nmb = rwChan.SimulSensorRow.NumberOfBytes
        If nmb = 0 Then
            ' Panel2 of splSend is hidden only while IsOpen is False; otherwise it keeps its
            ' current state.
            If Not IsOpen Then
                splSend.Panel2.Visible = False
            End If
            grpSendData.Visible = False
            splSimSensData.Panel1.Visible = False
            splSimSensData.Panel2.Visible = False
            btWriteReg.Enabled = False
            ckbButton.Visible = False
        Else
            ' Teach-in sending is allowed only when the profile's org byte is marked Learn.
            btTeachInSend.Enabled = rwChan.SimulSensorRow.ProfileRow.OrgByteRow.Learn
            btWriteReg.Enabled = True
            ckbButton.Visible = rwChan.SimulSensorRow.ButtonChecked


            If Not IsInit Then
                splSend.Panel2.Visible = True
            End If

            ' For D1/D2 org bytes the raw data group is always shown, since they have no
            ' calculated values (UpdateValues hides the calc button for them). For other org bytes
            ' it shows only in expert mode.
            If IsOpen Then
                splSimSensData.Panel2.Visible = True
                Dim orgValue As String = rwChan.SimulSensorRow.ProfileRow.OrgByteRow.OrgByteValue
                If orgValue = "D1" OrElse orgValue = "D2" Then
                    grpSendData.Visible = True
                Else
                    grpSendData.Visible = ExpertMode
                End If
            End If


            ' This overrides the True set above: writing is enabled only once the channel's data
            ' buffer holds at least one byte. ChanID is 1-based, so channel 1 uses element 0.
            btWriteReg.Enabled = lstSendChnData(rwChan.ChanID - 1).GetData().Count > 0

            ' Base address of this channel's send register block. Each label shows the absolute
            ' address in decimal on one line and in hex on the next.
            Dim startAddr As UInt16 = lstSendChnData(rwChan.ChanID - 1).Register.send_reg_addr
            Dim addr1 As UInt16
            Dim addr2 As UInt16

            ' The ID range is shown high word first: the ID_BYTE_2_3 address, then the ID_BYTE_0_1
            ' address.
            addr1 = startAddr + Register.SEND_REG.ID_BYTE_2_3
            addr2 = startAddr + Register.SEND_REG.ID_BYTE_0_1
            lblRegEnSend.Text = addr1.ToString() + " - " + addr2.ToString() + Environment.NewLine + "0x" + addr1.ToString("X") + " - 0x" + addr2.ToString("X")

            addr1 = startAddr + Register.SEND_REG.STATUS
            lblRegStSend.Text = addr1.ToString() + Environment.NewLine + "0x" + addr1.ToString("X")

            addr1 = startAddr + Register.SEND_REG.TEL_COUNT
            lblRegCountSend.Text = addr1.ToString() + Environment.NewLine + "0x" + addr1.ToString("X")

            addr1 = startAddr + Register.SEND_REG.TEL_COUNT_TRIG
            lblRegCTrigSend.Text = addr1.ToString() + Environment.NewLine + "0x" + addr1.ToString("X")

            ' Old boxes are removed from the panel and disposed before new ones are made. This
            ' keeps lstSendTB matching the boxes on screen, in byte order; SetTBData fills them
            ' after EditSimSensor calls this method.
            flpSend.Controls.Clear()
            For Each oldTB In lstSendTB
                oldTB.Dispose()
            Next
            lstSendTB.Clear()

            Dim i As Integer
            Dim tb As TextBox
            ' One box is made per data byte. nmb is non-zero in this branch, so nmb - 1 does not
            ' wrap.
            For i = 0 To nmb - 1
                tb = New TextBox()
                tb.Margin = New Padding(0, 3, 1, 3)
                tb.Size = New Size(20, 17)
                tb.Dock = DockStyle.Left
                tb.ReadOnly = True
                flpSend.Controls.Add(tb)
                lstSendTB.Add(tb)

            Next

            '"8.8 Sending"
            '"4.2.7 Calculating CheckSum"
            addr1 = startAddr + Register.SEND_REG.DB_0
            ' F6 and D5 use the single DB_0 register, and A5 shows DB_0 through DB_0 + 4. Every
            ' other org byte starts one register above DB_0.
            Select Case rwChan.SimulSensorRow.ProfileRow.OrgByteRow.OrgByteValue
                Case "F6", "D5" 'DB0
                    lblRegDtS.Text = addr1.ToString() + Environment.NewLine + "0x" + addr1.ToString("X")
                    lblSendDB.Text = "DB0"
                Case "A5" 'DB3..DB0
                    addr2 = addr1 + (4)
                    lblRegDtS.Text = addr2.ToString() + " - " + addr1.ToString() + Environment.NewLine + "0x" + addr2.ToString("X") + " - 0x" + addr1.ToString("X")
                    lblSendDB.Text = "DB3..DB0"
                Case Else  'DBx..DB0
                    addr1 = addr1 + 1
                    ' The end offset is ceil(nmb / 2) - 1, one register per two bytes. For
                    ' example, nmb = 4 gives 4 \ 2 - 1 = 1, nmb = 5 gives 5 \ 2 = 2, and nmb = 1
                    ' gives 0, a single register.
                    addr2 = (addr1) + CUShort(If(nmb Mod 2 > 0, nmb \ 2, (nmb \ 2) - 1))
                    lblRegDtS.Text = addr2.ToString() + " - " + addr1.ToString() + Environment.NewLine + "0x" + addr2.ToString("X") + " - 0x" + addr1.ToString("X")
                    ' With nmb = 5 the label reads "DB4..DB0".
                    lblSendDB.Text = "DB" + (nmb - 1).ToString() + "..DB0"
            End Select

            '"8.9"
            BindingSourceX.FilterX(OrgByteBindingSource, "OrgByteID=?", rwChan.SimulSensorRow.ProfileRow.ORGByteID)
            ' Together with the org-byte filter above, these narrow each detail source to the one
            ' row belonging to this sensor's profile.
            BindingSourceX.FilterX(FuncByteBindingSource, "FuncByteID=?", rwChan.SimulSensorRow.ProfileRow.FuncByteID)
            BindingSourceX.FilterX(ProfileBindingSource, "ProfileID=?", rwChan.SimulSensorRow.ProfileRow.ProfileID)
            BindingSourceX.FilterX(SimulSensorBindingSource, "SimulSensorID=?", rwChan.SimulSensorID)

            splSimSensData.Panel1.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Refreshes the actuator page for the row current in ActuatorChannelBindingSource. Unlike the
    ''' send page, it judges presence by the profile's NumberOfDB and builds no text boxes.
    ''' </summary>
    Private Sub UpdateTransceiverDisplay()
        Dim rwChan As dtsPelsaFen.ActuatorChannelRow
        rwChan = BindingSourceX.At(Of dtsPelsaFen.ActuatorChannelRow)(ActuatorChannelBindingSource)

        If rwChan.TransceiverRow.ProfileRow.OrgByteRow.NumberOfDB = 0 Then
            splTransData.Panel1.Visible = False
            splTransData.Panel2.Visible = False
        Else
            If Not IsInit Then
                splAct.Panel2.Visible = True
            End If

            splTransData.Panel1.Visible = True

            ' The data panel needs both IsOpen and at least one byte in the channel's buffer.
            If IsOpen AndAlso lstActChnData(rwChan.ChanID - 1).GetData().Count > 0 Then
                splTransData.Panel2.Visible = True
            Else
                splTransData.Panel2.Visible = False
            End If


            ' RSSI is taken from the info block at info_act_reg_addr. The manufacturer, ID and
            ' receive-time labels use the separate actuator block loaded into startAddr below.
            Dim startAddr As UInt16 = lstActChnData(rwChan.ChanID - 1).Register.info_act_reg_addr
            Dim addr1 As UInt16
            Dim addr2 As UInt16

            addr1 = startAddr + Register.ACT_INFO_REG.RSSI_LEVEL
            lblRegRSSIAct.Text = addr1.ToString() + Environment.NewLine + "0x" + addr1.ToString("X")

            startAddr = lstActChnData(rwChan.ChanID - 1).Register.act_reg_addr
            addr1 = startAddr + Register.ACTUATOR_REG.MANUFACTURER
            lblRegManAct.Text = addr1.ToString() + Environment.NewLine + "0x" + addr1.ToString("X")

            addr1 = startAddr + Register.ACTUATOR_REG.ID_BYTE_2_3
            addr2 = startAddr + Register.ACTUATOR_REG.ID_BYTE_0_1
            lblRegEnAct.Text = addr1.ToString() + " - " + addr2.ToString() + Environment.NewLine + "0x" + addr1.ToString("X") + " - 0x" + addr2.ToString("X")

            addr1 = startAddr + Register.ACTUATOR_REG.REC_TIME_BYTE_01
            lblRegRecTAct.Text = addr1.ToString() + Environment.NewLine + "0x" + addr1.ToString("X")

            BindingSourceX.FilterX(OrgByteBindingSource, "OrgByteID=?", rwChan.TransceiverRow.ProfileRow.ORGByteID)
            BindingSourceX.FilterX(FuncByteBindingSource, "FuncByteID=?", rwChan.TransceiverRow.ProfileRow.FuncByteID)
            BindingSourceX.FilterX(ProfileBindingSource, "ProfileID=?", rwChan.TransceiverRow.ProfileRow.ProfileID)
            BindingSourceX.FilterX(TransceiverBindingSource, "TransceiverID=?", rwChan.TransceiverID)

        End If

    End Sub

    ''' <summary>
    ''' Each edit button works on the row current in its channel's binding source.
    ''' </summary>
    Private Sub btEditSensor_Click(sender As System.Object, e As System.EventArgs) Handles btEditSensor.Click
        Dim rwChan As dtsPelsaFen.ReceiveChannelRow
        rwChan = BindingSourceX.At(Of dtsPelsaFen.ReceiveChannelRow)(ReceiveChannelBindingSource)
        EditSensor(rwChan)
    End Sub

    Private Sub btEditSimSensor_Click(sender As System.Object, e As System.EventArgs) Handles btEditSimSensor.Click
        Dim rwChan As dtsPelsaFen.SendChannelRow
        rwChan = BindingSourceX.At(Of dtsPelsaFen.SendChannelRow)(SendChannelBindingSource)
        EditSimSensor(rwChan)
    End Sub

    Private Sub btEditAct_Click(sender As System.Object, e As System.EventArgs) Handles btEditAct.Click
        Dim rwChan As dtsPelsaFen.ActuatorChannelRow
        rwChan = BindingSourceX.At(Of dtsPelsaFen.ActuatorChannelRow)(ActuatorChannelBindingSource)
        EditActuator(rwChan)
    End Sub

    ''' <summary>
    ''' Runs teach-in for a receive channel. Polling is stopped first and its check box cleared.
    ''' frmTeachIn then picks automatic learning (plain or smart-ack), manual profile choice, or
    ''' deletion. Nothing changes unless that dialog returns OK.
    ''' </summary>
    Private Sub EditSensor(ByVal rwChan As dtsPelsaFen.ReceiveChannelRow)
        If lstRecChnData(rwChan.ChanID - 1).Register.Polling Then
            lstRecChnData(rwChan.ChanID - 1).Register.StopPollingRead()
            ckbPoll.Checked = False
        End If
        Using frm As New frmTeachIn(rwChan.SensorRow.EnOceanID, rwChan.SmartAckAvail)
            If frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Select Case frm.Status
                    Case TEACHIN_STATUS.AUTO, TEACHIN_STATUS.AUTO_SMARTACK
                        ' Automatic learning works through the register, so it needs IsOpen;
                        ' otherwise only a message is shown and the row stays unchanged.
                        If IsOpen Then
                            If frm.Status = TEACHIN_STATUS.AUTO Then
                                lstRecChnData(rwChan.ChanID - 1).Register.Learn()
                            Else
                                lstRecChnData(rwChan.ChanID - 1).Register.LearnSmartAck()
                            End If
                            ' The receive register is passed and the actuator one is Nothing. Only
                            ' a confirmed teach-in sets IsTeachedIn and enables writing the
                            ' configuration.
                            Using learnMsg As New frmLearnMessage(lstRecChnData(rwChan.ChanID - 1).Register, Nothing)
                                learnMsg.ShowDialog(Me)
                                If learnMsg.IsTeachedIn Then
                                    rwChan.IsTeachedIn = True
                                    btWriteConfRec.Enabled = True
                                End If
                            End Using
                            ' The data group's visibility is set whether or not teach-in
                            ' succeeded.
                            Select Case rwChan.SensorRow.ProfileRow.OrgByteRow.OrgByteValue
                                Case "D1", "D2"
                                    grpRecData.Visible = True
                                Case Else
                                    grpRecData.Visible = ExpertMode
                            End Select
                        Else
                            MessageBox.Show("Init COM")
                        End If
                    Case TEACHIN_STATUS.MANUAL
                        ' The ID is stored before the profile dialog opens, so it is kept even if
                        ' that dialog is cancelled.
                        rwChan.SensorRow.EnOceanID = frm.EnOceanID

                        Using frm2 As New frmProfile(ExpertMode, DEVICE.SENSOR)
                            If frm2.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                                ' Manufacturer and profile are whatever rows are current in the
                                ' dialog's binding sources when it closes with OK.
                                rwChan.SensorRow.ManufacturerRow = BindingSourceX.At(Of dtsPelsaFen.ManufacturerRow)(frm2.ManuBindingSource)
                                Dim rwProfile As dtsPelsaFen.ProfileRow
                                rwProfile = BindingSourceX.At(Of dtsPelsaFen.ProfileRow)(frm2.ProfileBindingSource)
                                ' manual = True makes AddSensor copy the profile's NumberOfDB into
                                ' the row and size the channel buffer to it.
                                AddSensor(rwChan, rwProfile, frm2.NewProfile, True)
                                If IsOpen Then

                                    btWriteConfRec.Enabled = True
                                    Select Case rwProfile.OrgByteRow.OrgByteValue
                                        Case "D1", "D2"
                                            grpRecData.Visible = True
                                        Case Else
                                            grpRecData.Visible = ExpertMode
                                    End Select

                                End If
                                If frm2.NewProfile OrElse frm2.NewManu Then
                                    IsNewProfile = True
                                End If

                                UpdateSensor(rwChan)
                            End If
                        End Using
                    Case TEACHIN_STATUS.DELETE
                        ' Deletion also clears the register and reads it back (clearReg = True).
                        NoSensor(rwChan, True)
                End Select

            End If

        End Using


    End Sub

    ''' <summary>
    ''' Refresh order matters. UpdateValues resets and filters ValueBindingSource, and AddUcRecVal
    ''' then builds one control per row that filter leaves. UpdateValues reads the current row from
    ''' the binding source, not from rwChan.
    ''' </summary>
    Private Sub UpdateSensor(ByVal rwChan As dtsPelsaFen.ReceiveChannelRow)
        UpdateSensorDisplay(rwChan)
        UpdateValues(DEVICE.SENSOR)
        AddUcRecVal()

    End Sub

    ''' <summary>
    ''' Detaches the sensor from a receive channel. Value deletion, stopping the poll and the
    ''' register work happen only when the current profile has data bytes. The teach-in flag and the
    ''' write button are cleared in every case.
    ''' </summary>
    Private Sub NoSensor(ByVal rwChan As dtsPelsaFen.ReceiveChannelRow, ByVal clearReg As Boolean)
        If rwChan.SensorRow.ProfileRow.OrgByteRow.NumberOfDB <> 0 Then

            Value.DeleteSensorValues(rwChan)
            If lstRecChnData(rwChan.ChanID - 1).Register.Polling Then
                lstRecChnData(rwChan.ChanID - 1).Register.StopPollingRead()
            End If
            If clearReg Then
                lstRecChnData(rwChan.ChanID - 1).Register.Clear()
                ' The register is cleared first and then read back, so the channel reflects its
                ' cleared state.
                lstRecChnData(rwChan.ChanID - 1).Register.Read()
            End If

            'private profile
            rwChan.SensorRow.ProfileRow = rwProfileEmpty
        End If
        rwChan.IsTeachedIn = False

        btWriteConfRec.Enabled = False
    End Sub

    ''' <summary>
    ''' Attaches a profile to a receive channel. Old values are deleted while the row still carries
    ''' its old profile, and new ones are generated only after the new profile is set. With manual
    ''' the byte count and the channel buffer are sized from NumberOfDB before generation.
    ''' </summary>
    Private Sub AddSensor(ByVal rwChan As dtsPelsaFen.ReceiveChannelRow, ByVal rwProfile As dtsPelsaFen.ProfileRow, ByVal NewProfile As Boolean, ByVal manual As Boolean)

        If rwChan.SensorRow.ProfileRow.OrgByteRow.NumberOfDB <> 0 Then
            Value.DeleteSensorValues(rwChan)
        End If

        rwChan.SensorRow.ProfileRow = rwProfile
        rwChan.SensorRow.NewProfile = NewProfile
        If manual Then
            rwChan.SensorRow.NumberOfBytes = rwProfile.OrgByteRow.NumberOfDB
            lstRecChnData(rwChan.ChanID - 1).InitData(CInt(rwProfile.OrgByteRow.NumberOfDB))
        End If
        Value.GenerateSensorValues(rwChan)
    End Sub

    ''' <summary>
    ''' Sets or removes a send channel's simulated-sensor profile through frmProfile. OK attaches
    ''' the chosen profile, No removes the current one, and Cancel leaves everything untouched with
    ''' no refresh. Any other result still refreshes.
    ''' </summary>
    Private Sub EditSimSensor(ByVal rwChan As dtsPelsaFen.SendChannelRow)

        Using frm As New frmProfile(ExpertMode, DEVICE.SIMUL_SENSOR)

            Select Case frm.ShowDialog(Me)
                Case Windows.Forms.DialogResult.OK

                    Dim rwProfile As dtsPelsaFen.ProfileRow
                    rwProfile = BindingSourceX.At(Of dtsPelsaFen.ProfileRow)(frm.ProfileBindingSource)

                    ' Old values are deleted before the row receives the new profile.
                    If rwChan.SimulSensorRow.ProfileRow.OrgByteRow.NumberOfDB <> 0 Then
                        Value.DeleteSimSensorValues(rwChan)
                    End If

                    rwChan.SimulSensorRow.ProfileRow = rwProfile
                    rwChan.SimulSensorRow.NewProfile = frm.NewProfile
                    rwChan.SimulSensorRow.ManufacturerRow = BindingSourceX.At(Of dtsPelsaFen.ManufacturerRow)(frm.ManuBindingSource)

                    If frm.NewProfile OrElse frm.NewManu Then
                        IsNewProfile = True
                    End If

                    '"from 5 to 8.8"
                    Dim orgValue As String = rwChan.SimulSensorRow.ProfileRow.OrgByteRow.OrgByteValue
                    ' D1/D2 profiles have no fixed length. The user enters a byte count and then
                    ' the raw bytes, which seed the channel buffer directly, and teach-in sending
                    ' is disabled.
                    If orgValue = "D1" OrElse orgValue = "D2" Then
                        btTeachInSend.Enabled = False
                        If IsOpen Then
                            grpSendData.Visible = True
                        End If
                        ' Only Nmb is read; the count dialog's result is not checked. A count of 0
                        ' leaves NumberOfBytes and the buffer unchanged. If the data dialog is not
                        ' OK, the count is stored but the buffer is not filled.
                        Using dlgNmb As New frmNmb
                            dlgNmb.ShowDialog(Me)
                            Dim nmb As UInt16 = dlgNmb.Nmb
                            If nmb > 0 Then
                                rwChan.SimulSensorRow.NumberOfBytes = nmb
                                Using dlgData As New frmData(nmb)
                                    If dlgData.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                                        Dim dataBytes As List(Of Byte) = dlgData.DataBytes
                                        lstSendChnData(rwChan.ChanID - 1).InitData(dataBytes)
                                    End If
                                End Using
                            End If

                        End Using
                    Else
                        ' Other profiles take their length from NumberOfDB. Here the data group
                        ' follows expert mode regardless of IsOpen.
                        grpSendData.Visible = ExpertMode
                        btTeachInSend.Enabled = rwChan.SimulSensorRow.ProfileRow.OrgByteRow.Learn
                        rwChan.SimulSensorRow.NumberOfBytes = rwProfile.OrgByteRow.NumberOfDB

                        ' The returned flag sets both the check box's visibility and the stored
                        ' ButtonChecked, which UpdateSimulSensorDisplay reads back.
                        Dim btVisible As Boolean = Value.GenerateSimSensorValues(rwChan, ckbButton.Checked)
                        ckbButton.Visible = btVisible
                        rwChan.SimulSensorRow.ButtonChecked = btVisible

                        lstSendChnData(rwChan.ChanID - 1).InitData(CInt(rwProfile.OrgByteRow.NumberOfDB))

                    End If


                ' No removes the sensor: its values are deleted, the profile is emptied and the
                ' byte count is set to 0, which the display treats as no sensor. The button is
                ' hidden and ButtonChecked set False. Without a sensor, only the data group is
                ' hidden.
                Case Windows.Forms.DialogResult.No
                    If rwChan.SimulSensorRow.ProfileRow.OrgByteRow.NumberOfDB <> 0 Then

                        Value.DeleteSimSensorValues(rwChan)
                        rwChan.SimulSensorRow.ProfileRow = rwProfileEmpty
                        rwChan.SimulSensorRow.NumberOfBytes = 0

                        ckbButton.Visible = False
                        rwChan.SimulSensorRow.ButtonChecked = ckbButton.Visible

                    End If
                    grpSendData.Visible = False
                Case Windows.Forms.DialogResult.Cancel
                    ' The dialog is still disposed, since Exit Sub leaves through the Using block.
                    Exit Sub
            End Select

            ' Order matters here. The display rebuilds lstSendTB for the new byte count,
            ' UpdateValues rebuilds the value controls, and only then does SetTBData write the
            ' buffer into the new boxes.
            UpdateSimulSensorDisplay()

            UpdateValues(DEVICE.SIMUL_SENSOR)
            lstSendChnData(rwChan.ChanID - 1).SetTBData(lstSendTB)

        End Using

    End Sub

    ''' <summary>
    ''' Teach-in for an actuator channel, like EditSensor but without smart-ack and with a fixed
    ''' profile for manual entry. Polling is stopped and its check box cleared first.
    ''' </summary>
    Private Sub EditActuator(ByVal rwChan As dtsPelsaFen.ActuatorChannelRow)
        If lstActChnData(rwChan.ChanID - 1).Register.Polling Then
            lstActChnData(rwChan.ChanID - 1).Register.StopPollingRead()
            ckbPollAct.Checked = False
        End If
        Using frm As New frmTeachIn(rwChan.TransceiverRow.EnoceanID, False)
            If frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                Select Case frm.Status
                    Case TEACHIN_STATUS.AUTO
                        If IsOpen Then
                            lstActChnData(rwChan.ChanID - 1).Register.Learn()

                            ' Here the actuator register is passed and the receive one is Nothing.
                            ' A confirmed teach-in enables btTeachInAct and sets IsTeachedIn.
                            Using learnMsg As New frmLearnMessage(Nothing, lstActChnData(rwChan.ChanID - 1).Register)
                                learnMsg.ShowDialog(Me)
                                If learnMsg.IsTeachedIn Then
                                    btTeachInAct.Enabled = True
                                    rwChan.IsTeachedIn = True
                                End If
                            End Using

                        Else
                            MessageBox.Show("Init COM")
                        End If
                    Case TEACHIN_STATUS.MANUAL
                        ' Manual entry stores the ID and attaches the "EnOcean" manufacturer and
                        ' the "NA" profile with no profile dialog. IsTeachedIn is not set on this
                        ' path.
                        rwChan.TransceiverRow.EnoceanID = frm.EnOceanID
                        Dim rwManu As dtsPelsaFen.ManufacturerRow
                        ' This needs at least one manufacturer with this title; the
                        ' indexer throws on an empty result.
                        rwManu = DtsPelsaFen.Manufacturer.Where(Function(x) x.ManuTitle = "EnOcean")(0)
                        rwChan.TransceiverRow.ManufacturerRow = rwManu
                        Dim rwProfile As dtsPelsaFen.ProfileRow
                        ' It also needs a profile row with the type title "NA".
                        rwProfile = DtsPelsaFen.Profile.Where(Function(x) x.TypeByteTitle = "NA")(0)
                        AddTrans(rwChan, rwProfile, False)
                        If IsOpen Then
                            btTeachInAct.Enabled = True
                        End If
                        ' This refreshes the row current in ActuatorChannelBindingSource, which is
                        ' the edited one when called from the edit button.
                        UpdateTrans(rwChan)
                    Case TEACHIN_STATUS.DELETE
                        NoTrans(rwChan, True)
                End Select

            End If

        End Using


    End Sub

    ''' <summary>
    ''' The argument is unused; UpdateTransceiverDisplay reads the binding source's current row.
    ''' </summary>
    Private Sub UpdateTrans(ByVal rwChan As dtsPelsaFen.ActuatorChannelRow)
        UpdateTransceiverDisplay()
    End Sub

    ''' <summary>
    ''' Detaches the transceiver. Everything happens only when the current profile has data bytes,
    ''' including clearing IsTeachedIn and disabling btTeachInAct; otherwise the channel is left as
    ''' it is.
    ''' </summary>
    Private Sub NoTrans(ByVal rwChan As dtsPelsaFen.ActuatorChannelRow, ByVal clearReg As Boolean)

        If rwChan.TransceiverRow.ProfileRow.OrgByteRow.NumberOfDB <> 0 Then
            If lstActChnData(rwChan.ChanID - 1).Register.Polling Then
                lstActChnData(rwChan.ChanID - 1).Register.StopPollingRead()
            End If
            If clearReg Then
                lstActChnData(rwChan.ChanID - 1).Register.Clear()
                lstActChnData(rwChan.ChanID - 1).Register.Read()
            End If
            rwChan.TransceiverRow.ProfileRow = rwProfileEmpty
            rwChan.IsTeachedIn = False

            btTeachInAct.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Only the profile and its flag change; no values, byte count or buffer are set for actuators.
    ''' </summary>
    Private Sub AddTrans(ByVal rwChan As dtsPelsaFen.ActuatorChannelRow, ByVal rwProfile As dtsPelsaFen.ProfileRow, ByVal NewProfile As Boolean)
        rwChan.TransceiverRow.ProfileRow = rwProfile
        rwChan.TransceiverRow.NewProfile = NewProfile
    End Sub

    ''' <summary>
    ''' Recomputes the value area for the current row of the given device type. Only SENSOR and
    ''' SIMUL_SENSOR are handled; any other value does nothing.
    ''' </summary>
    Private Sub UpdateValues(ByVal Dev As DEVICE)
        Select Case Dev
            Case DEVICE.SENSOR
                Dim rwChan As dtsPelsaFen.ReceiveChannelRow
                rwChan = BindingSourceX.At(Of dtsPelsaFen.ReceiveChannelRow)(ReceiveChannelBindingSource)

                ' Returning here also skips the reset and filter at the end of this case.
                If rwChan.SensorRow.ProfileRow.OrgByteRow.NumberOfDB = 0 Then
                    Return
                End If

                ' All command titles from every function mapping of the profile are gathered. If
                ' "NU-1" or "NU-0" is among them and the channel reports IsNUChanged, values are
                ' regenerated and the controls rebuilt immediately.
                If rwChan.SensorRow.ProfileRow.HasCommID Then
                    Dim lstComm As List(Of String)
                    Dim rwMapPrFuArr As dtsPelsaFen.MapProfFuncRow() = rwChan.SensorRow.ProfileRow.GetMapProfFuncRows()
                    lstComm = New List(Of String)
                    Dim rwMapPrFu As dtsPelsaFen.MapProfFuncRow
                    For Each rwMapPrFu In rwMapPrFuArr
                        Dim commSensor As IEnumerable(Of String)
                        commSensor = rwMapPrFu.GetMapProfFuncCommRows().Select(Function(x) x.ProfileCommandRow.CommandTitle)
                        lstComm.AddRange(commSensor)
                    Next

                    If lstComm.Contains("NU-1") OrElse lstComm.Contains("NU-0") Then
                        If lstRecChnData(rwChan.ChanID - 1).IsNUChanged() Then
                            Value.DeleteSensorValues(rwChan)
                            Value.GenerateSensorValues(rwChan)
                            AddUcRecVal()
                        End If
                    End If
                End If

                ' Values are calculated only after teach-in, and only from the first device-value
                ' mapping. With no mapping nothing is calculated, but the text boxes are still
                ' filled.
                If rwChan.IsTeachedIn Then
                    Dim rwMapDevArr As dtsPelsaFen.MapDeviceValueRow() = rwChan.SensorRow.GetMapDeviceValueRows()
                    Dim rwVal As dtsPelsaFen.ValueRow
                    If rwMapDevArr.Count > 0 Then
                        For Each rwVal In rwMapDevArr(0).GetValueRows()
                            lstRecChnData(rwChan.ChanID - 1).CalculateValue(rwVal, DEVICE.SENSOR)
                        Next
                    End If
                    lstRecChnData(rwChan.ChanID - 1).SetTBData(lstRecTB)
                End If
                ' Mono moves a child BindingSource to a new first row, and lists a new row's
                ' children, only when the list is reset.
                MapDeviceValueBindingSource.ResetBindings(False)
                ' The receive value controls list only rows whose Avail is True.
                BindingSourceX.FilterX(ValueBindingSource, "Avail=?", True)
            Case DEVICE.SIMUL_SENSOR
                Dim rwChan As dtsPelsaFen.SendChannelRow
                rwChan = BindingSourceX.At(Of dtsPelsaFen.SendChannelRow)(SendChannelBindingSource)

                ' A simulated sensor without data bytes leaves the send value area as it is.
                If rwChan.SimulSensorRow.ProfileRow.OrgByteRow.NumberOfDB <> 0 Then
                    lstucSendValue.Clear()
                    Select Case rwChan.SimulSensorRow.ProfileRow.OrgByteRow.OrgByteValue
                        ' D1/D2 data is entered raw, so there is nothing to calculate.
                        Case "D2", "D1"
                            btCalcSendData.Visible = False
                        Case Else
                            btCalcSendData.Visible = True

                            ' Indexing (0) needs at least one device-value mapping on the
                            ' simulated sensor; an empty array throws.
                            Dim rwValArr As dtsPelsaFen.ValueRow() = rwChan.SimulSensorRow.GetMapDeviceValueRows()(0).GetValueRows()
                            MapDeviceValueBindingSourceSim.ResetBindings(False)
                            ' AddUcSendVal builds and places the controls, and ComposeAllValues
                            ' runs once all of them exist.
                            AddUcSendVal(rwChan)
                            ComposeAllValues(rwChan)
                            flpSendData.Controls.AddRange(lstucSendValue.ToArray())
                    End Select
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Rebuilds the receive value controls, one ucRecValue per row in ValueBindingSource, and
    ''' records them in lstucRecValue. Layout is suspended for the whole rebuild.
    ''' </summary>
    Private Sub AddUcRecVal()
        Dim flowPanel As FlowLayoutPanel = flpRecData
        flowPanel.SuspendLayout()
        'remove all controls from the panel
        While (flowPanel.Controls.Count > 0)
            ' Disposing a control removes it from its parent's collection, so the count drops each
            ' pass and the loop ends with an empty panel.
            flowPanel.Controls(0).Dispose()
        End While

        lstucRecValue.Clear()
        'add user controls to the panel
        Dim rwValObj As Object
        For Each rwValObj In ValueBindingSource
            Dim UC As New ucRecValue
            UC.Dock = DockStyle.Top

            ' data source-main
            UC.srcMain.DataSource = DtsPelsaFen
            ' A view of the one value row, before the control is placed: its columns are the
            ' properties the control's bindings look for when it is created.
            UC.ValueBindingSource.DataSource = New DataView(DtsPelsaFen.Value)
            ' Each control has its own DataView, so filtering it to one ValueID leaves the other
            ' controls and the form's source unaffected.
            BindingSourceX.FilterX(UC.ValueBindingSource, "ValueID=?", rwValObj("ValueID"))
            lstucRecValue.Add(UC)
            flowPanel.Controls.Add(UC)
        Next rwValObj

        flowPanel.ResumeLayout()
        flowPanel = Nothing
    End Sub

    ''' <summary>
    ''' Rebuilds the send value controls from ValueBindingSourceSim in three passes. The first
    ''' creates, prepares and places every control, the second calls Init on each, and the third
    ''' clears each changed flag. dictucSend maps each value row to its control.
    ''' </summary>
    Private Sub AddUcSendVal(ByVal rwChan As dtsPelsaFen.SendChannelRow)
        Dim flowPanel As FlowLayoutPanel = flpSendData
        flowPanel.SuspendLayout()
        'remove all controls from the panel
        While (flowPanel.Controls.Count > 0)
            flowPanel.Controls(0).Dispose()
        End While

        lstucSendValue.Clear()
        dictucSend.Clear()

        'add user controls to the panel
        Dim rwVal As dtsPelsaFen.ValueRow
        For i As Integer = 0 To ValueBindingSourceSim.Count - 1
            Dim UC As New ucSendValue(Value)
            UC.Dock = DockStyle.Top

            ' data source-main
            UC.srcMain.DataSource = DtsPelsaFen
            ' The control binds to the item at index i; rwVal is that same item as a typed
            ' ValueRow.
            UC.ValueBindingSource.DataSource = ValueBindingSourceSim(i)
            rwVal = BindingSourceX.At(Of dtsPelsaFen.ValueRow)(ValueBindingSourceSim, i)
            ' Dictionary.Add throws if one value row appears twice.
            dictucSend.Add(rwVal, UC)

            ' The channel buffer prepares each control before any control is initialised.
            lstSendChnData(rwChan.ChanID - 1).PrepareValue(UC, rwVal)
            lstucSendValue.Add(UC)
            flowPanel.Controls.Add(UC)
        Next
        ' Init runs only after every control exists and is in the panel.
        For Each UC As ucSendValue In lstucSendValue
            UC.Init()
        Next
        For Each UC As ucSendValue In lstucSendValue
            ' Cleared after all Init calls, so nothing Init did leaves a control marked changed.
            UC.changed = False
        Next

        flowPanel.ResumeLayout()
        flowPanel = Nothing
    End Sub

End Class
