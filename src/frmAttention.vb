Public Class frmAttention
    Public Sub New(ByVal Warn As Boolean)

        ' This call is required by designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        lblSend.Visible = Not Warn
        ' Exactly one label shows: the warning, or the send confirmation.
        lblWarning.Visible = Warn
    End Sub
End Class
