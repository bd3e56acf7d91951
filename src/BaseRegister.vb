' Abstract base for register classes tied to one typed data row. It keeps that row, a GUI callback
' for transactions, the Modbus devices by ID and the scheduler that runs the transactions.
' Subclasses supply AddDevice and Read, need InitModbus to have set the scheduler before they
' queue anything, and report decoded results through OnDataReady.
Imports PelsaFen.ModbusScheduler
Imports PelsaFen.SensorInfo


Public MustInherit Class BaseRegister(Of T As DataRow)
    Implements IRegister
    Public Property rwChan As T
    Protected Property _callbackGUI As System.Action(Of Transaction)
    Protected Property _dictDevice As New Dictionary(Of Integer, mbDevice)
    Protected Property _ModbusScheduler As ModbusScheduler.ModbusScheduler

    Public MustOverride Sub AddDevice(ID As Integer, mbDev As mbDevice) Implements IRegister.AddDevice
    Public MustOverride Sub Read() Implements IRegister.Read

    Public Event DataReady As EventHandler(Of DataArgs) Implements IRegister.DataReady

    ''' <summary>
    ''' Only the declaring class can raise an event, so subclasses call this to fire DataReady.
    ''' </summary>
    Protected Sub OnDataReady(sender As Object, e As DataArgs)
        RaiseEvent DataReady(sender, e)
    End Sub

    ''' <summary>
    ''' Builds the register's read transactions from device 0; InfoRegister, ReceiveRegister and
    ''' SendRegister override it.
    ''' </summary>
    Protected Overridable Sub GetReadTransaction()
    End Sub

    Public Sub InitModbus(NewModbusScheduler As ModbusScheduler.ModbusScheduler) Implements IRegister.InitModbus
        Me._ModbusScheduler = NewModbusScheduler
    End Sub

    Public Overridable Sub RemDevice(ID As Integer) Implements IRegister.RemDevice
        _dictDevice.Remove(ID)
    End Sub

End Class
