Public Class frmID
    ''' <summary>
    ''' btOK sets no DialogResult, so callers read IDOK to tell whether ID holds an accepted value.
    ''' </summary>
    Public IDOK As Boolean = False
    Property ID() As ULong

    Private Sub btOK_Click(sender As System.Object, e As System.EventArgs) Handles btOK.Click
        Dim OffsetMin As Long = &HFF800000L
        Dim OffsetMax As Long = &HFFFFFF80L
        If IsHexString(tbID.Text) Then
            Dim neuID As ULong

            ' Accepts FF800000 to FFFFFF80 hex inclusive. Otherwise the dialog stays open, also for
            ' an ID too long for 64 bits, which does not parse.
            If ULong.TryParse(tbID.Text, Globalization.NumberStyles.AllowHexSpecifier, Nothing, neuID) AndAlso neuID >= OffsetMin AndAlso neuID <= OffsetMax Then
                Me.IDOK = True
                Me.ID = neuID
                Me.Close()
                Exit Sub
            End If
        End If
        MessageBox.Show("False ID")
    End Sub

    Public Sub New(ByVal times As UShort)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        lblWarning.text += times.ToString

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
    End Sub


    Private Sub tbID_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles tbID.KeyDown
        ' Enter in the text box runs the same check as OK.
        If e.KeyData = Keys.Enter Then
            btOK.PerformClick()
        End If
    End Sub
End Class
