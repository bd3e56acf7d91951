''' <summary>
''' Values and Priorities are parallel lists matched by index; nothing here is synchronized.
''' </summary>
Public Class PriorityQueue(Of T)
    Public Values As New List(Of T)
    Public Priorities As New List(Of Integer)

    Public ReadOnly Property NumItems() As Integer
        Get
            Return Values.Count
        End Get
    End Property

    ' Add an item to the queue.
    Public Sub Enqueue(ByVal new_value As T, ByVal new_priority As  _
        Integer)
        ' Both lists must grow together or every later index pairs the wrong priority.
        Values.Add(new_value)
        Priorities.Add(new_priority)
    End Sub

    ' Remove the item with the highest priority.
    Public Sub Dequeue(ByRef top_value As T,
        ByRef top_priority As Integer)

        ' Find the item with the highest priority.
        top_priority = Priorities.Max()
        ' IndexOf gives the first match, so ties leave in enqueue order; priorities 3, 7, 7
        ' dequeue the second item. An empty queue throws from Max.
        Dim index As Integer = Priorities.IndexOf(top_priority)

        ' Remove the item.
        top_value = Values(index)
        Values.RemoveAt(index)
        Priorities.RemoveAt(index)
    End Sub

    ''' <summary>
    ''' Same as above without returning the priority.
    ''' </summary>
    Public Sub Dequeue(ByRef top_value As T)

        Dim index As Integer
        ' Find the item with the highest priority.
        Dim top_priority As Integer = Priorities.Max()
        index = Priorities.IndexOf(top_priority)

        ' Remove the item.
        top_value = Values(index)
        Values.RemoveAt(index)
        Priorities.RemoveAt(index)
    End Sub


End Class
