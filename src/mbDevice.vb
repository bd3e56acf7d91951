''' <summary>
''' Stores a device's slave ID, timeout and wait time, and WaitPoll switches WaitTime between a
''' fixed 50 and the constructor's value.
''' </summary>
Public Class mbDevice
    Public Property slaveID As Byte
    Public Property TimeOut As Integer
    Public Property WaitTime As Integer
    Private DefaultWaitTime As Integer

    Public Sub New(ByVal sID As Byte, ByVal TOut As Integer, ByVal Wait As Integer)
        slaveID = sID
        TimeOut = TOut
        WaitTime = Wait

        ' Kept so WaitPoll(False) can restore the constructor value after polling forced 50.
        DefaultWaitTime = Wait
    End Sub

    Public Sub WaitPoll(ByVal poll As Boolean)
        If (poll) Then
            WaitTime = 50
        Else
            ' Any value assigned directly to WaitTime is overwritten here, because DefaultWaitTime
            ' only ever holds the constructor argument.
            WaitTime = DefaultWaitTime
        End If
    End Sub

End Class
