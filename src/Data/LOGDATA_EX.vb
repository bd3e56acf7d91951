' Indexes the fields of an extended log record, numbered 0 to 11 from timestamp to data.
Imports Modbus
Imports PelsaFen.Data

Namespace Data

    Public Enum LOGDATA_EX
        TIMESTAMP = 0
        CHANNEL_TYPE = 1
        CHANNEL = 2
        REC_TIME = 3
        ENOC_ID = 4
        MANU = 5
        RSSI = 6
        ORG = 7
        FUNC = 8
        TYPE = 9
        STATUS_BYTE = 10
        DATA = 11
    End Enum

End Namespace
