' Backs the main form's simulated-sensor, actuator and info-register controls, and reacts to
' events raised by the per-channel data objects and the info register. Button handlers read the
' selected channel row from its binding source and index the matching data object as ChanID - 1.
' Teach-in events add or reuse profile rows in dtsPelsaFen before binding sources are reset and
' the selected channel is redrawn. Modbus transaction results reach the UI thread through
' RedirectData and HandleData. Firmware-check results can switch the dataset between 32 and 64
' receive and send channels, and they call ContinueOpen when IsInit is set.
Imports Modbus.Device

Imports PelsaFen.Data
Imports PelsaFen.ModbusScheduler
Imports PelsaFen.SensorInfo

Imports System.Diagnostics.CodeAnalysis


Partial Public Class frmMain
  Inherits System.Windows.Forms.Form

#Region " Variables "

  'Dts

#Region "BG"

#Region "List"

#End Region

#End Region

#Region "FG"

#End Region

#End Region

#Region " Controls "

#End Region

#Region " Compose all Values "

  ''' <summary>
  ''' Channel IDs are 1-based and the data lists are 0-based, so ChanID 1 uses lstSendChnData(0).
  ''' Types other than D1 and D2 are rebuilt from scratch: the data is cleared, each value row is
  ''' composed in, and the offsets are reset. The value rows come from the first map-device row.
  ''' </summary>
  Private Sub ComposeAllValues(ByVal rwChan As dtsPelsaFen.SendChannelRow)

    Dim strType As String = rwChan.SimulSensorRow.ProfileRow.OrgByteRow.OrgByteValue

    If strType <> "D2" AndAlso strType <> "D1" Then

      lstSendChnData(rwChan.ChanID - 1).ClearData()

      'handle UI
      Dim rwValues() As dtsPelsaFen.ValueRow = rwChan.SimulSensorRow.GetMapDeviceValueRows()(0).GetValueRows()
      ' Value row i is paired with send-value control i, so lstucSendValue must have at least as
      ' many controls as there are value rows.
      For i As Integer = 0 To rwValues.Length - 1
        lstSendChnData(rwChan.ChanID - 1).ComposeValue(lstucSendValue(i), rwValues(i))
      Next

      lstSendChnData(rwChan.ChanID - 1).ResetOffsets()

    End If

    ' This runs for every type, including D1 and D2 whose bytes were not recomposed, so the
    ' no-learn state always follows the current org byte.
    lstSendChnData(rwChan.ChanID - 1).SetNoLearnTelegram(strType)

  End Sub

#End Region

#Region " ucMain "

#Region " SimulSensor "

  ''' <summary>
  ''' Profiles whose org byte declares zero data bytes are skipped. Otherwise the bytes are
  ''' recomposed from the value controls before sending, so the telegram matches what the UI shows.
  ''' </summary>
  Private Sub btSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btWriteReg.Click

    Dim rwChan As dtsPelsaFen.SendChannelRow = SendChannelBindingSource.At(Of dtsPelsaFen.SendChannelRow)()

    If rwChan.SimulSensorRow.ProfileRow.OrgByteRow.NumberOfDB = 0 Then

      Return

    End If

    ComposeAllValues(rwChan)

    lstSendChnData(rwChan.ChanID - 1).SendChannel(ckbButton.Checked)
    ' This is set only after SendChannel returns, so the row is marked as sent only once the send
    ' call has completed.
    rwChan.IsConfSend = True

  End Sub

  ''' <summary>
  ''' One handler serves both buttons, and Select Case True picks the branch by comparing sender
  ''' identity.
  ''' </summary>
  Private Sub btCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSendManual.Click, btCalcSendData.Click

    Dim rwChan As dtsPelsaFen.SendChannelRow = SendChannelBindingSource.At(Of dtsPelsaFen.SendChannelRow)()

    If rwChan.SimulSensorRow.ProfileRow.OrgByteRow.NumberOfDB = 0 Then

      Return

    End If

    ' This byte count sets the length of the manual entry dialog.
    Dim intLength As UShort = rwChan.SimulSensorRow.NumberOfBytes

    Select Case True


      Case sender Is btSendManual

        Using frm As New frmData(intLength)

          If frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            'Process result

            Dim lstDataBytes As List(Of Byte) = frm.DataBytes

            ' For D1 and D2 the entered bytes are taken as they are. For other types the bytes are
            ' loaded, each value control is recalculated from them, and then the data is
            ' recomposed from those controls.
            Select Case rwChan.SimulSensorRow.ProfileRow.OrgByteRow.OrgByteValue

              Case "D1", "D2"
                lstSendChnData(rwChan.ChanID - 1).InitData(lstDataBytes)

              Case Else
                lstSendChnData(rwChan.ChanID - 1).InitData(lstDataBytes)

                Dim rwValues() As dtsPelsaFen.ValueRow = rwChan.SimulSensorRow.GetMapDeviceValueRows()(0).GetValueRows()
                'handle UI
                For i As Integer = 0 To rwValues.Length - 1
                  lstSendChnData(rwChan.ChanID - 1).CalculateSendValue(lstucSendValue(i), rwValues(i))
                Next
                ComposeAllValues(rwChan)

            End Select

          End If

        End Using

      Case sender Is btCalcSendData

        ComposeAllValues(rwChan)

    End Select

    ' This runs after either branch, including when the dialog is cancelled, so the text boxes
    ' always show the channel's current data bytes.
    lstSendChnData(rwChan.ChanID - 1).SetTBData(lstSendTB)

  End Sub

  '** btSendact

  Private Sub btSendAct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles btSendAct.Click

    ' Writes the selected actuator channel's register. When ShouldPoll is set, polling starts once
    ' and the flag is cleared, so later sends do not restart it.
    Dim rwChan As dtsPelsaFen.ActuatorChannelRow = ActuatorChannelBindingSource.At(Of dtsPelsaFen.ActuatorChannelRow)()

    lstActChnData(rwChan.ChanID - 1).Register.SetData()

    If ShouldPoll Then
      lstActChnData(rwChan.ChanID - 1).Register.StartPollingRead(True)
      ckbPollAct.Checked = True
      ShouldPoll = False

    End If


  End Sub

#End Region

#Region " Info "

  Private Sub btWriteInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles btWriteInfo.Click

    ' Uses the first Info row and the first Repeater row with RepeaterID 1, and copies the
    ' reset-coil checkbox into the row before it is written.
    Dim rwInfo As dtsPelsaFen.InfoRow = dtsPelsaFen.Info(0)
    rwInfo.RepeaterRow = dtsPelsaFen.Repeater.Where(Function(dr As dtsPelsaFen.RepeaterRow) dr.RepeaterID = 1)(0)
    rwInfo.ResetRXCoilNecessary = ckbResetCoil.Checked
    InfoReg.Write()

  End Sub

#End Region

#Region " SensorSend "

  Private Sub ckbButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles ckbButton.CheckedChanged

    ' Existing simulated values are deleted before new ones are generated. The checkbox then stays
    ' visible only if GenerateSimSensorValues returns True.
    Dim rwChan As dtsPelsaFen.SendChannelRow = SendChannelBindingSource.At(Of dtsPelsaFen.SendChannelRow)()
    Value.DeleteSimSensorValues(rwChan)
    ckbButton.Visible = Value.GenerateSimSensorValues(rwChan, ckbButton.Checked)
    UpdateValues(DEVICE.SIMUL_SENSOR)

  End Sub

  Private Sub splSend_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
  Handles splSend.Enter

    ' Entering the send panel blanks the data text boxes; they are refilled by SetTBData.
    For Each tb As TextBox In lstSendTB

      tb.Text = ""

    Next

  End Sub

#End Region

#Region " FrmBtt "

  '** Redirect data

  Private Sub RedirectData(ByVal t As ModbusScheduler.Transaction)

    ' BeginInvoke needs a window handle, so the call is posted only while the form has a handle
    ' and is not disposed; otherwise the result is dropped.
    If IsHandleCreated AndAlso Not IsDisposed Then

      BeginInvoke(New EventHandler(Of ModbusScheduler.Transaction)(AddressOf HandleData), New Object() {Me, t})

    End If

  End Sub

  '** Runs the transaction's result on the UI thread

  Private Sub HandleData(ByVal sender As Object, ByVal t As ModbusScheduler.Transaction)

    ' The transaction carries its own result callback, which here runs on the UI thread.
    t.callbackResult.Invoke(t)

  End Sub

  '** New profile

  Private Sub NewProfile(ByVal sender As Object, ByVal e As DataArgs)

    If IsHandleCreated AndAlso Not IsDisposed Then

      HandleNewProfile(e)

    End If

  End Sub

  ''' <summary>
  ''' The event's channel is looked up by ChanID. An empty profile means nothing is taught in, so
  ''' the channel is cleared through NoSensor.
  ''' </summary>
  Private Sub HandleNewProfile(ByVal e As DataArgs)

    Dim rwChan As dtsPelsaFen.ReceiveChannelRow = dtsPelsaFen.ReceiveChannel.Where(Function(dr As dtsPelsaFen.ReceiveChannelRow) dr.ChanID = e.ChanID)(0)

    If Not e.prof.Empty Then

      ' A known profile must match all three of func, org and type. If none matches, missing org
      ' and func rows are created and a new profile row is added; AddSensor is then told with True
      ' that the profile is new.
      Dim rwProf() As dtsPelsaFen.ProfileRow = dtsPelsaFen.Profile.Where(Function(dr As dtsPelsaFen.ProfileRow) dr.FuncByteRow.FuncByteValue = e.prof.Func And dr.OrgByteRow.OrgByteValue = e.prof.Org And dr.TypeByteValue = e.prof.Type).ToArray
      If rwProf.Count > 0 Then

        AddSensor(rwChan, rwProf(0), False, False)

      Else

        Dim lstOrgByte As IEnumerable(Of dtsPelsaFen.OrgByteRow) = dtsPelsaFen.OrgByte.Where(Function(dr As dtsPelsaFen.OrgByteRow) _
                                                         dr.OrgByteValue = e.prof.Org)
        ' 14 is used only when no org row exists yet. For example, an unknown org value creates an
        ' org row with 14 data bytes and Learn set to False.
        Dim shrDataBytes As UShort = 14
        Dim shrNumDB As UShort = If(lstOrgByte.Count > 0, lstOrgByte(0).NumberOfDB, shrDataBytes)

        Dim blnLearn As Boolean = If(lstOrgByte.Count > 0, lstOrgByte(0).Learn, False)
        Dim rwOrgByte As dtsPelsaFen.OrgByteRow
        If lstOrgByte.Count > 0 Then

          rwOrgByte = lstOrgByte(0)

        Else

          rwOrgByte = dtsPelsaFen.OrgByte.AddOrgByteRow(e.prof.Org, "", shrNumDB, blnLearn)

        End If

        ' An existing func row is reused only when both its func value and its parent org value
        ' match.
        Dim lstFuncBytes As IEnumerable(Of dtsPelsaFen.FuncByteRow) = dtsPelsaFen.FuncByte.Where(Function(dr As dtsPelsaFen.FuncByteRow) _
                                                                                   dr.FuncByteValue = e.prof.Func And dr.OrgByteRow.OrgByteValue = e.prof.Org)

        Dim rwFuncByte As dtsPelsaFen.FuncByteRow
        If lstFuncBytes.Count > 0 Then

          rwFuncByte = lstFuncBytes(0)

        Else

          rwFuncByte = dtsPelsaFen.FuncByte.AddFuncByteRow(rwOrgByte, e.prof.Func, "")

        End If

        Dim rwRecProf As dtsPelsaFen.ProfileRow = dtsPelsaFen.Profile.AddProfileRow(rwOrgByte, rwFuncByte, e.prof.Type, "", False, False)

        AddSensor(rwChan, rwRecProf, True, False)

      End If

      ' Both branches end with the channel marked as taught in.
      rwChan.IsTeachedIn = True

    Else

      NoSensor(rwChan, False)

    End If

    ResetSensBind()

    ' Bindings are reset for every event, but the sensor detail is redrawn only when the event's
    ' channel is the selected one.
    If rwChan Is ReceiveChannelBindingSource.At(Of dtsPelsaFen.ReceiveChannelRow)() Then

      UpdateSensor(rwChan)

    End If

  End Sub

  '** New actprofile

  Private Sub NewActProfile(ByVal sender As Object, ByVal e As DataArgs)

    If IsHandleCreated AndAlso Not IsDisposed Then

      HandleNewActProfile(e)

    End If

  End Sub

  ''' <summary>
  ''' Follows the same steps as HandleNewProfile for actuators. Unlike that method, an unmatched
  ''' profile always adds new org and func rows, even when an org row with the same value exists;
  ''' only NumberOfDB and Learn are copied from the first such row.
  ''' </summary>
  Private Sub HandleNewActProfile(ByVal e As DataArgs)

    Dim rwChan As dtsPelsaFen.ActuatorChannelRow = dtsPelsaFen.ActuatorChannel.Where(Function(dr As dtsPelsaFen.ActuatorChannelRow) dr.ChanID = e.ChanID)(0)

    If Not e.prof.Empty Then

      Dim rwProf() As dtsPelsaFen.ProfileRow = dtsPelsaFen.Profile.Where(Function(dr As dtsPelsaFen.ProfileRow) dr.FuncByteRow.FuncByteValue = e.prof.Func And dr.OrgByteRow.OrgByteValue = e.prof.Org And dr.TypeByteValue = e.prof.Type).ToArray
      If rwProf.Count > 0 Then

        AddTrans(rwChan, rwProf(0), False)

      Else

        Dim lstOrgByte() As UShort = dtsPelsaFen.OrgByte.Where(Function(dr As dtsPelsaFen.OrgByteRow) _
                                                         dr.OrgByteValue = e.prof.Org).Select(Function(dr As dtsPelsaFen.OrgByteRow) dr.NumberOfDB).ToArray
        Dim shrDataBytes As UShort = 14
        ' Example: if an org row with NumberOfDB 4 exists, the new row gets 4; if none exists, it
        ' gets 14.
        Dim shrNumDB As UShort = If(lstOrgByte.Count > 0, lstOrgByte(0), shrDataBytes)

        Dim blnLearn() As Boolean = dtsPelsaFen.OrgByte.Where(Function(dr As dtsPelsaFen.OrgByteRow) _
                                                               dr.OrgByteValue = e.prof.Org).Select(Function(dr As dtsPelsaFen.OrgByteRow) dr.Learn).ToArray
        Dim blnLearnNo As Boolean = If(blnLearn.Count > 0, blnLearn(0), False)

        Dim rwOrgByte As dtsPelsaFen.OrgByteRow = dtsPelsaFen.OrgByte.AddOrgByteRow(e.prof.Org, "", shrNumDB, blnLearnNo)

        Dim rwFuncByte As dtsPelsaFen.FuncByteRow = dtsPelsaFen.FuncByte.AddFuncByteRow(rwOrgByte, e.prof.Func, "")
        Dim rwProgProfil As dtsPelsaFen.ProfileRow = dtsPelsaFen.Profile.AddProfileRow(rwOrgByte, rwFuncByte, e.prof.Type, "", False, False)

        AddTrans(rwChan, rwProgProfil, True)

      End If

      rwChan.IsTeachedIn = True

    Else

      NoTrans(rwChan, False)

    End If

    ResetTransBind()

    If rwChan Is ActuatorChannelBindingSource.At(Of dtsPelsaFen.ActuatorChannelRow)() Then

      UpdateTrans(rwChan)

    End If

    ' Channel 32 causes the tab to be rebuilt.
    If e.ChanID = 32 Then

      UpdateTab()

    End If

  End Sub

  '**Info data ready

  Private Sub InfoDataReady(ByVal sender As Object, ByVal e As System.EventArgs) _
  Handles InfoReg.DataReady

    If IsHandleCreated AndAlso Not IsDisposed Then

      SetInfoReg()

    End If

  End Sub

  '** Routine to set RecData

  Private Sub RecDataReady(ByVal sender As Object, ByVal e As DataArgs)

    If IsHandleCreated AndAlso Not IsDisposed Then

      HandleRecDataReady(e)

    End If

  End Sub

  ''' <summary>
  ''' Only events for the selected channel refresh the values and bindings. The display is updated
  ''' only while Panel2 is hidden.
  ''' </summary>
  Private Sub HandleRecDataReady(ByVal e As DataArgs)

    Dim rwChan As dtsPelsaFen.ReceiveChannelRow = dtsPelsaFen.ReceiveChannel.Where(Function(dr As dtsPelsaFen.ReceiveChannelRow) dr.ChanID = e.ChanID)(0)
    Dim rwRec As dtsPelsaFen.ReceiveChannelRow = ReceiveChannelBindingSource.At(Of dtsPelsaFen.ReceiveChannelRow)()

    If rwRec.ChanID = e.ChanID Then

      UpdateValues(DEVICE.SENSOR)
      ResetSensBind()

      If Not splSensData.Panel2.Visible Then

        UpdateSensorDisplay(rwRec)

      End If

    End If

  End Sub

  '** ResetSensBind

  Private Sub ResetSensBind()

    ' The grid list, the channel list and the detail source are all reset, and each receive-value
    ' control is reset as well.
    SensorBindingSourceDGV.ResetBindings(False)
    ReceiveChannelBindingSource.ResetBindings(False)
    ' Mono's bound boxes and value controls show a row's new values only after a reset.
    SensorBindingSource.ResetBindings(False)
    lstucRecValue.ForEach(Sub(uc) uc.Reset())

  End Sub

  '** SendDataReady

  Private Sub SendDataReady(ByVal sender As Object, ByVal e As DataArgs)

    If IsHandleCreated AndAlso Not IsDisposed Then

      ResetSimBind()

      ' Channel 64 rebuilds the tab and shows Panel1 of the simulation split panel.
      If e.ChanID = 64 Then

        UpdateTab()
        splSimSensData.Panel1.Visible = True

      End If

    End If

  End Sub

  '** ResetSimBind

  Private Sub ResetSimBind()

    SimulSensorBindingSourceDGV.ResetBindings(False)
    SendChannelBindingSource.ResetBindings(False)
    SimulSensorBindingSource.ResetBindings(False)

  End Sub

  '**ActData

  Private Sub ActDataReady(ByVal sender As Object, ByVal e As DataArgs)

    ' Only handle creation is checked here, not disposal.
    If IsHandleCreated Then

      HandleActDataReady(e)

    End If

  End Sub

  Private Sub HandleActDataReady(ByVal e As DataArgs)

    Dim rwChan As dtsPelsaFen.ActuatorChannelRow = dtsPelsaFen.ActuatorChannel.Where(Function(dr As dtsPelsaFen.ActuatorChannelRow) dr.ChanID = e.ChanID)(0)
    Dim rwAct As dtsPelsaFen.ActuatorChannelRow = ActuatorChannelBindingSource.At(Of dtsPelsaFen.ActuatorChannelRow)()

    ' Bindings are reset only when the event's channel is the selected one, but channel 32
    ' triggers UpdateTab regardless of the selection.
    If rwAct.ChanID = e.ChanID Then

      ResetTransBind()

    End If

    If e.ChanID = 32 Then

      UpdateTab()

    End If

  End Sub

  '** ResetTransBind

  Private Sub ResetTransBind()

    TransceiverBindingSourceDGV.ResetBindings(False)
    ActuatorChannelBindingSource.ResetBindings(False)
    TransceiverBindingSource.ResetBindings(False)

  End Sub

#End Region

#Region " FalseFW "

  ''' <summary>
  ''' When the form has no handle yet, the result is ignored. A wrong device stops communication
  ''' before any version handling.
  ''' </summary>
  Private Sub FalseFW(ByVal sender As Object, ByVal e As FWArgs) _
  Handles InfoReg.CheckFW

    If Not IsHandleCreated Then

      Return

    End If

    If Not e.IsRightDevice Then

      WrongDevice()
      Exit Sub

    End If

    CheckVersion(e.Version)

  End Sub

  Private Sub WrongDevice()

    Dim strMessage As String = ""
    ' LCID 1031 selects the German text; every other language gets English.
    If g_intLanguageLCID = 1031 Then

      strMessage = "Es konnte kein kompatibles Gerät gefunden werden."

    Else

      strMessage = "No compatible device could be found."

    End If

    MessageBox.Show(strMessage)
    NoComm()
  End Sub


  ''' <summary>
  ''' The new version is compared with the stored Version before that value is overwritten, so the
  ''' channel layout changes only on a transition into or out of Rx64. For example, going from ACT
  ''' to Rx64 calls Set64Channel, and a later Rx64 result only continues opening. Set64Channel and
  ''' Set32Channel call ContinueOpen themselves, so each path reaches it at most once. OLD and WRONG
  ''' never continue opening.
  ''' </summary>
  Private Sub CheckVersion(ByVal ver As FW_VERSION)

    Select Case ver

      Case FW_VERSION.OLD

        OldFW()

      Case FW_VERSION.WRONG

        WrongVersion()

      Case FW_VERSION.Rx64

        If Version <> FW_VERSION.Rx64 Then

          Set64Channel()

        ElseIf IsInit Then

          ContinueOpen(mbDev)

        End If


      Case FW_VERSION.ACT_WITHOUT_SMART

        SetNoSmartAck()

        If Version = FW_VERSION.Rx64 Then

          Set32Channel()

        ElseIf IsInit Then

          ContinueOpen(mbDev)

        End If


      Case FW_VERSION.ACT

        If Version = FW_VERSION.Rx64 Then

          Set32Channel()

        ElseIf IsInit Then

          ContinueOpen(mbDev)

        End If


    End Select

    ' This must stay after the Select, because the branches compare against the previous version.
    Version = ver
  End Sub

  Private Sub WrongVersion()

    Dim strMessage As String = ""
    If g_intLanguageLCID = 1031 Then

      strMessage = "Diese STC-Modbus-Firmware wird nicht unterstützt. Firmware-Version muss V3.3.0.0 oder höher sein."

    Else

      strMessage = "This STC-Modbus firmware is not supported. Firmware version should be V3.3.0.0 or higher."

    End If

    MessageBox.Show(strMessage)
    NoComm()

  End Sub


  Private Sub OldFW()

    Dim strMessage As String = ""
    If g_intLanguageLCID = 1031 Then

      strMessage = "Sie haben falsche Firmwareversion, bitte verstellen Sie den Jumper und drücken Sie anschließend auf OK"

    Else

      strMessage = "You have wrong firmware version, please set the jumper and click on OK"

    End If

    ' OK reads the info register again, and Cancel closes the form.
    If MessageBox.Show(strMessage, "Firmware version", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then

      InfoReg.Read()

    Else

      Close()

    End If

  End Sub

#End Region


#Region " Visibility "

  Private Sub SetInfoTab(ByVal vsbl As Boolean)

    tbTxTelCount.Visible = vsbl
    tbTxTelCountTrig.Visible = vsbl
  End Sub

  Private Sub SetRxTx(ByVal vsbl As Boolean)

    TelCountTextBox.Visible = vsbl
    TelCountAllTextBox.Visible = vsbl
    TelCountTrigTextBox.Visible = vsbl
    ' Toggles the counter boxes and then continues opening when IsInit is set.
    If IsInit Then

      ContinueOpen(mbDev)

    End If

  End Sub

  ''' <summary>
  ''' Adds 32 receive and 32 send channels with empty profiles. Each new data object is wired to
  ''' RedirectData, and each receive object also raises NewProfile. Actuator data is cleared and
  ''' tree node 3 is removed along with its dictionary text.
  ''' </summary>
  Private Sub Set64Channel()

    With dtsPelsaFen

      For i As UShort = 0 To 31

        Dim rwSensor As dtsPelsaFen.SensorRow = .Sensor.AddSensorRow(rwProfileEmpty, False, 0, 0, .Manufacturer(0), "0", 0, "00", 0, 0)
        ' IDs run from 33 when i is 0 to 64 when i is 31, following the first 32 channels.
        Dim rwRecChan As dtsPelsaFen.ReceiveChannelRow = .ReceiveChannel.AddReceiveChannelRow(32 + i + 1, rwSensor, 0, False, False, False, False, False)
        Dim recData As New ReceiveChannelData(rwRecChan, lstLogData, AddressOf RedirectData, .Manufacturer)

        AddHandler recData.NewProfile, AddressOf NewProfile

        lstRecChnData.Add(recData)

        Dim rwSimSensor As dtsPelsaFen.SimulSensorRow = .SimulSensor.AddSimulSensorRow(rwProfileEmpty, False, .Manufacturer(0), "0", "00", 0, 0, 0, False)
        Dim rwSendChan As dtsPelsaFen.SendChannelRow = .SendChannel.AddSendChannelRow(32 + i + 1, rwSimSensor, 0, False, False, False)
        Dim sendData As New SendChannelData(rwSendChan, AddressOf RedirectData)

        lstSendChnData.Add(sendData)

      Next

    End With

    lstActChnData.Clear()

    tvFrame.Nodes.RemoveAt(3)
    tvFrame.SetDic(3, "")
    If IsInit Then

      ContinueOpen(mbDev)

    End If

  End Sub

  Private Sub Set32Channel()

    Dim strActuator As String
    With dtsPelsaFen

      Dim lstReceiveChannelRow As IEnumerable(Of dtsPelsaFen.ReceiveChannelRow) = _
      .ReceiveChannel.Where(Function(dr As dtsPelsaFen.ReceiveChannelRow) _
                            dr.ChanID > 32)

      ' Removes the sensor rows linked to receive channels above 32, iterating from the last match
      ' to the first.
      For i As Integer = lstReceiveChannelRow.Count - 1 To 0 Step -1

        .Sensor.RemoveSensorRow(lstReceiveChannelRow(i).SensorRow)

      Next

      Dim lstSendChannelRow As IEnumerable(Of dtsPelsaFen.SendChannelRow) = _
                  .SendChannel.Where(Function(dr As dtsPelsaFen.SendChannelRow) _
                                     dr.ChanID > 32)

      For i As Integer = lstSendChannelRow.Count - 1 To 0 Step -1

        .SimulSensor.RemoveSimulSensorRow(lstSendChannelRow(i).SimulSensorRow)

      Next

      ' All three data lists are emptied before CreateChan rebuilds the channel data.
      lstRecChnData.Clear()
      lstSendChnData.Clear()
      lstActChnData.Clear()

      CreateChan()

    End With

    strActuator = ""
    If g_intLanguageLCID = 1031 Then
      strActuator = "Aktor (VA)"
    Else
      strActuator = "Actuator (VA)"
    End If

    ' The actuator node is added back, and its label is also stored at dictionary index 3.
    tvFrame.Nodes.Add(strActuator)
    tvFrame.SetDic(3, strActuator)
    If IsInit Then

      ContinueOpen(mbDev)

    End If

  End Sub

  ''' <summary>
  ''' Clears SmartAckAvail on every receive channel row and hides the smart-ack number and chip ID
  ''' fields.
  ''' </summary>
  Private Sub SetNoSmartAck()

    ' All receive channels lose smart ack.
    For Each rec As dtsPelsaFen.ReceiveChannelRow In dtsPelsaFen.ReceiveChannel
      rec.SmartAckAvail = False
    Next


    lblRegSmartAckNumber.Visible = False
    tbSmartAckNumber.Visible = False
    lblSmartAckNumber.Visible = False

    lblRegChipID.Visible = False
    tbChipID.Visible = False
    lblChipID.Visible = False

  End Sub

#End Region


#Region " Info "

  Private Sub SetInfoReg()

    Dim rwInfo As dtsPelsaFen.InfoRow = dtsPelsaFen.Info(0)
    ' Under Mono a change of the row's values does not reach the bound boxes, so they are reread.
    InfoBindingSource.ResetBindings(False)
    ' Shown as eight upper-case hex digits; for example, 255 becomes 000000FF.
    tbBaseID.Text = rwInfo.BaseID.ToString("X8")

    ' The chip ID is shown only for ACT firmware.
    If Version = FW_VERSION.ACT Then

      tbChipID.Text = rwInfo.ChipID.ToString("X8")

    End If

    ckbResetCoil.Checked = rwInfo.ResetRXCoilNecessary

    ' The reset-coil flag is pushed to the register of every receive channel.
    For Each rec As ReceiveChannelData In lstRecChnData

      rec.Register.SetResetCoil(rwInfo.ResetRXCoilNecessary)

    Next

  End Sub

#End Region

#Region " Write Log "

  Private Sub WriteEvent(ByVal sender As Object, ByVal e As EventArgs) _
  Handles lstLogData.ReadyToWrite

    ' The log is written only while the form has a handle and is not disposed.
    If IsHandleCreated AndAlso Not IsDisposed Then

      WriteLog()

    End If

  End Sub

#End Region

#End Region


End Class
