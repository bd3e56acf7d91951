' Holds the serial-port and Modbus settings for one connection. The constructor takes the port,
' baud rate, parity, mode and device address, and derives the data bits and stop bits from the
' mode.
Imports Modbus.Device
Imports System.IO.Ports


Public Class clModbus
    Property ComName() As String
    Property Baudrate() As Integer
    Property DataBits() As Integer
    Property Parity() As Parity
    Property StoppBits() As StopBits
    Property IsRTUModus() As Boolean
    Property ModbusAddr() As Byte

    Public Sub New(ByVal NewComName As String, _
                   ByVal NewBaudrate As Integer, _
                   ByVal NewParity As Parity, _
                   ByVal NewIsRTUModus As Boolean, _
                   ByVal NewModbusAddr As Byte)
        Me.ComName = NewComName
        Me.Baudrate = NewBaudrate
        Me.Parity = NewParity
        Me.IsRTUModus = NewIsRTUModus
        ' RTU mode uses 8 data bits with one stop bit. Any other mode uses 7 data bits with two
        ' stop bits.
        If Me.IsRTUModus Then
            Me.DataBits = 8
            Me.StoppBits = StopBits.One
        Else
            Me.DataBits = 7
            Me.StoppBits = StopBits.Two
        End If
        Me.ModbusAddr = NewModbusAddr
    End Sub
End Class
