Imports System.Reflection

''' <summary>
''' frmMain as the program opens it: the working directory holds XML\dts.xml, the form is shown,
''' and Init COM's answer (a clModbus) is handed to OpenCOM on one of the wires that tests/run
''' starts. Private members are reached by name; modal dialogs are answered from a timer that runs
''' inside their message loop, so no test blocks on one.
''' </summary>
Public NotInheritable Class MainHarness
    Implements IDisposable

    Public ReadOnly Main As frmMain

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        ' The program's build makes these beside it; the Load, Save and logging dialogs open there.
        IO.Directory.CreateDirectory("User")
        IO.Directory.CreateDirectory("UserLog")
        Main = New frmMain
        Main.Show()
        Application.DoEvents()
    End Sub

    Private Shared ReadOnly Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    Public Function Field(Of T)(name As String) As T
        Dim f = GetType(frmMain).GetField(name, Flags)
        If f IsNot Nothing Then Return CType(f.GetValue(Main), T)
        Return CType(GetType(frmMain).GetProperty(name, Flags).GetValue(Main), T)
    End Function

    Public Sub SetField(name As String, value As Object)
        GetType(frmMain).GetField(name, Flags).SetValue(Main, value)
    End Sub

    Public Function [Call](name As String, ParamArray args As Object()) As Object
        Try
            Return GetType(frmMain).GetMethod(name, Flags).Invoke(Main, args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    ''' <summary>Init COM's answer: opens the wire and waits until the wait dialog has closed.</summary>
    Public Sub OpenCom(Optional port As String = "/dev/ttyUSB90", Optional rtu As Boolean = True, Optional slave As Byte = 1)
        [Call]("OpenCOM", New clModbus(port, 19200, IO.Ports.Parity.Even, rtu, slave))
        Assert.True(WaitFor(Function() Main.tlpInfo.Visible AndAlso Not Field(Of Boolean)("IsInit"), 30000), "Init COM did not finish")
    End Sub

    ''' <summary>Runs the UI's messages until cond holds or the time is up; returns cond.</summary>
    Public Shared Function WaitFor(cond As Func(Of Boolean), Optional ms As Integer = 10000) As Boolean
        Dim sw = Diagnostics.Stopwatch.StartNew()
        While Not cond() AndAlso sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return cond()
    End Function

    ''' <summary>
    ''' Runs act; each modal form of type T that opens meanwhile is handed to answer (a MessageBox
    ''' when T is Form and answer Nothing: closed), through Dialogs without its time limit. Returns
    ''' how many were answered.
    ''' </summary>
    Public Shared Function Answering(Of T As Form)(act As Action, Optional answer As Action(Of T) = Nothing) As Integer
        Dim count = 0
        Dialogs(act, Sub(f)
                         If Not TypeOf f Is T Then Return
                         count += 1
                         If answer Is Nothing Then f.Close() Else answer(CType(f, T))
                     End Sub, Integer.MaxValue)
        Return count
    End Function

    ''' <summary>Runs one request on the form's own scheduler, behind what is queued, and returns its answer.</summary>
    Public Function Run(cmd As ModbusScheduler.MB_COMMAND, start As Integer, count As Integer, Optional data As UShort() = Nothing) As UShort()
        Dim done As New Threading.ManualResetEventSlim
        Dim tr As New ModbusScheduler.Transaction(cmd, Field(Of mbDevice)("mbDev").slaveID, CUShort(start), CUShort(count), If(data, New UShort(1) {}), Nothing, Sub(x) done.Set())
        Field(Of ModbusScheduler.ModbusScheduler)("ModbusSchedule").Add(tr)
        Assert.True(WaitFor(Function() done.IsSet), cmd.ToString & " at " & start & " got no answer")
        Return tr.RecBuffer
    End Function

    ''' <summary>The stand-in's holding registers start to start + count - 1.</summary>
    Public Function Regs(start As Integer, count As Integer) As UShort()
        Return Run(ModbusScheduler.MB_COMMAND.READ_REGISTERS, start, count)
    End Function

    ''' <summary>Writes holding registers of the stand-in, as another master on the line would.</summary>
    Public Sub Poke(start As Integer, ParamArray values As UShort())
        Run(ModbusScheduler.MB_COMMAND.WRITE_MULT_REGISTER, start, values.Length, values)
    End Sub

    ''' <summary>Runs act (the port open before and after) and then puts every holding register of the stand-in back.</summary>
    Public Sub Keeping(act As Action)
        Dim saved As New List(Of UShort)
        For a = 0 To 2999 Step 125
            saved.AddRange(Regs(a, Math.Min(125, 3000 - a)))
        Next
        Try
            act()
        Finally
            For a = 0 To 2999 Step 120
                Poke(a, saved.Skip(a).Take(Math.Min(120, 3000 - a)).ToArray())
            Next
        End Try
    End Sub

    ''' <summary>What the forms answered by Reply said (a MessageBox: its caption and message).</summary>
    Public ReadOnly Said As New List(Of String)

    ''' <summary>
    ''' An answer for Answering(Of Form) that plays the user through a job: a file dialog gets file
    ''' typed into its name box and accepted, frmAttention is confirmed, another of the program's
    ''' forms goes to other (when given), any other form (a MessageBox) is closed and its text kept in
    ''' Said.
    ''' </summary>
    Public Function Reply(Optional file As String = Nothing, Optional other As Action(Of Form) = Nothing) As Action(Of Form)
        Return Sub(f)
                   Dim nameBox = AllControls(f).OfType(Of ComboBox)().FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                   If TypeOf f Is frmAttention Then
                       CType(f, frmAttention).btOK.PerformClick()
                   ElseIf file IsNot Nothing AndAlso nameBox IsNot Nothing AndAlso f.GetType().Assembly Is GetType(Form).Assembly Then
                       nameBox.Text = file
                       AllControls(f).OfType(Of Button)().First(Function(b) {"Open", "Save"}.Contains(b.Text.Replace("&", ""))).PerformClick()
                   ElseIf other IsNot Nothing AndAlso f.GetType().Assembly Is GetType(frmMain).Assembly Then
                       other(f)
                   Else
                       ' Mono's MessageBox draws its message, which its form keeps in a field.
                       Said.Add(String.Join(" | ", {f.Text}.Concat(f.GetType().GetFields(Flags Or BindingFlags.DeclaredOnly).
                                Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(f))))))
                       f.Close()
                   End If
               End Sub
    End Function

    Private Shared Function AllControls(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ''' <summary>
    ''' Runs act; each modal form that opens meanwhile is handed once to answer (one that closes by
    ''' itself, like frmLearnMessage, may be left alone). A modal form still open after ms is closed,
    ''' and so is one whose answer throws, so nothing hangs; that exception is thrown once act has
    ''' returned. Returns the names of the forms' types in the order they came.
    ''' </summary>
    Public Shared Function Dialogs(act As Action, answer As Action(Of Form), Optional ms As Integer = 20000) As List(Of String)
        Dim seen As New List(Of Form)
        Dim failure As Exception = Nothing
        Dim sw = Diagnostics.Stopwatch.StartNew()
        Using tmr As New Timer With {.Interval = 100}
            AddHandler tmr.Tick, Sub()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                         If Not (f.Visible AndAlso f.Modal) Then Continue For
                                         If Not seen.Contains(f) Then
                                             seen.Add(f)
                                             Try
                                                 answer(f)
                                             Catch ex As Exception
                                                 If failure Is Nothing Then failure = ex
                                                 f.Close()
                                             End Try
                                         ElseIf sw.ElapsedMilliseconds > ms Then
                                             f.Close()
                                         End If
                                     Next
                                 End Sub
            tmr.Start()
            act()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Return seen.Select(Function(f) f.GetType().Name).ToList()
    End Function

    ''' <summary>Shows the tab page of that name ("Receive", "Send", "Actuator") as its tree node does.</summary>
    Public Sub ShowTab(name As String)
        Main.TabControl1.SelectedTab = Main.TabControl1.TabPages(name)
        Application.DoEvents()
    End Sub

    ''' <summary>Sets the user setting frmPassword compares with, as the person running the program would.</summary>
    Public Shared Sub SetPassword(value As String)
        PelsaFen.My.MySettings.Default.BaseIDPassword = value
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Close()
        Main.Dispose()
    End Sub

End Class
