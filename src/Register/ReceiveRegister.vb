' Handles one receive channel of the gateway over Modbus: its 20-register receive block, its
' 2-register info block and the per-channel coils for monitor reset, teach-in, smart-ack teach-in,
' smart-ack check and delete. The constructor derives every address from the row's ChanID.
' AddDevice builds the read and reset-coil transactions, so it must run before Read or
' StartPollingRead. RecRegResult decodes the receive block into the sensor row and raises
' DataReady with the telegram bytes and profile, and InfoRecRegResult raises InfoReady with
' telegram count and RSSI. Learn, LearnSmartAck and their result callbacks form a teach-in chain
' that ends in LearnReady.
Imports Modbus.Device
Imports PelsaFen.SensorInfo

Namespace Register
    Public Class ReceiveRegister
        Inherits BaseRegister(Of dtsPelsaFen.ReceiveChannelRow)
        Implements IPolling


#Region "Properties"
        ''' <summary>
        ''' Manufacturer table that RecRegResult searches and, for unknown values, extends.
        ''' </summary>
        Private tbManu As dtsPelsaFen.ManufacturerDataTable

        ''' <summary>
        ''' Refilled by each RecRegResult and handed to DataArgs as this same list, so a receiver's
        ''' bytes are replaced when the next telegram is decoded.
        ''' </summary>
        Public Data As List(Of Byte) = New List(Of Byte)

        ''' <summary>
        ''' Whether the monitor coil reset is part of reading; Read and StartPollingRead consult it.
        ''' </summary>
        Private _resetRxCoil As Boolean = False

        Private RecRegTr As ModbusScheduler.Transaction = Nothing
        Private InfoRegTr As ModbusScheduler.Transaction = Nothing
        Private SendRecRegTr As ModbusScheduler.Transaction = Nothing
        Private ResetCoilTr As ModbusScheduler.Transaction = Nothing
        Private LearnTr As ModbusScheduler.Transaction = Nothing
        Private LearnSmartTr As ModbusScheduler.Transaction = Nothing
        Private SmartAckCheckTr As ModbusScheduler.Transaction = Nothing
        Private DeleteTr As ModbusScheduler.Transaction = Nothing

        Private _Polling As Boolean

        ''' <summary>
        ''' Changes the continuous schedule only while polling and only when the flag actually
        ''' flips. Otherwise just the flag is stored, and it takes effect at the next Read or
        ''' StartPollingRead.
        ''' </summary>
        Public Sub SetResetCoil(ByVal reset As Boolean)
            If reset AndAlso (_resetRxCoil = False) AndAlso (Polling) Then
                _ModbusScheduler.AddContTrans(ResetCoilTr)
            ElseIf (reset = False) AndAlso (_resetRxCoil = True) AndAlso (Polling) Then
                _ModbusScheduler.RemoveContTrans(ResetCoilTr)
            End If

            _resetRxCoil = reset
        End Sub

        Public rec_reg_addr As UShort
        Public info_rec_reg_addr As UShort

        Private mon_coil_addr As UShort
        Private learn_coil_addr As UShort
        Private learn_smart_coil_addr As UShort
        Private check_smart_coil_addr As UShort
        Private delete_coil_addr As UShort

        Public Event LearnReady As EventHandler(Of LearnArgs)
        Public Event InfoReady As EventHandler(Of RecInfoArgs)

        ''' <summary>
        ''' Base addresses of each block. A channel's address is the base plus (ChanID - 1),
        ''' multiplied by the block length for the register blocks.
        ''' </summary>
        Public Const start_rec_reg As UInt16 = 200
        Public Const start_rec_info_reg As UInt16 = 20
        Public Const start_learn_coil As UInt16 = 0
        Public Const start_learn_smart_coil As UInt16 = 400
        Public Const check_smart_coil As UInt16 = 500
        Public Const delete_coil As UInt16 = 300
        Public Const start_mon_coil As UInt16 = 100

        Public Const receive_info_reg_length As UShort = 2

        Private clear_rec_data As UShort() = {&H0, &H0, &H7FF, &H0, &H0, &H0, &H0, &H0}

#End Region

#Region "Functions"

        Public Sub New(ByVal rwCh As dtsPelsaFen.ReceiveChannelRow, ByVal callbackGUI As Action(Of ModbusScheduler.Transaction), ByVal man As dtsPelsaFen.ManufacturerDataTable)
            rwChan = rwCh
            tbManu = man

            ' For ChanID 3, the receive block is 200 + 40 = 240 and the info block 20 + 4 = 24.
            ' The coils are monitor 102, learn 2, smart learn 402, smart check 502 and delete 302.
            rec_reg_addr = start_rec_reg + (20 * CType(rwChan.ChanID - 1, UInt16))
            info_rec_reg_addr = start_rec_info_reg + (receive_info_reg_length * CType(rwChan.ChanID - 1, UInt16))
            mon_coil_addr = start_mon_coil + CType(rwChan.ChanID - 1, UInt16)
            learn_coil_addr = start_learn_coil + CType(rwChan.ChanID - 1, UInt16)
            learn_smart_coil_addr = start_learn_smart_coil + CType(rwChan.ChanID - 1, UInt16)
            check_smart_coil_addr = check_smart_coil + CType(rwChan.ChanID - 1, UInt16)
            delete_coil_addr = delete_coil + CType(rwChan.ChanID - 1, UInt16)
            _callbackGUI = callbackGUI
            Polling = False
        End Sub

        ''' <summary>
        ''' The read and reset-coil transactions need the device under key 0, so they are built
        ''' here; learn, write and delete transactions are built on each call instead.
        ''' </summary>
        Public Overrides Sub AddDevice(ID As Integer, mbDev As mbDevice)
            _dictDevice.Add(ID, mbDev)
            GetReadTransaction()
            GetResetCoilTransaction()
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
        ''' Registers the receive read, the optional monitor-coil reset and the info read as
        ''' continuous transactions, in that order.
        ''' </summary>
        Public Sub StartPollingRead(ByVal ChangeWaitTime As Boolean) Implements IPolling.StartPollingRead
            _dictDevice(0).WaitPoll(ChangeWaitTime)
            Polling = True
            _ModbusScheduler.AddContTrans(RecRegTr)
            If _resetRxCoil Then _ModbusScheduler.AddContTrans(ResetCoilTr)
            _ModbusScheduler.AddContTrans(InfoRegTr)
        End Sub

        ''' <summary>
        ''' Removes all three transactions even if the reset coil was never added, and resets the
        ''' device's poll wait.
        ''' </summary>
        Public Sub StopPollingRead() Implements IPolling.StopPollingRead
            _dictDevice(0).WaitPoll(False)
            Polling = False
            _ModbusScheduler.RemoveContTrans(RecRegTr)
            _ModbusScheduler.RemoveContTrans(ResetCoilTr)
            _ModbusScheduler.RemoveContTrans(InfoRegTr)
        End Sub

        ''' <summary>
        ''' Queues one round in the same order that polling uses.
        ''' </summary>
        Public Overrides Sub Read()
            _ModbusScheduler.Add(RecRegTr)
            If _resetRxCoil Then _ModbusScheduler.Add(ResetCoilTr)
            _ModbusScheduler.Add(InfoRegTr)
        End Sub

        ''' <summary>
        ''' Builds a fresh LEARN transaction on each call; LearnResult handles the answer.
        ''' </summary>
        Public Sub Learn()
            GetLearnTransaction()
            _ModbusScheduler.Add(LearnTr)
        End Sub

        ''' <summary>
        ''' Marks the channel as smart-ack before the coil write, so LearnResult later checks the
        ''' smart-ack coil. When the write completes, LearnSmartResult starts the normal Learn.
        ''' </summary>
        Public Sub LearnSmartAck()
            rwChan.HasSmartAck = True
            GetLearnSmartAckTransaction(False)
            _ModbusScheduler.Add(LearnSmartTr)
        End Sub


        ''' <summary>
        ''' Register positions follow the RECEIVE_REG indices 0 to 7. Profile values are hex
        ''' strings; an empty func, type or org string is written as 0, while the manufacturer value
        ''' has no such check. EnOceanID "0180A3F2" splits into &amp;H0180 and &amp;HA3F2, and the
        ''' receive time is always written as 0.
        ''' </summary>
        Public Sub WriteProfile()

            Dim Data(7) As UInt16


            Data(RECEIVE_REG.FUNC) = If(rwChan.SensorRow.ProfileRow.FuncByteRow.FuncByteValue = "", 0, Convert.ToUInt16(rwChan.SensorRow.ProfileRow.FuncByteRow.FuncByteValue, 16))
            Data(RECEIVE_REG.TYPE) = If(rwChan.SensorRow.ProfileRow.TypeByteValue = "", 0, Convert.ToUInt16(rwChan.SensorRow.ProfileRow.TypeByteValue, 16))
            Data(RECEIVE_REG.MANUFACTURER) = Convert.ToUInt16(rwChan.SensorRow.ManufacturerRow.ManuValue, 16)
            Dim enocID As UInt32
            enocID = Convert.ToUInt32(rwChan.SensorRow.EnOceanID, 16)
            Data(RECEIVE_REG.ID_BYTE_2_3) = (enocID >> 16) And (&HFFFFUL)
            Data(RECEIVE_REG.ID_BYTE_0_1) = enocID And (&HFFFFUL)
            Data(RECEIVE_REG.RESPONSE_CHANNEL) = rwChan.ResponseChannel
            Data(RECEIVE_REG.REC_TIME_BYTE_01) = 0
            Data(RECEIVE_REG.ORG) = If(rwChan.SensorRow.ProfileRow.OrgByteRow.OrgByteValue = "", 0, Convert.ToUInt16(rwChan.SensorRow.ProfileRow.OrgByteRow.OrgByteValue, 16))

            Write(Data)
        End Sub

        ''' <summary>
        ''' Multi-register write of the whole array to the channel's receive block, with no
        ''' callback.
        ''' </summary>
        Public Sub Write(ByVal Data As UShort())
            GetWriteTransaction(Data)
            _ModbusScheduler.Add(SendRecRegTr)
        End Sub

        ''' <summary>
        ''' Writes 1 to the channel's delete coil, with no callback.
        ''' </summary>
        Public Sub Clear()
            GetDeleteTransaction()
            _ModbusScheduler.Add(DeleteTr)
        End Sub

        Public Sub StopLearn()
            _ModbusScheduler.StoppLearn()
        End Sub

        Private Sub RecRegResult(ByVal t As ModbusScheduler.Transaction)
            Dim inf As DataArgs
            Dim EEPOnly As Boolean
            Dim enocID As UInt32
            Dim receivingTime As UInt16
            Dim notEquivalent As Boolean
            Dim statusByte As Byte

            'User chooses same profile as in database -> set NotEquivalent to false
            notEquivalent = False

            ' 20 registers are requested; a reply with fewer than 17 leaves the row unchanged and
            ' raises no event.
            If t.RecBuffer.Count < 17 Then Exit Sub 'Too little Information available!

            'ManuID
            Dim manu As String
            ' Three upper-case hex digits, matching the ManuValue strings; &H2D gives "02D".
            manu = t.RecBuffer(RECEIVE_REG.MANUFACTURER).ToString("X3")

            ' The ID words are joined high word first, so &H0180 and &HA3F2 give &H0180A3F2.
            enocID = (CType(t.RecBuffer(RECEIVE_REG.ID_BYTE_2_3), UInt32) << 16) + t.RecBuffer(RECEIVE_REG.ID_BYTE_0_1)

            '***OPTIONAL***
            'SubTel
            rwChan.ResponseChannel = t.RecBuffer(RECEIVE_REG.RESPONSE_CHANNEL) And (&HFFUS)

            '***OPTIONAL***
            'Receiving Time
            receivingTime = t.RecBuffer(RECEIVE_REG.REC_TIME_BYTE_01)

            'DBM
            statusByte = CByte(t.RecBuffer(RECEIVE_REG.STATUS) And (&HFFUS))

            'EEP not existent test
            Dim orgstr As String
            ' The two-digit hex org byte drives both the byte extraction and the profile
            ' comparison below.
            orgstr = t.RecBuffer(RECEIVE_REG.ORG).ToString("X2")
            EEPOnly = (orgstr = "00")

            'Manu not existent
            If Not EEPOnly Then
                ' Runs only for a non-zero org byte. An unknown manufacturer gets a new row with
                ' an empty name, so later replies find it.
                Dim AllManu = From m In tbManu Where (m.ManuValue = manu)
                Dim rowManu As dtsPelsaFen.ManufacturerRow
                If AllManu.Count = 0 Then
                    rowManu = tbManu.AddManufacturerRow(manu, "")
                Else
                    rowManu = AllManu(0)
                End If

                rwChan.SensorRow.ManufacturerRow = rowManu

            End If

            ' Stored as eight hex digits, the form that WriteProfile converts back.
            rwChan.SensorRow.EnOceanID = enocID.ToString("X8")
            rwChan.SensorRow.ReceivingTime = receivingTime
            rwChan.SensorRow.StatusByte = statusByte.ToString("X2")
            rwChan.SensorRow.TelCount = t.RecBuffer(RECEIVE_REG.TEL_COUNT)

            Dim info As SensorInfo.SensorInfo
            info = New SensorInfo.SensorInfo(manu, enocID, receivingTime, 0)

            'I-DSTR Objects
            Dim d As UInt16
            ' F6 and D5 yield one data byte and A5 four, each in its own register; any other org
            ' byte takes the packed branch.
            d = GetNmbOfBytes(orgstr)

            Data.Clear()
            If ((orgstr = "F6") OrElse (orgstr = "D5") OrElse (orgstr = "A5")) Then
                rwChan.SensorRow.NumberOfBytes = d

                For i As Int32 = 0 To (d - 1)
                    ' Only the low byte of each register from DB_0_01 onward is kept.
                    Data.Add(t.RecBuffer(RECEIVE_REG.DB_0_01 + i) And &HFFUS)
                Next

            Else
                'Length of Data Telegram in Byte
                Dim NumByte As UInt16

                If (orgstr = "00") Then
                    rwChan.SensorRow.NumberOfBytes = 0
                Else
                    ' Register 9 holds the byte count, and the bytes sit two per register from
                    ' register 10: even index in the low byte, odd index in the high byte. A count
                    ' of 3 with registers &H3412 and &H0056 gives &H12, &H34, &H56.
                    NumByte = t.RecBuffer(9)
                    rwChan.SensorRow.NumberOfBytes = NumByte

                    For i As Int32 = 0 To NumByte - 1
                        If ((i Mod 2) = 1) Then
                            Data.Add((t.RecBuffer(10 + (i \ 2)) >> 8) And &HFFUS)
                        Else
                            Data.Add(t.RecBuffer(10 + (i \ 2)) And &HFFUS)
                        End If
                    Next
                End If

            End If

            Dim funcstr, typestr As String
            funcstr = t.RecBuffer(RECEIVE_REG.FUNC).ToString("X2")
            typestr = t.RecBuffer(RECEIVE_REG.TYPE).ToString("X2")

            ' The telegram is marked as not matching when any of org, func or type differs from
            ' the stored profile strings; the comparison is on upper-case hex strings.
            If ((rwChan.SensorRow.ProfileRow.OrgByteRow.OrgByteValue <> orgstr) OrElse (rwChan.SensorRow.ProfileRow.FuncByteRow.FuncByteValue <> funcstr) OrElse (rwChan.SensorRow.ProfileRow.TypeByteValue <> typestr)) Then notEquivalent = True

            'Raise Data Ready

            Dim pr As Profile
            pr = New Profile(orgstr, funcstr, typestr, notEquivalent, EEPOnly)

            ' DataArgs carries the channel, the shared byte list, the status byte, the decoded
            ' profile and the sensor info.
            inf = New DataArgs(rwChan.ChanID, Data, statusByte, pr, info)
            OnDataReady(Me, inf)
        End Sub

        Private Sub InfoRecRegResult(ByVal t As ModbusScheduler.Transaction)
            ' Both info registers are required; a shorter reply raises no InfoReady.
            If t.RecBuffer.Count < 2 Then Exit Sub

            Dim RSSI As Integer
            Dim number As UInt16
            Dim myargs As RecInfoArgs

            number = t.RecBuffer(RECEIVE_INFO_REG.NUMBER_AVAIL_TELEGRAMS)
            ' The register holds the level as a positive number, which is negated, so 72 becomes
            ' -72.
            RSSI = -CType(t.RecBuffer(RECEIVE_INFO_REG.RSSI_LEVEL), Integer)

            myargs = New RecInfoArgs(number, RSSI)

            rwChan.SensorRow.NumberTelegramm = number
            rwChan.SensorRow.RSSIPegel = RSSI

            RaiseEvent InfoReady(Me, myargs)
        End Sub

        Private Sub LearnResult(ByVal t As ModbusScheduler.Transaction)
            ' A result word of 0 means success. Success queues six rounds of Read so the new
            ' telegram is fetched. It then either reads the smart-ack check coil, whose answer
            ' raises LearnReady, or reports TEACHEDIN directly.
            If t.RecBuffer(0) = 0 Then 'Success
                For i As Int32 = 0 To 5
                    Read()
                Next

                If rwChan.HasSmartAck Then
                    GetSmartAckCheckTransaction()
                    _ModbusScheduler.Add(SmartAckCheckTr)
                Else
                    RaiseEvent LearnReady(Me, New LearnArgs(TEACHIN_RESULT.TEACHEDIN))
                End If
            Else
                ' On failure a smart-ack channel clears its flag and writes 0 to the smart learn
                ' coil, and that write's completion again calls Learn through LearnSmartResult.
                ' LearnReady carries the result word as a TEACHIN_RESULT.
                If rwChan.HasSmartAck Then
                    rwChan.HasSmartAck = False
                    GetLearnSmartAckTransaction(True)
                    _ModbusScheduler.Add(LearnSmartTr)
                End If

                RaiseEvent LearnReady(Me, New LearnArgs(CType(t.RecBuffer(0), TEACHIN_RESULT)))
            End If

        End Sub

        ''' <summary>
        ''' Completion of any smart learn coil write, whether setting or clearing, starts a normal
        ''' teach-in.
        ''' </summary>
        Private Sub LearnSmartResult(ByVal t As ModbusScheduler.Transaction)
            Learn()
        End Sub

        ''' <summary>
        ''' The data bytes of a telegram with one of the org bytes whose data sit one per register:
        ''' F6 (RPS) and D5 (1BS) carry one, A5 (4BS) four; any other org byte gives 0.
        ''' </summary>
        Private Shared Function GetNmbOfBytes(ByVal org As String) As UInt16
            Select Case org
                Case "F6", "D5"
                    Return 1
                Case "A5"
                    Return 4
                Case Else
                    Return 0
            End Select
        End Function

        ''' <summary>
        ''' The first word of the check-coil reply is passed on as the teach-in result.
        ''' </summary>
        Private Sub CheckSmartResult(ByVal t As ModbusScheduler.Transaction)
            RaiseEvent LearnReady(Me, New LearnArgs(CType(t.RecBuffer(0), TEACHIN_RESULT)))
        End Sub


        Protected Overrides Sub GetReadTransaction()
            Dim myBuf(1) As UShort
            Dim dev As mbDevice

            dev = _dictDevice(0)
            If dev Is Nothing Then Exit Sub

            ' Builds the receive-block read of 20 registers and the info read of 2, each with its
            ' own decoder; neither exists before AddDevice.
            RecRegTr = New ModbusScheduler.Transaction(ModbusScheduler.MB_COMMAND.READ_REGISTERS, dev.slaveID, rec_reg_addr, 20, myBuf, _callbackGUI, AddressOf RecRegResult)
            InfoRegTr = New ModbusScheduler.Transaction(ModbusScheduler.MB_COMMAND.READ_REGISTERS, dev.slaveID, info_rec_reg_addr, receive_info_reg_length, myBuf, _callbackGUI, AddressOf InfoRecRegResult)
        End Sub

        Private Sub GetWriteTransaction(ByVal Data As UShort())
            Dim dev As mbDevice

            dev = _dictDevice(0)
            If dev Is Nothing Then Exit Sub

            SendRecRegTr = New ModbusScheduler.Transaction(ModbusScheduler.MB_COMMAND.WRITE_MULT_REGISTER, dev.slaveID, rec_reg_addr, Data.Length, Data, Nothing, Nothing)
        End Sub

        Private Sub GetResetCoilTransaction()
            Dim myData As UShort() = {0}
            Dim dev As mbDevice

            dev = _dictDevice(0)
            If dev Is Nothing Then Exit Sub

            ' Writes 0 to the channel's monitor coil; Read uses it once and polling uses it
            ' continuously.
            ResetCoilTr = New ModbusScheduler.Transaction(ModbusScheduler.MB_COMMAND.WRITE_COIL, dev.slaveID, mon_coil_addr, 1, myData, Nothing, Nothing)
        End Sub

        Private Sub GetLearnTransaction()
            Dim myData As UShort() = {1}
            Dim dev As mbDevice

            dev = _dictDevice(0)
            If dev Is Nothing Then Exit Sub

            LearnTr = New ModbusScheduler.Transaction(ModbusScheduler.MB_COMMAND.LEARN, dev.slaveID, learn_coil_addr, 1, myData, _callbackGUI, AddressOf LearnResult)
        End Sub

        ''' <summary>
        ''' delete selects 0 instead of 1 for the coil; both variants complete through
        ''' LearnSmartResult.
        ''' </summary>
        Private Sub GetLearnSmartAckTransaction(ByVal delete As Boolean)
            Dim myData As UShort()
            Dim dev As mbDevice

            If delete Then
                myData = {0}
            Else
                myData = {1}
            End If

            dev = _dictDevice(0)
            If dev Is Nothing Then Exit Sub

            LearnSmartTr = New ModbusScheduler.Transaction(ModbusScheduler.MB_COMMAND.WRITE_COIL, dev.slaveID, learn_smart_coil_addr, 1, myData, _callbackGUI, AddressOf LearnSmartResult)
        End Sub

        Private Sub GetSmartAckCheckTransaction()
            Dim myData As UShort() = {1}
            Dim dev As mbDevice

            dev = _dictDevice(0)
            If dev Is Nothing Then Exit Sub

            ' Reads one coil at the channel's smart-ack check address; CheckSmartResult turns the
            ' reply into LearnReady.
            SmartAckCheckTr = New ModbusScheduler.Transaction(ModbusScheduler.MB_COMMAND.READ_COIL, dev.slaveID, check_smart_coil_addr, 1, myData, _callbackGUI, AddressOf CheckSmartResult)
        End Sub

        Private Sub GetDeleteTransaction()
            Dim myData As UShort() = {1}
            Dim dev As mbDevice

            dev = _dictDevice(0)
            If dev Is Nothing Then Exit Sub

            DeleteTr = New ModbusScheduler.Transaction(ModbusScheduler.MB_COMMAND.WRITE_COIL, dev.slaveID, delete_coil_addr, 1, myData, Nothing, Nothing)
        End Sub


#End Region
    End Class
End Namespace
