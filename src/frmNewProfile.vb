''' <summary>
''' Dialog offering the caller's organisations; on OK it stores the chosen one plus FUNC and TYPE
''' codes in properties for the caller.
''' </summary>
Public Class frmNewProfile
    Inherits Form


    Public Property ORG As String
        Get
            Return _ORG
        End Get
        Set(value As String)
            _ORG = value
        End Set
    End Property
    Private _ORG As String
    Public Property FUNC As String
        Get
            Return _FUNC
        End Get
        Set(value As String)
            _FUNC = value
        End Set
    End Property
    Private _FUNC As String
    Public Property TYPE As String
        Get
            Return _TYPE
        End Get
        Set(value As String)
            _TYPE = value
        End Set
    End Property
    Private _TYPE As String


    Private Sub btOK_Click(sender As Object, e As EventArgs) Handles btOK.Click
        ORG = cbOrg.Text
        ' FUNC and TYPE become at least two uppercase hex digits, e.g. 10 gives 0A.
        FUNC = CInt(nudFUNC.Value).ToString("X2")
        TYPE = CInt(nudTYPE.Value).ToString("X2")
    End Sub


    Public Sub New(ByVal orgs As List(Of String))
        InitializeComponent()
        cbOrg.DataSource = orgs
        ' Preselects the first entry, which requires orgs to be non-empty.
        cbOrg.SelectedIndex = 0
    End Sub
End Class
