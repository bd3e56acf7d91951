Public Class frmNmb
#Region "Constructor"


    Public Sub New()


        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()


        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.


    End Sub


#End Region
    Private Sub nudID_ValueChanged(sender As Object, e As EventArgs) Handles nudID.ValueChanged
        ' 0–14 always fits UShort.
        Nmb = CUShort(nudID.Value)
    End Sub


    Private Sub frmNmb_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CenterToScreen()
        nudID.Focus()
        ' Two characters cover every value 0–14, so typing replaces the whole entry.
        nudID.Select(0, 2)
    End Sub


    Public Property Nmb As UShort


End Class
