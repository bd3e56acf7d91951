''' <summary>
''' The dialogs, driven through their own controls (reached by reflection, as the designers
''' declare them Friend). A refused entry shows a MessageBox; Dismissing closes it from a timer
''' that runs inside the box's modal loop, so the test goes on instead of blocking.
''' </summary>
Public Class DialogTests

    Private Shared Function C(Of T)(o As Object, name As String) As T
        Return CType(o.GetType().GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(o), T)
    End Function

    ''' <summary>Runs act and returns how many message boxes it showed (each closed at once).</summary>
    Private Shared Function Dismissing(act As Action) As Integer
        Dim closed As Integer = 0
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.GetType().Name.Contains("MessageBox") Then
                                           closed += 1
                                           f.Close()
                                       End If
                                   Next
                               End Sub
            t.Start()
            act()
        End Using
        Return closed
    End Function

    Private Shared Function Settings() As Object
        Return GetType(frmCOM).Assembly.GetType("PelsaFen.My.MySettings").GetProperty("Default").GetValue(Nothing)
    End Function

    <Fact>
    Public Sub EachDialogOpens()
        Dim forms As Form() = {New frmAttention(True), New frmCOM(), New frmData(2), New frmID(3), New frmInfo(),
            New frmNewManu(), New frmNewProfile(New List(Of String) From {"A5"}), New frmNmb(), New frmTeachIn("", False)}
        For Each f In forms
            Using f
                f.Show()
                Application.DoEvents()
                Assert.True(f.Visible, f.Name)
                Assert.NotEqual("", f.Text)
            End Using
        Next
    End Sub

    <Theory>
    <InlineData(0, IO.Ports.Parity.Even, 8, IO.Ports.StopBits.One)>
    <InlineData(1, IO.Ports.Parity.Odd, 7, IO.Ports.StopBits.Two)>
    Public Sub ComOk_BuildsModbusFromChoices_AndStoresSettings(mode As Integer, parity As IO.Ports.Parity, dataBits As Integer, stopBits As IO.Ports.StopBits)
        Using f As New frmCOM()
            f.Show()
            C(Of ComboBox)(f, "cbComName").DataSource = New String() {"/dev/ttyUSB90"}
            C(Of ComboBox)(f, "cbBaudRate").SelectedIndex = 2
            C(Of ComboBox)(f, "cbParity").SelectedItem = parity
            C(Of ComboBox)(f, "cbRTU").SelectedIndex = mode
            C(Of NumericUpDown)(f, "nudModbusAddr").Value = 17
            C(Of Button)(f, "btOK").PerformClick()

            Assert.Equal(DialogResult.OK, f.DialogResult)
            Dim m As clModbus = f.Modbus
            Assert.Equal({"/dev/ttyUSB90", "38400", parity.ToString(), (mode = 0).ToString(), "17", dataBits.ToString(), stopBits.ToString()},
                         {m.ComName, m.Baudrate.ToString(), m.Parity.ToString(), m.IsRTUModus.ToString(), m.ModbusAddr.ToString(), m.DataBits.ToString(), m.StoppBits.ToString()})
            Dim s = Settings()
            Assert.Equal({"/dev/ttyUSB90", "2", mode.ToString(), "17"},
                         {CStr(s.COMName), CStr(s.BaudrateIndex), CStr(s.TransferModusIndex), CStr(s.addrModb)})
        End Using
    End Sub

    <Fact>
    Public Sub ComOk_RefusesAsciiWithParityNone()
        Using f As New frmCOM()
            f.Show()
            C(Of ComboBox)(f, "cbComName").DataSource = New String() {"/dev/ttyUSB90"}
            C(Of ComboBox)(f, "cbParity").SelectedItem = IO.Ports.Parity.None
            C(Of ComboBox)(f, "cbRTU").SelectedIndex = 1
            Assert.Equal(1, Dismissing(Sub() C(Of Button)(f, "btOK").PerformClick()))
            Assert.Null(f.Modbus)
            Assert.True(f.Visible)
        End Using
    End Sub

    <Theory>
    <InlineData("FF800000", True)>
    <InlineData("ffffff80", True)>
    <InlineData("FF7FFFFF", False)>
    <InlineData("FFFFFF81", False)>
    <InlineData("FF80000G", False)>
    Public Sub IdOk_AcceptsOnlyFF800000ToFFFFFF80(text As String, accepted As Boolean)
        Using f As New frmID(5)
            f.Show()
            C(Of TextBox)(f, "tbID").Text = text
            Assert.Equal(If(accepted, 0, 1), Dismissing(Sub() C(Of Button)(f, "btOK").PerformClick()))
            Assert.Equal(accepted, f.IDOK)
            Assert.Equal(If(accepted, Convert.ToUInt64(text, 16), 0UL), f.ID)
        End Using
    End Sub

    <Fact>
    Public Sub TeachIn_StatusFollowsRadiosAndSmartAck_OkRefusesNonHexId()
        Using f As New frmTeachIn("0180A0B1", True)
            f.Show()
            Dim smart = C(Of CheckBox)(f, "ckbSmartAck")
            Assert.Equal(TEACHIN_STATUS.AUTO, f.Status)
            smart.Checked = True
            Assert.Equal(TEACHIN_STATUS.AUTO_SMARTACK, f.Status)
            smart.Checked = False
            Assert.Equal(TEACHIN_STATUS.AUTO, f.Status)
            smart.Checked = True
            C(Of RadioButton)(f, "rbTeachInManual").Checked = True
            Assert.Equal(TEACHIN_STATUS.MANUAL, f.Status)
            Assert.False(smart.Checked Or smart.Enabled)
            C(Of RadioButton)(f, "rbDelete").Checked = True
            Assert.Equal(TEACHIN_STATUS.DELETE, f.Status)
            C(Of RadioButton)(f, "rbTeachAuto").Checked = True
            Assert.Equal(TEACHIN_STATUS.AUTO, f.Status)

            C(Of TextBox)(f, "tbEnID").Text = "0180A0BX"
            Assert.Equal(1, Dismissing(Sub() C(Of Button)(f, "btOK").PerformClick()))
            Assert.NotEqual(DialogResult.OK, f.DialogResult)
            Assert.Equal("0180A0B1", f.EnOceanID)
        End Using
    End Sub

    <Fact>
    Public Sub NewManuAndNewProfile_GiveThreeAndTwoHexDigits()
        Using f As New frmNewManu()
            f.Show()
            C(Of NumericUpDown)(f, "nudManID").Value = 10
            C(Of TextBox)(f, "tbManName").Text = "Maker"
            C(Of Button)(f, "btOK").PerformClick()
            Assert.Equal({"00A", "Maker"}, {f.Manu, f.ManName})
        End Using
        Using f As New frmNewProfile(New List(Of String) From {"A5", "F6"})
            f.Show()
            C(Of ComboBox)(f, "cbOrg").SelectedIndex = 1
            C(Of NumericUpDown)(f, "nudFUNC").Value = 15
            C(Of NumericUpDown)(f, "nudTYPE").Value = 171
            C(Of Button)(f, "btOK").PerformClick()
            Assert.Equal({"F6", "0F", "AB"}, {f.ORG, f.FUNC, f.TYPE})
        End Using
    End Sub

    <Fact>
    Public Sub Data_GivesBackTheBytesInOrder()
        Using f As New frmData(3)
            f.Show()
            Dim boxes = f.Controls.OfType(Of NumericUpDown)().ToList()
            Assert.Equal(3, boxes.Count)
            boxes(0).Value = &H12
            boxes(1).Value = 0
            boxes(2).Value = &HFF
            C(Of Button)(f, "btOK").PerformClick()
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
                Assert.False(f.IsDisposed)
                sched.StartMB()
                sched.Add(New ModbusScheduler.Transaction(ModbusScheduler.MB_COMMAND.READ_REGISTERS, 1, 0, 1, Nothing, Nothing, Nothing))
                Dim deadline = Now.AddSeconds(10)
                While Not f.IsDisposed AndAlso Now < deadline
                    Application.DoEvents()
                    Threading.Thread.Sleep(10)
                End While
                sched.StoppMB()
                Assert.True(f.IsDisposed)
            End Using
        End Using
    End Sub

End Class
