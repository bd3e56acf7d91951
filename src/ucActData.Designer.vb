<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucActData
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.lblChanID = New System.Windows.Forms.Label()
        Me.lblEnOceanID = New System.Windows.Forms.Label()
        Me.lblOrg = New System.Windows.Forms.Label()
        Me.lblFunc = New System.Windows.Forms.Label()
        Me.lblType = New System.Windows.Forms.Label()
        Me.lblRSSI = New System.Windows.Forms.Label()
        Me.lblTemperature = New System.Windows.Forms.Label()
        Me.lblMan = New System.Windows.Forms.Label()
        Me.lblFlags = New System.Windows.Forms.Label()
        Me.lblRecTime = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblChanID
        '
        Me.lblChanID.AutoSize = True
        Me.lblChanID.Location = New System.Drawing.Point(3, 12)
        Me.lblChanID.Name = "lblChanID"
        Me.lblChanID.Size = New System.Drawing.Size(43, 13)
        Me.lblChanID.TabIndex = 0
        Me.lblChanID.Text = "ChanID"
        Me.lblChanID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnOceanID
        '
        Me.lblEnOceanID.AutoSize = True
        Me.lblEnOceanID.Location = New System.Drawing.Point(139, 12)
        Me.lblEnOceanID.Name = "lblEnOceanID"
        Me.lblEnOceanID.Size = New System.Drawing.Size(63, 13)
        Me.lblEnOceanID.TabIndex = 0
        Me.lblEnOceanID.Text = "EnOceanID"
        Me.lblEnOceanID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOrg
        '
        Me.lblOrg.AutoSize = True
        Me.lblOrg.Location = New System.Drawing.Point(289, 12)
        Me.lblOrg.Name = "lblOrg"
        Me.lblOrg.Size = New System.Drawing.Size(24, 13)
        Me.lblOrg.TabIndex = 0
        Me.lblOrg.Text = "Org"
        Me.lblOrg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFunc
        '
        Me.lblFunc.AutoSize = True
        Me.lblFunc.Location = New System.Drawing.Point(319, 12)
        Me.lblFunc.Name = "lblFunc"
        Me.lblFunc.Size = New System.Drawing.Size(31, 13)
        Me.lblFunc.TabIndex = 0
        Me.lblFunc.Text = "Func"
        Me.lblFunc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.Location = New System.Drawing.Point(358, 12)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(31, 13)
        Me.lblType.TabIndex = 0
        Me.lblType.Text = "Type"
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRSSI
        '
        Me.lblRSSI.AutoSize = True
        Me.lblRSSI.Location = New System.Drawing.Point(397, 12)
        Me.lblRSSI.Name = "lblRSSI"
        Me.lblRSSI.Size = New System.Drawing.Size(32, 13)
        Me.lblRSSI.TabIndex = 0
        Me.lblRSSI.Text = "RSSI"
        Me.lblRSSI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTemperature
        '
        Me.lblTemperature.AutoSize = True
        Me.lblTemperature.Location = New System.Drawing.Point(442, 12)
        Me.lblTemperature.Name = "lblTemperature"
        Me.lblTemperature.Size = New System.Drawing.Size(58, 13)
        Me.lblTemperature.TabIndex = 0
        Me.lblTemperature.Text = "Temperature"
        Me.lblTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMan
        '
        Me.lblMan.AutoSize = True
        Me.lblMan.Location = New System.Drawing.Point(214, 12)
        Me.lblMan.Name = "lblMan"
        Me.lblMan.Size = New System.Drawing.Size(70, 13)
        Me.lblMan.TabIndex = 0
        Me.lblMan.Text = "Manufacturer"
        Me.lblMan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFlags
        '
        Me.lblFlags.AutoSize = True
        Me.lblFlags.Location = New System.Drawing.Point(509, 12)
        Me.lblFlags.Name = "lblFlags"
        Me.lblFlags.Size = New System.Drawing.Size(32, 13)
        Me.lblFlags.TabIndex = 0
        Me.lblFlags.Text = "Flags"
        Me.lblFlags.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRecTime
        '
        Me.lblRecTime.AutoSize = True
        Me.lblRecTime.Location = New System.Drawing.Point(56, 12)
        Me.lblRecTime.Name = "lblRecTime"
        Me.lblRecTime.Size = New System.Drawing.Size(81, 13)
        Me.lblRecTime.TabIndex = 0
        Me.lblRecTime.Text = "Receiving Time"
        Me.lblRecTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ucActData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblFlags)
        Me.Controls.Add(Me.lblTemperature)
        Me.Controls.Add(Me.lblRSSI)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.lblFunc)
        Me.Controls.Add(Me.lblMan)
        Me.Controls.Add(Me.lblOrg)
        Me.Controls.Add(Me.lblRecTime)
        Me.Controls.Add(Me.lblEnOceanID)
        Me.Controls.Add(Me.lblChanID)
        Me.Name = "ucActData"
        Me.Size = New System.Drawing.Size(847, 43)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblChanID As System.Windows.Forms.Label
    Friend WithEvents lblEnOceanID As System.Windows.Forms.Label
    Friend WithEvents lblOrg As System.Windows.Forms.Label
    Friend WithEvents lblFunc As System.Windows.Forms.Label
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents lblRSSI As System.Windows.Forms.Label
    Friend WithEvents lblTemperature As System.Windows.Forms.Label
    Friend WithEvents lblMan As System.Windows.Forms.Label
    Friend WithEvents lblFlags As System.Windows.Forms.Label
    Friend WithEvents lblRecTime As System.Windows.Forms.Label
End Class
