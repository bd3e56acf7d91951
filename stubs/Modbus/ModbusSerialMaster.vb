' Stand-in for the Modbus master library's serial master: builds the requests for function codes
' 1, 3, 5, 6 and 16, sends them through its transport (RTU or ASCII) and decodes the replies.
Imports System.IO
Imports System.IO.Ports
Imports Modbus.IO

Namespace Modbus.Device

    Public Class ModbusSerialMaster
        Implements IModbusSerialMaster

        Private ReadOnly _transport As ModbusSerialTransport

        Private Sub New(transport As ModbusSerialTransport)
            _transport = transport
        End Sub

        Public Shared Function CreateRtu(port As SerialPort) As ModbusSerialMaster
            Return New ModbusSerialMaster(New ModbusRtuTransport(port))
        End Function

        Public Shared Function CreateAscii(port As SerialPort) As ModbusSerialMaster
            Return New ModbusSerialMaster(New ModbusAsciiTransport(port))
        End Function

        Public ReadOnly Property Transport As ModbusSerialTransport Implements IModbusSerialMaster.Transport
            Get
                Return _transport
            End Get
        End Property

        Public Function ReadHoldingRegisters(slaveAddress As Byte, startAddress As UShort, numberOfPoints As UShort) As UShort() _
            Implements IModbusSerialMaster.ReadHoldingRegisters
            CheckCount(numberOfPoints, 125)
            Dim reply = _transport.Request(slaveAddress, Pdu(3, startAddress, numberOfPoints))
            ExpectData(reply, 2 * numberOfPoints)
            Dim values(numberOfPoints - 1) As UShort
            For i As Integer = 0 To numberOfPoints - 1
                values(i) = CUShort((CInt(reply(2 + 2 * i)) << 8) Or reply(3 + 2 * i))
            Next
            Return values
        End Function

        Public Function ReadCoils(slaveAddress As Byte, startAddress As UShort, numberOfPoints As UShort) As Boolean() _
            Implements IModbusSerialMaster.ReadCoils
            CheckCount(numberOfPoints, 2000)
            Dim reply = _transport.Request(slaveAddress, Pdu(1, startAddress, numberOfPoints))
            ExpectData(reply, (numberOfPoints + 7) \ 8)
            Dim values(numberOfPoints - 1) As Boolean
            For i As Integer = 0 To numberOfPoints - 1
                values(i) = ((reply(2 + i \ 8) >> (i Mod 8)) And 1) = 1
            Next
            Return values
        End Function

        Public Sub WriteSingleCoil(slaveAddress As Byte, coilAddress As UShort, value As Boolean) _
            Implements IModbusSerialMaster.WriteSingleCoil
            ExpectEcho(_transport.Request(slaveAddress, Pdu(5, coilAddress, If(value, &HFF00US, 0US))))
        End Sub

        Public Sub WriteSingleRegister(slaveAddress As Byte, registerAddress As UShort, value As UShort) _
            Implements IModbusSerialMaster.WriteSingleRegister
            ExpectEcho(_transport.Request(slaveAddress, Pdu(6, registerAddress, value)))
        End Sub

        Public Sub WriteMultipleRegisters(slaveAddress As Byte, startAddress As UShort, data As UShort()) _
            Implements IModbusSerialMaster.WriteMultipleRegisters
            If data Is Nothing Then Throw New ArgumentNullException(NameOf(data))
            CheckCount(data.Length, 123)
            Dim head = Pdu(16, startAddress, CUShort(data.Length))
            Dim request(head.Length + data.Length * 2) As Byte
            Array.Copy(head, request, head.Length)
            request(head.Length) = CByte(data.Length * 2)
            For i As Integer = 0 To data.Length - 1
                request(head.Length + 1 + 2 * i) = CByte(data(i) >> 8)
                request(head.Length + 2 + 2 * i) = CByte(data(i) And &HFF)
            Next
            ExpectEcho(_transport.Request(slaveAddress, request))
        End Sub

        ''' <summary>Function code followed by two 16-bit fields, high byte first.</summary>
        Private Shared Function Pdu(fc As Byte, a As UShort, b As UShort) As Byte()
            Return {fc, CByte(a >> 8), CByte(a And &HFF), CByte(b >> 8), CByte(b And &HFF)}
        End Function

        Private Shared Sub CheckCount(n As Integer, max As Integer)
            If n < 1 OrElse n > max Then
                Throw New ArgumentOutOfRangeException("numberOfPoints", n, "must be 1 to " & max)
            End If
        End Sub

        Private Shared Sub ExpectData(reply As Byte(), byteCount As Integer)
            If reply.Length < 2 OrElse reply(1) <> byteCount OrElse reply.Length < 2 + byteCount Then
                Throw New IOException(String.Format("Reply carries {0} data bytes, expected {1}.",
                                                    If(reply.Length < 2, 0, reply(1)), byteCount))
            End If
        End Sub

        ''' <summary>
        ''' A reply of five or more bytes passes here without being compared with the request.
        ''' NModbus, by contrast, rejects a write reply whose address or value, or whose start
        ''' address and count, differ from the request.
        ''' </summary>
        Private Shared Sub ExpectEcho(reply As Byte())
            If reply.Length < 5 Then Throw New IOException("Reply too short.")
        End Sub

    End Class

End Namespace
