<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCOM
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCOM))
        Me.btOK = New System.Windows.Forms.Button()
        Me.btCancel = New System.Windows.Forms.Button()
        Me.lblCom = New System.Windows.Forms.Label()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.cbComName = New System.Windows.Forms.ComboBox()
        Me.cbBaudRate = New System.Windows.Forms.ComboBox()
        Me.lblBaudRate = New System.Windows.Forms.Label()
        Me.cbParity = New System.Windows.Forms.ComboBox()
        Me.lblParity = New System.Windows.Forms.Label()
        Me.cbRTU = New System.Windows.Forms.ComboBox()
        Me.lblModus = New System.Windows.Forms.Label()
        Me.lblModbusAddr = New System.Windows.Forms.Label()
        Me.tblExtra = New System.Windows.Forms.TableLayoutPanel()
        Me.nudModbusAddr = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btHelp = New System.Windows.Forms.Button()
        Me.btExtra = New System.Windows.Forms.Button()
        Me.tblExtra.SuspendLayout()
        CType(Me.nudModbusAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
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
        Me.btCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btCancel, "btCancel")
        Me.btCancel.Name = "btCancel"
        Me.btCancel.UseVisualStyleBackColor = True
        '
        'lblCom
        '
        resources.ApplyResources(Me.lblCom, "lblCom")
        Me.lblCom.Name = "lblCom"
        '
        'cbComName
        '
        resources.ApplyResources(Me.cbComName, "cbComName")
        Me.cbComName.FormattingEnabled = True
        Me.cbComName.Name = "cbComName"
        '
        'cbBaudRate
        '
        resources.ApplyResources(Me.cbBaudRate, "cbBaudRate")
        Me.cbBaudRate.FormattingEnabled = True
        Me.cbBaudRate.Items.AddRange(New Object() {resources.GetString("cbBaudRate.Items"), resources.GetString("cbBaudRate.Items1"), resources.GetString("cbBaudRate.Items2"), resources.GetString("cbBaudRate.Items3")})
        Me.cbBaudRate.Name = "cbBaudRate"
        '
        'lblBaudRate
        '
        resources.ApplyResources(Me.lblBaudRate, "lblBaudRate")
        Me.lblBaudRate.Name = "lblBaudRate"
        '
        'cbParity
        '
        resources.ApplyResources(Me.cbParity, "cbParity")
        Me.cbParity.FormattingEnabled = True
        Me.cbParity.Name = "cbParity"
        '
        'lblParity
        '
        resources.ApplyResources(Me.lblParity, "lblParity")
        Me.lblParity.Name = "lblParity"
        '
        'cbRTU
        '
        resources.ApplyResources(Me.cbRTU, "cbRTU")
        Me.cbRTU.FormattingEnabled = True
        Me.cbRTU.Items.AddRange(New Object() {resources.GetString("cbRTU.Items"), resources.GetString("cbRTU.Items1")})
        Me.cbRTU.Name = "cbRTU"
        '
        'lblModus
        '
        resources.ApplyResources(Me.lblModus, "lblModus")
        Me.lblModus.Name = "lblModus"
        '
        'lblModbusAddr
        '
        resources.ApplyResources(Me.lblModbusAddr, "lblModbusAddr")
        Me.lblModbusAddr.Name = "lblModbusAddr"
        '
        'tblExtra
        '
        resources.ApplyResources(Me.tblExtra, "tblExtra")
        Me.tblExtra.Controls.Add(Me.cbBaudRate, 1, 0)
        Me.tblExtra.Controls.Add(Me.lblModbusAddr, 0, 3)
        Me.tblExtra.Controls.Add(Me.nudModbusAddr, 1, 3)
        Me.tblExtra.Controls.Add(Me.cbParity, 1, 1)
        Me.tblExtra.Controls.Add(Me.cbRTU, 1, 2)
        Me.tblExtra.Controls.Add(Me.lblBaudRate, 0, 0)
        Me.tblExtra.Controls.Add(Me.lblParity, 0, 1)
        Me.tblExtra.Controls.Add(Me.lblModus, 0, 2)
        Me.tblExtra.Name = "tblExtra"
        '
        'nudModbusAddr
        '
        Me.nudModbusAddr.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "addrModb", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.nudModbusAddr, "nudModbusAddr")
        Me.nudModbusAddr.Maximum = New Decimal(New Integer() {247, 0, 0, 0})
        Me.nudModbusAddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudModbusAddr.Name = "nudModbusAddr"
        Me.nudModbusAddr.Value = My.MySettings.Default.addrModb
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.btHelp, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btExtra, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cbComName, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCom, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btOK, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btCancel, 0, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'btHelp
        '
        resources.ApplyResources(Me.btHelp, "btHelp")
        Me.btHelp.Name = "btHelp"
        Me.btHelp.UseVisualStyleBackColor = True
        '
        'btExtra
        '
        resources.ApplyResources(Me.btExtra, "btExtra")
        Me.btExtra.Name = "btExtra"
        Me.btExtra.UseVisualStyleBackColor = True
        '
        'frmCOM
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.CancelButton = Me.btCancel
        Me.Controls.Add(Me.tblExtra)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmCOM"
        Me.tblExtra.ResumeLayout(False)
        Me.tblExtra.PerformLayout()
        CType(Me.nudModbusAddr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btOK As System.Windows.Forms.Button
    Friend WithEvents btCancel As System.Windows.Forms.Button
    Friend WithEvents lblCom As System.Windows.Forms.Label
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents cbComName As System.Windows.Forms.ComboBox
    Friend WithEvents cbBaudRate As System.Windows.Forms.ComboBox
    Friend WithEvents lblBaudRate As System.Windows.Forms.Label
    Friend WithEvents cbParity As System.Windows.Forms.ComboBox
    Friend WithEvents lblParity As System.Windows.Forms.Label
    Friend WithEvents cbRTU As System.Windows.Forms.ComboBox
    Friend WithEvents lblModus As System.Windows.Forms.Label
    Friend WithEvents nudModbusAddr As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblModbusAddr As System.Windows.Forms.Label
    Friend WithEvents tblExtra As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btHelp As System.Windows.Forms.Button
    Friend WithEvents btExtra As System.Windows.Forms.Button
End Class
