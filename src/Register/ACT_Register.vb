' Names register offsets, typed UShort, within the info, SmartAck info, receive and actuator
' register blocks of a Modbus device. Values wider than one register are split into HIGH and LOW
' members or byte-pair members, and the base ID takes one register per byte.
Option Explicit On
Option Strict On
Imports System.Data.SqlClient

Namespace Register
Public Enum INFO_REGISTER As UShort
    FIRMWARE = 0
    DEVICE_CODING = 1
    OPERATING_TIME_HIGH = 2
    OPERATING_TIME_LOW = 3
    TELEGRAM_COUNTER_ALL_IDS_HIGH = 4
    TELEGRAM_COUNTER_ALL_IDS_LOW = 5
    TELEGRAM_COUNTER_ID_HIGH = 6
    TELEGRAM_COUNTER_ID_LOW = 7
    BASE_ID_BYTE_3 = 8
    BASE_ID_BYTE_2 = 9
    BASE_ID_BYTE_1 = 10
    BASE_ID_BYTE_0 = 11
    REMAINING_WRITE_CYCLES_BASE_ID = 12
    PASSWORD_BASE_ID_HIGH = 13
    PASSWORD_BASE_ID_LOW = 14
    REPEATER = 15
    MIN_RESPONSE_TIME = 16
    RESET_RX_COIL_NEC = 17
    Tx_TELEGRAM_COUNTER_ALL = 18
    Tx_TELEGRAM_COUNTER_TRIG = 19
End Enum

Public Enum INFO_SMARTACK_REGISTER As UShort
    CHIP_ID_HIGH = 0
    CHIP_ID_LOW = 1
    DEVICE_COUNTER = 2
End Enum

Public Enum RECEIVE_INFO_REG As UShort
    NUMBER_AVAIL_TELEGRAMS = 0
    RSSI_LEVEL = 1
End Enum


Public Enum RECEIVE_REG As UShort
    FUNC = 0
    TYPE = 1
    MANUFACTURER = 2
    ID_BYTE_2_3 = 3
    ID_BYTE_0_1 = 4
    RESPONSE_CHANNEL = 5
    REC_TIME_BYTE_01 = 6
    ORG = 7
    STATUS = 8
    ''' <summary>
    ''' Offsets 10 to 18 have no member; TEL_COUNT sits at 19 after them.
    ''' </summary>
    DB_0_01 = 9
    TEL_COUNT = 19
End Enum


''' <summary>
''' Starts with ORG at 0 while RECEIVE_REG starts with FUNC, so members with the same name have
''' different offsets in the two blocks.
''' </summary>
Public Enum ACTUATOR_REG As UShort
    ORG = 0
    FUNC = 1
    TYPE = 2
    MANUFACTURER = 3
    ID_BYTE_2_3 = 4
    ID_BYTE_0_1 = 5
    REC_TIME_BYTE_01 = 6
    SET_VALVE_POS = 7
    SET_SERVICE_FLAGS = 8
    READ_STATUS_FLAGS = 9
    READ_VALUE_ACT_TEMP = 10


End Enum

Public Enum ACT_INFO_REG As UShort
    NUMBER_AVAIL_TELEGRAMS = 0
    RSSI_LEVEL = 1

End Enum


End Namespace
