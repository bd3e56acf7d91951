''' <summary>
''' Guards the base-ID change, which the gateway allows only a limited number of times. The
''' password is the user setting BaseIDPassword, set by the person running the program; the program
''' ships none. While it is empty the form refuses every entry and says so.
''' </summary>
Public Class frmPassword

    Private Const NoPasswordText As String = "No password is set: the user setting BaseIDPassword is empty."

    ''' <summary>True once the user entered the set password and pressed OK.</summary>
    Public ReadOnly Property IsPasswordOK As Boolean
        Get
            Return _IsPasswordOK
        End Get
    End Property
    Private _IsPasswordOK As Boolean = False

    Private Sub frmPassword_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If String.IsNullOrEmpty(My.Settings.BaseIDPassword) Then lblMessage.Text = NoPasswordText
    End Sub

    ''' <summary>
    ''' The form stays open after a refusal, with the reason below the box; only the right
    ''' password closes it with OK.
    ''' </summary>
    Private Sub btOK_Click(sender As Object, e As EventArgs) Handles btOK.Click
        Dim password As String = My.Settings.BaseIDPassword
        If String.IsNullOrEmpty(password) Then
            lblMessage.Text = NoPasswordText
        ElseIf String.Equals(tbPassword.Text, password, StringComparison.Ordinal) Then
            _IsPasswordOK = True
            DialogResult = DialogResult.OK
            Close()
        Else
            lblMessage.Text = "Wrong password."
            tbPassword.Clear()
            tbPassword.Focus()
        End If
    End Sub
End Class
