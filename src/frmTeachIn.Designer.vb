<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTeachIn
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTeachIn))
        Me.btOK = New System.Windows.Forms.Button()
        Me.btCancel = New System.Windows.Forms.Button()
        Me.grpTeach = New System.Windows.Forms.GroupBox()
        Me.tbEnID = New System.Windows.Forms.TextBox()
        Me.rbDelete = New System.Windows.Forms.RadioButton()
        Me.lblEnOc = New System.Windows.Forms.Label()
        Me.rbTeachInManual = New System.Windows.Forms.RadioButton()
        Me.rbTeachAuto = New System.Windows.Forms.RadioButton()
        Me.tlpOK = New System.Windows.Forms.TableLayoutPanel()
        Me.ckbSmartAck = New System.Windows.Forms.CheckBox()
        Me.grpTeach.SuspendLayout()
        Me.tlpOK.SuspendLayout()
        Me.SuspendLayout()
        '
        'btOK
        '
        resources.ApplyResources(Me.btOK, "btOK")
        Me.btOK.Name = "btOK"
        Me.btOK.UseVisualStyleBackColor = True
        '
        'btCancel
        '
        resources.ApplyResources(Me.btCancel, "btCancel")
        Me.btCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btCancel.Name = "btCancel"
        Me.btCancel.UseVisualStyleBackColor = True
        '
        'grpTeach
        '
        Me.grpTeach.Controls.Add(Me.ckbSmartAck)
        Me.grpTeach.Controls.Add(Me.tbEnID)
        Me.grpTeach.Controls.Add(Me.rbDelete)
        Me.grpTeach.Controls.Add(Me.lblEnOc)
        Me.grpTeach.Controls.Add(Me.rbTeachInManual)
        Me.grpTeach.Controls.Add(Me.rbTeachAuto)
        resources.ApplyResources(Me.grpTeach, "grpTeach")
        Me.grpTeach.Name = "grpTeach"
        Me.grpTeach.TabStop = False
        '
        'tbEnID
        '
        resources.ApplyResources(Me.tbEnID, "tbEnID")
        Me.tbEnID.Name = "tbEnID"
        '
        'rbDelete
        '
        resources.ApplyResources(Me.rbDelete, "rbDelete")
        Me.rbDelete.Name = "rbDelete"
        Me.rbDelete.UseVisualStyleBackColor = True
        '
        'lblEnOc
        '
        resources.ApplyResources(Me.lblEnOc, "lblEnOc")
        Me.lblEnOc.Name = "lblEnOc"
        '
        'rbTeachInManual
        '
        resources.ApplyResources(Me.rbTeachInManual, "rbTeachInManual")
        Me.rbTeachInManual.Name = "rbTeachInManual"
        Me.rbTeachInManual.UseVisualStyleBackColor = True
        '
        'rbTeachAuto
        '
        resources.ApplyResources(Me.rbTeachAuto, "rbTeachAuto")
        Me.rbTeachAuto.Checked = True
        Me.rbTeachAuto.Name = "rbTeachAuto"
        Me.rbTeachAuto.TabStop = True
        Me.rbTeachAuto.UseVisualStyleBackColor = True
        '
        'tlpOK
        '
        resources.ApplyResources(Me.tlpOK, "tlpOK")
        Me.tlpOK.Controls.Add(Me.btCancel, 0, 0)
        Me.tlpOK.Controls.Add(Me.btOK, 1, 0)
        Me.tlpOK.Name = "tlpOK"
        '
        'ckbSmartAck
        '
        resources.ApplyResources(Me.ckbSmartAck, "ckbSmartAck")
        Me.ckbSmartAck.Name = "ckbSmartAck"
        Me.ckbSmartAck.UseVisualStyleBackColor = True
        '
        'frmTeachIn
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.CancelButton = Me.btCancel
        Me.Controls.Add(Me.tlpOK)
        Me.Controls.Add(Me.grpTeach)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmTeachIn"
        Me.ShowIcon = False
        Me.grpTeach.ResumeLayout(False)
        Me.grpTeach.PerformLayout()
        Me.tlpOK.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btCancel As System.Windows.Forms.Button
    Friend WithEvents grpTeach As System.Windows.Forms.GroupBox
    Friend WithEvents rbTeachInManual As System.Windows.Forms.RadioButton
    Friend WithEvents rbTeachAuto As System.Windows.Forms.RadioButton
    Friend WithEvents tlpOK As System.Windows.Forms.TableLayoutPanel
    Public WithEvents lblEnOc As System.Windows.Forms.Label
    Friend WithEvents rbDelete As System.Windows.Forms.RadioButton
    Friend WithEvents tbEnID As System.Windows.Forms.TextBox
    Friend WithEvents ckbSmartAck As System.Windows.Forms.CheckBox
End Class
