' Event-argument and value classes handed from the register code to event listeners. DataArgs
' carries a channel's bytes, status byte, profile and sensor details. LearnArgs, FWArgs and
' RecInfoArgs carry a teach-in result, a firmware version and a telegram count with RSSI. Profile,
' SensorInfo and InfoReg are plain holders filled by their constructors.
Option Infer On

Imports System.Math

Namespace SensorInfo

    Public Class DataArgs

        Inherits EventArgs

        Property ChanID As Integer
        ''' <summary>
        ''' Initialised here so that Data is an empty list, never Nothing, when no list is given.
        ''' </summary>
        Property Data As New List(Of Byte)
        Property StatusByte As Byte
        Property prof As Profile
        Property sInfo As SensorInfo

        Public Sub New(ByVal chID As Integer, ByVal lstData As List(Of Byte), ByVal statByte As Byte,
                       ByVal pr As Profile, ByVal sensInfo As SensorInfo)
            ChanID = chID
            StatusByte = statByte
            prof = pr
            sInfo = sensInfo

            ' IDResult passes Nothing here, which leaves Data empty while the other properties are
            ' still set.
            If lstData Is Nothing Then
                Exit Sub
            End If

            ' Copies element by element, so later changes to the caller's list do not reach these
            ' args.
            For Each d In lstData
                Data.Add(d)
            Next
        End Sub

    End Class

    Public Class LearnArgs

        Inherits EventArgs

        Property TeachInResult As TEACHIN_RESULT

        Public Sub New(ByVal teachmod As TEACHIN_RESULT)
            TeachInResult = teachmod
        End Sub

    End Class


    Public Class FWArgs
        Inherits EventArgs

        Property Version As FW_VERSION
        Property IsRightDevice As Boolean

        Public Sub New(ByVal vers As FW_VERSION, ByVal dev As Boolean)
            Version = vers
            IsRightDevice = dev
        End Sub

    End Class



    Public Class RecInfoArgs
        Inherits EventArgs

        Property nmbOfTelegramm As UInt16
        Property RSSI As Integer


        Public Sub New(ByVal nOfT As UInt16, ByVal rss As Integer)
            nmbOfTelegramm = nOfT
            RSSI = rss

        End Sub


    End Class


    Public Class Profile

        Property Org As String
        Property Func As String
        Property Type As String
        Property NewP As Boolean
        Property Empty As Boolean

        Public Sub New(ByVal NewOrg As String, ByVal NewFunc As String, ByVal NewType As String, ByVal newPr As Boolean, ByVal emp As Boolean)
            Org = NewOrg
            Func = NewFunc
            Type = NewType
            NewP = newPr
            Empty = emp
        End Sub

    End Class
    Public Class SensorInfo

        Property Manufacturer As String
        ''' <summary>
        ''' Stored as a number here, whereas the sensor row holds the ID as an 8-digit hex string.
        ''' </summary>
        Property EnOceanID As UInteger
        Property ReceivingTime As UInt16
        Property TemperatureAct As UInt16


        Public Sub New(ByVal man As String, ByVal enocID As UInteger, ByVal recTime As UInt16, ByVal temp As UInt16)
            Manufacturer = man
            EnOceanID = enocID
            ReceivingTime = recTime
            TemperatureAct = temp

        End Sub

    End Class

    Public Class InfoReg
        Property RepLevel As UInt16
        Property MinResponse As UInteger
        Property Reset As Boolean
        Property TxAll As UInt16
        Property TxTrig As UInt16

        Public Sub New(ByVal Rep As UInt16, ByVal Minr As UInteger, ByVal res As Boolean, ByVal txa As UInt16, ByVal txtr As UInt16)
            RepLevel = Rep
            MinResponse = Minr
            Reset = res
            TxAll = txa
            TxTrig = txtr
        End Sub
    End Class

End Namespace
