' Reads and writes a gateway's info register block over Modbus and fills one InfoRow from it.
' AddDevice builds the read transactions for the device stored under key 0. Read queues one read
' of 20 registers from address 0, and StartPollingRead registers that same transaction for
' continuous polling. InfoResult decodes the block and raises CheckFW with a firmware class. For
' current firmware it then chains a 3-register smart-ack read, which InfoSmartResult decodes
' before DataReady is raised; for any other class DataReady is raised directly. Write and WriteID
' build their write transactions on every call and queue them.
Imports Modbus.Device
Imports PelsaFen.SensorInfo

Namespace Register
    Public Class InfoRegister
        Inherits BaseRegister(Of dtsPelsaFen.InfoRow)
        Implements IPolling

#Region "Properties"

        Private _dtRepeater As dtsPelsaFen.RepeaterDataTable
        ''' <summary>
        ''' Holds the same row as rwChan, typed as InfoRow, so the decoders and writers use it
        ''' without casting.
        ''' </summary>
        Private _rwInfo As dtsPelsaFen.InfoRow

        ''' <summary>
        ''' ReadTr and ReadSmartTr exist only once AddDevice has found a device under key 0; the
        ''' three write transactions are rebuilt on every Write or WriteID.
        ''' </summary>
        Private ReadTr As ModbusScheduler.Transaction = Nothing
        Private ReadSmartTr As ModbusScheduler.Transaction = Nothing
        Private WriteTr As ModbusScheduler.Transaction = Nothing
        Private WriteIDTr As ModbusScheduler.Transaction = Nothing
        Private WritePswTr As ModbusScheduler.Transaction = Nothing

        Private _Polling As Boolean

        Public Const start_info_reg As UShort = 0
        ''' <summary>
        ''' First register of the smart-ack block, from which InfoSmartResult reads three registers.
        ''' </summary>
        Public Const start_info_smart_reg As UShort = 150

        ''' <summary>
        ''' The two words written to the password register pair right after a Base ID write, see
        ''' GetWriteIDTransactions.
        ''' </summary>
        Private Const psw_high As System.UInt16 = 21332
        Private Const psw_low As System.UInt16 = 17253

        ''' <summary>
        ''' Raised from InfoResult with the firmware class and a flag telling whether the device
        ''' coding is exactly 500, 501 or 502.
        ''' </summary>
        Public Event CheckFW As EventHandler(Of FWArgs)

        ''' <summary>
        ''' Polling starts False, and no transaction exists until AddDevice supplies a device.
        ''' </summary>
        Public Sub New(ByVal rwInf As dtsPelsaFen.InfoRow, ByVal dtRepeater As dtsPelsaFen.RepeaterDataTable, ByVal callbackGUI As Action(Of ModbusScheduler.Transaction))
            rwChan = rwInf
            _rwInfo = rwChan
            _dtRepeater = dtRepeater
            _callbackGUI = callbackGUI
            Polling = False
        End Sub
#End Region

        ''' <summary>
        ''' Both read transactions need the device under key 0, so they are built here; Read and
        ''' StartPollingRead queue whatever was built.
        ''' </summary>
        Public Overrides Sub AddDevice(ID As Integer, mbDev As mbDevice)
            _dictDevice.Add(ID, mbDev)
            GetReadTransaction()
            GetReadSmartTransaction()
        End Sub

        Public Property Polling As Boolean Implements IPolling.Polling
            Get
                Return _Polling
            End Get
            Set(value As Boolean)
                _Polling = value
            End Set
        End Property


        ''' <summary>
        ''' Lets the device adjust its poll wait first, then places ReadTr in the scheduler's
        ''' continuous list until StopPollingRead removes it.
        ''' </summary>
        Public Sub StartPollingRead(ByVal ChangeWaitTime As Boolean) Implements IPolling.StartPollingRead
            _dictDevice(0).WaitPoll(ChangeWaitTime)
            Polling = True
            _ModbusScheduler.AddContTrans(ReadTr)
        End Sub

        Public Sub StopPollingRead() Implements IPolling.StopPollingRead
            Polling = False
            _ModbusScheduler.RemoveContTrans(ReadTr)
        End Sub

        ''' <summary>
        ''' One-shot read; InfoResult may queue the smart read as a follow-up.
        ''' </summary>
        Public Overrides Sub Read()
            _ModbusScheduler.Add(ReadTr)
        End Sub

        ''' <summary>
        ''' The three values go out as one multi-register write starting at the REPEATER register,
        ''' so the device must hold repeater number, minimum response time and the reset-coil flag
        ''' (1 or 0) at consecutive addresses.
        ''' </summary>
        Public Sub Write()
            Dim myData(2) As UShort

            myData(0) = _rwInfo.RepeaterRow.RepeaterNr
            myData(1) = _rwInfo.MinResponseTime
            myData(2) = If(_rwInfo.ResetRXCoilNecessary, 1, 0)

            GetWriteTransaction(myData, INFO_REGISTER.REPEATER)
            _ModbusScheduler.Add(WriteTr)
        End Sub

        ''' <summary>
        ''' Each of the four registers carries one byte of the Base ID, most significant first, the
        ''' same layout InfoResult reads back. For BaseID &amp;HFF800000, basehigh is &amp;HFF80 and
        ''' baselow is 0, giving &amp;HFF, &amp;H80, &amp;H00, &amp;H00. The ID write is queued
        ''' before the password write.
        ''' </summary>
        Public Sub WriteID()
            Dim mydata(3) As UShort
            Dim basehigh As ULong
            Dim baselow As ULong
            Dim wordMask As UInteger = &HFFFF
            Dim byteBit As Byte = &HFF

            basehigh = (_rwInfo.BaseID >> 16) And wordMask
            baselow = (_rwInfo.BaseID) And wordMask

            mydata(0) = (basehigh >> 8) And byteBit
            mydata(1) = (basehigh) And byteBit
            mydata(2) = (baselow >> 8) And byteBit
            mydata(3) = (baselow) And byteBit

            GetWriteIDTransactions(mydata)
            _ModbusScheduler.Add(WriteIDTr)
            _ModbusScheduler.Add(WritePswTr)
        End Sub

        Private Sub InfoResult(ByVal t As ModbusScheduler.Transaction)
            ' A reply shorter than the 20 requested registers is ignored, leaving the row
            ' untouched and raising no event.
            If t.RecBuffer.Count < 20 Then Exit Sub

            Dim high, low As UInteger

            ' The FIRMWARE register picks the class: 0 to 7 is OLD, anything else below &H3300 is
            ' WRONG, &H3300 to &H33FF is ACT_WITHOUT_SMART, and &H3400 and above is ACT. A device
            ' coding ending in 1 or 2 later overrides this with Rx64.
            Dim fw As FW_VERSION

            'Firmware Version high
            If ((t.RecBuffer(INFO_REGISTER.FIRMWARE) <= 7)) Then
                fw = FW_VERSION.OLD
            ElseIf ((t.RecBuffer(INFO_REGISTER.FIRMWARE) < &H3300)) Then
                fw = FW_VERSION.WRONG
            ElseIf (((t.RecBuffer(INFO_REGISTER.FIRMWARE) >= &H3300) AndAlso (t.RecBuffer(INFO_REGISTER.FIRMWARE) < &H3400))) Then
                fw = FW_VERSION.ACT_WITHOUT_SMART
            Else
                fw = FW_VERSION.ACT
            End If

            Dim dstr, fvstr, fvstrReal As String
            Dim testchar As Char
            dstr = t.RecBuffer(INFO_REGISTER.FIRMWARE).ToString("X4")
            fvstr = ""
            For Each testchar In dstr
                fvstr &= testchar & "."
            Next
            _rwInfo.FirmwareVersion = fvstr.Substring(0, fvstr.Length - 1)

            'Firmware Version low
            dstr = t.RecBuffer(INFO_REGISTER.DEVICE_CODING).ToString("X3")
            _rwInfo.DeviceCoding = dstr
            ' The last hex digit of the three-digit coding decides Rx64. For example, &H501 gives
            ' "501", so fw becomes Rx64 and the CheckFW flag is also true.
            testchar = dstr.Chars(dstr.Length - 1)
            If ((testchar = "1") OrElse (testchar = "2")) Then fw = FW_VERSION.Rx64

            RaiseEvent CheckFW(Me, New FWArgs(fw, (dstr = "500") OrElse (dstr = "501") OrElse (dstr = "502")))

            'Operating Time
            high = CType(t.RecBuffer(INFO_REGISTER.OPERATING_TIME_HIGH), UInteger) << 16
            ' Each 32-bit counter is the high word shifted by 16 plus the low word; high 1 and low
            ' 5 give 65541.
            _rwInfo.OperatingTimeSinceReset = high + t.RecBuffer(INFO_REGISTER.OPERATING_TIME_LOW)

            'Tx Telegram Counter All IDs
            high = CType(t.RecBuffer(INFO_REGISTER.TELEGRAM_COUNTER_ALL_IDS_HIGH), UInteger) << 16
            _rwInfo.TelegramCounterAllIDs = high + t.RecBuffer(INFO_REGISTER.TELEGRAM_COUNTER_ALL_IDS_LOW)

            'Tx Telegram Counter Stored IDs
            high = CType(t.RecBuffer(INFO_REGISTER.TELEGRAM_COUNTER_ID_HIGH), UInteger) << 16
            _rwInfo.TelegramCounterStoredIDs = high + t.RecBuffer(INFO_REGISTER.TELEGRAM_COUNTER_ID_LOW)

            'Base ID
            high = (t.RecBuffer(INFO_REGISTER.BASE_ID_BYTE_3) << 8) + t.RecBuffer(INFO_REGISTER.BASE_ID_BYTE_2)
            ' The Base ID registers hold one byte each and are rejoined big-endian, mirroring
            ' WriteID.
            low = (t.RecBuffer(INFO_REGISTER.BASE_ID_BYTE_1) << 8) + t.RecBuffer(INFO_REGISTER.BASE_ID_BYTE_0)
            _rwInfo.BaseID = (high << 16) + low

            'Remaining Write Cycles
            _rwInfo.RemainingWriteCycles = t.RecBuffer(INFO_REGISTER.REMAINING_WRITE_CYCLES_BASE_ID)

            'Repeater
            Dim AllRep = From rep In _dtRepeater Where (rep.RepeaterNr = t.RecBuffer(INFO_REGISTER.REPEATER))
            ' When no repeater row has the number that was read, RepeaterRow keeps its previous
            ' value.
            If AllRep.Count > 0 Then _rwInfo.RepeaterRow = AllRep(0)

            _rwInfo.MinResponseTime = t.RecBuffer(INFO_REGISTER.MIN_RESPONSE_TIME)
            _rwInfo.ResetRXCoilNecessary = (t.RecBuffer(INFO_REGISTER.RESET_RX_COIL_NEC) = 1)

            _rwInfo.TxTelegramCounterAll = t.RecBuffer(INFO_REGISTER.Tx_TELEGRAM_COUNTER_ALL)
            _rwInfo.TxTelegramCounterTrigg = t.RecBuffer(INFO_REGISTER.Tx_TELEGRAM_COUNTER_TRIG)

            ' Only ACT firmware reads the smart-ack block. Every other class, Rx64 included, ends
            ' the cycle here, so DataReady fires once per read either way.
            If fw = FW_VERSION.ACT Then
                GetReadSmartTransaction()
                _ModbusScheduler.Add(ReadSmartTr)
            Else
                OnDataReady(Me, New DataArgs(0, Nothing, 0, Nothing, Nothing))
            End If
        End Sub

        Private Sub InfoSmartResult(ByVal t As ModbusScheduler.Transaction)
            Dim high, low As UInteger

            ' The reply must hold all three requested registers; a shorter one raises no
            ' DataReady.
            If t.RecBuffer.Count < 3 Then Exit Sub

            'ChipID
            high = t.RecBuffer(INFO_SMARTACK_REGISTER.CHIP_ID_HIGH)
            low = t.RecBuffer(INFO_SMARTACK_REGISTER.CHIP_ID_LOW)
            ' The chip ID is two words joined high word first.
            _rwInfo.ChipID = (high << 16) + low

            'Smart Ack Number Of Sensors
            _rwInfo.SmartAckNumber = t.RecBuffer(INFO_SMARTACK_REGISTER.DEVICE_COUNTER)

            OnDataReady(Me, New DataArgs(0, Nothing, 0, Nothing, Nothing))
        End Sub

        Protected Overrides Sub GetReadTransaction()
            Dim myBuf(1) As UShort
            Dim dev As mbDevice

            dev = _dictDevice(0)
            If dev Is Nothing Then Exit Sub

            ' Reads 20 registers from address 0, with InfoResult as the completion callback.
            ReadTr = New ModbusScheduler.Transaction(ModbusScheduler.MB_COMMAND.READ_REGISTERS, dev.slaveID, start_info_reg, 20, myBuf, _callbackGUI, AddressOf InfoResult)
        End Sub

        Protected Sub GetReadSmartTransaction()
            Dim myBuf(1) As UShort
            Dim dev As mbDevice

            dev = _dictDevice(0)
            If dev Is Nothing Then Exit Sub

            ReadSmartTr = New ModbusScheduler.Transaction(ModbusScheduler.MB_COMMAND.READ_REGISTERS, dev.slaveID, start_info_smart_reg, 3, myBuf, _callbackGUI, AddressOf InfoSmartResult)
        End Sub

        ''' <summary>
        ''' offset is a register index relative to start_info_reg, and the count comes from the data
        ''' length. No callback is attached, so a write raises no event here.
        ''' </summary>
        Private Sub GetWriteTransaction(ByVal Data As UShort(), ByVal offset As UInt16)
            Dim dev As mbDevice

            dev = _dictDevice(0)
            If dev Is Nothing Then Exit Sub

            WriteTr = New ModbusScheduler.Transaction(ModbusScheduler.MB_COMMAND.WRITE_MULT_REGISTER, dev.slaveID, start_info_reg + offset, Data.Length, Data, Nothing, Nothing)
        End Sub

        ''' <summary>
        ''' Builds two writes: the four Base ID bytes from the BASE_ID_BYTE_3 register onward, and
        ''' the two password words at PASSWORD_BASE_ID_HIGH. WriteID queues them in that order.
        ''' </summary>
        Private Sub GetWriteIDTransactions(ByVal Data As UShort())
            Dim myPsw As UShort() = {psw_high, psw_low}
            Dim regID As INFO_REGISTER = INFO_REGISTER.BASE_ID_BYTE_3
            Dim pswAddrID As INFO_REGISTER = INFO_REGISTER.PASSWORD_BASE_ID_HIGH
            Dim dev As mbDevice

            dev = _dictDevice(0)
            If dev Is Nothing Then Exit Sub

            WriteIDTr = New ModbusScheduler.Transaction(ModbusScheduler.MB_COMMAND.WRITE_MULT_REGISTER, dev.slaveID, start_info_reg + regID, Data.Length, Data, Nothing, Nothing)
            WritePswTr = New ModbusScheduler.Transaction(ModbusScheduler.MB_COMMAND.WRITE_MULT_REGISTER, dev.slaveID, start_info_reg + pswAddrID, 2, myPsw, Nothing, Nothing)

        End Sub
    End Class
End Namespace
