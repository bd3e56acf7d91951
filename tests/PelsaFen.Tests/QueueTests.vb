''' <summary>
''' Checks three small helpers by their results: the priority queue's order for equal priorities,
''' the event queue's threshold event and oldest-first removal, and the status byte's flag bits,
''' including the remembered previous NU.
''' </summary>
Public Class QueueTests

    <Fact>
    Public Sub PriorityQueue_DequeuesHighestFirst_TiesInEnqueueOrder()
        Dim q As New PriorityQueue(Of String)
        q.Enqueue("low", 3)
        q.Enqueue("first7", 7)
        q.Enqueue("second7", 7)
        Dim v As String = Nothing
        Dim p As Integer
        ' Priority 7 comes out before 3, and of the two 7s the first one enqueued comes out first.
        q.Dequeue(v, p)
        Assert.Equal("first7", v)
        Assert.Equal(7, p)
        q.Dequeue(v)
        Assert.Equal("second7", v)
        q.Dequeue(v, p)
        Assert.Equal("low", v)
        Assert.Equal(0, q.NumItems)
    End Sub

    <Fact>
    Public Sub EventQueue_RaisesReadyToWriteOnlyOnceCountReached_DequeueGivesOldest()
        Dim q As New EventQueue(Of Integer)(3, New Object)
        Dim raised As Integer = 0
        AddHandler q.ReadyToWrite, Sub(s, e) raised += 1
        q.AddNew(10)
        q.AddNew(20)
        Assert.Equal(0, raised)
        q.AddNew(30)
        Assert.Equal(1, raised)
        Assert.Equal(10, q.Dequeue())
        Assert.Equal(2, q.Count)
    End Sub

    <Fact>
    Public Sub StatusByte_FlagsFollowBits_OldNUKeepsPrevious()
        Dim sb As New cStatusByte
        sb.StatusByte = &H10
        Assert.True(sb.NU)
        Assert.False(sb.T21)
        sb.StatusByte = &H20
        Assert.False(sb.NU)
        Assert.True(sb.T21)
        Assert.True(sb.OldNU)
        ' &H10 sets NU and &H20 sets T21, so OldNU follows the value before the last one.
        sb.StatusByte = 0
        Assert.False(sb.OldNU)
    End Sub

End Class
