<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewProfile
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewProfile))
        Me.grTelvatra = New System.Windows.Forms.GroupBox()
        Me.cbOrg = New System.Windows.Forms.ComboBox()
        Me.lblTYPE = New System.Windows.Forms.Label()
        Me.lblFUNC = New System.Windows.Forms.Label()
        Me.lblORG = New System.Windows.Forms.Label()
        Me.nudTYPE = New System.Windows.Forms.NumericUpDown()
        Me.nudFUNC = New System.Windows.Forms.NumericUpDown()
        Me.btCancel = New System.Windows.Forms.Button()
        Me.btOK = New System.Windows.Forms.Button()
        Me.grTelvatra.SuspendLayout()
        CType(Me.nudTYPE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFUNC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grTelvatra
        '
        Me.grTelvatra.Controls.Add(Me.cbOrg)
        Me.grTelvatra.Controls.Add(Me.lblTYPE)
        Me.grTelvatra.Controls.Add(Me.lblFUNC)
        Me.grTelvatra.Controls.Add(Me.lblORG)
        Me.grTelvatra.Controls.Add(Me.nudTYPE)
        Me.grTelvatra.Controls.Add(Me.nudFUNC)
        resources.ApplyResources(Me.grTelvatra, "grTelvatra")
        Me.grTelvatra.Name = "grTelvatra"
        Me.grTelvatra.TabStop = False
        '
        'cbOrg
        '
        Me.cbOrg.FormattingEnabled = True
        resources.ApplyResources(Me.cbOrg, "cbOrg")
        Me.cbOrg.Name = "cbOrg"
        '
        'lblTYPE
        '
        resources.ApplyResources(Me.lblTYPE, "lblTYPE")
        Me.lblTYPE.Name = "lblTYPE"
        '
        'lblFUNC
        '
        resources.ApplyResources(Me.lblFUNC, "lblFUNC")
        Me.lblFUNC.Name = "lblFUNC"
        '
        'lblORG
        '
        resources.ApplyResources(Me.lblORG, "lblORG")
        Me.lblORG.Name = "lblORG"
        '
        'nudTYPE
        '
        Me.nudTYPE.Hexadecimal = True
        resources.ApplyResources(Me.nudTYPE, "nudTYPE")
        Me.nudTYPE.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudTYPE.Name = "nudTYPE"
        '
        'nudFUNC
        '
        Me.nudFUNC.Hexadecimal = True
        resources.ApplyResources(Me.nudFUNC, "nudFUNC")
        Me.nudFUNC.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFUNC.Name = "nudFUNC"
        '
        'btCancel
        '
        Me.btCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btCancel, "btCancel")
        Me.btCancel.Name = "btCancel"
        Me.btCancel.UseVisualStyleBackColor = True
        '
        'btOK
        '
        Me.btOK.DialogResult = System.Windows.Forms.DialogResult.OK
        resources.ApplyResources(Me.btOK, "btOK")
        Me.btOK.Name = "btOK"
        Me.btOK.UseVisualStyleBackColor = True
        '
        'frmNewProfile
        '
        Me.AcceptButton = Me.btOK
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.CancelButton = Me.btCancel
        Me.Controls.Add(Me.btCancel)
        Me.Controls.Add(Me.btOK)
        Me.Controls.Add(Me.grTelvatra)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmNewProfile"
        Me.grTelvatra.ResumeLayout(False)
        Me.grTelvatra.PerformLayout()
        CType(Me.nudTYPE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFUNC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grTelvatra As System.Windows.Forms.GroupBox
    Friend WithEvents btCancel As System.Windows.Forms.Button
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents lblTYPE As System.Windows.Forms.Label
    Friend WithEvents lblFUNC As System.Windows.Forms.Label
    Friend WithEvents lblORG As System.Windows.Forms.Label
    Friend WithEvents nudTYPE As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFUNC As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbOrg As ComboBox
End Class
