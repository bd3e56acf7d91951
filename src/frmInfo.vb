' Draws a 2-pixel dim gray divider across the form at y = 370 on every repaint.
Imports System.Drawing.Drawing2D

Public Class frmInfo
    Private Sub frmInfo_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Using dividerPen As New Pen(Color.DimGray, 2)
            e.Graphics.DrawLine(dividerPen, 10, 370, 987, 370)
        End Using
    End Sub
End Class
