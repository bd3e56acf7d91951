' Drives one send channel of a Modbus device: each channel owns a 20-register block starting at
' 1000 and a trigger coil starting at 200, both chosen from the channel ID. AddDevice builds the
' reusable coil-write and block-read transactions for the device stored under key 0. WriteReg,
' Send and Learn build new register-write transactions and queue them, followed by the coil write
' that triggers transmission. Read queues the block read, and IDResult copies its result into the
' simulated sensor row before raising OnDataReady. All work goes through the shared
' _ModbusScheduler, so AddDevice must run before any of these calls.
Imports System

Namespace Register

    Public Class SendRegister

        Inherits BaseRegister(Of dtsPelsaFen.SendChannelRow)

        Dim SendRegTr As ModbusScheduler.Transaction = Nothing
        ''' <summary>
        ''' GetIDTr and WriteCoilTr are built once in AddDevice and then reused, while WriteRegTr
        ''' and LearnTr are replaced on every WriteReg, Send(Data) or Learn call.
        ''' </summary>
        Dim GetIDTr As ModbusScheduler.Transaction = Nothing
        Dim WriteCoilTr As ModbusScheduler.Transaction = Nothing
        Dim WriteRegTr As ModbusScheduler.Transaction = Nothing
        Dim LearnTr As ModbusScheduler.Transaction = Nothing

        ''' <summary>
        ''' send_reg_addr is the block start and the read address, send_start_addr is the write
        ''' address inside the block, and write_coil_addr is the trigger coil.
        ''' </summary>
        Public send_reg_addr As UShort
        Private send_start_addr As UShort
        Private write_coil_addr As UShort
        Public Const start_send_reg As UShort = 1000
        Public Const start_send_coil As UShort = 200


        Public Sub New(ByVal rwCh As dtsPelsaFen.SendChannelRow, ByVal callbackGUI As Action(Of PelsaFen.ModbusScheduler.Transaction))

            rwChan = rwCh
            ' ChanID 1 maps to 1000 and ChanID 3 to 1040. A ChanID below 1 makes CUShort overflow
            ' and throw.
            send_reg_addr = start_send_reg + 20 * CUShort(rwChan.ChanID - 1)
            send_start_addr = send_reg_addr + SEND_REG.LEARN_CHANNEL
            ' There is one coil per channel, so ChanID 3 triggers coil 202.
            write_coil_addr = start_send_coil + CUShort(rwChan.ChanID - 1)

            _callbackGUI = callbackGUI

        End Sub


        ''' <summary>
        ''' The helpers below always look up key 0, so transactions are only built from the device
        ''' added under ID 0.
        ''' </summary>
        Public Overrides Sub AddDevice(ByVal ID As Integer, ByVal mbDev As mbDevice)

            _dictDevice.Add(ID, mbDev)

            ' Create Transactions
            ' Trans. for writing SendRegister
            GetWriteCoilTransaction()
            ' Transaction for GetID - RepLevel - MinResponseTime etc
            GetReadTransaction()

        End Sub

        Public Overrides Sub Read()
            ' Queues the block read, whose answer reaches IDResult. If AddDevice has not run,
            ' GetIDTr is still Nothing.
            _ModbusScheduler.Add(GetIDTr)
        End Sub

        ''' <summary>
        ''' Only fills the register; nothing goes out until Send() queues the coil write.
        ''' </summary>
        Public Sub WriteReg(ByVal Data As List(Of Byte))
            ' Get transaction that writes Data to register that is send out
            GetWriteRegTransaction(Data)
            ' Add this to scheduler
            _ModbusScheduler.Add(WriteRegTr)
        End Sub

        ''' <summary>
        ''' Reuses WriteCoilTr, so what goes out is whatever the last register write left there.
        ''' </summary>
        Public Sub Send()
            ' If user sends out Data to be transmitted after changing the content of the send-register via GetString etc. 
            _ModbusScheduler.Add(WriteCoilTr)
        End Sub

        ''' <summary>
        ''' The register write is queued before the coil write so that the register already holds
        ''' Data when sending is triggered.
        ''' </summary>
        Public Sub Send(ByVal Data As List(Of Byte))
            ' Get transaction that writes Data to register that is send out
            GetWriteRegTransaction(Data)

            ' Get transaction that triggers sending of the data set to be transmitted
            _ModbusScheduler.Add(WriteRegTr)


            ' If user sends out Data to be transmitted in one single step (instead of for instance having to write a string first to the Send Register)
            _ModbusScheduler.Add(WriteCoilTr)
        End Sub

        Public Sub Learn()

            ' Get transaction that is writing the Learn telegram to the Register
            ' Add this to the scheduler

            Dim Data(5) As UShort
            Dim funchex As Integer
            Dim manu_hex As UShort
            Dim nmb As UShort
            Dim typehex As Integer

            ' The org byte chooses the telegram: A5 builds six registers, D5 builds three, and any
            ' other org byte returns without queueing anything.
            Dim prof As dtsPelsaFen.ProfileRow = Me.rwChan.SimulSensorRow.ProfileRow
            Select Case prof.OrgByteRow.OrgByteValue
                Case "A5"
                    nmb = 6
                    manu_hex = Convert.ToUInt16(rwChan.SimulSensorRow.ManufacturerRow.ManuValue, 16)
                    funchex = Convert.ToByte(prof.FuncByteRow.FuncByteValue, 16)
                    typehex = Convert.ToByte(prof.TypeByteValue, 16)
                    Data(0) = Convert.ToUInt16(prof.OrgByteRow.OrgByteValue, 16)
                    Data(1) = 0
                    Data(2) = If(prof.FuncByteRow.FuncByteValue = "20" AndAlso prof.TypeByteValue = "01", 240, 128)

                    Data(3) = manu_hex And &HFF
                    ' Puts the type into bits 3-7 and manufacturer bits 8-10 into bits 0-2. With
                    ' type 01 and manufacturer 00B this gives 8 Or 0 = 8.
                    Data(4) = (((typehex << 3) And &HFF) Or ((manu_hex >> 8) And &H7))

                    ' Puts the func into bits 2-7 and the top two type bits into bits 0-1. The And
                    ' &HFF keeps only the low six func bits, so func 20 gives 32 << 2 = 128.
                    Data(5) = (((funchex << 2) And &HFF) Or ((typehex >> 5) And &H3))
                ' Only the first three of the six array slots are set, matching nmb = 3.
                Case "D5"
                    nmb = 3
                    Data(0) = Convert.ToUInt16(prof.OrgByteRow.OrgByteValue, 16)
                    Data(1) = 0
                    Data(2) = 128
                Case Else
                    ' do nothing
                    Exit Sub
            End Select

            ' Learn data starts one register past send_start_addr, and the coil write then
            ' triggers sending.
            GetLearnTr(nmb, Data)
            _ModbusScheduler.Add(LearnTr)
            _ModbusScheduler.Add(WriteCoilTr)

        End Sub

        ''' <summary>
        ''' RecBuffer is indexed from send_reg_addr, the start of the 20-register read. The high and
        ''' low words form the ID, so &amp;H0181 and &amp;H2A3F give "01812A3F".
        ''' </summary>
        Private Sub IDResult(ByVal t As ModbusScheduler.Transaction)

            Me.rwChan.SimulSensorRow.EnOceanID = ((CUInt(t.RecBuffer(SEND_REG.ID_BYTE_2_3)) << 16) + t.RecBuffer(SEND_REG.ID_BYTE_0_1)).ToString("X8")

            Me.rwChan.SimulSensorRow.TelCountAll = t.RecBuffer(SEND_REG.TEL_COUNT)
            Me.rwChan.SimulSensorRow.TelCountTrig = t.RecBuffer(SEND_REG.TEL_COUNT_TRIG)

            ' Carries only the channel ID; the values themselves are in the sensor row.
            Dim e As New SensorInfo.DataArgs(rwChan.ChanID, Nothing, 0, Nothing, Nothing)
            OnDataReady(Me, e)
        End Sub

        Protected Overrides Sub GetReadTransaction()
            Dim Data As UShort() = {0, 0}
            Dim mbDev As mbDevice

            ' Without a device under key 0, the transaction field keeps its previous value.
            mbDev = _dictDevice(0)
            If mbDev Is Nothing Then
                Exit Sub
            End If

            ' Reads the whole 20-register block of this channel, passing _callbackGUI and IDResult
            ' to the transaction as callbacks.
            GetIDTr = New ModbusScheduler.Transaction(ModbusScheduler.MB_COMMAND.READ_REGISTERS, mbDev.slaveID, send_reg_addr, 20, Data, _callbackGUI, AddressOf IDResult)
        End Sub

        Private Sub GetWriteRegTransaction(ByVal Data As List(Of Byte))

            Dim mbDev As mbDevice
            mbDev = _dictDevice(0)
            If mbDev Is Nothing Then
                Exit Sub
            End If

            ' Three header registers (RecChannelToLRN, org byte, status byte) are followed by one
            ' register per data byte.
            Dim Data_mb(Data.Count + 2) As UShort

            ' Inialize byte nmb 1
            Data_mb(0) = rwChan.RecChannelToLRN


            Data_mb(2) = Convert.ToUInt16(rwChan.SimulSensorRow.StatusByte, 16)

            Data_mb(1) = Convert.ToUInt16(rwChan.SimulSensorRow.ProfileRow.OrgByteRow.OrgByteValue, 16)
            Select Case rwChan.SimulSensorRow.ProfileRow.OrgByteRow.OrgByteValue
                ' These org bytes send one byte per register, so four bytes give 7 registers.
                Case "F6", "D5", "A5"
                    For i As Integer = 0 To Data.Count - 1
                        Data_mb(3 + i) = Data(i)
                    Next
                Case Else
                    ' Other org bytes use a length register followed by two bytes per register.
                    ' ReDim sets the final length to 4 + (Count+1)\2, which can grow or shrink the
                    ' array.
                    ReDim Preserve Data_mb(3 + (Data.Count + 1) \ 2)
                    Data_mb(3) = Data.Count

                    ' Put two values into each array element
                    For i As Integer = 0 To Data.Count - 1
                        ' Even-indexed bytes fill the low half and odd-indexed bytes the high half
                        ' of register 4 + i\2, so {&H11,&H22,&H33} gives &H2211 and &H0033.
                        If i Mod 2 = 1 Then
                            Data_mb(6 + i \ 2 - 2) += CUShort(Data(i)) << 8
                        Else
                            Data_mb(6 + i \ 2 - 2) = Data(i)
                        End If
                    Next
            End Select

            ' Writes from send_start_addr, so RecChannelToLRN lands there and the org byte one
            ' register later, which is where Learn data starts.
            WriteRegTr = New ModbusScheduler.Transaction(ModbusScheduler.MB_COMMAND.WRITE_MULT_REGISTER, mbDev.slaveID, send_start_addr, Data_mb.Length, Data_mb, Nothing, Nothing)
        End Sub

        Private Sub GetWriteCoilTransaction()
            Dim mbDev As mbDevice
            Dim Data As UShort()
            Dim Nmb As UInt16

            ' Trans. for changing the start- or stop-bit
            Data = {1}
            ' Writes the value 1 to the channel coil; this one transaction is queued again by
            ' every Send and Learn.
            Nmb = 1

            mbDev = _dictDevice(0)
            If mbDev Is Nothing Then
                Exit Sub
            End If

            WriteCoilTr = New ModbusScheduler.Transaction(ModbusScheduler.MB_COMMAND.WRITE_COIL, mbDev.slaveID, write_coil_addr, Nmb, Data, Nothing, Nothing)
        End Sub

        Private Sub GetLearnTr(ByVal nmb As UShort, ByVal Data As UShort())
            Dim mbDev As mbDevice
            Dim Offset As UInt16 = 1
            mbDev = _dictDevice(0)
            If mbDev Is Nothing Then
                Exit Sub
            End If

            ' Offset 1 skips the register holding RecChannelToLRN, and only nmb of the six Data
            ' entries are written.
            LearnTr = New ModbusScheduler.Transaction(ModbusScheduler.MB_COMMAND.WRITE_MULT_REGISTER, mbDev.slaveID, send_start_addr + Offset, nmb, Data, Nothing, Nothing)
        End Sub


    End Class
End Namespace
