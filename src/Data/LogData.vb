' Plain record for one log entry of a channel reading. It holds the entry's timing, device
' identity, profile, signal and status values and the raw payload bytes, all set by the single
' constructor.
Namespace Data
    Public Class LogData
        ''' <summary>
        ''' Kanalart
        ''' </summary>
        ''' <value>String Empf oder Aktor</value>
        ''' <returns>String Empf oder Aktor</returns>
        Public Property ChanTyp() As String

        ''' <summary>
        ''' Zeitstempel Logeinrag
        ''' </summary>
        Public Property TimeStamp() As DateTime

        ''' <summary>
        ''' Kanal ID
        ''' </summary>
        Public Property ChanID() As Integer


        Public Property ReceivingTime() As UInt16

        Public Property EnOceanID() As String

        Public Property Manu() As String

        Public Property RSSI() As Integer

        Public Property Org() As String

        Public Property Func() As String

        Public Property Type() As String

        Public Property StatusByte() As Byte

        ''' <summary>
        ''' Created empty with the object so the constructor can append to it.
        ''' </summary>
        Public Property Data As New List(Of Byte)

        Public Sub New(ByVal chTyp As String, ByVal time As DateTime, ChID As Integer, ByVal recTime As UInt16, ByVal enoc As String, ByVal man As String, ByVal rss As Integer, ByVal NewOrg As String, ByVal newFunc As String, ByVal NewType As String, ByVal StByte As Byte, ByVal NewData As List(Of Byte))
            ChanTyp = chTyp
            TimeStamp = time
            ChanID = ChID
            ReceivingTime = recTime
            EnOceanID = enoc
            Manu = man
            RSSI = rss
            Org = NewOrg
            Func = newFunc
            Type = NewType
            StatusByte = StByte
            ' The bytes are copied one by one into this object's own list, so later changes to the
            ' caller's list do not reach the entry. NewData must not be Nothing.
            For Each b As Byte In NewData
                Me.Data.Add(b)
            Next
        End Sub


    End Class

End Namespace
