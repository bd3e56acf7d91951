Public Class MyQueue(Of T)
    Inherits List(Of T)

    Protected oLock As Object

    Public Sub New(ByVal lock As Object)
        oLock = lock
    End Sub

    ''' <summary>
    ''' Uses a private lock object for Dequeue's SyncLock.
    ''' </summary>
    Public Sub New()
        oLock = New Object()
    End Sub

    ''' <summary>
    ''' Removes and returns the oldest element; an empty list throws from ElementAt.
    ''' </summary>
    Public Function Dequeue() As T
        Dim elm As T
        SyncLock oLock
            elm = Me.ElementAt(0)
            Me.Remove(elm)
            Return elm
        End SyncLock
    End Function

End Class
