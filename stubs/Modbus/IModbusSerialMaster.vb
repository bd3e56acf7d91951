' Stand-in for the Modbus master library's serial master interface: the requests the program's
' ModbusScheduler makes (function codes 1, 3, 5, 6, 16) and the transport it configures.
Namespace Modbus.Device

    Public Interface IModbusSerialMaster
        ReadOnly Property Transport As Modbus.IO.ModbusSerialTransport
        Function ReadHoldingRegisters(slaveAddress As Byte, startAddress As UShort, numberOfPoints As UShort) As UShort()
        Function ReadCoils(slaveAddress As Byte, startAddress As UShort, numberOfPoints As UShort) As Boolean()
        Sub WriteSingleCoil(slaveAddress As Byte, coilAddress As UShort, value As Boolean)
        Sub WriteSingleRegister(slaveAddress As Byte, registerAddress As UShort, value As UShort)
        Sub WriteMultipleRegisters(slaveAddress As Byte, startAddress As UShort, data As UShort())
    End Interface

End Namespace
