Imports System.IO.Ports
Imports System.Threading

Imports Modbus.Device
Imports Modbus.IO
Imports Modbus.Utility
Imports System.Net.Sockets

Namespace ModbusScheduler
Partial Public Class ModbusScheduler


    Private oLock As New Object
    ''' <summary>
    ''' Both queues share oLock, so one SyncLock guards the one-off and the polling queue together.
    ''' </summary>
    Private Queue As New MyQueue(Of Transaction)(oLock)
    Private Pollingqueue As New MyQueue(Of Transaction)(oLock)
    Private _dictDevice As Dictionary(Of Integer, mbDevice)
    Private mbSerialMaster As Modbus.Device.IModbusSerialMaster
    Private start As Boolean = False
    Private tOut As TimeSpan
    Public Property Polling As Boolean = False
    Private worker As Thread

    Public Event Empty As EventHandler
    Public Event NoComm As EventHandler
    Public Event Stopp As EventHandler

    Public Sub New(dictDev As Dictionary(Of Integer, mbDevice), ByVal IsRTU As Boolean, ByVal serPort As SerialPort)

        _dictDevice = dictDev

        If (IsRTU) Then
            mbSerialMaster = ModbusSerialMaster.CreateRtu(serPort)
        Else
            mbSerialMaster = ModbusSerialMaster.CreateAscii(serPort)
        End If

        ' Each reply is awaited up to 1000 ms, with two retries 500 ms apart, so a silent device
        ' holds the bus for several seconds.
        mbSerialMaster.Transport.ReadTimeout = 1000
        mbSerialMaster.Transport.Retries = 2
        mbSerialMaster.Transport.WaitToRetryMilliseconds = 500
        mbSerialMaster.Transport.CheckFrame = True
    End Sub


    Public Sub EditDevice(ByVal ID As Integer, ByVal TOut As Integer)

        Dim mbSt As mbDevice

        ' An unknown ID throws KeyNotFoundException here; the check below only skips an ID stored
        ' with a Nothing device.
        mbSt = _dictDevice.Item(ID)
        If mbSt Is Nothing Then
            Exit Sub
        End If

        mbSt.TimeOut = TOut

        _dictDevice.Item(ID) = mbSt
    End Sub

    Public Sub StartMB()
        start = True
        ' Each call starts a new background thread, which does not keep the process alive.
        worker = New Thread(AddressOf Work)
        worker.IsBackground = True
        worker.Start()
    End Sub

    Public Sub StoppMB()
        start = False
    End Sub

    Public Sub StartPolling()
        Polling = True
    End Sub

    Public Sub StoppPolling()
        Polling = False
    End Sub

    Public Sub Add(transaction As Transaction)
        SyncLock oLock
            Queue.Add(transaction)
        End SyncLock
    End Sub

    Public Sub AddContTrans(transaction As Transaction)
        SyncLock oLock
            Pollingqueue.Add(transaction)
        End SyncLock
    End Sub

    Public Sub RemoveContTrans(transaction As Transaction)
        SyncLock oLock
            Pollingqueue.Remove(transaction)
        End SyncLock
    End Sub

    ''' <summary>
    ''' Ends a teach-in: a LEARN that runs or waits in the one-off queue finishes with CANCELED.
    ''' Without one this does nothing, so a later LEARN is not cut short.
    ''' </summary>
    Public Sub StoppLearn()
        SyncLock oLock
            If learnRunning OrElse Queue.Any(Function(x) x.command = MB_COMMAND.LEARN) Then stopLearn = True
        End SyncLock
    End Sub

    Private learnRunning As Boolean = False
    Private stopLearn As Boolean = False

    ''' <summary>
    ''' The worker: runs the one-off queue first, in order; while it is empty, polls the polling
    ''' queue's transactions one after the other, round after round. Raises Empty when the one-off
    ''' queue has run dry, NoComm when a slave does not answer (its transactions are dropped) and
    ''' Stopp when StoppMB has ended it.
    ''' </summary>
    Private Sub Work()
        Dim pollIndex As Integer = 0
        Dim ranOneOff As Boolean = False

        While start
            Dim t As Transaction = Nothing
            SyncLock oLock
                If Queue.Count > 0 Then
                    t = Queue.Dequeue()
                    ranOneOff = True
                ElseIf Pollingqueue.Count > 0 Then
                    If pollIndex >= Pollingqueue.Count Then pollIndex = 0
                    t = Pollingqueue(pollIndex)
                    pollIndex += 1
                End If
            End SyncLock

            If t Is Nothing Then
                If ranOneOff Then
                    ranOneOff = False
                    RaiseEvent Empty(Me, EventArgs.Empty)
                End If
                Thread.Sleep(10)
                Continue While
            End If

            Dim dev As mbDevice = FindDevice(t.slaveID)
            Try
                Execute(t, dev)
            Catch ex As TimeoutException
                SyncLock oLock
                    RemoveSlID(t.slaveID)
                End SyncLock
                RaiseEvent NoComm(Me, EventArgs.Empty)
                Continue While
            Catch ex As Exception
                ' A bad frame, an exception reply or a closed port: this request is skipped.
                Debug.WriteLine("ModbusScheduler: " & t.command.ToString & " at " & t.startAddress & ": " & ex.Message)
                Continue While
            End Try

            Try
                If t.callbackGUI IsNot Nothing Then
                    t.callbackGUI.Invoke(t)
                ElseIf t.callbackResult IsNot Nothing Then
                    t.callbackResult.Invoke(t)
                End If
            Catch ex As Exception
                Debug.WriteLine("ModbusScheduler: result of " & t.command.ToString & " at " & t.startAddress & ": " & ex.Message)
            End Try

            If dev IsNot Nothing AndAlso dev.WaitTime > 0 Then Thread.Sleep(dev.WaitTime)
        End While

        RaiseEvent Stopp(Me, EventArgs.Empty)
    End Sub

    Private Function FindDevice(slID As Byte) As mbDevice
        Try
            Return _dictDevice.Values.FirstOrDefault(Function(d) d IsNot Nothing AndAlso d.slaveID = slID)
        Catch ex As InvalidOperationException
            ' The dictionary was changed meanwhile (frmMain removes device 0 when it closes the port).
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Carries out one request and puts its reply into RecBuffer.
    ''' </summary>
    Private Sub Execute(t As Transaction, dev As mbDevice)
        Select Case t.command
            Case MB_COMMAND.READ_REGISTERS
                t.RecBuffer = mbSerialMaster.ReadHoldingRegisters(t.slaveID, t.startAddress, t.count)
            Case MB_COMMAND.READ_COIL
                t.RecBuffer = mbSerialMaster.ReadCoils(t.slaveID, t.startAddress, t.count).Select(Function(b) If(b, 1US, 0US)).ToArray()
            Case MB_COMMAND.WRITE_REGISTER
                mbSerialMaster.WriteSingleRegister(t.slaveID, t.startAddress, t.data(0))
                t.RecBuffer = {t.data(0)}
            Case MB_COMMAND.WRITE_MULT_REGISTER
                Dim values As UShort() = t.data.Take(t.count).ToArray()
                mbSerialMaster.WriteMultipleRegisters(t.slaveID, t.startAddress, values)
                t.RecBuffer = values
            Case MB_COMMAND.WRITE_COIL
                mbSerialMaster.WriteSingleCoil(t.slaveID, t.startAddress, t.data(0) <> 0)
                t.RecBuffer = {t.data(0)}
            Case MB_COMMAND.LEARN
                t.RecBuffer = {CUShort(Learn(t, dev))}
        End Select
    End Sub

    ''' <summary>
    ''' Writes the learn coil and waits for the device to clear it: TEACHEDIN then, CANCELED when
    ''' StoppLearn or StoppMB ends the wait, TIMEOUT after the device's TimeOut in minutes (at
    ''' least one). A canceled or timed-out teach-in writes the coil back to 0, which stops it.
    ''' </summary>
    Private Function Learn(t As Transaction, dev As mbDevice) As SensorInfo.TEACHIN_RESULT
        SyncLock oLock
            learnRunning = True
        End SyncLock
        Try
            mbSerialMaster.WriteSingleCoil(t.slaveID, t.startAddress, True)
            Dim limit As TimeSpan = TimeSpan.FromMinutes(If(dev Is Nothing, 1, Math.Max(1, dev.TimeOut)))
            Dim watch As Stopwatch = Stopwatch.StartNew()
            Do
                Thread.Sleep(200)
                If stopLearn OrElse Not start Then
                    mbSerialMaster.WriteSingleCoil(t.slaveID, t.startAddress, False)
                    Return SensorInfo.TEACHIN_RESULT.CANCELED
                End If
                If Not mbSerialMaster.ReadCoils(t.slaveID, t.startAddress, 1)(0) Then Return SensorInfo.TEACHIN_RESULT.TEACHEDIN
                If watch.Elapsed > limit Then
                    mbSerialMaster.WriteSingleCoil(t.slaveID, t.startAddress, False)
                    Return SensorInfo.TEACHIN_RESULT.TIMEOUT
                End If
            Loop
        Finally
            SyncLock oLock
                learnRunning = False
                stopLearn = False
            End SyncLock
        End Try
    End Function

    ''' <summary>
    ''' Takes no lock itself, so callers must hold oLock while it edits both queues.
    ''' </summary>
    Private Sub RemoveSlID(ByVal slID As Byte)

        'remove transaction with dell slave ID from queue
        Dim qQuery As IEnumerable(Of Transaction) = From x In Queue Where x.slaveID = slID

        ' Removal is by value, so with equal entries the first match in the list goes each time.
        For i As Integer = qQuery.Count - 1 To 0 Step -1
            Queue.Remove(qQuery(i))
        Next

        'remove transaction with dell slave ID from polling queue
        qQuery = From x In Pollingqueue Where x.slaveID = slID

        For i As Integer = qQuery.Count - 1 To 0 Step -1
            Pollingqueue.Remove(qQuery(i))
        Next

    End Sub

End Class

End Namespace
