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
    ''' Takes no lock itself, so callers must hold oLock while it edits both queues.
    ''' </summary>
    Private Sub RemoveSlID(ByVal slID As Byte)

        'remove transaction with dell slave ID from queue
        Dim qQueryy As IEnumerable(Of Transaction) = From x In Queue Where x.slaveID = slID

        ' Removal is by value, so with equal entries the first match in the list goes each time.
        For i As Integer = qQueryy.Count - 1 To 0 Step -1
            Queue.Remove(qQueryy(i))
        Next

        'remove transaction with dell slave ID from polling queue
        qQueryy = From x In Pollingqueue Where x.slaveID = slID

        For i As Integer = qQueryy.Count - 1 To 0 Step -1
            Pollingqueue.Remove(qQueryy(i))
        Next

    End Sub

End Class

End Namespace
