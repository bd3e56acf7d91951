''' <summary>
''' The dialogs, driven through their own controls. A refused entry shows a MessageBox;
''' MainHarness.Answering closes it from a timer that runs inside the box's modal loop, so the test
''' goes on instead of blocking.
''' </summary>
Public Class DialogTests

    <Fact>
    Public Sub EachDialogOpens()
        ' One instance of each dialog, built with small arguments. Using disposes each one after
        ' its check, so no window stays open for later tests.
        Dim forms As Form() = {New frmAttention(True), New frmCOM(), New frmData(2), New frmID(3), New frmInfo(),
            New frmNewManu(), New frmNewProfile(New List(Of String) From {"A5"}), New frmNmb(), New frmTeachIn("", False)}
        For Each f In forms
            Using f
                f.Show()
                ' Processes pending window messages so the shown form has settled before Visible
                ' and Text are read.
                Application.DoEvents()
                Assert.True(f.Visible, f.Name)
                Assert.NotEqual("", f.Text)
            End Using
        Next
    End Sub

    ''' <summary>
    ''' Mode 0 (RTU) is paired with Even, 8 data bits and one stop bit; mode 1 (ASCII) with Odd, 7
    ''' data bits and two stop bits. No control for data or stop bits is set, so the dialog must
    ''' derive them from the mode and parity choices.
    ''' </summary>
    <Theory>
    <InlineData(0, IO.Ports.Parity.Even, 8, IO.Ports.StopBits.One)>
    <InlineData(1, IO.Ports.Parity.Odd, 7, IO.Ports.StopBits.Two)>
    Public Sub ComOk_BuildsModbusFromChoices_AndStoresSettings(mode As Integer, parity As IO.Ports.Parity, dataBits As Integer, stopBits As IO.Ports.StopBits)
        Using f As New frmCOM()
            f.Show()
            ' Replacing the DataSource gives the port list one known name, independent of the
            ' serial ports present on the test machine.
            f.cbComName.DataSource = New String() {"/dev/ttyUSB90"}
            ' Index 2 of the baud list must read back as 38400 in the clModbus, while the settings
            ' store the index 2 itself.
            f.cbBaudRate.SelectedIndex = 2
            f.cbParity.SelectedItem = parity
            f.cbRTU.SelectedIndex = mode
            f.nudModbusAddr.Value = 17
            f.btOK.PerformClick()

            Assert.Equal(DialogResult.OK, f.DialogResult)
            Dim m As clModbus = f.Modbus
            ' Both sides are compared as strings, so one assertion covers properties of different
            ' types. IsRTUModus is True only for mode 0.
            Assert.Equal({"/dev/ttyUSB90", "38400", parity.ToString(), (mode = 0).ToString(), "17", dataBits.ToString(), stopBits.ToString()},
                         {m.ComName, m.Baudrate.ToString(), m.Parity.ToString(), m.IsRTUModus.ToString(), m.ModbusAddr.ToString(), m.DataBits.ToString(), m.StoppBits.ToString()})
            ' The settings keep list indices, not texts, for baud rate and transfer mode, next to
            ' the port name and slave address.
            Dim s = PelsaFen.My.MySettings.Default
            Assert.Equal({"/dev/ttyUSB90", "2", mode.ToString(), "17"},
                         {CStr(s.COMName), CStr(s.BaudrateIndex), CStr(s.TransferModusIndex), CStr(s.addrModb)})
        End Using
    End Sub

    <Fact>
    Public Sub ComOk_RefusesAsciiWithParityNone()
        Using f As New frmCOM()
            f.Show()
            f.cbComName.DataSource = New String() {"/dev/ttyUSB90"}
            f.cbParity.SelectedItem = IO.Ports.Parity.None
            f.cbRTU.SelectedIndex = 1
            ' The expected 1 marks a refused entry whose MessageBox was shown and closed. The ID
            ' test expects 0 when the entry is accepted.
            Assert.Equal(1, MainHarness.Answering(Of Form)(Sub() f.btOK.PerformClick()))
            ' A refused entry leaves Modbus unset and the dialog still shown.
            Assert.Null(f.Modbus)
            Assert.True(f.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' FF800000 and FFFFFF80 are the bounds, and both pass. FF7FFFFF is one below the lower bound
    ''' and FFFFFF81 one above the upper. The non-hex G and the 17-digit text are refused, though
    ''' the latter contains FF800000.
    ''' </summary>
    <Theory>
    <InlineData("FF800000", True)>
    <InlineData("ffffff80", True)>
    <InlineData("FF7FFFFF", False)>
    <InlineData("FFFFFF81", False)>
    <InlineData("FF80000G", False)>
    <InlineData("1FF800000FF800000", False)>
    Public Sub IdOk_AcceptsOnlyFF800000ToFFFFFF80(text As String, accepted As Boolean)
        Using f As New frmID(5)
            f.Show()
            f.tbID.Text = text
            Assert.Equal(If(accepted, 0, 1), MainHarness.Answering(Of Form)(Sub() f.btOK.PerformClick()))
            Assert.Equal(accepted, f.IDOK)
            ' On refusal ID stays 0. On acceptance it equals the text read as hex, so the
            ' lower-case ffffff80 gives the same value as upper case.
            Assert.Equal(If(accepted, Convert.ToUInt64(text, 16), 0UL), f.ID)
        End Using
    End Sub

    <Fact>
    Public Sub TeachIn_StatusFollowsRadiosAndSmartAck_OkRefusesNonHexAndTooLongId()
        ' Built with a preset ID, which EnOceanID still reports after the refused edits below.
        Using f As New frmTeachIn("0180A0B1", True)
            f.Show()
            Dim smart = f.ckbSmartAck
            Assert.Equal(TEACHIN_STATUS.AUTO, f.Status)
            smart.Checked = True
            Assert.Equal(TEACHIN_STATUS.AUTO_SMARTACK, f.Status)
            smart.Checked = False
            Assert.Equal(TEACHIN_STATUS.AUTO, f.Status)
            smart.Checked = True
            ' SmartAck is checked first, so the assertion after it shows that choosing manual both
            ' clears and disables the box.
            f.rbTeachInManual.Checked = True
            Assert.Equal(TEACHIN_STATUS.MANUAL, f.Status)
            Assert.False(smart.Checked Or smart.Enabled)
            f.rbDelete.Checked = True
            Assert.Equal(TEACHIN_STATUS.DELETE, f.Status)
            ' Back to automatic, the status is AUTO, not AUTO_SMARTACK, because manual mode
            ' cleared the check box.
            f.rbTeachAuto.Checked = True
            Assert.Equal(TEACHIN_STATUS.AUTO, f.Status)

            f.tbEnID.Text = "0180A0BX"
            Assert.Equal(1, MainHarness.Answering(Of Form)(Sub() f.btOK.PerformClick()))
            Assert.NotEqual(DialogResult.OK, f.DialogResult)
            Assert.Equal("0180A0B1", f.EnOceanID)
            ' Seventeen hex digits, too long for an ID, is refused like the non-hex text.
            f.tbEnID.Text = "10180A0B10180A0B1"
            Assert.Equal(1, MainHarness.Answering(Of Form)(Sub() f.btOK.PerformClick()))
            Assert.NotEqual(DialogResult.OK, f.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub NewManuAndNewProfile_GiveThreeAndTwoHexDigits()
        Using f As New frmNewManu()
            f.Show()
            ' 10 comes back as the three upper-case hex digits 00A. In the profile dialog, 15 and
            ' 171 become 0F and AB, and SelectedIndex 1 picks F6, the second org in the list
            ' passed in.
            f.nudManID.Value = 10
            f.tbManName.Text = "Maker"
            f.btOK.PerformClick()
            Assert.Equal({"00A", "Maker"}, {f.Manu, f.ManName})
        End Using
        Using f As New frmNewProfile(New List(Of String) From {"A5", "F6"})
            f.Show()
            f.cbOrg.SelectedIndex = 1
            f.nudFUNC.Value = 15
            f.nudTYPE.Value = 171
            f.btOK.PerformClick()
            Assert.Equal({"F6", "0F", "AB"}, {f.ORG, f.FUNC, f.TYPE})
        End Using
    End Sub

    <Fact>
    Public Sub Data_GivesBackTheBytesInOrder()
        Using f As New frmData(3)
            f.Show()
            ' The dialog places one NumericUpDown per requested byte directly on the form, in the
            ' order the bytes come back.
            Dim boxes = f.Controls.OfType(Of NumericUpDown)().ToList()
            Assert.Equal(3, boxes.Count)
            boxes(0).Value = &H12
            boxes(1).Value = 0
            boxes(2).Value = &HFF
            f.btOK.PerformClick()
            Assert.Equal(New Byte() {&H12, 0, &HFF}, f.DataBytes.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub Wait_ClosesWhenSchedulerRaisesEmpty()
        ' The port stays closed, so the one request fails at once; the emptied queue raises Empty.
        Using port As New IO.Ports.SerialPort("/dev/ttyUSB99")
            Dim sched As New ModbusScheduler.ModbusScheduler(New Dictionary(Of Integer, mbDevice), True, port)
            Using f As New frmWait(sched)
                f.Show()
                Application.DoEvents()
                ' Before any request the wait form stays open, so being shown alone does not close
                ' it.
                Assert.False(f.IsDisposed)
                sched.StartMB()
                sched.Add(New ModbusScheduler.Transaction(ModbusScheduler.MB_COMMAND.READ_REGISTERS, 1, 0, 1, Nothing, Nothing, Nothing))
                ' Keeps pumping messages so the form can close itself. The ten-second deadline
                ' keeps a missed Empty from hanging the run.
                Dim deadline = Now.AddSeconds(10)
                While Not f.IsDisposed AndAlso Now < deadline
                    Application.DoEvents()
                    Threading.Thread.Sleep(10)
                End While
                ' Stopped before the assertion, so the scheduler is halted even when the form
                ' stayed open and the test fails.
                sched.StoppMB()
                Assert.True(f.IsDisposed)
            End Using
            ' Empty raised before the form is shown closes it once it is.
            Dim emptied As New Threading.ManualResetEventSlim
            Dim early As New ModbusScheduler.ModbusScheduler(New Dictionary(Of Integer, mbDevice), True, port)
            ' The handler is added before StartMB, so the first Empty cannot be missed. The wait
            ' below makes sure it fired before Show.
            AddHandler early.Empty, Sub(s, e) emptied.Set()
            Using f As New frmWait(early)
                early.StartMB()
                early.Add(New ModbusScheduler.Transaction(ModbusScheduler.MB_COMMAND.READ_REGISTERS, 1, 0, 1, Nothing, Nothing, Nothing))
                Assert.True(emptied.Wait(10000))
                f.Show()
                ' The form closes although Empty came while it was not yet shown, so it must take
                ' note of an earlier Empty.
                Assert.True(MainHarness.WaitFor(Function() f.IsDisposed))
                early.StoppMB()
            End Using
        End Using
    End Sub

End Class
