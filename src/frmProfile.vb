''' <summary>
''' Lets the user pick a manufacturer and a profile for a sensor or a simulated sensor from the
''' DataSet of the form that shows it (frmMain's DtsPelsaFen), so the rows handed back through
''' ManuBindingSource and ProfileBindingSource belong to that DataSet. It offers the profiles a
''' sensor can have: no actuator profiles and not the empty profile. In expert mode the user can add
''' a profile or a manufacturer (frmNewProfile, frmNewManu). It closes with OK (assign the choice),
''' No (remove the current profile; offered for a simulated sensor only) or Cancel.
''' </summary>
Public Class frmProfile

    Private _dts As dtsPelsaFen
    Private ReadOnly _addedProfiles As New List(Of dtsPelsaFen.ProfileRow)
    Private ReadOnly _addedManus As New List(Of dtsPelsaFen.ManufacturerRow)

    ''' <summary>True when the chosen profile is one the user added here.</summary>
    Public ReadOnly Property NewProfile As Boolean
        Get
            Return _addedProfiles.Contains(BindingSourceX.At(Of dtsPelsaFen.ProfileRow)(ProfileBindingSource))
        End Get
    End Property

    ''' <summary>True when the chosen manufacturer is one the user added here.</summary>
    Public ReadOnly Property NewManu As Boolean
        Get
            Return _addedManus.Contains(BindingSourceX.At(Of dtsPelsaFen.ManufacturerRow)(ManuBindingSource))
        End Get
    End Property

    Public Sub New(ByVal expert As Boolean, ByVal dev As DEVICE)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        btNewManu.Visible = expert
        btNewProfile.Visible = expert
        ' Only the simulated sensor's caller acts on No.
        btRemove.Visible = (dev = DEVICE.SIMUL_SENSOR)
    End Sub

    ''' <summary>
    ''' The owner (set by ShowDialog(frmMain)) holds the DataSet.
    ''' </summary>
    Private Sub frmProfile_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _dts = DirectCast(Owner, frmMain).DtsPelsaFen

        ManuBindingSource.DataMember = "Manufacturer"
        ManuBindingSource.DataSource = _dts
        ProfileBindingSource.DataMember = "Profile"
        ProfileBindingSource.DataSource = _dts
        ProfileBindingSource.Filter = "IsActuator = False AND Parent(FK_OrgByte_Profile).NumberOfDB <> 0"
        cbManu.DataSource = ManuBindingSource
        cbManu.DisplayMember = "ManuDisplay"
        lbProfile.DataSource = ProfileBindingSource
        lbProfile.DisplayMember = "TypeByteDisplay"
        EnableOK()
    End Sub

    ''' <summary>A profile is listed as org-func-type and its title, for example "A5-02-05  Temperature".</summary>
    Private Sub lbProfile_Format(sender As Object, e As ListControlConvertEventArgs) Handles lbProfile.Format
        Dim view = TryCast(e.ListItem, DataRowView)
        If view Is Nothing Then Return
        Dim rw = CType(view.Row, dtsPelsaFen.ProfileRow)
        e.Value = rw.OrgByteRow.OrgByteValue & "-" & rw.FuncByteRow.FuncByteValue & "-" & rw.TypeByteValue & If(rw.TypeByteTitle = "", "", "  " & rw.TypeByteTitle)
    End Sub

    Private Sub EnableOK()
        btOK.Enabled = ManuBindingSource.Count > 0 AndAlso ProfileBindingSource.Count > 0
    End Sub

    ''' <summary>
    ''' Adds the manufacturer frmNewManu describes, or takes the row that has its ID, and selects it.
    ''' </summary>
    Private Sub btNewManu_Click(sender As Object, e As EventArgs) Handles btNewManu.Click
        Using frm As New frmNewManu
            If frm.ShowDialog(Me) <> DialogResult.OK Then Return
            Dim rwManu As dtsPelsaFen.ManufacturerRow = _dts.Manufacturer.FirstOrDefault(Function(m) m.ManuValue = frm.Manu)
            If rwManu Is Nothing Then
                rwManu = _dts.Manufacturer.AddManufacturerRow(frm.Manu, frm.ManName)
                _addedManus.Add(rwManu)
            End If
            ManuBindingSource.Position = ManuBindingSource.Find("ManuID", rwManu.ManuID)
        End Using
        EnableOK()
    End Sub

    ''' <summary>
    ''' Adds the profile frmNewProfile describes, with the org byte and function byte rows it needs,
    ''' taking the rows that exist, and selects it. A new org byte gets its number of data bytes from
    ''' frmNmb; the org bytes offered are those the DataSet knows with data bytes.
    ''' </summary>
    Private Sub btNewProfile_Click(sender As Object, e As EventArgs) Handles btNewProfile.Click
        Dim orgs As List(Of String) = _dts.OrgByte.Where(Function(o) o.NumberOfDB <> 0).Select(Function(o) o.OrgByteValue).ToList()
        Using frm As New frmNewProfile(orgs)
            If frm.ShowDialog(Me) <> DialogResult.OK Then Return
            Dim org As String = frm.ORG.Trim().ToUpperInvariant()
            If Not (org.Length = 2 AndAlso IsHexString(org)) Then Return

            Dim rwOrg As dtsPelsaFen.OrgByteRow = _dts.OrgByte.FirstOrDefault(Function(o) o.OrgByteValue = org)
            If rwOrg Is Nothing Then
                Using dlgNmb As New frmNmb
                    If dlgNmb.ShowDialog(Me) <> DialogResult.OK OrElse dlgNmb.Nmb = 0 Then Return
                    rwOrg = _dts.OrgByte.AddOrgByteRow(org, "", dlgNmb.Nmb, False)
                End Using
            End If
            Dim rwFunc As dtsPelsaFen.FuncByteRow = rwOrg.GetFuncByteRows().FirstOrDefault(Function(f) f.FuncByteValue = frm.FUNC)
            If rwFunc Is Nothing Then rwFunc = _dts.FuncByte.AddFuncByteRow(rwOrg, frm.FUNC, "")
            Dim rwProfile As dtsPelsaFen.ProfileRow = rwFunc.GetProfileRows().FirstOrDefault(Function(p) p.TypeByteValue = frm.TYPE AndAlso p.ORGByteID = rwOrg.OrgByteID AndAlso Not p.IsActuator)
            If rwProfile Is Nothing Then
                rwProfile = _dts.Profile.AddProfileRow(rwOrg, rwFunc, frm.TYPE, "", False, False)
                _addedProfiles.Add(rwProfile)
            End If
            ProfileBindingSource.Position = ProfileBindingSource.Find("ProfileID", rwProfile.ProfileID)
        End Using
        EnableOK()
    End Sub

End Class
