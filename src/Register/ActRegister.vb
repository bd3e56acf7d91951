' Modbus register access for one actuator channel. It derives the channel's register,
' info-register and learn-coil addresses from the channel ID, builds transactions against device
' 0, and queues them on the scheduler either once or as continuous polls. Read results are decoded
' into the channel's transceiver row, using the typed dataset's manufacturer, flag and status
' tables as lookups, and then reported through DataReady, InfoReady and LearnReady. InitModbus and
' AddDevice must both have run before any read, learn or write is queued.
Imports PelsaFen.ModbusScheduler
Imports PelsaFen.SensorInfo

Namespace Register
Public Class ActRegister
    Inherits BaseRegister(Of dtsPelsaFen.ActuatorChannelRow)
    Implements IPolling

    Private _dts As dtsPelsaFen
    ''' <summary>
    ''' Holds only the most recent status-flags register, refilled on every ActRegResult and handed
    ''' to DataArgs.
    ''' </summary>
    Public FlagsData As New List(Of Byte)
    Private _Polling As Boolean


    ''' <summary>
    ''' Cached transactions. GetReadTransaction builds the read pair and GetLearnTransaction the
    ''' learn one, while every write overwrites WriteActRegTr, so only the latest write layout is
    ''' kept.
    ''' </summary>
    Private ReadActRegTr As Transaction = Nothing
    Private InfoRegTr As Transaction = Nothing
    Private WriteActRegTr As Transaction = Nothing
    Private WriteDataTr As Transaction = Nothing

    Private LearnTr As Transaction = Nothing


    Public act_reg_addr As UInt16
    Public info_act_reg_addr As UInt16
    Public learn_coil_addr As UInt16

    Public Event LearnReady As EventHandler(Of LearnArgs)
    Public Event InfoReady As EventHandler(Of RecInfoArgs)

    '/**< Start address for actuator registers */
    Public Const start_act_reg As UInt16 = 2000
    Public Const start_act_info_reg As UInt16 = 84
    Public Const start_act_learn_coil As UInt16 = 32
    Public Const act_info_reg_length As UInt16 = 2

    ''' <summary>
    ''' Seven register values that Clear writes from the channel's register base.
    ''' </summary>
    Private clear_rec_data() As UInt16 = {0, 0, 0, 2047, 0, 0, 0}

    Property Polling As Boolean Implements IPolling.Polling
        Get
            Return _Polling
        End Get
        Set(ByVal value As Boolean)

            _Polling = value
        End Set
    End Property

    Sub New(ByVal rwCh As dtsPelsaFen.ActuatorChannelRow, ByVal dts As dtsPelsaFen, ByVal callbackGUI As Action(Of Transaction))
        rwChan = rwCh
        _dts = dts

        ' Each channel owns a block of 20 registers, 2 info registers and one learn coil, so
        ' ChanID 3 gets 2040, 88 and 34. ChanID must be at least 1, because CUShort of a negative
        ' value throws OverflowException.
        act_reg_addr = start_act_reg + CUShort(20 * CUShort(rwChan.ChanID - 1))
        info_act_reg_addr = start_act_info_reg + CUShort(act_info_reg_length * CUShort(rwChan.ChanID - 1))
        learn_coil_addr = start_act_learn_coil + CUShort(rwChan.ChanID - 1)

        _callbackGUI = callbackGUI

        Polling = False
    End Sub


    ''' <summary>
    ''' Dictionary.Add throws on a duplicate ID. The transactions are rebuilt here, but they always
    ''' target the device stored under key 0.
    ''' </summary>
    Public Overrides Sub AddDevice(ID As Integer, mbDev As mbDevice)
        _dictDevice.Add(ID, mbDev)
        GetReadTransaction()
        GetLearnTransaction()
    End Sub

    Public Sub StartPollingRead(ChangeWaitTime As Boolean) Implements IPolling.StartPollingRead
        ' The continuous transactions are the instances last built by GetReadTransaction, so
        ' AddDevice must have run first. StopPollingRead removes those same instances.
        _dictDevice.Item(0).WaitPoll(ChangeWaitTime)
        Polling = True
        _ModbusScheduler.AddContTrans(ReadActRegTr)
        _ModbusScheduler.AddContTrans(InfoRegTr)
    End Sub

    Public Sub StopPollingRead() Implements IPolling.StopPollingRead
        _dictDevice.Item(0).WaitPoll(False)
        Polling = False
        _ModbusScheduler.RemoveContTrans(ReadActRegTr)
        _ModbusScheduler.RemoveContTrans(InfoRegTr)
    End Sub

    Public Overrides Sub Read()
        _ModbusScheduler.Add(ReadActRegTr)
        _ModbusScheduler.Add(InfoRegTr)
    End Sub

    Public Sub Learn()
        ' Rebuilt each time so it uses the current device 0 and coil address.
        GetLearnTransaction()
        _ModbusScheduler.Add(LearnTr)
    End Sub


    Public Sub WriteID()
        Dim ID_data(1) As UInt16
        ' The hex ID string is split into two 16-bit words, high word first, so "0180A1B2" gives
        ' 0x0180 and 0xA1B2. They are written starting at the ID_BYTE_2_3 offset.
        Dim enocID As UInt32 = Convert.ToUInt32(rwChan.TransceiverRow.EnoceanID, 16)
        ID_data(0) = (enocID >> 16) And (&HFFFF)
        ID_data(1) = (enocID) And (&HFFFF)
        GetWriteIDTransaction(ID_data)
        _ModbusScheduler.Add(WriteActRegTr)
    End Sub

    Public Sub WriteProfile()
        Dim pro_data(5) As UInt16
        SetProfileData(pro_data)
        ' Six registers are written from offset 0, so the ACTUATOR_REG indexes used by
        ' SetProfileData must fall within 0 to 5.
        Write(pro_data, 0)
    End Sub

    Public Sub SetData()
        Dim data(1) As UInt16
        data(0) = rwChan.TransceiverRow.SetPosition
        data(1) = rwChan.TransceiverRow.ServiceFlagsRow.FlagValue
        ' Position and service flag go out as two consecutive registers starting at SET_VALVE_POS.
        Write(data, ACTUATOR_REG.SET_VALVE_POS)
    End Sub
    Public Sub StopLearn()
        _ModbusScheduler.StoppLearn()
    End Sub

    ''' <summary>
    ''' Werte die geschrieben werden nach allgemeine Bytereihenfolge aus Modbustabelle
    ''' </summary>
    ''' <param name="Data"></param>
    Private Sub SetProfileData(ByRef Data() As UInt16)
        Dim z As UInt16 = 0
        Dim enocID As UInt32
        Dim s As String

        s = rwChan.TransceiverRow.ProfileRow.OrgByteRow.OrgByteValue
        ' An empty profile byte string becomes 0; any other string is parsed as hex, so "A5" gives
        ' 165. The manufacturer string has no empty check and must be valid hex.
        Data(ACTUATOR_REG.ORG) = If(s = "", z, Convert.ToUInt16(s, 16))
        s = rwChan.TransceiverRow.ProfileRow.FuncByteRow.FuncByteValue
        Data(ACTUATOR_REG.FUNC) = If(s = "", z, Convert.ToUInt16(s, 16))
        s = rwChan.TransceiverRow.ProfileRow.TypeByteValue
        Data(ACTUATOR_REG.TYPE) = If(s = "", z, Convert.ToUInt16(s, 16))
        Data(ACTUATOR_REG.MANUFACTURER) = Convert.ToUInt16(rwChan.TransceiverRow.ManufacturerRow.ManuValue, 16)
        enocID = Convert.ToUInt32(rwChan.TransceiverRow.EnoceanID, 16)
        Data(ACTUATOR_REG.ID_BYTE_2_3) = (enocID >> 16) And (&HFFFF)
        Data(ACTUATOR_REG.ID_BYTE_0_1) = (enocID) And (&HFFFF)
    End Sub

    Public Sub Write(Data() As UInt16, offset As UInt16)
        GetWriteTransaction(Data, offset)
        _ModbusScheduler.Add(WriteActRegTr)
    End Sub

    Public Sub Clear()
        GetWriteTransaction(clear_rec_data, 0)
        _ModbusScheduler.Add(WriteActRegTr)
    End Sub

    Private Sub ActRegResult(t As Transaction)
        Dim enocID As UInt32
        ' The manufacturer code is formatted as three hex digits, so 11 becomes "00B", the same
        ' form compared with ManuValue below.
        Dim ManuID As String = t.RecBuffer(ACTUATOR_REG.MANUFACTURER).ToString("X3")
        Dim receivingTime As UInt16
        Dim arg As DataArgs

        ' Rebuilds the 32-bit EnOcean ID from its two words, the reverse of the split in WriteID.
        enocID = (CUInt(t.RecBuffer(ACTUATOR_REG.ID_BYTE_2_3)) << 16) + t.RecBuffer(ACTUATOR_REG.ID_BYTE_0_1)
        receivingTime = t.RecBuffer(ACTUATOR_REG.REC_TIME_BYTE_01)
        Dim Temperature As UInt16 = t.RecBuffer(ACTUATOR_REG.READ_VALUE_ACT_TEMP)

        Dim OrgByteString As String
        Dim ErrorStatusByte As Integer
        Dim BatteryStatusByte As Integer
        Dim WindowStatusByte As Integer

        OrgByteString = t.RecBuffer(ACTUATOR_REG.ORG).ToString("X2")

        ' When the org byte reads zero, the stored manufacturer is left unchanged. Otherwise the
        ' manufacturer row is looked up by code, or added with an empty second value if none
        ' exists.
        If OrgByteString <> "00" Then
            Dim eqManu As Func(Of dtsPelsaFen.ManufacturerRow, Boolean) = Function(m) m.ManuValue = ManuID
            Dim qrManu = _dts.Manufacturer.Where(eqManu)
            Dim Manu As dtsPelsaFen.ManufacturerRow
            If qrManu.Count = 0 Then
                Manu = _dts.Manufacturer.AddManufacturerRow(ManuID, "")
            Else
                Manu = qrManu(0)
            End If
            rwChan.TransceiverRow.ManufacturerRow = Manu
        End If

        rwChan.TransceiverRow.EnoceanID = enocID.ToString("X8")
        rwChan.TransceiverRow.ReceivingTime = receivingTime
        rwChan.TransceiverRow.SetPosition = t.RecBuffer(ACTUATOR_REG.SET_VALVE_POS)

        Dim eqSF As Func(Of dtsPelsaFen.ServiceFlagsRow, Boolean) = Function(sf) sf.FlagValue = t.RecBuffer(ACTUATOR_REG.SET_SERVICE_FLAGS)
        Dim qrSf = _dts.ServiceFlags.Where(eqSF)

        ' A service flag value with no matching row falls back to the first ServiceFlags row.
        If qrSf.Count > 0 Then
            rwChan.TransceiverRow.ServiceFlagsRow = qrSf(0)
        Else
            rwChan.TransceiverRow.ServiceFlagsRow = _dts.ServiceFlags.Item(0)
        End If

' -------------- BatteryStatus ------------------------------------
        Dim eqBat As Func(Of dtsPelsaFen.BatteryStatusRow, Boolean) = Function(bt) bt.BatteryStatusValue = BatteryStatusByte

        ' The status flags register carries battery in bit 4, window in bit 1 and error in bit 0,
        ' so 0x13 gives 1, 1 and 1. Each lookup table needs rows for 0 and 1.
        BatteryStatusByte = (t.RecBuffer(ACTUATOR_REG.READ_STATUS_FLAGS) >> 4) And 1
        Dim qrBat = _dts.BatteryStatus.Where(eqBat)
        rwChan.TransceiverRow.BatteryStatusRow = qrBat(0)
        '------------------- WindowStatus
        Dim eqWnd As Func(Of dtsPelsaFen.WindowStatusRow, Boolean) = Function(wnd) wnd.WindowStatusValue = WindowStatusByte

        WindowStatusByte = (t.RecBuffer(ACTUATOR_REG.READ_STATUS_FLAGS) >> 1) And 1
        Dim qrWnd = _dts.WindowStatus.Where(eqWnd)
        rwChan.TransceiverRow.WindowStatusRow = qrWnd(0)

        '---------------------------------------------------
        ErrorStatusByte = t.RecBuffer(ACTUATOR_REG.READ_STATUS_FLAGS) And 1
        Dim eq As Func(Of dtsPelsaFen.ErrorStatusRow, Boolean) = Function(err) err.ErrorStatusValue = ErrorStatusByte
        Dim qr = _dts.ErrorStatus.Where(eq)
        rwChan.TransceiverRow.ErrorStatusRow = qr(0)
        ' The register holds tenths, so 215 becomes 21.5.
        rwChan.TransceiverRow.Temperature = Temperature / 10

        FlagsData.Clear()
        FlagsData.Add(t.RecBuffer(ACTUATOR_REG.READ_STATUS_FLAGS))

        Dim funcByteStr As String
        Dim typeByteStr As String
        Dim invProfile As Boolean = False

        funcByteStr = t.RecBuffer(ACTUATOR_REG.FUNC).ToString("X2")
        typeByteStr = t.RecBuffer(ACTUATOR_REG.TYPE).ToString("X2")

        ' The profile counts as invalid unless the org, func and type bytes read back as two-digit
        ' hex all equal the stored profile bytes.
        If rwChan.TransceiverRow.ProfileRow.OrgByteRow.OrgByteValue = OrgByteString Then
            If rwChan.TransceiverRow.ProfileRow.FuncByteRow.FuncByteValue = funcByteStr Then
                If rwChan.TransceiverRow.ProfileRow.TypeByteValue <> typeByteStr Then
                    invProfile = True
                End If
            Else
                invProfile = True
            End If
        Else
            invProfile = True
        End If
        ' The last argument tells Profile whether the org register read zero.
        Dim StatusData As New Profile(OrgByteString, funcByteStr, typeByteStr, invProfile, OrgByteString = "00")


        Dim infoData As New SensorInfo.SensorInfo(ManuID, enocID, receivingTime, Temperature)

        arg = New DataArgs(rwChan.ChanID, FlagsData, 0, StatusData, infoData)
        OnDataReady(Me, arg)

        Return

    End Sub

    Private Sub InfoActRegResult(ByVal t As Transaction)
        ' Both info registers are needed; a shorter reply is dropped without raising an event.
        If t.RecBuffer.Count < 2 Then
            Return
        End If
        Dim telCount As UInt16 = t.RecBuffer(ACT_INFO_REG.NUMBER_AVAIL_TELEGRAMS)
        ' The register holds the magnitude, which is stored and reported as negative, so 75
        ' becomes -75.
        Dim rss As Integer = -t.RecBuffer(ACT_INFO_REG.RSSI_LEVEL)

        Dim Info = New RecInfoArgs(telCount, rss)

        rwChan.TransceiverRow.NumberTelegramm = telCount
        rwChan.TransceiverRow.RSSIPegel = rss

        RaiseEvent InfoReady(Me, Info)

        Return
    End Sub

    Private Sub LearnResult(t As Transaction)
        ' A learn status of 0 triggers a fresh read of the channel. While polling, the existing
        ' read transactions are kept, since the scheduler holds those same instances as continuous
        ' polls. LearnReady is raised with the status in either case.
        If t.RecBuffer(0) = 0 Then
            If Not Polling Then GetReadTransaction()
            _ModbusScheduler.Add(ReadActRegTr)
            _ModbusScheduler.Add(InfoRegTr)
        End If
        RaiseEvent LearnReady(Me, New LearnArgs(t.RecBuffer(0)))
    End Sub

    Protected Sub GetReadTransaction()
        Dim readData(1) As UInt16
        ' Eleven registers from the channel base, indexed by ActRegResult through ACTUATOR_REG.
        Dim numReg As UInt16 = 11
        ' Dictionary.Item throws if key 0 is missing; the early return only covers an entry that
        ' holds Nothing.
        Dim mbDev = _dictDevice.Item(0)

        If mbDev Is Nothing Then Return

        ReadActRegTr = New Transaction(MB_COMMAND.READ_REGISTERS, _
                 mbDev.slaveID, act_reg_addr, numReg, readData, _callbackGUI, AddressOf ActRegResult)

        InfoRegTr = New Transaction(MB_COMMAND.READ_REGISTERS, _
          mbDev.slaveID, info_act_reg_addr, act_info_reg_length, readData, _callbackGUI, AddressOf InfoActRegResult)


    End Sub

    Private Sub GetWriteTransaction(Data() As UInt16, offset As UInt16)
        Dim mbDev = _dictDevice.Item(0)
        If mbDev Is Nothing Then Return
        ' The write starts at the channel base plus offset and spans Data.Length registers. No GUI
        ' callback or result handler is attached.
        WriteActRegTr = New Transaction(MB_COMMAND.WRITE_MULT_REGISTER, mbDev.slaveID, act_reg_addr + offset, Data.Length, Data, Nothing, Nothing)
    End Sub

    Private Sub GetWriteIDTransaction(Data() As UInt16)
        Dim mbDev = _dictDevice.Item(0)
        If mbDev Is Nothing Then Return
        WriteActRegTr = New Transaction(MB_COMMAND.WRITE_MULT_REGISTER, mbDev.slaveID, act_reg_addr + ACTUATOR_REG.ID_BYTE_2_3, Data.Length, Data, Nothing, Nothing)

    End Sub


    Private Sub GetLearnTransaction()
        ' A single value of 1 is written to the channel's learn coil. LearnResult reads the reply
        ' status from RecBuffer(0).
        Dim writeData() As UInt16 = {1}
        Dim mbDev = _dictDevice.Item(0)

        If mbDev Is Nothing Then Return

        LearnTr = New Transaction(MB_COMMAND.LEARN, _
                 mbDev.slaveID, learn_coil_addr, 1, writeData, _callbackGUI, AddressOf LearnResult)

    End Sub

End Class

End Namespace
