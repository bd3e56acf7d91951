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
    ''' when T is Form and answer Nothing: closed). Returns how many were answered.
    ''' </summary>
    Public Shared Function Answering(Of T As Form)(act As Action, Optional answer As Action(Of T) = Nothing) As Integer
        Dim seen As New HashSet(Of Form)
        Using tmr As New Timer With {.Interval = 100}
            AddHandler tmr.Tick, Sub()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                         If f.Visible AndAlso f.Modal AndAlso TypeOf f Is T AndAlso seen.Add(f) Then
                                             If answer Is Nothing Then f.Close() Else answer(CType(f, T))
                                         End If
                                     Next
                                 End Sub
            tmr.Start()
            act()
        End Using
        Return seen.Count
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Close()
        Main.Dispose()
    End Sub

End Class
