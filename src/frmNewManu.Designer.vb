<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewManu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewManu))
        Me.grTelvatra = New System.Windows.Forms.GroupBox()
        Me.tbManName = New System.Windows.Forms.TextBox()
        Me.lblManName = New System.Windows.Forms.Label()
        Me.lblManID = New System.Windows.Forms.Label()
        Me.nudManID = New System.Windows.Forms.NumericUpDown()
        Me.btCancel = New System.Windows.Forms.Button()
        Me.btOK = New System.Windows.Forms.Button()
        Me.grTelvatra.SuspendLayout()
        CType(Me.nudManID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grTelvatra
        '
        Me.grTelvatra.Controls.Add(Me.tbManName)
        Me.grTelvatra.Controls.Add(Me.lblManName)
        Me.grTelvatra.Controls.Add(Me.lblManID)
        Me.grTelvatra.Controls.Add(Me.nudManID)
        resources.ApplyResources(Me.grTelvatra, "grTelvatra")
        Me.grTelvatra.Name = "grTelvatra"
        Me.grTelvatra.TabStop = False
        '
        'tbManName
        '
        resources.ApplyResources(Me.tbManName, "tbManName")
        Me.tbManName.Name = "tbManName"
        '
        'lblManName
        '
        resources.ApplyResources(Me.lblManName, "lblManName")
        Me.lblManName.Name = "lblManName"
        '
        'lblManID
        '
        resources.ApplyResources(Me.lblManID, "lblManID")
        Me.lblManID.Name = "lblManID"
        '
        'nudManID
        '
        Me.nudManID.Hexadecimal = True
        resources.ApplyResources(Me.nudManID, "nudManID")
        Me.nudManID.Maximum = New Decimal(New Integer() {2046, 0, 0, 0})
        Me.nudManID.Name = "nudManID"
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
        'frmNewManu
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
        Me.Name = "frmNewManu"
        Me.grTelvatra.ResumeLayout(False)
        Me.grTelvatra.PerformLayout()
        CType(Me.nudManID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grTelvatra As System.Windows.Forms.GroupBox
    Friend WithEvents btCancel As System.Windows.Forms.Button
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents lblManName As System.Windows.Forms.Label
    Friend WithEvents lblManID As System.Windows.Forms.Label
    Friend WithEvents nudManID As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbManName As System.Windows.Forms.TextBox
End Class
