''' <summary>
''' AddNew adds under the shared lock and, still holding it, raises ReadyToWrite whenever Count is
''' at least Number: with Number 3, the third add and every later one fire.
''' </summary>
Public Class EventQueue(Of T)
    Inherits MyQueue(Of T)

    Private Number As Integer

    Public Sub New(ByVal Nmb As Integer, ByVal lock As Object)
        MyBase.New(lock)
        Number = Nmb
    End Sub

    Public Event ReadyToWrite As EventHandler

    Public Sub AddNew(el As T)
        SyncLock oLock
            Add(el)
            If (Count >= Number) Then
                RaiseEvent ReadyToWrite(Me, EventArgs.Empty)
            End If
        End SyncLock
    End Sub

End Class
