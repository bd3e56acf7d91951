<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucRecValue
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
        Me.components = New System.ComponentModel.Container()
        Me.ValueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MapDeviceValueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SensorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbValue = New System.Windows.Forms.TextBox()
        Me.lblValueTitle = New System.Windows.Forms.Label()
        Me.srcMain = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.ValueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MapDeviceValueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SensorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.srcMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ValueBindingSource
        '
        Me.ValueBindingSource.DataMember = "FK_MapDeviceValue_Value"
        Me.ValueBindingSource.DataSource = Me.MapDeviceValueBindingSource
        '
        'MapDeviceValueBindingSource
        '
        Me.MapDeviceValueBindingSource.DataMember = "FK_Sensor_MapDeviceValue"
        Me.MapDeviceValueBindingSource.DataSource = Me.SensorBindingSource
        '
        'SensorBindingSource
        '
        Me.SensorBindingSource.DataMember = "Sensor"
        Me.SensorBindingSource.DataSource = Me.srcMain
        '
        'tbValue
        '
        Me.tbValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ValueBindingSource, "ValueText", True))
        Me.tbValue.Location = New System.Drawing.Point(19, 34)
        Me.tbValue.Multiline = True
        Me.tbValue.Name = "tbValue"
        Me.tbValue.ReadOnly = True
        Me.tbValue.Size = New System.Drawing.Size(250, 41)
        Me.tbValue.TabIndex = 1
        '
        'lblValueTitle
        '
        Me.lblValueTitle.AutoSize = True
        Me.lblValueTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ValueBindingSource, "ValueTitle", True))
        Me.lblValueTitle.Location = New System.Drawing.Point(19, 15)
        Me.lblValueTitle.Name = "lblValueTitle"
        Me.lblValueTitle.Size = New System.Drawing.Size(39, 13)
        Me.lblValueTitle.TabIndex = 2
        Me.lblValueTitle.Text = "Label1"
        '
        'srcMain
        '
        Me.srcMain.DataSource = GetType(PelsaFen.dtsPelsaFen)
        Me.srcMain.Position = 0
        '
        'ucRecValue
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblValueTitle)
        Me.Controls.Add(Me.tbValue)
        Me.Name = "ucRecValue"
        Me.Size = New System.Drawing.Size(289, 101)
        CType(Me.ValueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MapDeviceValueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SensorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.srcMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents srcMain As System.Windows.Forms.BindingSource
    Friend WithEvents SensorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ValueBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MapDeviceValueBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tbValue As System.Windows.Forms.TextBox
    Friend WithEvents lblValueTitle As System.Windows.Forms.Label


End Class
