' Contract for a device register reader: attach a Modbus scheduler, add or remove devices by ID,
' read, and signal DataReady.
Imports PelsaFen.ModbusScheduler
Imports PelsaFen.Register
Imports PelsaFen.SensorInfo
Imports System.Data.SqlClient

Public Interface IRegister
    Sub InitModbus(NewModbusScheduler As ModbusScheduler.ModbusScheduler)
    Sub AddDevice(ID As Integer, mbDev As mbDevice)
    Sub RemDevice(ID As Integer)
    Sub Read()
    Event DataReady As EventHandler(Of DataArgs)
End Interface
