''' <summary>
''' Paints a 10-by-10 LemonChiffon square outlined in dark gray, at the on point when st is True and
''' at the off point otherwise; both points are fixed by the constructor.
''' </summary>
Public Class Dip
    Private loc_on As Point
    Private loc_off As Point

    Public Sub New(ByVal lon As Point, ByVal loff As Point)
        loc_on = lon
        loc_off = loff
    End Sub

    Public Sub Paint(ByVal st As Boolean, ByVal g As Graphics)
        Dim r As Rectangle
        If st = True Then
            r = New Rectangle(loc_on, New Size(10, 10))
        Else
            r = New Rectangle(loc_off, New Size(10, 10))
        End If

        Using p As New Pen(Color.DarkGray)
            g.DrawRectangle(p, r)
        End Using
        Using b As New SolidBrush(Color.LemonChiffon)
            g.FillRectangle(b, r)
        End Using

    End Sub

End Class
