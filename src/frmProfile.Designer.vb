<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProfile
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
        Me.ManuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProfileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblManu = New System.Windows.Forms.Label()
        Me.cbManu = New System.Windows.Forms.ComboBox()
        Me.btNewManu = New System.Windows.Forms.Button()
        Me.lblProfile = New System.Windows.Forms.Label()
        Me.lbProfile = New System.Windows.Forms.ListBox()
        Me.btNewProfile = New System.Windows.Forms.Button()
        Me.btOK = New System.Windows.Forms.Button()
        Me.btRemove = New System.Windows.Forms.Button()
        Me.btCancel = New System.Windows.Forms.Button()
        CType(Me.ManuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProfileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblManu
        '
        Me.lblManu.AutoSize = True
        Me.lblManu.Location = New System.Drawing.Point(12, 15)
        Me.lblManu.Name = "lblManu"
        Me.lblManu.Size = New System.Drawing.Size(70, 13)
        Me.lblManu.TabIndex = 0
        Me.lblManu.Text = "Manufacturer"
        '
        'cbManu
        '
        Me.cbManu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbManu.FormattingEnabled = True
        Me.cbManu.Location = New System.Drawing.Point(95, 12)
        Me.cbManu.Name = "cbManu"
        Me.cbManu.Size = New System.Drawing.Size(300, 21)
        Me.cbManu.TabIndex = 1
        '
        'btNewManu
        '
        Me.btNewManu.Location = New System.Drawing.Point(405, 10)
        Me.btNewManu.Name = "btNewManu"
        Me.btNewManu.Size = New System.Drawing.Size(75, 25)
        Me.btNewManu.TabIndex = 2
        Me.btNewManu.Text = "New ..."
        Me.btNewManu.UseVisualStyleBackColor = True
        '
        'lblProfile
        '
        Me.lblProfile.AutoSize = True
        Me.lblProfile.Location = New System.Drawing.Point(12, 45)
        Me.lblProfile.Name = "lblProfile"
        Me.lblProfile.Size = New System.Drawing.Size(36, 13)
        Me.lblProfile.TabIndex = 3
        Me.lblProfile.Text = "Profile"
        '
        'lbProfile
        '
        Me.lbProfile.FormattingEnabled = True
        Me.lbProfile.Location = New System.Drawing.Point(95, 45)
        Me.lbProfile.Name = "lbProfile"
        Me.lbProfile.Size = New System.Drawing.Size(300, 199)
        Me.lbProfile.TabIndex = 4
        '
        'btNewProfile
        '
        Me.btNewProfile.Location = New System.Drawing.Point(405, 43)
        Me.btNewProfile.Name = "btNewProfile"
        Me.btNewProfile.Size = New System.Drawing.Size(75, 25)
        Me.btNewProfile.TabIndex = 5
        Me.btNewProfile.Text = "New ..."
        Me.btNewProfile.UseVisualStyleBackColor = True
        '
        'btOK
        '
        Me.btOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btOK.Location = New System.Drawing.Point(95, 256)
        Me.btOK.Name = "btOK"
        Me.btOK.Size = New System.Drawing.Size(95, 25)
        Me.btOK.TabIndex = 6
        Me.btOK.Text = "OK"
        Me.btOK.UseVisualStyleBackColor = True
        '
        'btRemove
        '
        Me.btRemove.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btRemove.Location = New System.Drawing.Point(197, 256)
        Me.btRemove.Name = "btRemove"
        Me.btRemove.Size = New System.Drawing.Size(95, 25)
        Me.btRemove.TabIndex = 7
        Me.btRemove.Text = "No profile"
        Me.btRemove.UseVisualStyleBackColor = True
        '
        'btCancel
        '
        Me.btCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btCancel.Location = New System.Drawing.Point(300, 256)
        Me.btCancel.Name = "btCancel"
        Me.btCancel.Size = New System.Drawing.Size(95, 25)
        Me.btCancel.TabIndex = 8
        Me.btCancel.Text = "Cancel"
        Me.btCancel.UseVisualStyleBackColor = True
        '
        'frmProfile
        '
        Me.AcceptButton = Me.btOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.CancelButton = Me.btCancel
        Me.ClientSize = New System.Drawing.Size(494, 293)
        Me.Controls.Add(Me.btCancel)
        Me.Controls.Add(Me.btRemove)
        Me.Controls.Add(Me.btOK)
        Me.Controls.Add(Me.btNewProfile)
        Me.Controls.Add(Me.lbProfile)
        Me.Controls.Add(Me.lblProfile)
        Me.Controls.Add(Me.btNewManu)
        Me.Controls.Add(Me.cbManu)
        Me.Controls.Add(Me.lblManu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmProfile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Profile"
        CType(Me.ManuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents ManuBindingSource As System.Windows.Forms.BindingSource
    Public WithEvents ProfileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblManu As System.Windows.Forms.Label
    Friend WithEvents cbManu As System.Windows.Forms.ComboBox
    Friend WithEvents btNewManu As System.Windows.Forms.Button
    Friend WithEvents lblProfile As System.Windows.Forms.Label
    Friend WithEvents lbProfile As System.Windows.Forms.ListBox
    Friend WithEvents btNewProfile As System.Windows.Forms.Button
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btRemove As System.Windows.Forms.Button
    Friend WithEvents btCancel As System.Windows.Forms.Button
End Class
