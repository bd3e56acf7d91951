' Declares three enumerations across two namespaces, numbered from zero except where a value is
' assigned.
Imports Modbus.Device

Namespace SensorInfo

    Public Enum FW_VERSION
        OLD
        WRONG
        ACT_WITHOUT_SMART
        ACT
        Rx64
    End Enum

    Public Enum TEACHIN_RESULT As UShort
        TEACHEDIN
        SMARTACK_TCHDIN
        CANCELED
        TIMEOUT
        SMARTACK_NOTVALID
    End Enum

End Namespace

Namespace Register
    Public Enum SEND_REG As UShort
        ID_BYTE_2_3
        ID_BYTE_0_1
        LEARN_CHANNEL
        ORG
        STATUS
        DB_0
        ''' <summary>
        ''' The assigned 18 leaves 6 through 17 unnamed after DB_0 (5), so TEL_COUNT_TRIG becomes
        ''' 19.
        ''' </summary>
        TEL_COUNT = 18
        TEL_COUNT_TRIG
    End Enum

End Namespace
