''' <summary>
''' frmProfile, frmLogin, frmPassword, frmLearnMessage and frmAll through their own code, under
''' Xvfb, with the device stand-in where a form talks to the gateway.
''' </summary>
Public Class FormsTests

    ''' <summary>
    ''' Each call reads a fresh data set from XML/dts.xml beside the test binaries, so one test's
    ''' row changes do not reach another test.
    ''' </summary>
    Private Shared Function LoadDts() As dtsPelsaFen
        Dim dts As New dtsPelsaFen
        dts.ReadXml(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "XML", "dts.xml"))
        Return dts
    End Function

    ''' <summary>
    ''' Searches nested controls too. Single throws when the name is missing or found twice, so a
    ''' renamed control fails the test at once.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(parent As Control, name As String) As T
        Return CType(parent.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>
    ''' Answers the next modal dialog of type T from a timer ticking in its message loop; the
    ''' dialog is closed if the answer fails, so no test can hang on it.
    ''' </summary>
    Private Shared Sub Answer(Of T As Form)(opener As Button, answer As Action(Of T))
        ' Carries an exception from the tick handler back to this method. Thrown inside the
        ' handler, it would surface in the dialog's message loop instead of in the test.
        Dim failure As Exception = Nothing
        Using tmr As New Timer With {.Interval = 50}
            AddHandler tmr.Tick, Sub()
                                     ' Picks only a visible form of type T. An instance not yet
                                     ' shown is passed over until a later tick.
                                     Dim dlg = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                     If dlg Is Nothing Then Return
                                     ' Stopped before answering, because the answer can open
                                     ' nested message loops in which this timer would otherwise
                                     ' tick again for the same dialog.
                                     tmr.Stop()
                                     Try
                                         answer(dlg)
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                     If dlg.Visible Then dlg.Close()
                                 End Sub
            tmr.Start()
            ' PerformClick returns only after the modal dialog it opened has closed. Until then
            ' the timer ticks inside that dialog's loop.
            opener.PerformClick()
        End Using
        ' Rethrown only after the timer is disposed, wrapping the caught failure with the dialog
        ' type's name.
        If failure IsNot Nothing Then Throw New Exception("answering " & GetType(T).Name, failure)
    End Sub

    <Fact>
    Public Sub Profile_OffersSensorProfilesAndHandsBackRowsOfTheOwnersDataSet()
        ' With False the new-profile and remove buttons stay hidden, as asserted below. The next
        ' test opens the form with True and uses them.
        Using h As New MainHarness, frm As New frmProfile(False, DEVICE.SENSOR)
            Dim owner = h.Main
            frm.Show(owner)
            Dim lb = Find(Of ListBox)(frm, "lbProfile")
            Assert.True(lb.Items.Count > 0)
            ' Every offered profile is a sensor profile whose org byte has a nonzero number of
            ' data bytes.
            For i As Integer = 0 To frm.ProfileBindingSource.Count - 1
                Dim rw = HelpersSmallEd.BindingSourceX.At(Of dtsPelsaFen.ProfileRow)(frm.ProfileBindingSource, i)
                Assert.False(rw.IsActuator)
                Assert.NotEqual(0, CInt(rw.OrgByteRow.NumberOfDB))
            Next
            Assert.False(Find(Of Button)(frm, "btNewProfile").Visible)
            Assert.False(Find(Of Button)(frm, "btRemove").Visible)

            ' Picks the last profile and the second manufacturer, so the manufacturer check below
            ' compares against row 1 of the owner's table.
            lb.SelectedIndex = lb.Items.Count - 1
            Find(Of ComboBox)(frm, "cbManu").SelectedIndex = 1
            Find(Of Button)(frm, "btOK").PerformClick()

            Assert.Equal(DialogResult.OK, frm.DialogResult)
            Dim rwProfile = HelpersSmallEd.BindingSourceX.At(Of dtsPelsaFen.ProfileRow)(frm.ProfileBindingSource)
            Dim rwManu = HelpersSmallEd.BindingSourceX.At(Of dtsPelsaFen.ManufacturerRow)(frm.ManuBindingSource)
            ' Assert.Same shows the form works on the owner's tables, not on a copy, so the rows
            ' it hands back belong to the main form's data set.
            Assert.Same(owner.DtsPelsaFen.Profile, rwProfile.Table)
            Assert.Same(owner.DtsPelsaFen.Manufacturer, rwManu.Table)
            Assert.Equal(owner.DtsPelsaFen.Manufacturer(1).ManuValue, rwManu.ManuValue)
            Assert.False(frm.NewProfile)
            Assert.False(frm.NewManu)
        End Using
    End Sub

    <Fact>
    Public Sub Profile_AddsProfileAndManufacturerOnce_AndSetsNewProfileNewManu()
        Using h As New MainHarness, frm As New frmProfile(True, DEVICE.SIMUL_SENSOR)
            Dim dts = h.Main.DtsPelsaFen
            frm.Show(h.Main)
            ' Counts are taken before adding. The org byte A5 already exists, so the first round
            ' adds just one function row and one profile row, and the second round adds nothing.
            Dim orgs = dts.OrgByte.Count, funcs = dts.FuncByte.Count, profiles = dts.Profile.Count, manus = dts.Manufacturer.Count
            Dim newProfile = Sub(d As frmNewProfile)
                                 Dim cb = Find(Of ComboBox)(d, "cbOrg")
                                 cb.SelectedIndex = cb.FindStringExact("A5")
                                 Find(Of NumericUpDown)(d, "nudFUNC").Value = &H4
                                 Find(Of NumericUpDown)(d, "nudTYPE").Value = &H1
                                 Find(Of Button)(d, "btOK").PerformClick()
                             End Sub

            ' Twice the same profile: the second time takes the rows the first added.
            For i As Integer = 1 To 2
                ' The type argument of Answer is inferred from the lambda's parameter,
                ' frmNewProfile.
                Answer(Find(Of Button)(frm, "btNewProfile"), newProfile)
                Assert.Equal(orgs, dts.OrgByte.Count)
                ' The counts are still one higher on the second pass, which shows the same org,
                ' function and type do not duplicate rows.
                Assert.Equal(funcs + 1, dts.FuncByte.Count)
                Assert.Equal(profiles + 1, dts.Profile.Count)
                Dim rw = HelpersSmallEd.BindingSourceX.At(Of dtsPelsaFen.ProfileRow)(frm.ProfileBindingSource)
                ' The values 4 and 1 come back as two hex digits, 04 and 01, from the rows bound
                ' to the selection.
                Assert.Equal({"A5", "04", "01"}, {rw.OrgByteRow.OrgByteValue, rw.FuncByteRow.FuncByteValue, rw.TypeByteValue})
                Assert.True(frm.NewProfile)
            Next

            Assert.False(frm.NewManu)
            Answer(Of frmNewManu)(Find(Of Button)(frm, "btNewManu"),
                                  Sub(d)
                                      ' &H123 becomes the three-digit ManuValue 123.
                                      Find(Of NumericUpDown)(d, "nudManID").Value = &H123
                                      Find(Of TextBox)(d, "tbManName").Text = "Test maker"
                                      Find(Of Button)(d, "btOK").PerformClick()
                                  End Sub)
            Assert.Equal(manus + 1, dts.Manufacturer.Count)
            Dim rwManu = HelpersSmallEd.BindingSourceX.At(Of dtsPelsaFen.ManufacturerRow)(frm.ManuBindingSource)
            Assert.Equal({"123", "Test maker"}, {rwManu.ManuValue, rwManu.ManuTitle})
            Assert.True(frm.NewManu)

            ' A simulated sensor's profile can be removed: the form answers No.
            Find(Of Button)(frm, "btRemove").PerformClick()
            Assert.Equal(DialogResult.No, frm.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub Login_ShowsMainAndClosesWithIt()
        ' Set so that relative paths used while logging in resolve in the test binaries' folder.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Using login As New frmLogin
            login.Show()
            ' WaitFor polls because the main form need not be visible yet when Show returns. The
            ' login form is hidden by then.
            Assert.True(MainHarness.WaitFor(Function() Application.OpenForms.OfType(Of frmMain)().Any(Function(f) f.Visible)))
            Assert.False(login.Visible)
            Application.OpenForms.OfType(Of frmMain)().Single().Close()
            ' Either disposal or removal from OpenForms counts as closed, since closing the main
            ' form may end the login form either way.
            Assert.True(MainHarness.WaitFor(Function() login.IsDisposed OrElse Not Application.OpenForms.Cast(Of Form)().Contains(login)))
        End Using
    End Sub

    <Fact>
    Public Sub Password_RefusesUnsetAndWrongPassword_AcceptsTheSetOne()
        ' Starts from no password. The Finally clears it again, so later tests find none stored.
        MainHarness.SetPassword("")
        Try
            Using frm As New frmPassword
                frm.Show()
                Dim tb = Find(Of TextBox)(frm, "tbPassword")
                Dim ok = Find(Of Button)(frm, "btOK")
                Dim msg = Find(Of Label)(frm, "lblMessage")

                tb.Text = ""
                ok.PerformClick()
                Assert.False(frm.IsPasswordOK)
                Assert.Contains("No password is set", msg.Text)

                MainHarness.SetPassword("Pw-4711")
                ' Differs from the set password only in case, so the check must be case sensitive
                ' to refuse it.
                tb.Text = "pw-4711"
                ok.PerformClick()
                Assert.False(frm.IsPasswordOK)
                ' A wrong password leaves the form open for another try.
                Assert.True(frm.Visible)
                Assert.Equal("Wrong password.", msg.Text)

                tb.Text = "Pw-4711"
                ok.PerformClick()
                Assert.True(frm.IsPasswordOK)
                Assert.Equal(DialogResult.OK, frm.DialogResult)
            End Using
        Finally
            MainHarness.SetPassword("")
        End Try
    End Sub

    ''' <summary>The device stand-in on /dev/ttyUSB90 (RTU, slave 1) behind a running scheduler.</summary>
    Private NotInheritable Class Gateway
        Implements IDisposable
        Public ReadOnly Port As New System.IO.Ports.SerialPort("/dev/ttyUSB90", 9600, System.IO.Ports.Parity.None, 8, System.IO.Ports.StopBits.One)
        Public ReadOnly Device As New mbDevice(1, 1000, 10)
        Public ReadOnly Scheduler As ModbusScheduler.ModbusScheduler

        Public Sub New()
            ' Key 0 in the device map is the key Attach registers each register's device under.
            Scheduler = New ModbusScheduler.ModbusScheduler(New Dictionary(Of Integer, mbDevice) From {{0, Device}}, True, Port)
            ' Opened before StartMB, so the scheduler's first request goes to an open line.
            Port.Open()
            Scheduler.StartMB()
        End Sub

        ''' <summary>
        ''' Gives a register the scheduler and the device under key 0, matching the map built in
        ''' New.
        ''' </summary>
        Public Sub Attach(reg As IRegister)
            reg.InitModbus(Scheduler)
            reg.AddDevice(0, Device)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' The scheduler stops before the port closes, so no request goes out on a closed line.
            Scheduler.StoppMB()
            Port.Close()
        End Sub
    End Class

    <Fact>
    Public Sub LearnMessage_NotTeachedInOnCanceled_AndItsCancelStopsTheLearn()
        Using gw As New Gateway
            Dim dts = LoadDts()
            ' A fresh data set per test. ActuatorChannel(1) is the second actuator channel row.
            Dim reg As New Register.ActRegister(dts.ActuatorChannel(1), dts, Nothing)
            gw.Attach(reg)
            Dim results As New List(Of SensorInfo.TEACHIN_RESULT)
            ' results is locked because the handler may run on a thread other than the one making
            ' the assertions.
            AddHandler reg.LearnReady, Sub(s, e)
                                           SyncLock results
                                               results.Add(e.TeachInResult)
                                           End SyncLock
                                       End Sub

            ' Stopped from elsewhere: the form shows CANCELED and stays until closed.
            reg.Learn()
            Using frm As New frmLearnMessage(Nothing, reg)
                ' The second action runs against the open dialog while ShowDialog blocks this
                ' thread.
                MainHarness.Dialogs(Sub() frm.ShowDialog(),
                                    Sub(f)
                                        reg.StopLearn()
                                        Dim msg = Find(Of Label)(f, "lblMessage")
                                        ' After StopLearn the label must report the cancel. The
                                        ' form stays open until its Cancel button is clicked.
                                        Assert.True(MainHarness.WaitFor(Function() msg.Text.Contains("canceled")))
                                        Find(Of Button)(f, "btCancel").PerformClick()
                                    End Sub, 10000)
                Assert.False(frm.IsTeachedIn)
            End Using
            ' Exactly one LearnReady, CANCELED, came for the stop from outside. The Cancel click
            ' that followed added none.
            Assert.Equal({SensorInfo.TEACHIN_RESULT.CANCELED}, results.ToArray())

            ' The form's Cancel ends the teach-in.
            reg.Learn()
            Using frm As New frmLearnMessage(Nothing, reg)
                MainHarness.Dialogs(Sub() frm.ShowDialog(), Sub(f) Find(Of Button)(f, "btCancel").PerformClick(), 10000)
                Assert.False(frm.IsTeachedIn)
            End Using
            ' The second result may arrive after the dialog has closed, hence WaitFor instead of
            ' an immediate check.
            Assert.True(MainHarness.WaitFor(Function() results.Count = 2))
            Assert.Equal(SensorInfo.TEACHIN_RESULT.CANCELED, results(1))
        End Using
    End Sub

    <Fact>
    Public Sub All_ShowsOneRowPerChannel_AndItsPollBoxStartsAndStopsPolling()
        Using gw As New Gateway
            Dim dts = LoadDts()
            Dim log As New EventQueue(Of Data.LogData)(10, New Object)
            Dim lstRec = dts.ReceiveChannel.Select(Function(r) New Data.ReceiveChannelData(r, log, Nothing, dts.Manufacturer)).ToList()
            Dim lstAct = dts.ActuatorChannel.Select(Function(r) New Data.ActChannelData(r, dts, log, Nothing)).ToList()
            ' Every channel's register is attached, so the poll check box has registers to switch.
            lstRec.ForEach(Sub(c) gw.Attach(c.Register))
            lstAct.ForEach(Sub(c) gw.Attach(c.Register))

            ' The same form is tested for receive channels (True) and actuator channels (False).
            For Each isRec In {True, False}
                Using frm As New frmAll(lstRec, lstAct, isRec, False)
                    frm.Show()
                    Dim rows = frm.Controls("flpData").Controls.Cast(Of Control)().ToList()
                    ' Both kinds show 32 rows, one per channel row of that kind in the data set.
                    Assert.Equal(32, rows.Count)
                    Assert.All(rows, Sub(c) Assert.IsType(If(isRec, GetType(ucRecData), GetType(ucActData)), c))

                    Dim poll = Find(Of CheckBox)(frm, "ckbPoll")
                    ' Reads the Polling flags afresh on each call, so it reflects the state after
                    ' each toggle.
                    Dim polling = Function() If(isRec, lstRec.Select(Function(c) c.Register.Polling), lstAct.Select(Function(c) c.Register.Polling)).ToList()
                    ' Checking the box must switch polling on for every register of the shown kind
                    ' at once, and clearing it must switch all of them off.
                    poll.Checked = True
                    Assert.All(polling(), Sub(p) Assert.True(p))
                    poll.Checked = False
                    Assert.All(polling(), Sub(p) Assert.False(p))
                End Using
            Next
        End Using
    End Sub

End Class
