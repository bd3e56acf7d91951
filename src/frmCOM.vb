' Dialog that picks a serial port, baud rate, parity, RTU or ASCII transfer mode and Modbus
' address, and on OK builds a clModbus from them and exposes it through Modbus. Load fills the
' lists from the ports found and from saved settings, and builds two rows of Dip objects at fixed
' pixel positions. The Extra button widens the form and shows tblExtra, after which Paint draws a
' board picture whose Dips show the address bits, mode, baud rate and parity as switch positions.
' Each change to those inputs repaints only the switch area.
Imports System.IO.Ports
Imports HelpersSmallEd


Public Class frmCOM
    Private _Modbus As clModbus
    Public Property Modbus As clModbus
        Get
            Return _Modbus
        End Get
        Set(ByVal value As clModbus)
            _Modbus = value
        End Set
    End Property

    ''' <summary>
    ''' Eight Dips, one per bit of the Modbus address, with index 0 for the lowest bit; they are
    ''' filled in Load and read in Paint.
    ''' </summary>
    Private lstDipAddr As New List(Of Dip)
    ''' <summary>
    ''' Six Dips for the settings switches: 0 for transfer mode, 1 and 2 for baud rate, 3 and 4 for
    ''' parity, and 5 is always drawn on.
    ''' </summary>
    Private lstDip As New List(Of Dip)

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        ' With no port selected there is nothing to open, so the click is ignored and the dialog
        ' stays open.
        If cbComName.SelectedItem Is Nothing Then Return

        ' Index 1 of cbRTU is ASCII mode, which is refused together with parity None; the message
        ' is German when the LCID is 1031, otherwise English, and the form stays open.
        If (cbRTU.SelectedIndex = 1 AndAlso cbParity.SelectedItem.ToString() = "None") Then
            If g_intLanguageLCID = 1031 Then
                MessageBox.Show("Parität kann im ASCII-Modus nicht None sein")
            Else
                MessageBox.Show("Parity cannot be none in ASCII-mode")
            End If

        Else
            ' The mode is passed as True when index 0 is selected, and the baud rate is parsed
            ' from the shown list text.
            Modbus = New clModbus(cbComName.SelectedItem.ToString, Integer.Parse(cbBaudRate.SelectedItem.ToString), _
            cbParity.SelectedItem, cbRTU.SelectedIndex = 0, nudModbusAddr.Value)

            ' The port is stored by name, and baud rate and mode by list index, matching how Load
            ' restores them.
            My.Settings.COMName = cbComName.SelectedItem.ToString()
            My.Settings.BaudrateIndex = cbBaudRate.SelectedIndex
            My.Settings.TransferModusIndex = cbRTU.SelectedIndex
            ' DialogResult OK lets the caller of ShowDialog tell a confirmed dialog from a
            ' cancelled one; Modbus only gets a new object on this path.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub frmCOM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ports As String() = System.IO.Ports.SerialPort.GetPortNames()
        ' The sort is by text, so for example COM10 comes before COM2.
        Array.Sort(ports)
        cbComName.DataSource = (ports)
        Dim ix As Integer = cbComName.Items.IndexOf(My.Settings.COMName)
        ' Uses the saved port if it still exists, else the first port, else -1 when no ports are
        ' found, which leaves OK doing nothing.
        cbComName.SelectedIndex = If(ix >= 0, ix, If(cbComName.Items.Count > 0, 0, -1))

        tblExtra.Visible = False

        cbBaudRate.SelectedIndex = My.Settings.BaudrateIndex ' next time open will, when possible, use last used settings.
        ' Even is listed first, so it is the selection when the list is first bound.
        cbParity.DataSource = {Parity.Even, Parity.Odd, Parity.None}
        cbRTU.SelectedIndex = My.Settings.TransferModusIndex

        ' This compact size leaves the switch picture out of view until btExtra enlarges the form.
        Me.Width = 300
        Me.Height = 198
        For i As Integer = 0 To 7
            ' Switch i sits at x = 80 + 18i, from 80 for switch 0 to 206 for switch 7, which are
            ' the same columns as the numbers drawn at y 240 in Paint.
            Dim s As Point = New Point(80 + i * 18, 185)
            Dim t As Point = New Point(80 + i * 18, 216)
            Dim dip As Dip = New Dip(s, t)

            lstDipAddr.Add(dip)
        Next
        For i As Integer = 0 To 5
            ' The switches stack upward from y 340 for index 0 to y 250 for index 5, inside the
            ' box from 320 to 372 by 245 to 355 drawn in Paint.
            Dim s As Point = New Point(325, 340 - i * 18)
            Dim t As Point = New Point(358, 340 - i * 18)
            Dim dip As Dip = New Dip(s, t)

            lstDip.Add(dip)
        Next
    End Sub

    Private Sub btExtra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btExtra.Click
        tblExtra.Visible = True
        Me.Width = 571
        Me.Height = 495
        Invalidate()
    End Sub

    Private Sub cbBaudRate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbBaudRate.SelectedIndexChanged, cbParity.SelectedIndexChanged, cbRTU.SelectedIndexChanged, nudModbusAddr.ValueChanged
        ' The rectangle spans x 75 to 372 and y 180 to 355, so it covers both switch boxes and
        ' only they are redrawn when an input changes.
        Invalidate(New Rectangle(75, 180, 297, 175))
    End Sub

    Private Sub frmCOM_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim g As Graphics = e.Graphics

        Using pen As New Pen(Color.DimGray, 1), font As New Font("Arial", 10)


            ' Nothing is drawn while the form is compact.
            If tblExtra.Visible Then
                Using thickPen As New Pen(Color.DimGray, 3)
                    g.DrawLines(thickPen, {New Point(18, 395), New Point(18, 263), New Point(69, 263), New Point(69, 157), New Point(315, 157), New Point(315, 232), New Point(410, 232), New Point(410, 395)})
                End Using

                Dim rect As Rectangle
                Dim colors = {Color.DarkSeaGreen, Color.DarkOrange, Color.DarkOrange, Color.Tomato}
                For i = 0 To 3
                    rect = New Rectangle(New Point(230 + i * 15, 200), New Size(10, 10))

                    g.DrawRectangle(pen, rect)
                    Using br As New SolidBrush(colors(i))
                        g.FillRectangle(br, rect)
                    End Using
                Next

                rect = New Rectangle(New Point(295, 180), New Size(10, 50))
                g.DrawRectangle(pen, rect)

                g.FillRectangle(Brushes.DarkGray, rect)
                For i = 0 To 3
                    rect = New Rectangle(New Point(298, 185 + i * 11), New Size(4, 4))
                    Using goldPen As New Pen(Brushes.DarkGoldenrod)
                        g.DrawRectangle(goldPen, rect)
                    End Using
                    g.FillRectangle(Brushes.DarkGoldenrod, rect)
                Next


                rect = New Rectangle(New Point(75, 180), New Size(148, 50))
                g.DrawRectangle(pen, rect)
                Using hb As New Drawing2D.HatchBrush(Drawing2D.HatchStyle.Percent20, Color.OldLace, Color.Gray)
                    g.FillRectangle(hb, rect)
                End Using

                For i = 0 To 7
                    g.DrawString((i + 1).ToString(), font, Brushes.DimGray, New Point(80 + i * 18, 240))
                Next


                rect = New Rectangle(New Point(320, 245), New Size(52, 110))
                g.DrawRectangle(pen, rect)
                Using hb As New Drawing2D.HatchBrush(Drawing2D.HatchStyle.Percent20, Color.OldLace, Color.Gray)
                    g.FillRectangle(hb, rect)
                End Using

                Dim str As String
                Dim rf As New RectangleF
                For i = 0 To 5
                    str = (i + 1).ToString()
                    rf.Size = g.MeasureString(str, font)
                    rf.Location = New Point(365, 337 - i * 19)
                    Using ma As New Drawing2D.Matrix
                        ' Rotating by -90 around a point shifted by the font height makes each
                        ' label read bottom to top; the transform is reset after each label so
                        ' later drawing is not rotated.
                        ma.RotateAt(-90, New PointF(rf.X + font.Height, rf.Y))
                        g.Transform = ma
                        g.DrawString(str, font, Brushes.DimGray, rf.X, rf.Y)
                        g.ResetTransform()
                    End Using
                Next

                str = "ON"
                g.DrawString(str, font, Brushes.DimGray, New Point(75, 160))
                rf.Size = g.MeasureString(str, font)
                rf.Location = New Point(283, 340)
                Using ma As New Drawing2D.Matrix
                    ma.RotateAt(-90, New Point(rf.X + font.Height, rf.Y))
                    g.Transform = ma
                    g.DrawString(str, font, Brushes.DimGray, rf.X, rf.Y)
                    g.ResetTransform()
                End Using

                'Modbus Switches
                'Get the set Modbus address
                Dim modbusAddr As Byte = nudModbusAddr.Value
                'Draw on
                For i = 0 To 7
                    ' For example, address 5 is binary 101, so bits 0 and 2 are nonzero and
                    ' switches 1 and 3 are drawn on while the rest are off.
                    Dim bit As Integer = 1 << i
                    'Test if current Bit is set
                    lstDipAddr(i).Paint(If(modbusAddr And bit, True, False), g)
                Next

                lstDip(0).Paint(cbRTU.SelectedItem.ToString() = "ASCII", g)
                ' The two baud switches form a two-bit code: 9600 sets neither, 19200 sets index
                ' 1, 38400 sets index 2 and 57600 sets both; any other rate leaves both switches
                ' undrawn.
                Select Case cbBaudRate.SelectedItem.ToString()
                    Case "9600"
                        lstDip(1).Paint(False, g)
                        lstDip(2).Paint(False, g)

                    Case "19200"
                        lstDip(1).Paint(True, g)
                        lstDip(2).Paint(False, g)

                    Case "38400"
                        lstDip(1).Paint(False, g)
                        lstDip(2).Paint(True, g)

                    Case "57600"
                        lstDip(1).Paint(True, g)
                        lstDip(2).Paint(True, g)
                End Select

                ' Even turns on switch 3, Odd turns on switch 4 and None leaves both off.
                Select Case cbParity.SelectedItem.ToString()
                    Case "Even"
                        lstDip(3).Paint(True, g)
                        lstDip(4).Paint(False, g)

                    Case "Odd"
                        lstDip(3).Paint(False, g)
                        lstDip(4).Paint(True, g)

                    Case "None"
                        lstDip(3).Paint(False, g)
                        lstDip(4).Paint(False, g)
                End Select
                lstDip(5).Paint(True, g)
            End If
        End Using
    End Sub
    Private Sub btHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHelp.Click
        Try
            ' Starts the device management console, and any failure, such as a missing file, is
            ' shown in a message box.
            System.Diagnostics.Process.Start("C:\Windows\System32\devmgmt.msc")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
