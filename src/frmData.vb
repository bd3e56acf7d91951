''' <summary>
''' Dialog with one hexadecimal byte field per requested byte. On OK it appends the values to
''' DataBytes in left-to-right screen order, then closes.
''' </summary>
Public Class frmData
    Public Property DataBytes As New List(Of Byte)

    Private lstNUD As New List(Of NumericUpDown)
    Private Sub btOK_Click(sender As System.Object, e As System.EventArgs) Handles btOK.Click
        Dim db As Byte
        For Each nud In lstNUD
            ' Maximum 255 keeps each Decimal value within Byte range.
            db = nud.Value
            DataBytes.Add(db)
        Next
        Me.Close()
    End Sub


    Public Sub New(ByVal number As Integer)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        Dim posY As Integer

        For i = 0 To number - 1
            Dim lbl As New Label
            ' Labels count down: with number = 3 they read DB2, DB1, DB0.
            lbl.Text = "DB" + (number - 1 - i).ToString
            lbl.Size = New Size(45, 17)
            lbl.Location = New Point(37 + 45 * i, 25)
            Dim nud As New NumericUpDown
            nud.Size = New Size(40, 21)
            nud.Hexadecimal = True
            nud.Location = New Point(37 + 45 * i, 50)
            nud.Maximum = 255

            Me.Controls.Add(lbl)
            Me.Controls.Add(nud)

            lstNUD.Add(nud)
        Next

        ' Width never drops below 304. With number = 8 it is 37 + 405 + 10 = 452.
        Me.Size = New Size(Math.Max(37 + 45 * (number + 1), 294) + 10, 199)
    End Sub

    
End Class
