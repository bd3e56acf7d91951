' Stand-in for the Modbus master library's exception for a slave's exception reply
' (function code with bit 0x80 set, followed by an exception code).
Namespace Modbus

    Public Class SlaveException
        Inherits Exception

        Public ReadOnly Property SlaveAddress As Byte
        Public ReadOnly Property FunctionCode As Byte
        Public ReadOnly Property SlaveExceptionCode As Byte

        Public Sub New(slaveAddress As Byte, functionCode As Byte, exceptionCode As Byte)
            MyBase.New(String.Format("Slave {0} answered function {1} with exception code {2}.",
                                     slaveAddress, functionCode And &H7F, exceptionCode))
            Me.SlaveAddress = slaveAddress
            Me.FunctionCode = functionCode
            Me.SlaveExceptionCode = exceptionCode
        End Sub
    End Class

End Namespace
