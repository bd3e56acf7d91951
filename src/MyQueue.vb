Public Class MyQueue(Of T)
    Inherits List(Of T)

    Protected oLock As Object

    Public Sub New(ByVal lock As Object)
        oLock = lock
    End Sub

    ''' <summary>
    ''' Leaves oLock Nothing, so Dequeue's SyncLock throws.
    ''' </summary>
    Public Sub New()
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
