Namespace ModbusScheduler

    ''' <summary>
    ''' One Modbus request for the scheduler's worker: what to do (command), at which slave,
    ''' address and count, with which data. The worker puts the reply into RecBuffer and hands the
    ''' transaction to callbackGUI (which moves it to the UI thread, where callbackResult is run) or,
    ''' without one, straight to callbackResult. A register builds its transactions once and queues
    ''' them again and again, so RecBuffer holds the latest reply.
    ''' </summary>
    Public Class Transaction
        Inherits EventArgs

        Public Property command As MB_COMMAND
        Public Property slaveID As Byte
        Public Property startAddress As UShort
        Public Property count As UShort
        ''' <summary>The values written: WRITE_REGISTER and the coil commands take data(0).</summary>
        Public Property data As UShort()
        ''' <summary>
        ''' The reply: the registers read, the coils read as 0/1, the values written for a write,
        ''' and for LEARN one element, the TEACHIN_RESULT.
        ''' </summary>
        Public Property RecBuffer As UShort() = New UShort() {}
        Public Property callbackGUI As Action(Of Transaction)
        Public Property callbackResult As Action(Of Transaction)

        Public Sub New(command As MB_COMMAND, slaveID As Byte, startAddress As UShort, count As UShort, data As UShort(),
                       callbackGUI As Action(Of Transaction), callbackResult As Action(Of Transaction))
            Me.command = command
            Me.slaveID = slaveID
            Me.startAddress = startAddress
            Me.count = count
            Me.data = data
            Me.callbackGUI = callbackGUI
            Me.callbackResult = callbackResult
        End Sub

    End Class

End Namespace
