<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSendValue
    Inherits System.Windows.Forms.UserControl

    'UserControl remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblValueTitle = New System.Windows.Forms.Label()
        Me.cbEnum = New System.Windows.Forms.ComboBox()
        Me.ckbAvail = New System.Windows.Forms.CheckBox()
        Me.ValueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MapDeviceValueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SimulSensorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.srcMain = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblUnit = New System.Windows.Forms.Label()
        Me.nudValue = New System.Windows.Forms.NumericUpDown()
        Me.lblRange = New System.Windows.Forms.Label()
        CType(Me.ValueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MapDeviceValueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimulSensorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.srcMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.nudValue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblValueTitle
        '
        Me.lblValueTitle.AutoSize = True
        Me.lblValueTitle.Location = New System.Drawing.Point(12, 11)
        Me.lblValueTitle.Name = "lblValueTitle"
        Me.lblValueTitle.Size = New System.Drawing.Size(40, 13)
        Me.lblValueTitle.TabIndex = 0
        Me.lblValueTitle.Text = "Label1"
        '
        'cbEnum
        '
        Me.cbEnum.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEnum.FormattingEnabled = True
        Me.cbEnum.Location = New System.Drawing.Point(12, 34)
        Me.cbEnum.Name = "cbEnum"
        Me.cbEnum.Size = New System.Drawing.Size(256, 21)
        Me.cbEnum.TabIndex = 2
        '
        'ckbAvail
        '
        Me.ckbAvail.AutoSize = True
        Me.ckbAvail.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ckbAvail.Checked = True
        Me.ckbAvail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbAvail.Location = New System.Drawing.Point(15, 86)
        Me.ckbAvail.Name = "ckbAvail"
        Me.ckbAvail.Size = New System.Drawing.Size(50, 17)
        Me.ckbAvail.TabIndex = 3
        Me.ckbAvail.Text = "Avail"
        Me.ckbAvail.UseVisualStyleBackColor = True
        Me.ckbAvail.Visible = False
        '
        'ValueBindingSource
        '
        Me.ValueBindingSource.DataMember = "FK_MapDeviceValue_Value"
        Me.ValueBindingSource.DataSource = Me.MapDeviceValueBindingSource
        '
        'MapDeviceValueBindingSource
        '
        Me.MapDeviceValueBindingSource.DataMember = "FK_SimulSensor_MapDeviceValue"
        Me.MapDeviceValueBindingSource.DataSource = Me.SimulSensorBindingSource
        '
        'SimulSensorBindingSource
        '
        Me.SimulSensorBindingSource.DataMember = "SimulSensor"
        Me.SimulSensorBindingSource.DataSource = Me.srcMain
        '
        'srcMain
        '
        Me.srcMain.DataSource = GetType(PelsaFen.dtsPelsaFen)
        Me.srcMain.Position = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblUnit)
        Me.GroupBox1.Controls.Add(Me.nudValue)
        Me.GroupBox1.Controls.Add(Me.cbEnum)
        Me.GroupBox1.Controls.Add(Me.lblRange)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(283, 109)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'lblUnit
        '
        Me.lblUnit.AutoSize = True
        Me.lblUnit.Location = New System.Drawing.Point(142, 39)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Size = New System.Drawing.Size(40, 13)
        Me.lblUnit.TabIndex = 3
        Me.lblUnit.Text = "Label1"
        '
        'nudValue
        '
        Me.nudValue.DecimalPlaces = 1
        Me.nudValue.Location = New System.Drawing.Point(15, 35)
        Me.nudValue.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudValue.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.nudValue.Name = "nudValue"
        Me.nudValue.Size = New System.Drawing.Size(120, 22)
        Me.nudValue.TabIndex = 1
        '
        'lblRange
        '
        Me.lblRange.AutoSize = True
        Me.lblRange.Location = New System.Drawing.Point(12, 58)
        Me.lblRange.Name = "lblRange"
        Me.lblRange.Size = New System.Drawing.Size(40, 13)
        Me.lblRange.TabIndex = 0
        Me.lblRange.Text = "Range"
        Me.lblRange.Visible = False
        '
        'ucSendValue
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ckbAvail)
        Me.Controls.Add(Me.lblValueTitle)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ucSendValue"
        Me.Size = New System.Drawing.Size(289, 123)
        CType(Me.ValueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MapDeviceValueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimulSensorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.srcMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.nudValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblValueTitle As System.Windows.Forms.Label
    Friend WithEvents cbEnum As System.Windows.Forms.ComboBox
    Friend WithEvents ckbAvail As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblRange As System.Windows.Forms.Label
    Friend WithEvents nudValue As NumericUpDown
    Friend WithEvents lblUnit As Label
    Friend WithEvents srcMain As BindingSource
    Friend WithEvents SimulSensorBindingSource As BindingSource
    Friend WithEvents MapDeviceValueBindingSource As BindingSource
    Friend WithEvents ValueBindingSource As BindingSource
End Class
