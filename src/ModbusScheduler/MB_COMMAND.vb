' Enumerates Modbus command kinds for the scheduler and the single supported device kind.
Imports Modbus

Namespace ModbusScheduler
Public Enum MB_COMMAND
    READ_REGISTERS = 0
    READ_COIL = 1
    WRITE_REGISTER = 2
    WRITE_MULT_REGISTER = 3
    WRITE_COIL = 4
    LEARN = 5
End Enum

Public Enum MB_DEVICE
    PELSAFEN = 0
End Enum

End Namespace
