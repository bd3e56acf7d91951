<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAll
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAll))
        Me.lblChanID = New System.Windows.Forms.Label()
        Me.lblOrg = New System.Windows.Forms.Label()
        Me.lblFunc = New System.Windows.Forms.Label()
        Me.lblType = New System.Windows.Forms.Label()
        Me.lblRSSI = New System.Windows.Forms.Label()
        Me.lblStByte = New System.Windows.Forms.Label()
        Me.lblEnOceanID = New System.Windows.Forms.Label()
        Me.lblDb = New System.Windows.Forms.Label()
        Me.DtsPelsaFen = New PelsaFen.dtsPelsaFen()
        Me.ReceiveChannelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btOK = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.flpData = New System.Windows.Forms.FlowLayoutPanel()
        Me.ckbPoll = New System.Windows.Forms.CheckBox()
        Me.lblRecTime = New System.Windows.Forms.Label()
        CType(Me.DtsPelsaFen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiveChannelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblChanID
        '
        resources.ApplyResources(Me.lblChanID, "lblChanID")
        Me.lblChanID.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblChanID.Name = "lblChanID"
        '
        'lblOrg
        '
        resources.ApplyResources(Me.lblOrg, "lblOrg")
        Me.lblOrg.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblOrg.Name = "lblOrg"
        '
        'lblFunc
        '
        resources.ApplyResources(Me.lblFunc, "lblFunc")
        Me.lblFunc.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblFunc.Name = "lblFunc"
        '
        'lblType
        '
        resources.ApplyResources(Me.lblType, "lblType")
        Me.lblType.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblType.Name = "lblType"
        '
        'lblRSSI
        '
        resources.ApplyResources(Me.lblRSSI, "lblRSSI")
        Me.lblRSSI.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRSSI.Name = "lblRSSI"
        '
        'lblStByte
        '
        resources.ApplyResources(Me.lblStByte, "lblStByte")
        Me.lblStByte.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblStByte.Name = "lblStByte"
        '
        'lblEnOceanID
        '
        resources.ApplyResources(Me.lblEnOceanID, "lblEnOceanID")
        Me.lblEnOceanID.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblEnOceanID.Name = "lblEnOceanID"
        '
        'lblDb
        '
        resources.ApplyResources(Me.lblDb, "lblDb")
        Me.lblDb.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblDb.Name = "lblDb"
        '
        'DtsPelsaFen
        '
        Me.DtsPelsaFen.DataSetName = "dtsPelsaFen"
        Me.DtsPelsaFen.Locale = New System.Globalization.CultureInfo("")
        Me.DtsPelsaFen.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReceiveChannelBindingSource
        '
        Me.ReceiveChannelBindingSource.DataMember = "ReceiveChannel"
        Me.ReceiveChannelBindingSource.DataSource = Me.DtsPelsaFen
        '
        'btOK
        '
        Me.btOK.DialogResult = System.Windows.Forms.DialogResult.OK
        resources.ApplyResources(Me.btOK, "btOK")
        Me.btOK.Name = "btOK"
        Me.btOK.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Name = "Label1"
        '
        'flpData
        '
        resources.ApplyResources(Me.flpData, "flpData")
        Me.flpData.Name = "flpData"
        '
        'ckbPoll
        '
        resources.ApplyResources(Me.ckbPoll, "ckbPoll")
        Me.ckbPoll.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ckbPoll.Name = "ckbPoll"
        Me.ckbPoll.UseVisualStyleBackColor = True
        '
        'lblRecTime
        '
        resources.ApplyResources(Me.lblRecTime, "lblRecTime")
        Me.lblRecTime.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRecTime.Name = "lblRecTime"
        '
        'frmAll
        '
        Me.AcceptButton = Me.btOK
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Controls.Add(Me.btOK)
        Me.Controls.Add(Me.ckbPoll)
        Me.Controls.Add(Me.flpData)
        Me.Controls.Add(Me.lblStByte)
        Me.Controls.Add(Me.lblDb)
        Me.Controls.Add(Me.lblRSSI)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.lblFunc)
        Me.Controls.Add(Me.lblRecTime)
        Me.Controls.Add(Me.lblEnOceanID)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblOrg)
        Me.Controls.Add(Me.lblChanID)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmAll"
        CType(Me.DtsPelsaFen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiveChannelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblChanID As System.Windows.Forms.Label
    Friend WithEvents lblOrg As System.Windows.Forms.Label
    Friend WithEvents lblFunc As System.Windows.Forms.Label
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents lblRSSI As System.Windows.Forms.Label
    Friend WithEvents lblStByte As System.Windows.Forms.Label
    Friend WithEvents lblEnOceanID As System.Windows.Forms.Label
    Friend WithEvents lblDb As System.Windows.Forms.Label
    Friend WithEvents DtsPelsaFen As PelsaFen.dtsPelsaFen
    Friend WithEvents ReceiveChannelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents flpData As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ckbPoll As System.Windows.Forms.CheckBox
    Friend WithEvents lblRecTime As System.Windows.Forms.Label
End Class
