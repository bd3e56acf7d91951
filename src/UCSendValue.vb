' A user control that edits one value row from ValueBindingSource, shown either as a number or as
' an enum choice. Ticking the availability box writes the flag into the row and reports it to the
' shared Values object. Numeric entries are snapped to the nearest increment step.
Imports System.ComponentModel
'Contrôle pour envoyer des valeurs analogiques (entier) ou discrètes (enum)
Public Class ucSendValue


    Public Property changed As Boolean = False

    Private Property Avail As Boolean
        Get
            Return Me.ckbAvail.Checked
        End Get
        Set(ByVal value As Boolean)
            ' Setting availability also enables or disables each editor and label, so the checkbox
            ' and the inputs stay in step.
            Me.ckbAvail.Checked = value
            Me.nudValue.Enabled = value
            Me.cbEnum.Enabled = value
            Me.lblRange.Enabled = value
            Me.lblUnit.Enabled = value
        End Set
    End Property

    Public Sub SetAvail(av As Boolean)
        Me.Avail = av
        Me.changed = True
    End Sub

    Public Sub Init()
        Dim value As dtsPelsaFen.ValueRow = ValueBindingSource.At(Of dtsPelsaFen.ValueRow)
        If value Is Nothing Then Return
        _Values.CheckAvail(value, True)
    End Sub


    Private _Values As Values
    Public Sub New(Values As Values)
        InitializeComponent()
        _Values = Values
    End Sub

    Private Sub ckbAvail_Click(sender As Object, e As EventArgs) Handles ckbAvail.Click
        Me.changed = False
        Dim value As dtsPelsaFen.ValueRow = ValueBindingSource.At(Of dtsPelsaFen.ValueRow)
        If value Is Nothing Then Return
        Me.Avail = Me.ckbAvail.Checked
        value.Avail = Me.Avail
        _Values.CheckAvail(value, False)
    End Sub

    Private Sub nudValue_Validating(sender As Object, e As CancelEventArgs) Handles nudValue.Validating
        ' Example with Minimum 0, Increment 5 and Value 12: nbinc is 2.4, which rounds to 2,
        ' giving 10. Math.Min stops an upward snap from passing Maximum.
        Dim nbinc = (Me.nudValue.Value - Me.nudValue.Minimum) / Me.nudValue.Increment
        Dim rnbinc = Math.Round(nbinc)
        If nbinc <> rnbinc Then
            Me.nudValue.Value = Math.Min(Me.nudValue.Maximum, Me.nudValue.Minimum + Me.nudValue.Increment * rnbinc)
        End If
    End Sub

End Class
