''' <summary>
''' Dialog whose OK handler copies the chosen manufacturer ID and the typed name into Manu and
''' ManName, for the caller to read afterwards.
''' </summary>
Public Class frmNewManu
    Inherits Form


    Public Property Manu As String
        Get
            Return _Manu
        End Get
        Set(value As String)
            _Manu = value
        End Set
    End Property
    Private _Manu As String
    Public Property ManName As String
        Get
            Return _ManName
        End Get
        Set(value As String)
            _ManName = value
        End Set
    End Property
    Private _ManName As String


    Private Sub btOK_Click(sender As Object, e As EventArgs) Handles btOK.Click
        ' The ID becomes at least three uppercase hex digits, e.g. 26 gives 01A.
        Manu = CInt(nudManID.Value).ToString("X3")
        ManName = tbManName.Text
    End Sub
End Class
