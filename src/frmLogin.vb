''' <summary>
''' The program's start (My.Application's main form). It asks for nothing: it shows itself while
''' frmMain is created, shows frmMain and hides; when frmMain closes it closes too, and with it the
''' program.
''' </summary>
Public Class frmLogin

    Private Sub frmLogin_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Paint the start window before frmMain's constructor reads its data.
        Me.Refresh()
        Dim main As New frmMain
        AddHandler main.FormClosed, Sub() Me.Close()
        main.Show()
        Me.Hide()
    End Sub

End Class
