Imports System.IO
Imports PelsaFen.Data
Imports PelsaFen.ModbusScheduler
Imports PelsaFen.Register
Imports PelsaFen.Serializer
Imports PelsaFen.SensorInfo
Imports PelsaFen.dtsPelsaFen
Imports HelpersSmallEd
Imports OfficeOpenXml
Imports Modbus.Device

Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Writes the collected log data to the log file
    ''' </summary>
    ''' <returns>True, if the log file was written</returns>
    Private Function WriteLog() As Boolean
        Dim fiLogFile As New FileInfo(pathLogFile)
        Dim worksheet As ExcelWorksheet
        Dim entryCount, i As Integer
        Dim data As Data.LogData
        Dim iDataIndex As Integer
        Try
            Using excel As ExcelPackage = New ExcelPackage(fiLogFile)
                worksheet = excel.Workbook.Worksheets(1)
                Using a = worksheet.Cells("A2")
                    ' The count is taken once, so the loop reads exactly that many entries.
                    ' Entries queued after this point wait for the next call.
                    entryCount = lstLogData.Count
                    ' Rows are offset from A2 by LogIndex, so each write appends below the
                    ' previous one and row 1 is never written. Example: LogIndex 5 with 3 queued
                    ' entries fills offsets 5 to 7 (sheet rows 7 to 9), and LogIndex becomes 8.
                    For i = LogIndex To entryCount + LogIndex - 1
                        data = lstLogData.ElementAt(i - LogIndex)
                        a.Offset(i, LOGDATA_EX.TIMESTAMP).Value = data.TimeStamp.ToString
                        a.Offset(i, LOGDATA_EX.CHANNEL_TYPE).Value = data.ChanTyp
                        a.Offset(i, LOGDATA_EX.CHANNEL).Value = data.ChanID
                        a.Offset(i, LOGDATA_EX.REC_TIME).Value = data.ReceivingTime
                        a.Offset(i, LOGDATA_EX.ENOC_ID).Value = data.EnOceanID
                        a.Offset(i, LOGDATA_EX.MANU).Value = data.Manu
                        a.Offset(i, LOGDATA_EX.RSSI).Value = data.RSSI
                        a.Offset(i, LOGDATA_EX.ORG).Value = data.Org
                        a.Offset(i, LOGDATA_EX.FUNC).Value = data.Func
                        a.Offset(i, LOGDATA_EX.TYPE).Value = data.Type
                        a.Offset(i, LOGDATA_EX.STATUS_BYTE).Value = data.StatusByte

                        ' Data bytes begin at offset 11 (column L) and use as many columns as the
                        ' entry has bytes. Entries of different lengths leave ragged rows.
                        For iDataIndex = 0 To data.Data.Count - 1
                            a.Offset(i, iDataIndex + LOGDATA_EX.DATA).Value = data.Data(iDataIndex)
                        Next
                    Next
                End Using
                ' The written entries are dequeued and LogIndex advanced only after Save succeeds.
                ' If Save fails, False is returned and those entries stay in the queue.
                Try
                    excel.Save()
                    For i = 1 To entryCount
                        lstLogData.Dequeue()
                    Next
                    LogIndex += entryCount
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    Return False
                End Try
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' This method is called, if there is no communication
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub NoCommunication(sender As Object, e As EventArgs) Handles ModbusSchedule.NoComm
        ' NoComm may be raised off the UI thread, so the dialog is queued with BeginInvoke rather
        ' than shown directly. BeginInvoke throws without a window handle, so the check drops the
        ' event before the handle exists or after disposal. The caller does not wait for the
        ' dialog.
        If Me.IsHandleCreated AndAlso Not Me.IsDisposed Then Me.BeginInvoke(Sub() SetNoComm())
    End Sub

    Private Sub SetNoComm()
        MessageBox.Show("No communication")
        NoComm()
    End Sub

    ''' <summary>
    ''' Set or remove expert modus
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub StandardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StandardToolStripMenuItem.Click, ExpertToolStripMenuItem.Click
        ' One handler serves both menu items. Any sender other than the Expert item switches to
        ' standard mode.
        SetExpertMode(sender Is ExpertToolStripMenuItem)
    End Sub

    ''' <summary>
    ''' This handle is called from menu. It loads the configuration and writes the informations
    ''' to modbus device
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub LoadConfigurationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadConfigurationToolStripMenuItem.Click
        ' Prepare update var, will be set to true if a wrong version was loaded
        Dim ShouldUpdate As Boolean = False

        Using openFileDialog As OpenFileDialog = New OpenFileDialog
            With openFileDialog
                .Filter = ("XML-files (*.xml) | *.xml")
                .InitialDirectory = (Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "User"))
                .DefaultExt = ("xml")
                .AddExtension = (True)
            End With
            If (openFileDialog.ShowDialog() = DialogResult.OK) Then
                ' Load the xml-file
                IsInit = True
                ' The channel lists are cleared and rebuilt from the freshly filled data set.
                ' Values and InfoReg are created afterwards because they take the new lists and
                ' the first Info row.
                FormX.Fill(FormX.DataFile(Me.DtsPelsaFen, openFileDialog.FileName()))
                lstRecChnData.Clear()
                lstSendChnData.Clear()
                lstActChnData.Clear()
                CreateChan()
                Value = New Values(Me.DtsPelsaFen, lstRecChnData, lstSendChnData, dictucSend)
                InfoReg = New InfoRegister(DtsPelsaFen.Info(0), DtsPelsaFen.Repeater, AddressOf RedirectData)
                ' Load the empty profile row
                rwProfileEmpty = (From row In DtsPelsaFen.Profile Where row.OrgByteRow.NumberOfDB = 0).ElementAtOrDefault(0)
                ' Registers are bound to the scheduler and device 0 only when the port is open.
                ' Actuator registers are never bound on Rx64, which has no actuator channels in
                ' use.
                If IsOpen Then
                    Dim sVersion As String = DtsPelsaFen.Info(0).DeviceCoding
                    ' The last character of DeviceCoding selects the firmware layout. "0" selects
                    ' ACT_WITHOUT_SMART, and "1" selects Rx64 and switches to 64 channels. Any
                    ' other character leaves Version as it was. DeviceCoding must not be empty, or
                    ' indexing Length - 1 throws.
                    If sVersion(sVersion.Length - 1) = "0" Then
                        If Version = FW_VERSION.Rx64 Then
                            Dim message As String = ""
                            If g_intLanguageLCID = 1031 Then
                                message = "Sie haben eine falsche Version geladen, dies ist ein Gerät mit 64Rx, 64Tx." & Environment.NewLine & "Die Konfiguration wird aktualisiert."
                            Else
                                message = "You load a wrong version, this is a device with 64Rx, 64Tx." & Environment.NewLine & "The configuration will be reloaded."
                            End If
                            MessageBox.Show(message)
                            ShouldUpdate = True
                        End If
                        Version = FW_VERSION.ACT_WITHOUT_SMART
                    ElseIf sVersion(sVersion.Length - 1) = "1" Then
                        If Version = FW_VERSION.ACT_WITHOUT_SMART Then
                            Dim message As String = ""
                            If g_intLanguageLCID = 1031 Then
                                message = "Sie haben eine falsche Version geladen, dies ist ein Gerät mit 32Rx, 32Tx, 32VA." & Environment.NewLine & "Die Konfiguration wird aktualisiert."
                            Else
                                message = "You load a wrong version, this is a device with 32Rx, 32Tx, 32VA." & Environment.NewLine & "The configuration will be reloaded."
                            End If
                            MessageBox.Show(message)
                            ShouldUpdate = True
                        End If
                        Version = FW_VERSION.Rx64
                        Set64Channel()
                    End If
                    ' Init modbus
                    InfoReg.InitModbus(ModbusSchedule)
                    InfoReg.AddDevice(0, mbDev)
                    For Each rcData As ReceiveChannelData In lstRecChnData
                        rcData.Register.InitModbus(ModbusSchedule)
                        rcData.Register.AddDevice(0, mbDev)
                    Next
                    For Each sdData As SendChannelData In lstSendChnData
                        sdData.Register.InitModbus(ModbusSchedule)
                        sdData.Register.AddDevice(0, mbDev)
                    Next
                    If Version <> FW_VERSION.Rx64 Then
                        For Each actData As ActChannelData In lstActChnData
                            actData.Register.InitModbus(ModbusSchedule)
                            actData.Register.AddDevice(0, mbDev)
                        Next
                    End If
                    ' When the loaded coding disagrees with the current Version, the device info
                    ' is re-read instead. The confirmation and send step below is skipped, and
                    ' IsInit is not reset on this path.
                    If ShouldUpdate Then
                        InfoReg.Read()
                    End If
                End If
                ' Declining the dialog, or having no open port, leaves IsLoad True. That makes the
                ' read buttons ask for confirmation before touching the device.
                If ShouldUpdate = False Then
                    Using attention As frmAttention = New frmAttention(False)
                        If (attention.ShowDialog(Me) = DialogResult.OK) Then
                            If IsOpen Then
                                SendConfig()
                                IsLoad = False
                            Else
                                MessageBox.Show("Init COM")
                                IsLoad = True
                            End If
                        Else
                            IsLoad = True
                        End If
                    End Using
                    IsInit = False
                End If
            End If
        End Using
    End Sub

    ''' <summary>
    ''' This handle is called from menu. Sends the configuration to modbus device
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub SendConfigurationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SendConfigurationToolStripMenuItem.Click
        SendConfig()
    End Sub

    ''' <summary>
    ''' Send configuration (profiles and rest)
    ''' </summary>
    Public Sub SendConfig()

        ' Write the info data

        InfoReg.Write()

        ' write the profile for reception channel

        For Each rrow As ReceiveChannelRow In DtsPelsaFen.ReceiveChannel
            ' ChanID is 1-based and the lists are 0-based, so list order must match ChanID order.
            ' A ChanID of 0 or above the list count throws here.
            lstRecChnData(rrow.ChanID - 1).Register.WriteProfile()
        Next

        ' write the profile for actuator
        If Version <> FW_VERSION.Rx64 Then
            ' Actuator profiles are written only for firmware other than Rx64.
            For Each arow As ActuatorChannelRow In DtsPelsaFen.ActuatorChannel
                lstActChnData(arow.ChanID - 1).Register.WriteProfile()
            Next
        End If
        ' now read all profiles in order to write the right data in
        ' profile selector
        System.Threading.Thread.Sleep(2000)
        ' The 2-second sleep before this read blocks the calling thread, which is the UI thread
        ' when invoked from the menu or after loading. Profiles are read back only after that
        ' pause.
        InfoReg.Read()

        For Each rcData As ReceiveChannelData In lstRecChnData
            rcData.Register.Read()
        Next
        For Each sdData As SendChannelData In lstSendChnData
            sdData.Register.Read()
        Next
        For Each actData As ActChannelData In lstActChnData
            actData.Register.Read()
        Next
    End Sub

    ''' <summary>
    ''' Handles calls, if the user want to save the channel settings
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub SaveConfigurationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveConfigurationToolStripMenuItem.Click
        Using saveFileDialog As SaveFileDialog = New SaveFileDialog
            With saveFileDialog
                .Filter = ("XML-files (*.xml) | *.xml")
                .InitialDirectory = (Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "User"))
                .DefaultExt = ("xml")
                .AddExtension = (True)
            End With
            ' The whole data set is written as XML. Cancelling writes nothing.
            If (saveFileDialog.ShowDialog() = DialogResult.OK) Then DtsPelsaFen.WriteXml(saveFileDialog.FileName())
        End Using
    End Sub

    ''' <summary>
    ''' Set the base id
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub ChangeBaseIDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangeBaseIDToolStripMenuItem.Click
        Dim rwInfo As dtsPelsaFen.InfoRow = DtsPelsaFen.Info(0)
        Using passwortForm As frmPassword = New frmPassword
            passwortForm.ShowDialog(Me)
            If passwortForm.IsPasswordOK Then
                ' The remaining write cycles are passed so the ID form can show them. Nothing is
                ' changed unless both the password and the ID dialogs succeed.
                Using idForm As frmID = New frmID(rwInfo.RemainingWriteCycles)
                    idForm.ShowDialog(Me)
                    If idForm.IDOK Then
                        rwInfo.BaseID = idForm.ID
                        ' The base ID is shown as 8 upper-case hex digits, e.g. 255 becomes
                        ' "000000FF". It is written to the device right after.
                        tbBaseID.Text = rwInfo.BaseID.ToString("X8")
                        InfoReg.WriteID()
                    End If
                End Using
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Handles calls if the start logging button was pressed
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub StartLoggingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StartLoggingToolStripMenuItem.Click

        ' The flag is toggled first. If stopping fails to write the log, the flag is restored to
        ' True and the method returns. Logging continues with the menu, polling and row flags
        ' unchanged.
        Log = Not Log
        If Not Log Then
            If Not WriteLog() Then
                Log = True
                Exit Sub
            End If
        Else
            ' Month and day are not zero-padded, so month 1 day 12 and month 11 day 2 both yield
            ' the same "112" ending. This is only the suggested file name.
            Dim fileNameLog As String = Now.Year.ToString & Now.Month.ToString & Now.Day.ToString
            Using saveFileDialog As SaveFileDialog = New SaveFileDialog
                With saveFileDialog
                    .Filter = ("Excel-files (*.xlsx) | *.xlsx")
                    .InitialDirectory = (Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "UserLog"))
                    .FileName = fileNameLog + "_Log"
                    .DefaultExt = ("xlsx")
                    .AddExtension = (True)
                End With
                If saveFileDialog.ShowDialog() = DialogResult.OK Then

                    pathLogFile = saveFileDialog.FileName
                    Dim fiTemplate As New FileInfo(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Log", "LogTemplate.xlsx"))
                    Dim flLog As New FileInfo(pathLogFile)
                    Try
                        ' The new file is created from the template and saved immediately, so
                        ' WriteLog can later open an existing workbook with its first sheet. Any
                        ' failure cancels logging before the UI or polling changes.
                        Using excel As ExcelPackage = New ExcelPackage(flLog, fiTemplate)
                            excel.Save()
                        End Using
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                        Log = False
                        Exit Sub
                    End Try
                Else
                    ' cancel logging
                    Log = False
                    Exit Sub
                End If
            End Using
        End If

        ' The menu text and the logging label follow the final Log state, which the earlier exits
        ' above skip.
        StartLoggingToolStripMenuItem.Text = If(Log, "Stopp logging", "Start logging")
        lblLogging.Visible = Log
        ' The logging flag of every channel must be adjusted

        For Each rcRow As ReceiveChannelRow In DtsPelsaFen.ReceiveChannel
            rcRow.Logging = Log
        Next

        For Each arow As ActuatorChannelRow In DtsPelsaFen.ActuatorChannel
            arow.Logging = Log
        Next

        ' set logging modes

        LogIndex = 0
        ' LogIndex is reset on both start and stop, so each log session starts writing at A2.
        If Log Then
            For Each rcData As ReceiveChannelData In lstRecChnData
                ' While logging, every receive and actuator register polls. The per-channel poll
                ' checkboxes and Read all are hidden or disabled so the user cannot stop
                ' individual polls. Stopping the log reverses this.
                rcData.Register.StartPollingRead(False)
            Next
            For Each actData As ActChannelData In lstActChnData
                actData.Register.StartPollingRead(False)
            Next
            ckbPoll.Visible = False
            ckbPollAct.Visible = False
            btReadAll.Enabled = False
        Else
            For Each rcData As ReceiveChannelData In lstRecChnData
                rcData.Register.StopPollingRead()
            Next
            For Each actData As ActChannelData In lstActChnData
                actData.Register.StopPollingRead()
            Next
            ckbPoll.Visible = True
            ckbPollAct.Visible = True
            btReadAll.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' handles calls, when the user want to learn a sensor
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub btWriteConfRec_Click(sender As Object, e As EventArgs) _
        Handles btWriteConfRec.Click
        ' the current row in grid
        Dim rcRow As ReceiveChannelRow = ReceiveChannelBindingSource.At(Of ReceiveChannelRow)()
        ' A profile with NumberOfDB 0 cannot be taught in, so nothing is written. SensorRow and
        ' its ProfileRow must exist for the selected row.
        If rcRow.SensorRow.ProfileRow.OrgByteRow.NumberOfDB = 0 Then
            Exit Sub
        End If
        ' write the profile
        lstRecChnData(rcRow.ChanID - 1).Register.WriteProfile()
        ' Both flags are set without checking the write result. The read that follows shows what
        ' the device actually holds.
        rcRow.IsTeachedIn = True
        rcRow.IsConfSend = True
        ' read again
        lstRecChnData(rcRow.ChanID - 1).Register.Read()
    End Sub

    ''' <summary>
    ''' handles calls when the user wants to learn the sensor which should be simulated
    ''' </summary>
    ''' <param name="sender">The sender object</param>
    ''' <param name="e">Event argument</param>
    Private Sub btTeachInSend_Click(sender As Object, e As EventArgs) Handles btTeachInSend.Click
        ' the current row in grid
        Dim sdRow As SendChannelRow = SendChannelBindingSource.At(Of SendChannelRow)()
        ' check if teach in possible, in we have sensor profile
        If sdRow.SimulSensorRow.ProfileRow.OrgByteRow.NumberOfDB = 0 Then
            ' The send channel is taught in only when its simulated sensor profile has a non-zero
            ' NumberOfDB.
            Exit Sub
        End If
        ' now write every register

        lstSendChnData(sdRow.ChanID - 1).Learn()
    End Sub
    ''' <summary>
    ''' handles calls, if the user want to learn an actuator
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub btTeachInAct_Click(sender As Object, e As EventArgs) Handles btTeachInAct.Click
        ' the current row in grid
        Dim actRow As ActuatorChannelRow = ActuatorChannelBindingSource.At(Of ActuatorChannelRow)()
        ' Same rule for actuators: a profile with NumberOfDB 0 is skipped. Only IsTeachedIn is
        ' set, because actuator rows have no IsConfSend here.
        If actRow.TransceiverRow.ProfileRow.OrgByteRow.NumberOfDB = 0 Then
            Exit Sub
        End If
        ' write the profile
        lstActChnData(actRow.ChanID - 1).Register.WriteProfile()
        actRow.IsTeachedIn = True

        ' read again
        lstActChnData(actRow.ChanID - 1).Register.Read()
    End Sub

    ''' <summary>
    ''' handles calls if the user presses the button read once
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub btReadOnce_Click(sender As Object, e As EventArgs) Handles btReadOnce.Click
        ' Show attention if first time

        Dim shouldRead As Boolean = True
        ' Cancelling the dialog sets shouldRead False. Unlike Read all, OK here does not clear
        ' IsLoad, so the dialog returns on every click.
        If IsLoad Then
            Using attention As frmAttention = New frmAttention(True)
                If (attention.ShowDialog(Me) <> DialogResult.OK) Then shouldRead = False
            End Using
        End If
        If shouldRead Then
            Dim rcRow As ReceiveChannelRow = ReceiveChannelBindingSource.At(Of ReceiveChannelRow)()
            lstRecChnData(rcRow.ChanID - 1).Register.Read()
        End If
    End Sub

    ''' <summary>
    ''' handles calls if the user presses the button read once in actuator tab
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub ReadOnceAct_Click(sender As Object, e As EventArgs) Handles btReadOnceAct.Click
        ' Show attention if first time
        Dim shouldRead As Boolean = True
        ' As on the receive tab, IsLoad is left set on OK.
        If IsLoad Then
            Using attention As frmAttention = New frmAttention(True)
                If (attention.ShowDialog(Me) <> DialogResult.OK) Then shouldRead = False
            End Using
        End If
        If shouldRead Then
            Dim rcActRow As ActuatorChannelRow = ActuatorChannelBindingSource.At(Of ActuatorChannelRow)()
            lstActChnData(rcActRow.ChanID - 1).Register.Read()
        End If
    End Sub

    ''' <summary>
    ''' handles calls if the user want to read the info register
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub btReadInfo_Click(sender As Object, e As EventArgs) Handles btReadInfo.Click
        InfoReg.Read()
    End Sub

    ''' <summary>
    ''' handles calls if the user presses the button read all
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub btReadAll_Click(sender As Object, e As EventArgs) Handles btReadAll.Click
        ReadAll = True
        ' Here OK clears IsLoad, so later reads no longer ask for confirmation. Cancelling skips
        ' every read, including the info register.
        If IsLoad Then
            Using attention As frmAttention = New frmAttention(True)
                If attention.ShowDialog(Me) = DialogResult.OK Then
                    IsLoad = False
                Else
                    ReadAll = False
                End If
            End Using
        End If
        If ReadAll Then
            InfoReg.Read()
            ' Read all rec. data
            For Each rcData As ReceiveChannelData In lstRecChnData
                rcData.Register.Read()
            Next
            For Each sndData As SendChannelData In lstSendChnData
                sndData.Register.Read()
            Next
            For Each actData As ActChannelData In lstActChnData
                actData.Register.Read()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Handles calls if the checkbox poll is checked/unchecked
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">Event argument</param>
    Private Sub ckbPoll_CheckedChanged(sender As Object, e As EventArgs) Handles ckbPoll.CheckedChanged
        Dim rcRow As ReceiveChannelRow = ReceiveChannelBindingSource.At(Of ReceiveChannelRow)()
        ' Comparing against Polling keeps start and stop from running twice. Unchecking the box in
        ' code also reaches this handler for the currently selected row.
        If ckbPoll.Checked AndAlso Not lstRecChnData(rcRow.ChanID - 1).Register.Polling Then
            lstRecChnData(rcRow.ChanID - 1).Register.StartPollingRead(True)
        ElseIf Not ckbPoll.Checked AndAlso lstRecChnData(rcRow.ChanID - 1).Register.Polling Then
            lstRecChnData(rcRow.ChanID - 1).Register.StopPollingRead()
        End If
    End Sub

    ''' <summary>
    ''' Handles calls if the checkbox poll in actuator tab is checked/unchecked
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">Event argument</param>
    Private Sub ckbPollAct_CheckedChanged(sender As Object, e As EventArgs) Handles ckbPollAct.CheckedChanged
        Dim actRow As ActuatorChannelRow = ActuatorChannelBindingSource.At(Of ActuatorChannelRow)()
        If ckbPollAct.Checked AndAlso Not lstActChnData(actRow.ChanID - 1).Register.Polling Then
            lstActChnData(actRow.ChanID - 1).Register.StartPollingRead(True)
        ElseIf Not ckbPollAct.Checked AndAlso lstActChnData(actRow.ChanID - 1).Register.Polling Then
            lstActChnData(actRow.ChanID - 1).Register.StopPollingRead()
        End If
    End Sub

    ''' <summary>
    ''' If we don't handle with the exception, then this member avoid getting a dialog with
    ''' an error message if the datatype of the value is wrong
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ReceiveChannelDataGridView.DataError, SendChannelDataGridView.DataError, ActuatorChannelDataGridView.DataError
        ' Setting ThrowException to False discards grid data-type errors instead of letting the
        ' grid show its default error dialog.
        e.ThrowException = False
    End Sub

    ''' <summary>
    ''' Sets the enabled property to button and checkbox 
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">Event argument</param>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' While logging, polling belongs to the log session and is left running. Otherwise polling
        ' of the previously selected rows (rwRecChanOld, rwActChanOld) is stopped before the tab
        ' changes.
        If Not Log Then
            ' Stop polling read
            If lstRecChnData(rwRecChanOld.ChanID - 1).Register.Polling Then
                lstRecChnData(rwRecChanOld.ChanID - 1).Register.StopPollingRead()
            End If
            If Version <> FW_VERSION.Rx64 Then
                If lstActChnData(rwActChanOld.ChanID - 1).Register.Polling Then
                    lstActChnData(rwActChanOld.ChanID - 1).Register.StopPollingRead()
                End If
            End If
        End If
        ckbPoll.Checked = False
        ckbPollAct.Checked = False

        UpdateTab()
    End Sub

    ''' <summary>
    ''' Updates the tab
    ''' </summary>
    Private Sub UpdateTab()
        ' IsUpdate stays True while the CurrentChanged handler is forced, so that handler can tell
        ' this refresh from a user change. Tab names must match these strings exactly, or nothing
        ' is refreshed.
        IsUpdate = True
        Select Case TabControl1.SelectedTab.Name
            Case "Receive"
                ReceiveChannelBindingSource_CurrentChanged(Me, EventArgs.Empty)
            Case "Send"
                SendChannelBindingSource_CurrentChanged(Me, EventArgs.Empty)
            Case "Actuator"
                ActuatorChannelBindingSource_CurrentChanged(Me, EventArgs.Empty)
        End Select
        IsUpdate = False
    End Sub

    ''' <summary>
    ''' handles calls if the user want to open the documentation
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub DocumentationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DocumentationToolStripMenuItem.Click
        If g_intLanguageLCID = 1031 Then
            Process.Start("http://www.docs.example/ftp/STC65-RS485-Modbus/doc/Spezifikation_STC65-RS485-Modbus_32RX32TX32VA.pdf")
        Else
            Process.Start("http://www.docs.example/ftp/STC65-RS485-Modbus/doc/Specification_STC65-RS485-Modbus_32RX32TX32VA.pdf")
        End If

    End Sub

    ''' <summary>
    ''' Handle calls if the user wish to display all values in a table by
    ''' cyclical update
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub btShowAll_Click(sender As Object, e As EventArgs) Handles btShowAll.Click, btShowAllAct.Click
        ' Select Case True idiom: the first Case whose expression evaluates to True runs.
        Select Case True
            Case sender Is btShowAll
                Dim rcRow As ReceiveChannelRow = ReceiveChannelBindingSource.At(Of ReceiveChannelRow)()
                If lstRecChnData(rcRow.ChanID - 1).Register.Polling Then
                    ' has to stop polling, because the receiveChannel
                    ' might be changed and some cell must render with other values

                    lstRecChnData(rcRow.ChanID - 1).Register.StopPollingRead()
                End If
                ckbPoll.Checked = False
            Case sender Is btShowAllAct
                Dim actRow As ActuatorChannelRow = ActuatorChannelBindingSource.At(Of ActuatorChannelRow)()
                If lstActChnData(actRow.ChanID - 1).Register.Polling Then
                    ' has to stop polling, because the receiveChannel
                    ' might be changed and some cell must render with other values

                    lstActChnData(actRow.ChanID - 1).Register.StopPollingRead()
                End If
                ckbPollAct.Checked = False
        End Select


        ' Now show the form
        Using allForm As frmAll = New frmAll(lstRecChnData, lstActChnData, sender Is btShowAll, Log)
            allForm.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Handles calls if we the value in the set point box in actuator GUI has changed
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub SetPositionNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles SetPositionNumericUpDown.ValueChanged, FlagTitleComboBox.SelectedIndexChanged
        Dim actuatorRow As ActuatorChannelRow = ActuatorChannelBindingSource.At(Of ActuatorChannelRow)()
        ' Stop polling, if active
        If ckbPollAct.Checked AndAlso lstActChnData(actuatorRow.ChanID - 1).Register.Polling Then
            ' Polling of the current actuator is stopped while the set point or flag title is
            ' edited. ShouldPoll records that it had been active. Unchecking the box also runs
            ' ckbPollAct_CheckedChanged, which finds polling already off.
            lstActChnData(actuatorRow.ChanID - 1).Register.StopPollingRead()
            ckbPollAct.Checked = False
            ShouldPoll = True
        End If
    End Sub

    ''' <summary>
    ''' Handles calls if the user change a value in the grid of receiving tab
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub ReceiveChannelDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles ReceiveChannelDataGridView.CellValueChanged
        ' Ignore it if invalid
        If e.RowIndex < 0 Then
            Exit Sub
        End If

        ' If column is not 2, then it is not SensorProfile but ResponseChannel

        If e.ColumnIndex = 2 Then
            ' get row and change to the row, which is overlayed

            Dim grid As DataGridView = DirectCast(sender, DataGridView)
            ' Column index 2 is hard-coded. Reordering the grid columns changes which edit reaches
            ' this branch.
            Dim rowView As DataRowView = DirectCast(grid.Rows(e.RowIndex).DataBoundItem, DataRowView)
            Dim rw As ReceiveChannelRow = DirectCast(rowView.Row, ReceiveChannelRow)

            ' Set the isConfSend property to false, only if the sensor is chosen and
            ' the corresponding channel is selected (if this field is not chosen
            ' generate a dialog and show that it is necessary to choose a channel)

            If rw.ResponseChannel >= 0 AndAlso rw.ResponseChannel <= If(Version = FW_VERSION.Rx64, 64, 32) AndAlso rw.SensorRow IsNot Nothing AndAlso rw.SensorRow.ProfileRow.OrgByteRow.NumberOfDB <> 0 Then
                ' AndAlso short-circuits, so ProfileRow is only touched when SensorRow is set. The
                ' channel must be in 0..32 (0..64 on Rx64) and the profile must have a non-zero
                ' NumberOfDB for the row to be marked unsent.
                rw.IsConfSend = False
                DGVRecValChang = True
            ElseIf rw.ResponseChannel > 0 Then
                ' Sensor might be removed, IsConfSend will stay false and ResponseChannel
                ' should be set to Zero for set all to new
                rw.ResponseChannel = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles calls if the user change a value in the grid of send tab
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub SendChannelDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles SendChannelDataGridView.CellValueChanged
        ' Ignore it if invalid
        If e.RowIndex < 0 Then
            Exit Sub
        End If

        ' If column is not 2, then it is not SendProfile but RecChannelToLRN

        If e.ColumnIndex = 2 Then
            ' get row and change to the row, which is overlayed

            Dim grid As DataGridView = DirectCast(sender, DataGridView)
            Dim rowView As DataRowView = DirectCast(grid.Rows(e.RowIndex).DataBoundItem, DataRowView)
            Dim rw As SendChannelRow = DirectCast(rowView.Row, SendChannelRow)

            ' Set the IsConfSend property to false, only if the sensor is chosen and
            ' the corresponding channel is selected (if this field is not chosen
            ' generate a dialog and show that it is necessary to choose a channel)
            If rw.RecChannelToLRN >= 0 AndAlso rw.RecChannelToLRN <= If(Version = FW_VERSION.Rx64, 64, 32) AndAlso rw.SimulSensorRow IsNot Nothing AndAlso rw.SimulSensorRow.ProfileRow.OrgByteRow.NumberOfDB <> 0 Then
                ' Same rule as the receive grid: RecChannelToLRN in 0..32 (0..64 on Rx64) and a
                ' simulated sensor profile with non-zero NumberOfDB. Otherwise a positive channel
                ' is reset to 0.
                rw.IsConfSend = False
                DGVSendValChang = True
            ElseIf rw.RecChannelToLRN > 0 Then
                ' Sensor might be removed, IsConfSend will stay false and ResponseChannel
                ' should be set to Zero for set all to new
                rw.RecChannelToLRN = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles calls if the user press a key in receive grid
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub ReceiveChannelDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles ReceiveChannelDataGridView.KeyUp
        If e.KeyData = Keys.Enter Then
            e.Handled = True
            ' NotChangeRecBS is set before the move so the binding source handler can tell this
            ' move apart. MovePrevious undoes the grid's move to the next row after Enter.
            NotChangeRecBS = True
            ReceiveChannelBindingSource.MovePrevious()
        End If
    End Sub

    ''' <summary>
    ''' Handles calls if the user press a key in send grid
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">event argument</param>
    Private Sub SendChannelDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles SendChannelDataGridView.KeyUp
        If e.KeyData = Keys.Enter Then
            e.Handled = True
            ' Same as the receive grid: the flag is set first, then the move caused by Enter is
            ' undone.
            NotChangeSendBS = True
            SendChannelBindingSource.MovePrevious()
        End If
    End Sub

    ''' <summary>
    ''' Handles calls if the info-panel is checked
    ''' </summary>
    ''' <param name="sender">sender object</param>
    ''' <param name="e">Event argument</param>
    Private Sub ckbPollInfo_CheckedChanged(sender As Object, e As EventArgs) Handles ckbPollInfo.CheckedChanged
        ' Like the channel checkboxes, polling is started or stopped only when its state differs
        ' from the box.
        If ckbPollInfo.Checked AndAlso Not InfoReg.Polling Then
            InfoReg.StartPollingRead(True)
        ElseIf Not ckbPollInfo.Checked AndAlso InfoReg.Polling Then
            InfoReg.StopPollingRead()
        End If
    End Sub

End Class
