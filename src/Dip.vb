Public Class Dip
    Private loc_on As Point
    Private loc_off As Point

    Public Sub New(ByVal lon As Point, ByVal loff As Point)
        loc_on = lon
        loc_off = loff
    End Sub

    ''' <summary>
    ''' The outline spans 11 pixels and the fill 10, so the fill covers the top and left edges and
    ''' leaves right and bottom visible.
    ''' </summary>
    Public Sub Paint(ByVal st As Boolean, ByVal g As Graphics)
        Dim r As Rectangle
        If st = True Then
            r = New Rectangle(loc_on, New Size(10, 10))
        Else
            r = New Rectangle(loc_off, New Size(10, 10))
        End If

        g.DrawRectangle(New Pen(Color.DarkGray), r)
        g.FillRectangle(New SolidBrush(Color.LemonChiffon), r)

    End Sub

End Class
