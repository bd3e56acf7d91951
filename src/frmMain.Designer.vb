Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TelCountTrigLabel As System.Windows.Forms.Label
        Dim TelCountAllLabel As System.Windows.Forms.Label
        Dim StatusByteLabel1 As System.Windows.Forms.Label
        Dim EnOceanIDLabel As System.Windows.Forms.Label
        Dim TelCountLabel As System.Windows.Forms.Label
        Dim NumberTelegrammLabel As System.Windows.Forms.Label
        Dim RSSIPegelLabel As System.Windows.Forms.Label
        Dim ManufactureLabel As System.Windows.Forms.Label
        Dim SensorIDLongLabel As System.Windows.Forms.Label
        Dim ReceivingTimeLabel As System.Windows.Forms.Label
        Dim StatusByteLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim ErrorStatusIDLabel As System.Windows.Forms.Label
        Dim WindowStatusLabel As System.Windows.Forms.Label
        Dim BatteryStatusLabel As System.Windows.Forms.Label
        Dim TemperatureLabel As System.Windows.Forms.Label
        Dim SetPositionLabel As System.Windows.Forms.Label
        Dim FlagTitleLabel As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim tbCounterStored As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim lblTxCounterTrig As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim DataColumn1Label As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.splSend = New System.Windows.Forms.SplitContainer()
        Me.btTeachInSend = New System.Windows.Forms.Button()
        Me.btWriteReg = New System.Windows.Forms.Button()
        Me.btEditSimSensor = New System.Windows.Forms.Button()
        Me.SendChannelDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SimulSensorID = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.SimulSensorBindingSourceDGV = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtsPelsaFen = New PelsaFen.dtsPelsaFen()
        Me.RecChannelToLRN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SendChannelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.splSimSensData = New System.Windows.Forms.SplitContainer()
        Me.grpSendData = New System.Windows.Forms.GroupBox()
        Me.lblSendDB = New System.Windows.Forms.Label()
        Me.lblRegDtS = New System.Windows.Forms.Label()
        Me.lblRegDataSend = New System.Windows.Forms.Label()
        Me.flpSend = New System.Windows.Forms.FlowLayoutPanel()
        Me.btCalcSendData = New System.Windows.Forms.Button()
        Me.btSendManual = New System.Windows.Forms.Button()
        Me.grpProfileSim = New System.Windows.Forms.GroupBox()
        Me.lblSendSmartAck = New System.Windows.Forms.Label()
        Me.lblRegSend = New System.Windows.Forms.Label()
        Me.lblRegCTrigSend = New System.Windows.Forms.Label()
        Me.lblRegCountSend = New System.Windows.Forms.Label()
        Me.lblRegEnSend = New System.Windows.Forms.Label()
        Me.lblRegStSend = New System.Windows.Forms.Label()
        Me.TelCountTrigTextBox = New System.Windows.Forms.TextBox()
        Me.SimulSensorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TelCountAllTextBox = New System.Windows.Forms.TextBox()
        Me.StatusByteSendTextBox = New System.Windows.Forms.TextBox()
        Me.EnOceanIDTextBox = New System.Windows.Forms.TextBox()
        Me.OrgByteSendTextBox = New System.Windows.Forms.TextBox()
        Me.OrgByteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FuncByteSendTextBox = New System.Windows.Forms.TextBox()
        Me.FuncByteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TypeByteSendTextBox = New System.Windows.Forms.TextBox()
        Me.ProfileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ckbButton = New System.Windows.Forms.CheckBox()
        Me.grpSendValue = New System.Windows.Forms.GroupBox()
        Me.flpSendData = New System.Windows.Forms.FlowLayoutPanel()
        Me.splRec = New System.Windows.Forms.SplitContainer()
        Me.ckbPoll = New System.Windows.Forms.CheckBox()
        Me.btShowAll = New System.Windows.Forms.Button()
        Me.btReadOnce = New System.Windows.Forms.Button()
        Me.btWriteConfRec = New System.Windows.Forms.Button()
        Me.btEditSensor = New System.Windows.Forms.Button()
        Me.ReceiveChannelDataGridView = New System.Windows.Forms.DataGridView()
        Me.ChanIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SensorID = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.SensorBindingSourceDGV = New System.Windows.Forms.BindingSource(Me.components)
        Me.ResponseChannelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReceiveChannelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.splSensData = New System.Windows.Forms.SplitContainer()
        Me.grpRecData = New System.Windows.Forms.GroupBox()
        Me.lblRecDB = New System.Windows.Forms.Label()
        Me.lblRegDtR = New System.Windows.Forms.Label()
        Me.lblRegDatRec = New System.Windows.Forms.Label()
        Me.flpRec = New System.Windows.Forms.FlowLayoutPanel()
        Me.grpProfile = New System.Windows.Forms.GroupBox()
        Me.lblRecSmartAck = New System.Windows.Forms.Label()
        Me.lblRegRec = New System.Windows.Forms.Label()
        Me.lblRegTelRec = New System.Windows.Forms.Label()
        Me.lblRegStRec = New System.Windows.Forms.Label()
        Me.lblRegTimeRec = New System.Windows.Forms.Label()
        Me.lblRegEnRec = New System.Windows.Forms.Label()
        Me.lblRegManRec = New System.Windows.Forms.Label()
        Me.lblRegRSSIRec = New System.Windows.Forms.Label()
        Me.lblRegNmbRec = New System.Windows.Forms.Label()
        Me.TelCountTextBox = New System.Windows.Forms.TextBox()
        Me.SensorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NumberTelegrammTextBox = New System.Windows.Forms.TextBox()
        Me.RSSIPegelTextBox = New System.Windows.Forms.TextBox()
        Me.ManufactureTextBox = New System.Windows.Forms.TextBox()
        Me.SensorIDLongTextBox = New System.Windows.Forms.TextBox()
        Me.ReceivingTimeTextBox = New System.Windows.Forms.TextBox()
        Me.StatusByteTextBox = New System.Windows.Forms.TextBox()
        Me.OrgByteDisplayTextBox = New System.Windows.Forms.TextBox()
        Me.FuncByteDisplayTextBox = New System.Windows.Forms.TextBox()
        Me.TypeByteDisplayTextBox = New System.Windows.Forms.TextBox()
        Me.grpRecValue = New System.Windows.Forms.GroupBox()
        Me.flpRecData = New System.Windows.Forms.FlowLayoutPanel()
        Me.splAct = New System.Windows.Forms.SplitContainer()
        Me.btShowAllAct = New System.Windows.Forms.Button()
        Me.ckbPollAct = New System.Windows.Forms.CheckBox()
        Me.btEditAct = New System.Windows.Forms.Button()
        Me.btTeachInAct = New System.Windows.Forms.Button()
        Me.btSendAct = New System.Windows.Forms.Button()
        Me.btReadOnceAct = New System.Windows.Forms.Button()
        Me.ActuatorChannelDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransceiverID = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TransceiverBindingSourceDGV = New System.Windows.Forms.BindingSource(Me.components)
        Me.ActuatorChannelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.splTransData = New System.Windows.Forms.SplitContainer()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblRegAct = New System.Windows.Forms.Label()
        Me.lblRegRecTAct = New System.Windows.Forms.Label()
        Me.lblRegEnAct = New System.Windows.Forms.Label()
        Me.lblRegManAct = New System.Windows.Forms.Label()
        Me.lblRegRSSIAct = New System.Windows.Forms.Label()
        Me.tbRSSIAct = New System.Windows.Forms.TextBox()
        Me.TransceiverBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbManuAct = New System.Windows.Forms.TextBox()
        Me.tbEnOcAct = New System.Windows.Forms.TextBox()
        Me.tbRecTimeAct = New System.Windows.Forms.TextBox()
        Me.tbOrgAct = New System.Windows.Forms.TextBox()
        Me.tbFuncAct = New System.Windows.Forms.TextBox()
        Me.tbTypeAct = New System.Windows.Forms.TextBox()
        Me.grpActRead = New System.Windows.Forms.GroupBox()
        Me.ErrorStatusComboBox = New System.Windows.Forms.ComboBox()
        Me.ErrorStatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WindowStatusComboBox = New System.Windows.Forms.ComboBox()
        Me.WindowStatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BatteryStatusComboBox = New System.Windows.Forms.ComboBox()
        Me.BatteryStatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TemperatureTextBox = New System.Windows.Forms.TextBox()
        Me.SetPositionNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.grpActSet = New System.Windows.Forms.GroupBox()
        Me.FlagTitleComboBox = New System.Windows.Forms.ComboBox()
        Me.ServiceFlagsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.splTab = New System.Windows.Forms.SplitContainer()
        Me.tvFrame = New PelsaFen.FramesetTreeView()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Common = New System.Windows.Forms.TabPage()
        Me.lblRegCom2 = New System.Windows.Forms.Label()
        Me.lblRegCom = New System.Windows.Forms.Label()
        Me.pbWaves = New System.Windows.Forms.PictureBox()
        Me.pbArrows = New System.Windows.Forms.PictureBox()
        Me.pbModbus = New System.Windows.Forms.PictureBox()
        Me.pbSTC = New System.Windows.Forms.PictureBox()
        Me.pbEnOcean = New System.Windows.Forms.PictureBox()
        Me.tlpInfo = New System.Windows.Forms.TableLayoutPanel()
        Me.lblRegFWCom = New System.Windows.Forms.Label()
        Me.tbMinResp = New System.Windows.Forms.TextBox()
        Me.InfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cbRepeat = New System.Windows.Forms.ComboBox()
        Me.RepeaterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbFirmware = New System.Windows.Forms.TextBox()
        Me.ckbResetCoil = New System.Windows.Forms.CheckBox()
        Me.tbRxTelStored = New System.Windows.Forms.TextBox()
        Me.tbRxTelCount = New System.Windows.Forms.TextBox()
        Me.tbOpTime = New System.Windows.Forms.TextBox()
        Me.tbBaseID = New System.Windows.Forms.TextBox()
        Me.tbDevCoding = New System.Windows.Forms.TextBox()
        Me.tbTxTelCountTrig = New System.Windows.Forms.TextBox()
        Me.tbTxTelCount = New System.Windows.Forms.TextBox()
        Me.nudTimeout = New System.Windows.Forms.NumericUpDown()
        Me.lblRegDevCom = New System.Windows.Forms.Label()
        Me.lblRegEnOcCom = New System.Windows.Forms.Label()
        Me.lblRegOpCom = New System.Windows.Forms.Label()
        Me.lblRegRxCom = New System.Windows.Forms.Label()
        Me.lblRegRxStCom = New System.Windows.Forms.Label()
        Me.btWriteInfo = New System.Windows.Forms.Button()
        Me.lblRegRepCom = New System.Windows.Forms.Label()
        Me.lblRegResCom = New System.Windows.Forms.Label()
        Me.lblRegMinCom = New System.Windows.Forms.Label()
        Me.lblRegTxCom = New System.Windows.Forms.Label()
        Me.lblRegTxTrigCom = New System.Windows.Forms.Label()
        Me.ckbPollInfo = New System.Windows.Forms.CheckBox()
        Me.btReadInfo = New System.Windows.Forms.Button()
        Me.tbSmartAckNumber = New System.Windows.Forms.TextBox()
        Me.lblRegSmartAckNumber = New System.Windows.Forms.Label()
        Me.tbChipID = New System.Windows.Forms.TextBox()
        Me.lblRegChipID = New System.Windows.Forms.Label()
        Me.lblSmartAckNumber = New System.Windows.Forms.Label()
        Me.lblChipID = New System.Windows.Forms.Label()
        Me.Receive = New System.Windows.Forms.TabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Send = New System.Windows.Forms.TabPage()
        Me.Actuator = New System.Windows.Forms.TabPage()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.ValueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MapDeviceValueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ValueBindingSourceSim = New System.Windows.Forms.BindingSource(Me.components)
        Me.MapDeviceValueBindingSourceSim = New System.Windows.Forms.BindingSource(Me.components)
        Me.pnlComPort = New System.Windows.Forms.Panel()
        Me.pbLogo = New System.Windows.Forms.PictureBox()
        Me.pnlCommon = New System.Windows.Forms.Panel()
        Me.btReadAll = New System.Windows.Forms.Button()
        Me.lblLogging = New System.Windows.Forms.Label()
        Me.lblExpert = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.InitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InitComToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseComToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StandardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExpertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartLoggingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeBaseIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DocumentationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsiFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsiLoadParameter = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsiSaveParameter = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsiSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsiNewProjectFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsiEditProjectFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsiClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsiButton = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsiButtonsChange = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsiExtras = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsiChangeSR06ID = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsiUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsiUpdateConfigSW = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsiUpdateFirmware = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsiHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsiOpenDoc = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsiAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MySerialPort = New System.IO.Ports.SerialPort(Me.components)
        Me.MapDevBindingSourceTrans = New System.Windows.Forms.BindingSource(Me.components)
        Me.ValueBindingSourceTrans = New System.Windows.Forms.BindingSource(Me.components)
        TelCountTrigLabel = New System.Windows.Forms.Label()
        TelCountAllLabel = New System.Windows.Forms.Label()
        StatusByteLabel1 = New System.Windows.Forms.Label()
        EnOceanIDLabel = New System.Windows.Forms.Label()
        TelCountLabel = New System.Windows.Forms.Label()
        NumberTelegrammLabel = New System.Windows.Forms.Label()
        RSSIPegelLabel = New System.Windows.Forms.Label()
        ManufactureLabel = New System.Windows.Forms.Label()
        SensorIDLongLabel = New System.Windows.Forms.Label()
        ReceivingTimeLabel = New System.Windows.Forms.Label()
        StatusByteLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        ErrorStatusIDLabel = New System.Windows.Forms.Label()
        WindowStatusLabel = New System.Windows.Forms.Label()
        BatteryStatusLabel = New System.Windows.Forms.Label()
        TemperatureLabel = New System.Windows.Forms.Label()
        SetPositionLabel = New System.Windows.Forms.Label()
        FlagTitleLabel = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        tbCounterStored = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        lblTxCounterTrig = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        DataColumn1Label = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        CType(Me.splSend, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splSend.Panel1.SuspendLayout()
        Me.splSend.Panel2.SuspendLayout()
        Me.splSend.SuspendLayout()
        CType(Me.SendChannelDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimulSensorBindingSourceDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtsPelsaFen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SendChannelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splSimSensData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splSimSensData.Panel1.SuspendLayout()
        Me.splSimSensData.Panel2.SuspendLayout()
        Me.splSimSensData.SuspendLayout()
        Me.grpSendData.SuspendLayout()
        Me.grpProfileSim.SuspendLayout()
        CType(Me.SimulSensorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrgByteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FuncByteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProfileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSendValue.SuspendLayout()
        CType(Me.splRec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splRec.Panel1.SuspendLayout()
        Me.splRec.Panel2.SuspendLayout()
        Me.splRec.SuspendLayout()
        CType(Me.ReceiveChannelDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SensorBindingSourceDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiveChannelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splSensData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splSensData.Panel1.SuspendLayout()
        Me.splSensData.Panel2.SuspendLayout()
        Me.splSensData.SuspendLayout()
        Me.grpRecData.SuspendLayout()
        Me.grpProfile.SuspendLayout()
        CType(Me.SensorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRecValue.SuspendLayout()
        CType(Me.splAct, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splAct.Panel1.SuspendLayout()
        Me.splAct.Panel2.SuspendLayout()
        Me.splAct.SuspendLayout()
        CType(Me.ActuatorChannelDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransceiverBindingSourceDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActuatorChannelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splTransData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splTransData.Panel1.SuspendLayout()
        Me.splTransData.Panel2.SuspendLayout()
        Me.splTransData.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TransceiverBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpActRead.SuspendLayout()
        CType(Me.ErrorStatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WindowStatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatteryStatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetPositionNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpActSet.SuspendLayout()
        CType(Me.ServiceFlagsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splTab.Panel1.SuspendLayout()
        Me.splTab.Panel2.SuspendLayout()
        Me.splTab.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Common.SuspendLayout()
        CType(Me.pbWaves, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbArrows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbModbus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbEnOcean, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpInfo.SuspendLayout()
        CType(Me.InfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepeaterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimeout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Receive.SuspendLayout()
        Me.Send.SuspendLayout()
        Me.Actuator.SuspendLayout()
        CType(Me.ValueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MapDeviceValueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValueBindingSourceSim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MapDeviceValueBindingSourceSim, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlComPort.SuspendLayout()
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCommon.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.MapDevBindingSourceTrans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValueBindingSourceTrans, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'splSend
        '
        resources.ApplyResources(Me.splSend, "splSend")
        Me.splSend.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.splSend.Name = "splSend"
        '
        'splSend.Panel1
        '
        resources.ApplyResources(Me.splSend.Panel1, "splSend.Panel1")
        Me.splSend.Panel1.Controls.Add(Me.btTeachInSend)
        Me.splSend.Panel1.Controls.Add(Me.btWriteReg)
        Me.splSend.Panel1.Controls.Add(Me.btEditSimSensor)
        Me.splSend.Panel1.Controls.Add(Me.SendChannelDataGridView)
        '
        'splSend.Panel2
        '
        resources.ApplyResources(Me.splSend.Panel2, "splSend.Panel2")
        Me.splSend.Panel2.Controls.Add(Me.splSimSensData)
        '
        'btTeachInSend
        '
        resources.ApplyResources(Me.btTeachInSend, "btTeachInSend")
        Me.btTeachInSend.Name = "btTeachInSend"
        Me.btTeachInSend.UseVisualStyleBackColor = True
        '
        'btWriteReg
        '
        resources.ApplyResources(Me.btWriteReg, "btWriteReg")
        Me.btWriteReg.Name = "btWriteReg"
        Me.btWriteReg.UseVisualStyleBackColor = True
        '
        'btEditSimSensor
        '
        resources.ApplyResources(Me.btEditSimSensor, "btEditSimSensor")
        Me.btEditSimSensor.Name = "btEditSimSensor"
        Me.btEditSimSensor.UseVisualStyleBackColor = True
        '
        'SendChannelDataGridView
        '
        Me.SendChannelDataGridView.AllowUserToAddRows = False
        Me.SendChannelDataGridView.AllowUserToDeleteRows = False
        Me.SendChannelDataGridView.AutoGenerateColumns = False
        Me.SendChannelDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.SendChannelDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.SimulSensorID, Me.RecChannelToLRN})
        Me.SendChannelDataGridView.DataSource = Me.SendChannelBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SendChannelDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.SendChannelDataGridView, "SendChannelDataGridView")
        Me.SendChannelDataGridView.Name = "SendChannelDataGridView"
        Me.SendChannelDataGridView.RowHeadersVisible = False
        Me.SendChannelDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ChanID"
        Me.DataGridViewTextBoxColumn8.FillWeight = 50.0!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'SimulSensorID
        '
        Me.SimulSensorID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.SimulSensorID.DataPropertyName = "SimulSensorID"
        Me.SimulSensorID.DataSource = Me.SimulSensorBindingSourceDGV
        Me.SimulSensorID.DisplayMember = "EnOceanID"
        Me.SimulSensorID.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.SimulSensorID, "SimulSensorID")
        Me.SimulSensorID.Name = "SimulSensorID"
        Me.SimulSensorID.ReadOnly = True
        Me.SimulSensorID.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SimulSensorID.ValueMember = "SimulSensorID"
        '
        'SimulSensorBindingSourceDGV
        '
        Me.SimulSensorBindingSourceDGV.DataMember = "SimulSensor"
        Me.SimulSensorBindingSourceDGV.DataSource = Me.DtsPelsaFen
        '
        'DtsPelsaFen
        '
        Me.DtsPelsaFen.DataSetName = "DtsPelsaFen"
        Me.DtsPelsaFen.Locale = New System.Globalization.CultureInfo("")
        Me.DtsPelsaFen.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RecChannelToLRN
        '
        Me.RecChannelToLRN.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.RecChannelToLRN.DataPropertyName = "RecChannelToLRN"
        resources.ApplyResources(Me.RecChannelToLRN, "RecChannelToLRN")
        Me.RecChannelToLRN.Name = "RecChannelToLRN"
        Me.RecChannelToLRN.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'SendChannelBindingSource
        '
        Me.SendChannelBindingSource.DataMember = "SendChannel"
        Me.SendChannelBindingSource.DataSource = Me.DtsPelsaFen
        '
        'splSimSensData
        '
        resources.ApplyResources(Me.splSimSensData, "splSimSensData")
        Me.splSimSensData.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.splSimSensData.Name = "splSimSensData"
        '
        'splSimSensData.Panel1
        '
        Me.splSimSensData.Panel1.Controls.Add(Me.grpSendData)
        Me.splSimSensData.Panel1.Controls.Add(Me.grpProfileSim)
        Me.splSimSensData.Panel1.Controls.Add(Me.ckbButton)
        '
        'splSimSensData.Panel2
        '
        resources.ApplyResources(Me.splSimSensData.Panel2, "splSimSensData.Panel2")
        Me.splSimSensData.Panel2.Controls.Add(Me.grpSendValue)
        '
        'grpSendData
        '
        Me.grpSendData.Controls.Add(Me.lblSendDB)
        Me.grpSendData.Controls.Add(Me.lblRegDtS)
        Me.grpSendData.Controls.Add(Me.lblRegDataSend)
        Me.grpSendData.Controls.Add(Me.flpSend)
        Me.grpSendData.Controls.Add(Me.btCalcSendData)
        Me.grpSendData.Controls.Add(Me.btSendManual)
        resources.ApplyResources(Me.grpSendData, "grpSendData")
        Me.grpSendData.Name = "grpSendData"
        Me.grpSendData.TabStop = False
        '
        'lblSendDB
        '
        resources.ApplyResources(Me.lblSendDB, "lblSendDB")
        Me.lblSendDB.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblSendDB.Name = "lblSendDB"
        '
        'lblRegDtS
        '
        resources.ApplyResources(Me.lblRegDtS, "lblRegDtS")
        Me.lblRegDtS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegDtS.Name = "lblRegDtS"
        '
        'lblRegDataSend
        '
        resources.ApplyResources(Me.lblRegDataSend, "lblRegDataSend")
        Me.lblRegDataSend.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegDataSend.Name = "lblRegDataSend"
        '
        'flpSend
        '
        resources.ApplyResources(Me.flpSend, "flpSend")
        Me.flpSend.Name = "flpSend"
        '
        'btCalcSendData
        '
        resources.ApplyResources(Me.btCalcSendData, "btCalcSendData")
        Me.btCalcSendData.Name = "btCalcSendData"
        Me.btCalcSendData.UseVisualStyleBackColor = True
        '
        'btSendManual
        '
        resources.ApplyResources(Me.btSendManual, "btSendManual")
        Me.btSendManual.Name = "btSendManual"
        Me.btSendManual.UseVisualStyleBackColor = True
        '
        'grpProfileSim
        '
        Me.grpProfileSim.Controls.Add(Me.lblSendSmartAck)
        Me.grpProfileSim.Controls.Add(Me.lblRegSend)
        Me.grpProfileSim.Controls.Add(Me.lblRegCTrigSend)
        Me.grpProfileSim.Controls.Add(Me.lblRegCountSend)
        Me.grpProfileSim.Controls.Add(Me.lblRegEnSend)
        Me.grpProfileSim.Controls.Add(Me.lblRegStSend)
        Me.grpProfileSim.Controls.Add(TelCountTrigLabel)
        Me.grpProfileSim.Controls.Add(Me.TelCountTrigTextBox)
        Me.grpProfileSim.Controls.Add(TelCountAllLabel)
        Me.grpProfileSim.Controls.Add(Me.TelCountAllTextBox)
        Me.grpProfileSim.Controls.Add(StatusByteLabel1)
        Me.grpProfileSim.Controls.Add(Me.StatusByteSendTextBox)
        Me.grpProfileSim.Controls.Add(EnOceanIDLabel)
        Me.grpProfileSim.Controls.Add(Me.EnOceanIDTextBox)
        Me.grpProfileSim.Controls.Add(Me.OrgByteSendTextBox)
        Me.grpProfileSim.Controls.Add(Me.FuncByteSendTextBox)
        Me.grpProfileSim.Controls.Add(Me.TypeByteSendTextBox)
        resources.ApplyResources(Me.grpProfileSim, "grpProfileSim")
        Me.grpProfileSim.Name = "grpProfileSim"
        Me.grpProfileSim.TabStop = False
        '
        'lblSendSmartAck
        '
        resources.ApplyResources(Me.lblSendSmartAck, "lblSendSmartAck")
        Me.lblSendSmartAck.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.SendChannelBindingSource, "HasSmartAck", True))
        Me.lblSendSmartAck.Name = "lblSendSmartAck"
        '
        'lblRegSend
        '
        resources.ApplyResources(Me.lblRegSend, "lblRegSend")
        Me.lblRegSend.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegSend.Name = "lblRegSend"
        '
        'lblRegCTrigSend
        '
        resources.ApplyResources(Me.lblRegCTrigSend, "lblRegCTrigSend")
        Me.lblRegCTrigSend.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegCTrigSend.Name = "lblRegCTrigSend"
        '
        'lblRegCountSend
        '
        resources.ApplyResources(Me.lblRegCountSend, "lblRegCountSend")
        Me.lblRegCountSend.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegCountSend.Name = "lblRegCountSend"
        '
        'lblRegEnSend
        '
        resources.ApplyResources(Me.lblRegEnSend, "lblRegEnSend")
        Me.lblRegEnSend.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegEnSend.Name = "lblRegEnSend"
        '
        'lblRegStSend
        '
        resources.ApplyResources(Me.lblRegStSend, "lblRegStSend")
        Me.lblRegStSend.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegStSend.Name = "lblRegStSend"
        '
        'TelCountTrigLabel
        '
        resources.ApplyResources(TelCountTrigLabel, "TelCountTrigLabel")
        TelCountTrigLabel.Name = "TelCountTrigLabel"
        '
        'TelCountTrigTextBox
        '
        Me.TelCountTrigTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SimulSensorBindingSource, "TelCountTrig", True))
        resources.ApplyResources(Me.TelCountTrigTextBox, "TelCountTrigTextBox")
        Me.TelCountTrigTextBox.Name = "TelCountTrigTextBox"
        Me.TelCountTrigTextBox.ReadOnly = True
        '
        'SimulSensorBindingSource
        '
        Me.SimulSensorBindingSource.DataMember = "SimulSensor"
        Me.SimulSensorBindingSource.DataSource = Me.DtsPelsaFen
        '
        'TelCountAllLabel
        '
        resources.ApplyResources(TelCountAllLabel, "TelCountAllLabel")
        TelCountAllLabel.Name = "TelCountAllLabel"
        '
        'TelCountAllTextBox
        '
        Me.TelCountAllTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SimulSensorBindingSource, "TelCountAll", True))
        resources.ApplyResources(Me.TelCountAllTextBox, "TelCountAllTextBox")
        Me.TelCountAllTextBox.Name = "TelCountAllTextBox"
        Me.TelCountAllTextBox.ReadOnly = True
        '
        'StatusByteLabel1
        '
        resources.ApplyResources(StatusByteLabel1, "StatusByteLabel1")
        StatusByteLabel1.Name = "StatusByteLabel1"
        '
        'StatusByteSendTextBox
        '
        Me.StatusByteSendTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SimulSensorBindingSource, "StatusByte", True))
        resources.ApplyResources(Me.StatusByteSendTextBox, "StatusByteSendTextBox")
        Me.StatusByteSendTextBox.Name = "StatusByteSendTextBox"
        Me.StatusByteSendTextBox.ReadOnly = True
        '
        'EnOceanIDLabel
        '
        resources.ApplyResources(EnOceanIDLabel, "EnOceanIDLabel")
        EnOceanIDLabel.Name = "EnOceanIDLabel"
        '
        'EnOceanIDTextBox
        '
        Me.EnOceanIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SimulSensorBindingSource, "EnOceanID", True))
        resources.ApplyResources(Me.EnOceanIDTextBox, "EnOceanIDTextBox")
        Me.EnOceanIDTextBox.Name = "EnOceanIDTextBox"
        Me.EnOceanIDTextBox.ReadOnly = True
        '
        'OrgByteSendTextBox
        '
        Me.OrgByteSendTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrgByteBindingSource, "OrgByteDisplay", True))
        resources.ApplyResources(Me.OrgByteSendTextBox, "OrgByteSendTextBox")
        Me.OrgByteSendTextBox.Name = "OrgByteSendTextBox"
        '
        'OrgByteBindingSource
        '
        Me.OrgByteBindingSource.DataMember = "OrgByte"
        Me.OrgByteBindingSource.DataSource = Me.DtsPelsaFen
        '
        'FuncByteSendTextBox
        '
        Me.FuncByteSendTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FuncByteBindingSource, "FuncByteDisplay", True))
        resources.ApplyResources(Me.FuncByteSendTextBox, "FuncByteSendTextBox")
        Me.FuncByteSendTextBox.Name = "FuncByteSendTextBox"
        '
        'FuncByteBindingSource
        '
        Me.FuncByteBindingSource.DataMember = "FK_OrgByte_FuncByte"
        Me.FuncByteBindingSource.DataSource = Me.OrgByteBindingSource
        '
        'TypeByteSendTextBox
        '
        Me.TypeByteSendTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProfileBindingSource, "TypeByteDisplay", True))
        resources.ApplyResources(Me.TypeByteSendTextBox, "TypeByteSendTextBox")
        Me.TypeByteSendTextBox.Name = "TypeByteSendTextBox"
        '
        'ProfileBindingSource
        '
        Me.ProfileBindingSource.DataMember = "FK_FuncByte_Profile"
        Me.ProfileBindingSource.DataSource = Me.FuncByteBindingSource
        '
        'ckbButton
        '
        resources.ApplyResources(Me.ckbButton, "ckbButton")
        Me.ckbButton.Name = "ckbButton"
        Me.ckbButton.UseVisualStyleBackColor = True
        '
        'grpSendValue
        '
        Me.grpSendValue.Controls.Add(Me.flpSendData)
        resources.ApplyResources(Me.grpSendValue, "grpSendValue")
        Me.grpSendValue.Name = "grpSendValue"
        Me.grpSendValue.TabStop = False
        '
        'flpSendData
        '
        resources.ApplyResources(Me.flpSendData, "flpSendData")
        Me.flpSendData.Name = "flpSendData"
        '
        'splRec
        '
        resources.ApplyResources(Me.splRec, "splRec")
        Me.splRec.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.splRec.Name = "splRec"
        '
        'splRec.Panel1
        '
        resources.ApplyResources(Me.splRec.Panel1, "splRec.Panel1")
        Me.splRec.Panel1.Controls.Add(Me.ckbPoll)
        Me.splRec.Panel1.Controls.Add(Me.btShowAll)
        Me.splRec.Panel1.Controls.Add(Me.btReadOnce)
        Me.splRec.Panel1.Controls.Add(Me.btWriteConfRec)
        Me.splRec.Panel1.Controls.Add(Me.btEditSensor)
        Me.splRec.Panel1.Controls.Add(Me.ReceiveChannelDataGridView)
        '
        'splRec.Panel2
        '
        Me.splRec.Panel2.Controls.Add(Me.splSensData)
        '
        'ckbPoll
        '
        resources.ApplyResources(Me.ckbPoll, "ckbPoll")
        Me.ckbPoll.Name = "ckbPoll"
        Me.ckbPoll.UseVisualStyleBackColor = True
        '
        'btShowAll
        '
        resources.ApplyResources(Me.btShowAll, "btShowAll")
        Me.btShowAll.Name = "btShowAll"
        Me.btShowAll.UseVisualStyleBackColor = True
        '
        'btReadOnce
        '
        resources.ApplyResources(Me.btReadOnce, "btReadOnce")
        Me.btReadOnce.Name = "btReadOnce"
        Me.btReadOnce.UseVisualStyleBackColor = True
        '
        'btWriteConfRec
        '
        resources.ApplyResources(Me.btWriteConfRec, "btWriteConfRec")
        Me.btWriteConfRec.Name = "btWriteConfRec"
        Me.btWriteConfRec.UseVisualStyleBackColor = True
        '
        'btEditSensor
        '
        resources.ApplyResources(Me.btEditSensor, "btEditSensor")
        Me.btEditSensor.Name = "btEditSensor"
        Me.btEditSensor.UseVisualStyleBackColor = True
        '
        'ReceiveChannelDataGridView
        '
        Me.ReceiveChannelDataGridView.AllowUserToAddRows = False
        Me.ReceiveChannelDataGridView.AllowUserToDeleteRows = False
        Me.ReceiveChannelDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ReceiveChannelDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.ReceiveChannelDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ReceiveChannelDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ChanIDDataGridViewTextBoxColumn, Me.SensorID, Me.ResponseChannelDataGridViewTextBoxColumn})
        Me.ReceiveChannelDataGridView.DataSource = Me.ReceiveChannelBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ReceiveChannelDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.ReceiveChannelDataGridView, "ReceiveChannelDataGridView")
        Me.ReceiveChannelDataGridView.Name = "ReceiveChannelDataGridView"
        Me.ReceiveChannelDataGridView.RowHeadersVisible = False
        Me.ReceiveChannelDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ChanIDDataGridViewTextBoxColumn
        '
        Me.ChanIDDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ChanIDDataGridViewTextBoxColumn.DataPropertyName = "ChanID"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ChanIDDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.ChanIDDataGridViewTextBoxColumn.FillWeight = 50.0!
        resources.ApplyResources(Me.ChanIDDataGridViewTextBoxColumn, "ChanIDDataGridViewTextBoxColumn")
        Me.ChanIDDataGridViewTextBoxColumn.Name = "ChanIDDataGridViewTextBoxColumn"
        Me.ChanIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SensorID
        '
        Me.SensorID.DataPropertyName = "SensorID"
        Me.SensorID.DataSource = Me.SensorBindingSourceDGV
        Me.SensorID.DisplayMember = "EnOceanID"
        Me.SensorID.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.SensorID, "SensorID")
        Me.SensorID.Name = "SensorID"
        Me.SensorID.ReadOnly = True
        Me.SensorID.ValueMember = "SensorID"
        '
        'SensorBindingSourceDGV
        '
        Me.SensorBindingSourceDGV.DataMember = "Sensor"
        Me.SensorBindingSourceDGV.DataSource = Me.DtsPelsaFen
        '
        'ResponseChannelDataGridViewTextBoxColumn
        '
        Me.ResponseChannelDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ResponseChannelDataGridViewTextBoxColumn.DataPropertyName = "ResponseChannel"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ResponseChannelDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.ResponseChannelDataGridViewTextBoxColumn, "ResponseChannelDataGridViewTextBoxColumn")
        Me.ResponseChannelDataGridViewTextBoxColumn.Name = "ResponseChannelDataGridViewTextBoxColumn"
        Me.ResponseChannelDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ResponseChannelDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ReceiveChannelBindingSource
        '
        Me.ReceiveChannelBindingSource.DataMember = "ReceiveChannel"
        Me.ReceiveChannelBindingSource.DataSource = Me.DtsPelsaFen
        '
        'splSensData
        '
        resources.ApplyResources(Me.splSensData, "splSensData")
        Me.splSensData.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.splSensData.Name = "splSensData"
        '
        'splSensData.Panel1
        '
        resources.ApplyResources(Me.splSensData.Panel1, "splSensData.Panel1")
        Me.splSensData.Panel1.Controls.Add(Me.grpRecData)
        Me.splSensData.Panel1.Controls.Add(Me.grpProfile)
        '
        'splSensData.Panel2
        '
        resources.ApplyResources(Me.splSensData.Panel2, "splSensData.Panel2")
        Me.splSensData.Panel2.Controls.Add(Me.grpRecValue)
        '
        'grpRecData
        '
        Me.grpRecData.Controls.Add(Me.lblRecDB)
        Me.grpRecData.Controls.Add(Me.lblRegDtR)
        Me.grpRecData.Controls.Add(Me.lblRegDatRec)
        Me.grpRecData.Controls.Add(Me.flpRec)
        resources.ApplyResources(Me.grpRecData, "grpRecData")
        Me.grpRecData.Name = "grpRecData"
        Me.grpRecData.TabStop = False
        '
        'lblRecDB
        '
        resources.ApplyResources(Me.lblRecDB, "lblRecDB")
        Me.lblRecDB.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRecDB.Name = "lblRecDB"
        '
        'lblRegDtR
        '
        resources.ApplyResources(Me.lblRegDtR, "lblRegDtR")
        Me.lblRegDtR.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegDtR.Name = "lblRegDtR"
        '
        'lblRegDatRec
        '
        resources.ApplyResources(Me.lblRegDatRec, "lblRegDatRec")
        Me.lblRegDatRec.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegDatRec.Name = "lblRegDatRec"
        '
        'flpRec
        '
        resources.ApplyResources(Me.flpRec, "flpRec")
        Me.flpRec.Name = "flpRec"
        '
        'grpProfile
        '
        Me.grpProfile.Controls.Add(Me.lblRecSmartAck)
        Me.grpProfile.Controls.Add(Me.lblRegRec)
        Me.grpProfile.Controls.Add(Me.lblRegTelRec)
        Me.grpProfile.Controls.Add(Me.lblRegStRec)
        Me.grpProfile.Controls.Add(Me.lblRegTimeRec)
        Me.grpProfile.Controls.Add(Me.lblRegEnRec)
        Me.grpProfile.Controls.Add(Me.lblRegManRec)
        Me.grpProfile.Controls.Add(Me.lblRegRSSIRec)
        Me.grpProfile.Controls.Add(Me.lblRegNmbRec)
        Me.grpProfile.Controls.Add(TelCountLabel)
        Me.grpProfile.Controls.Add(Me.TelCountTextBox)
        Me.grpProfile.Controls.Add(NumberTelegrammLabel)
        Me.grpProfile.Controls.Add(Me.NumberTelegrammTextBox)
        Me.grpProfile.Controls.Add(RSSIPegelLabel)
        Me.grpProfile.Controls.Add(Me.RSSIPegelTextBox)
        Me.grpProfile.Controls.Add(ManufactureLabel)
        Me.grpProfile.Controls.Add(Me.ManufactureTextBox)
        Me.grpProfile.Controls.Add(SensorIDLongLabel)
        Me.grpProfile.Controls.Add(Me.SensorIDLongTextBox)
        Me.grpProfile.Controls.Add(ReceivingTimeLabel)
        Me.grpProfile.Controls.Add(Me.ReceivingTimeTextBox)
        Me.grpProfile.Controls.Add(StatusByteLabel)
        Me.grpProfile.Controls.Add(Me.StatusByteTextBox)
        Me.grpProfile.Controls.Add(Me.OrgByteDisplayTextBox)
        Me.grpProfile.Controls.Add(Me.FuncByteDisplayTextBox)
        Me.grpProfile.Controls.Add(Me.TypeByteDisplayTextBox)
        resources.ApplyResources(Me.grpProfile, "grpProfile")
        Me.grpProfile.Name = "grpProfile"
        Me.grpProfile.TabStop = False
        '
        'lblRecSmartAck
        '
        resources.ApplyResources(Me.lblRecSmartAck, "lblRecSmartAck")
        Me.lblRecSmartAck.Name = "lblRecSmartAck"
        '
        'lblRegRec
        '
        resources.ApplyResources(Me.lblRegRec, "lblRegRec")
        Me.lblRegRec.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegRec.Name = "lblRegRec"
        '
        'lblRegTelRec
        '
        resources.ApplyResources(Me.lblRegTelRec, "lblRegTelRec")
        Me.lblRegTelRec.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegTelRec.Name = "lblRegTelRec"
        '
        'lblRegStRec
        '
        resources.ApplyResources(Me.lblRegStRec, "lblRegStRec")
        Me.lblRegStRec.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegStRec.Name = "lblRegStRec"
        '
        'lblRegTimeRec
        '
        resources.ApplyResources(Me.lblRegTimeRec, "lblRegTimeRec")
        Me.lblRegTimeRec.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegTimeRec.Name = "lblRegTimeRec"
        '
        'lblRegEnRec
        '
        resources.ApplyResources(Me.lblRegEnRec, "lblRegEnRec")
        Me.lblRegEnRec.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegEnRec.Name = "lblRegEnRec"
        '
        'lblRegManRec
        '
        resources.ApplyResources(Me.lblRegManRec, "lblRegManRec")
        Me.lblRegManRec.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegManRec.Name = "lblRegManRec"
        '
        'lblRegRSSIRec
        '
        resources.ApplyResources(Me.lblRegRSSIRec, "lblRegRSSIRec")
        Me.lblRegRSSIRec.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegRSSIRec.Name = "lblRegRSSIRec"
        '
        'lblRegNmbRec
        '
        resources.ApplyResources(Me.lblRegNmbRec, "lblRegNmbRec")
        Me.lblRegNmbRec.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegNmbRec.Name = "lblRegNmbRec"
        '
        'TelCountLabel
        '
        resources.ApplyResources(TelCountLabel, "TelCountLabel")
        TelCountLabel.Name = "TelCountLabel"
        '
        'TelCountTextBox
        '
        Me.TelCountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SensorBindingSource, "TelCount", True))
        resources.ApplyResources(Me.TelCountTextBox, "TelCountTextBox")
        Me.TelCountTextBox.Name = "TelCountTextBox"
        Me.TelCountTextBox.ReadOnly = True
        '
        'SensorBindingSource
        '
        Me.SensorBindingSource.DataMember = "Sensor"
        Me.SensorBindingSource.DataSource = Me.DtsPelsaFen
        '
        'NumberTelegrammLabel
        '
        resources.ApplyResources(NumberTelegrammLabel, "NumberTelegrammLabel")
        NumberTelegrammLabel.Name = "NumberTelegrammLabel"
        '
        'NumberTelegrammTextBox
        '
        Me.NumberTelegrammTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SensorBindingSource, "NumberTelegramm", True))
        resources.ApplyResources(Me.NumberTelegrammTextBox, "NumberTelegrammTextBox")
        Me.NumberTelegrammTextBox.Name = "NumberTelegrammTextBox"
        Me.NumberTelegrammTextBox.ReadOnly = True
        '
        'RSSIPegelLabel
        '
        resources.ApplyResources(RSSIPegelLabel, "RSSIPegelLabel")
        RSSIPegelLabel.Name = "RSSIPegelLabel"
        '
        'RSSIPegelTextBox
        '
        Me.RSSIPegelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SensorBindingSource, "RSSIPegel", True))
        resources.ApplyResources(Me.RSSIPegelTextBox, "RSSIPegelTextBox")
        Me.RSSIPegelTextBox.Name = "RSSIPegelTextBox"
        Me.RSSIPegelTextBox.ReadOnly = True
        '
        'ManufactureLabel
        '
        resources.ApplyResources(ManufactureLabel, "ManufactureLabel")
        ManufactureLabel.Name = "ManufactureLabel"
        '
        'ManufactureTextBox
        '
        Me.ManufactureTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SensorBindingSource, "ManuDisplay", True))
        resources.ApplyResources(Me.ManufactureTextBox, "ManufactureTextBox")
        Me.ManufactureTextBox.Name = "ManufactureTextBox"
        Me.ManufactureTextBox.ReadOnly = True
        '
        'SensorIDLongLabel
        '
        resources.ApplyResources(SensorIDLongLabel, "SensorIDLongLabel")
        SensorIDLongLabel.Name = "SensorIDLongLabel"
        '
        'SensorIDLongTextBox
        '
        Me.SensorIDLongTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SensorBindingSource, "EnOceanID", True))
        resources.ApplyResources(Me.SensorIDLongTextBox, "SensorIDLongTextBox")
        Me.SensorIDLongTextBox.Name = "SensorIDLongTextBox"
        Me.SensorIDLongTextBox.ReadOnly = True
        '
        'ReceivingTimeLabel
        '
        resources.ApplyResources(ReceivingTimeLabel, "ReceivingTimeLabel")
        ReceivingTimeLabel.Name = "ReceivingTimeLabel"
        '
        'ReceivingTimeTextBox
        '
        Me.ReceivingTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SensorBindingSource, "ReceivingTime", True))
        resources.ApplyResources(Me.ReceivingTimeTextBox, "ReceivingTimeTextBox")
        Me.ReceivingTimeTextBox.Name = "ReceivingTimeTextBox"
        Me.ReceivingTimeTextBox.ReadOnly = True
        '
        'StatusByteLabel
        '
        resources.ApplyResources(StatusByteLabel, "StatusByteLabel")
        StatusByteLabel.Name = "StatusByteLabel"
        '
        'StatusByteTextBox
        '
        Me.StatusByteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SensorBindingSource, "StatusByte", True))
        resources.ApplyResources(Me.StatusByteTextBox, "StatusByteTextBox")
        Me.StatusByteTextBox.Name = "StatusByteTextBox"
        Me.StatusByteTextBox.ReadOnly = True
        '
        'OrgByteDisplayTextBox
        '
        Me.OrgByteDisplayTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrgByteBindingSource, "OrgByteDisplay", True))
        resources.ApplyResources(Me.OrgByteDisplayTextBox, "OrgByteDisplayTextBox")
        Me.OrgByteDisplayTextBox.Name = "OrgByteDisplayTextBox"
        Me.OrgByteDisplayTextBox.ReadOnly = True
        '
        'FuncByteDisplayTextBox
        '
        Me.FuncByteDisplayTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FuncByteBindingSource, "FuncByteDisplay", True))
        resources.ApplyResources(Me.FuncByteDisplayTextBox, "FuncByteDisplayTextBox")
        Me.FuncByteDisplayTextBox.Name = "FuncByteDisplayTextBox"
        Me.FuncByteDisplayTextBox.ReadOnly = True
        '
        'TypeByteDisplayTextBox
        '
        Me.TypeByteDisplayTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProfileBindingSource, "TypeByteDisplay", True))
        resources.ApplyResources(Me.TypeByteDisplayTextBox, "TypeByteDisplayTextBox")
        Me.TypeByteDisplayTextBox.Name = "TypeByteDisplayTextBox"
        Me.TypeByteDisplayTextBox.ReadOnly = True
        '
        'grpRecValue
        '
        Me.grpRecValue.Controls.Add(Me.flpRecData)
        resources.ApplyResources(Me.grpRecValue, "grpRecValue")
        Me.grpRecValue.Name = "grpRecValue"
        Me.grpRecValue.TabStop = False
        '
        'flpRecData
        '
        resources.ApplyResources(Me.flpRecData, "flpRecData")
        Me.flpRecData.Name = "flpRecData"
        '
        'splAct
        '
        resources.ApplyResources(Me.splAct, "splAct")
        Me.splAct.Name = "splAct"
        '
        'splAct.Panel1
        '
        resources.ApplyResources(Me.splAct.Panel1, "splAct.Panel1")
        Me.splAct.Panel1.Controls.Add(Me.btShowAllAct)
        Me.splAct.Panel1.Controls.Add(Me.ckbPollAct)
        Me.splAct.Panel1.Controls.Add(Me.btEditAct)
        Me.splAct.Panel1.Controls.Add(Me.btTeachInAct)
        Me.splAct.Panel1.Controls.Add(Me.btSendAct)
        Me.splAct.Panel1.Controls.Add(Me.btReadOnceAct)
        Me.splAct.Panel1.Controls.Add(Me.ActuatorChannelDataGridView)
        '
        'splAct.Panel2
        '
        Me.splAct.Panel2.Controls.Add(Me.splTransData)
        '
        'btShowAllAct
        '
        resources.ApplyResources(Me.btShowAllAct, "btShowAllAct")
        Me.btShowAllAct.Name = "btShowAllAct"
        Me.btShowAllAct.UseVisualStyleBackColor = True
        '
        'ckbPollAct
        '
        resources.ApplyResources(Me.ckbPollAct, "ckbPollAct")
        Me.ckbPollAct.Name = "ckbPollAct"
        Me.ckbPollAct.UseVisualStyleBackColor = True
        '
        'btEditAct
        '
        resources.ApplyResources(Me.btEditAct, "btEditAct")
        Me.btEditAct.Name = "btEditAct"
        Me.btEditAct.UseVisualStyleBackColor = True
        '
        'btTeachInAct
        '
        resources.ApplyResources(Me.btTeachInAct, "btTeachInAct")
        Me.btTeachInAct.Name = "btTeachInAct"
        Me.btTeachInAct.UseVisualStyleBackColor = True
        '
        'btSendAct
        '
        resources.ApplyResources(Me.btSendAct, "btSendAct")
        Me.btSendAct.Name = "btSendAct"
        Me.btSendAct.UseVisualStyleBackColor = True
        '
        'btReadOnceAct
        '
        resources.ApplyResources(Me.btReadOnceAct, "btReadOnceAct")
        Me.btReadOnceAct.Name = "btReadOnceAct"
        Me.btReadOnceAct.UseVisualStyleBackColor = True
        '
        'ActuatorChannelDataGridView
        '
        Me.ActuatorChannelDataGridView.AllowUserToAddRows = False
        Me.ActuatorChannelDataGridView.AllowUserToDeleteRows = False
        Me.ActuatorChannelDataGridView.AutoGenerateColumns = False
        Me.ActuatorChannelDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ActuatorChannelDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.TransceiverID})
        Me.ActuatorChannelDataGridView.DataSource = Me.ActuatorChannelBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ActuatorChannelDataGridView.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.ActuatorChannelDataGridView, "ActuatorChannelDataGridView")
        Me.ActuatorChannelDataGridView.Name = "ActuatorChannelDataGridView"
        Me.ActuatorChannelDataGridView.RowHeadersVisible = False
        Me.ActuatorChannelDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ChanID"
        Me.DataGridViewTextBoxColumn9.FillWeight = 50.0!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn9, "DataGridViewTextBoxColumn9")
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'TransceiverID
        '
        Me.TransceiverID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TransceiverID.DataPropertyName = "TransceiverID"
        Me.TransceiverID.DataSource = Me.TransceiverBindingSourceDGV
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TransceiverID.DefaultCellStyle = DataGridViewCellStyle9
        Me.TransceiverID.DisplayMember = "EnoceanID"
        Me.TransceiverID.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.TransceiverID, "TransceiverID")
        Me.TransceiverID.Name = "TransceiverID"
        Me.TransceiverID.ReadOnly = True
        Me.TransceiverID.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TransceiverID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.TransceiverID.ValueMember = "TransceiverID"
        '
        'TransceiverBindingSourceDGV
        '
        Me.TransceiverBindingSourceDGV.DataMember = "Transceiver"
        Me.TransceiverBindingSourceDGV.DataSource = Me.DtsPelsaFen
        '
        'ActuatorChannelBindingSource
        '
        Me.ActuatorChannelBindingSource.DataMember = "ActuatorChannel"
        Me.ActuatorChannelBindingSource.DataSource = Me.DtsPelsaFen
        '
        'splTransData
        '
        resources.ApplyResources(Me.splTransData, "splTransData")
        Me.splTransData.Name = "splTransData"
        '
        'splTransData.Panel1
        '
        resources.ApplyResources(Me.splTransData.Panel1, "splTransData.Panel1")
        Me.splTransData.Panel1.Controls.Add(Me.GroupBox2)
        '
        'splTransData.Panel2
        '
        resources.ApplyResources(Me.splTransData.Panel2, "splTransData.Panel2")
        Me.splTransData.Panel2.Controls.Add(Me.grpActRead)
        Me.splTransData.Panel2.Controls.Add(Me.SetPositionNumericUpDown)
        Me.splTransData.Panel2.Controls.Add(SetPositionLabel)
        Me.splTransData.Panel2.Controls.Add(Me.grpActSet)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblRegAct)
        Me.GroupBox2.Controls.Add(Me.lblRegRecTAct)
        Me.GroupBox2.Controls.Add(Me.lblRegEnAct)
        Me.GroupBox2.Controls.Add(Me.lblRegManAct)
        Me.GroupBox2.Controls.Add(Me.lblRegRSSIAct)
        Me.GroupBox2.Controls.Add(Label2)
        Me.GroupBox2.Controls.Add(Me.tbRSSIAct)
        Me.GroupBox2.Controls.Add(Label3)
        Me.GroupBox2.Controls.Add(Me.tbManuAct)
        Me.GroupBox2.Controls.Add(Label4)
        Me.GroupBox2.Controls.Add(Me.tbEnOcAct)
        Me.GroupBox2.Controls.Add(Label5)
        Me.GroupBox2.Controls.Add(Me.tbRecTimeAct)
        Me.GroupBox2.Controls.Add(Me.tbOrgAct)
        Me.GroupBox2.Controls.Add(Me.tbFuncAct)
        Me.GroupBox2.Controls.Add(Me.tbTypeAct)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'lblRegAct
        '
        resources.ApplyResources(Me.lblRegAct, "lblRegAct")
        Me.lblRegAct.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegAct.Name = "lblRegAct"
        '
        'lblRegRecTAct
        '
        resources.ApplyResources(Me.lblRegRecTAct, "lblRegRecTAct")
        Me.lblRegRecTAct.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegRecTAct.Name = "lblRegRecTAct"
        '
        'lblRegEnAct
        '
        resources.ApplyResources(Me.lblRegEnAct, "lblRegEnAct")
        Me.lblRegEnAct.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegEnAct.Name = "lblRegEnAct"
        '
        'lblRegManAct
        '
        resources.ApplyResources(Me.lblRegManAct, "lblRegManAct")
        Me.lblRegManAct.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegManAct.Name = "lblRegManAct"
        '
        'lblRegRSSIAct
        '
        resources.ApplyResources(Me.lblRegRSSIAct, "lblRegRSSIAct")
        Me.lblRegRSSIAct.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegRSSIAct.Name = "lblRegRSSIAct"
        '
        'Label2
        '
        resources.ApplyResources(Label2, "Label2")
        Label2.Name = "Label2"
        '
        'tbRSSIAct
        '
        Me.tbRSSIAct.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransceiverBindingSource, "RSSIPegel", True))
        resources.ApplyResources(Me.tbRSSIAct, "tbRSSIAct")
        Me.tbRSSIAct.Name = "tbRSSIAct"
        Me.tbRSSIAct.ReadOnly = True
        '
        'TransceiverBindingSource
        '
        Me.TransceiverBindingSource.DataMember = "Transceiver"
        Me.TransceiverBindingSource.DataSource = Me.DtsPelsaFen
        '
        'Label3
        '
        resources.ApplyResources(Label3, "Label3")
        Label3.Name = "Label3"
        '
        'tbManuAct
        '
        Me.tbManuAct.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransceiverBindingSource, "ManuDisplay", True))
        resources.ApplyResources(Me.tbManuAct, "tbManuAct")
        Me.tbManuAct.Name = "tbManuAct"
        Me.tbManuAct.ReadOnly = True
        '
        'Label4
        '
        resources.ApplyResources(Label4, "Label4")
        Label4.Name = "Label4"
        '
        'tbEnOcAct
        '
        Me.tbEnOcAct.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransceiverBindingSource, "EnoceanID", True))
        resources.ApplyResources(Me.tbEnOcAct, "tbEnOcAct")
        Me.tbEnOcAct.Name = "tbEnOcAct"
        Me.tbEnOcAct.ReadOnly = True
        '
        'Label5
        '
        resources.ApplyResources(Label5, "Label5")
        Label5.Name = "Label5"
        '
        'tbRecTimeAct
        '
        Me.tbRecTimeAct.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransceiverBindingSource, "ReceivingTime", True))
        resources.ApplyResources(Me.tbRecTimeAct, "tbRecTimeAct")
        Me.tbRecTimeAct.Name = "tbRecTimeAct"
        Me.tbRecTimeAct.ReadOnly = True
        '
        'tbOrgAct
        '
        Me.tbOrgAct.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OrgByteBindingSource, "OrgByteDisplay", True))
        resources.ApplyResources(Me.tbOrgAct, "tbOrgAct")
        Me.tbOrgAct.Name = "tbOrgAct"
        Me.tbOrgAct.ReadOnly = True
        '
        'tbFuncAct
        '
        Me.tbFuncAct.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FuncByteBindingSource, "FuncByteDisplay", True))
        resources.ApplyResources(Me.tbFuncAct, "tbFuncAct")
        Me.tbFuncAct.Name = "tbFuncAct"
        Me.tbFuncAct.ReadOnly = True
        '
        'tbTypeAct
        '
        Me.tbTypeAct.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProfileBindingSource, "TypeByteDisplay", True))
        resources.ApplyResources(Me.tbTypeAct, "tbTypeAct")
        Me.tbTypeAct.Name = "tbTypeAct"
        Me.tbTypeAct.ReadOnly = True
        '
        'grpActRead
        '
        Me.grpActRead.Controls.Add(ErrorStatusIDLabel)
        Me.grpActRead.Controls.Add(Me.ErrorStatusComboBox)
        Me.grpActRead.Controls.Add(WindowStatusLabel)
        Me.grpActRead.Controls.Add(Me.WindowStatusComboBox)
        Me.grpActRead.Controls.Add(BatteryStatusLabel)
        Me.grpActRead.Controls.Add(Me.BatteryStatusComboBox)
        Me.grpActRead.Controls.Add(TemperatureLabel)
        Me.grpActRead.Controls.Add(Me.TemperatureTextBox)
        resources.ApplyResources(Me.grpActRead, "grpActRead")
        Me.grpActRead.Name = "grpActRead"
        Me.grpActRead.TabStop = False
        '
        'ErrorStatusIDLabel
        '
        resources.ApplyResources(ErrorStatusIDLabel, "ErrorStatusIDLabel")
        ErrorStatusIDLabel.Name = "ErrorStatusIDLabel"
        '
        'ErrorStatusComboBox
        '
        Me.ErrorStatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TransceiverBindingSource, "ErrorStatusID", True))
        Me.ErrorStatusComboBox.DataSource = Me.ErrorStatusBindingSource
        Me.ErrorStatusComboBox.DisplayMember = "ErrorStatusTitle"
        Me.ErrorStatusComboBox.FormattingEnabled = True
        resources.ApplyResources(Me.ErrorStatusComboBox, "ErrorStatusComboBox")
        Me.ErrorStatusComboBox.Name = "ErrorStatusComboBox"
        Me.ErrorStatusComboBox.ValueMember = "ErrorStatusID"
        '
        'ErrorStatusBindingSource
        '
        Me.ErrorStatusBindingSource.DataMember = "ErrorStatus"
        Me.ErrorStatusBindingSource.DataSource = Me.DtsPelsaFen
        '
        'WindowStatusLabel
        '
        resources.ApplyResources(WindowStatusLabel, "WindowStatusLabel")
        WindowStatusLabel.Name = "WindowStatusLabel"
        '
        'WindowStatusComboBox
        '
        Me.WindowStatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TransceiverBindingSource, "WindowStatusID", True))
        Me.WindowStatusComboBox.DataSource = Me.WindowStatusBindingSource
        Me.WindowStatusComboBox.DisplayMember = "WindowStatusTitle"
        Me.WindowStatusComboBox.FormattingEnabled = True
        resources.ApplyResources(Me.WindowStatusComboBox, "WindowStatusComboBox")
        Me.WindowStatusComboBox.Name = "WindowStatusComboBox"
        Me.WindowStatusComboBox.ValueMember = "WindowStatusID"
        '
        'WindowStatusBindingSource
        '
        Me.WindowStatusBindingSource.DataMember = "WindowStatus"
        Me.WindowStatusBindingSource.DataSource = Me.DtsPelsaFen
        '
        'BatteryStatusLabel
        '
        resources.ApplyResources(BatteryStatusLabel, "BatteryStatusLabel")
        BatteryStatusLabel.Name = "BatteryStatusLabel"
        '
        'BatteryStatusComboBox
        '
        Me.BatteryStatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TransceiverBindingSource, "BatteryStatusID", True))
        Me.BatteryStatusComboBox.DataSource = Me.BatteryStatusBindingSource
        Me.BatteryStatusComboBox.DisplayMember = "BatteryStatusTitle"
        Me.BatteryStatusComboBox.FormattingEnabled = True
        resources.ApplyResources(Me.BatteryStatusComboBox, "BatteryStatusComboBox")
        Me.BatteryStatusComboBox.Name = "BatteryStatusComboBox"
        Me.BatteryStatusComboBox.ValueMember = "BatteryStatusID"
        '
        'BatteryStatusBindingSource
        '
        Me.BatteryStatusBindingSource.DataMember = "BatteryStatus"
        Me.BatteryStatusBindingSource.DataSource = Me.DtsPelsaFen
        '
        'TemperatureLabel
        '
        resources.ApplyResources(TemperatureLabel, "TemperatureLabel")
        TemperatureLabel.Name = "TemperatureLabel"
        '
        'TemperatureTextBox
        '
        Me.TemperatureTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TransceiverBindingSource, "TempDisplay", True))
        resources.ApplyResources(Me.TemperatureTextBox, "TemperatureTextBox")
        Me.TemperatureTextBox.Name = "TemperatureTextBox"
        Me.TemperatureTextBox.ReadOnly = True
        '
        'SetPositionNumericUpDown
        '
        Me.SetPositionNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TransceiverBindingSource, "SetPosition", True))
        resources.ApplyResources(Me.SetPositionNumericUpDown, "SetPositionNumericUpDown")
        Me.SetPositionNumericUpDown.Name = "SetPositionNumericUpDown"
        '
        'SetPositionLabel
        '
        resources.ApplyResources(SetPositionLabel, "SetPositionLabel")
        SetPositionLabel.Name = "SetPositionLabel"
        '
        'grpActSet
        '
        Me.grpActSet.Controls.Add(FlagTitleLabel)
        Me.grpActSet.Controls.Add(Me.FlagTitleComboBox)
        resources.ApplyResources(Me.grpActSet, "grpActSet")
        Me.grpActSet.Name = "grpActSet"
        Me.grpActSet.TabStop = False
        '
        'FlagTitleLabel
        '
        resources.ApplyResources(FlagTitleLabel, "FlagTitleLabel")
        FlagTitleLabel.Name = "FlagTitleLabel"
        '
        'FlagTitleComboBox
        '
        Me.FlagTitleComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TransceiverBindingSource, "ServiceFlagsID", True))
        Me.FlagTitleComboBox.DataSource = Me.ServiceFlagsBindingSource
        Me.FlagTitleComboBox.DisplayMember = "FlagTitle"
        Me.FlagTitleComboBox.FormattingEnabled = True
        resources.ApplyResources(Me.FlagTitleComboBox, "FlagTitleComboBox")
        Me.FlagTitleComboBox.Name = "FlagTitleComboBox"
        Me.FlagTitleComboBox.ValueMember = "ServiceFlagID"
        '
        'ServiceFlagsBindingSource
        '
        Me.ServiceFlagsBindingSource.DataMember = "ServiceFlags"
        Me.ServiceFlagsBindingSource.DataSource = Me.DtsPelsaFen
        '
        'Label10
        '
        resources.ApplyResources(Label10, "Label10")
        Label10.Name = "Label10"
        '
        'Label12
        '
        resources.ApplyResources(Label12, "Label12")
        Label12.Name = "Label12"
        '
        'Label14
        '
        resources.ApplyResources(Label14, "Label14")
        Label14.Name = "Label14"
        '
        'tbCounterStored
        '
        resources.ApplyResources(tbCounterStored, "tbCounterStored")
        tbCounterStored.Name = "tbCounterStored"
        '
        'Label17
        '
        resources.ApplyResources(Label17, "Label17")
        Label17.Name = "Label17"
        '
        'Label18
        '
        resources.ApplyResources(Label18, "Label18")
        Label18.Name = "Label18"
        '
        'Label9
        '
        resources.ApplyResources(Label9, "Label9")
        Label9.Name = "Label9"
        '
        'Label11
        '
        resources.ApplyResources(Label11, "Label11")
        Label11.Name = "Label11"
        '
        'lblTxCounterTrig
        '
        resources.ApplyResources(lblTxCounterTrig, "lblTxCounterTrig")
        lblTxCounterTrig.Name = "lblTxCounterTrig"
        '
        'Label8
        '
        resources.ApplyResources(Label8, "Label8")
        Label8.Name = "Label8"
        '
        'Label15
        '
        resources.ApplyResources(Label15, "Label15")
        Label15.Name = "Label15"
        '
        'Label13
        '
        resources.ApplyResources(Label13, "Label13")
        Label13.Name = "Label13"
        '
        'DataColumn1Label
        '
        resources.ApplyResources(DataColumn1Label, "DataColumn1Label")
        DataColumn1Label.Name = "DataColumn1Label"
        '
        'Label7
        '
        resources.ApplyResources(Label7, "Label7")
        Label7.Name = "Label7"
        '
        'splTab
        '
        Me.splTab.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.splTab.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.splTab, "splTab")
        Me.splTab.Name = "splTab"
        '
        'splTab.Panel1
        '
        Me.splTab.Panel1.Controls.Add(Me.tvFrame)
        '
        'splTab.Panel2
        '
        Me.splTab.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.splTab.Panel2.Controls.Add(Me.TabControl1)
        '
        'tvFrame
        '
        Me.tvFrame.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.tvFrame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.tvFrame, "tvFrame")
        Me.tvFrame.ForeColor = System.Drawing.SystemColors.GrayText
        Me.tvFrame.FullRowSelect = True
        Me.tvFrame.HideSelection = False
        Me.tvFrame.Name = "tvFrame"
        Me.tvFrame.Nodes.AddRange(New System.Windows.Forms.TreeNode() {CType(resources.GetObject("tvFrame.Nodes"), System.Windows.Forms.TreeNode), CType(resources.GetObject("tvFrame.Nodes1"), System.Windows.Forms.TreeNode), CType(resources.GetObject("tvFrame.Nodes2"), System.Windows.Forms.TreeNode), CType(resources.GetObject("tvFrame.Nodes3"), System.Windows.Forms.TreeNode)})
        Me.tvFrame.ShowLines = False
        Me.tvFrame.TabControl = Nothing
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Common)
        Me.TabControl1.Controls.Add(Me.Receive)
        Me.TabControl1.Controls.Add(Me.Send)
        Me.TabControl1.Controls.Add(Me.Actuator)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'Common
        '
        Me.Common.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Common.Controls.Add(Me.lblRegCom2)
        Me.Common.Controls.Add(Me.lblRegCom)
        Me.Common.Controls.Add(Me.pbWaves)
        Me.Common.Controls.Add(Me.pbArrows)
        Me.Common.Controls.Add(Me.pbModbus)
        Me.Common.Controls.Add(Me.pbSTC)
        Me.Common.Controls.Add(Me.pbEnOcean)
        Me.Common.Controls.Add(Me.tlpInfo)
        resources.ApplyResources(Me.Common, "Common")
        Me.Common.Name = "Common"
        '
        'lblRegCom2
        '
        resources.ApplyResources(Me.lblRegCom2, "lblRegCom2")
        Me.lblRegCom2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegCom2.Name = "lblRegCom2"
        '
        'lblRegCom
        '
        resources.ApplyResources(Me.lblRegCom, "lblRegCom")
        Me.lblRegCom.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegCom.Name = "lblRegCom"
        '
        'pbWaves
        '
        Me.pbWaves.Image = My.Resources.Resources._0_wellen
        resources.ApplyResources(Me.pbWaves, "pbWaves")
        Me.pbWaves.Name = "pbWaves"
        Me.pbWaves.TabStop = False
        '
        'pbArrows
        '
        Me.pbArrows.Image = My.Resources.Resources._0_linien
        resources.ApplyResources(Me.pbArrows, "pbArrows")
        Me.pbArrows.Name = "pbArrows"
        Me.pbArrows.TabStop = False
        '
        'pbModbus
        '
        Me.pbModbus.Image = My.Resources.Resources.modbus_logo
        resources.ApplyResources(Me.pbModbus, "pbModbus")
        Me.pbModbus.Name = "pbModbus"
        Me.pbModbus.TabStop = False
        '
        'pbSTC
        '
        Me.pbSTC.Image = My.Resources.Resources.stc65Trans
        resources.ApplyResources(Me.pbSTC, "pbSTC")
        Me.pbSTC.Name = "pbSTC"
        Me.pbSTC.TabStop = False
        '
        'pbEnOcean
        '
        Me.pbEnOcean.Image = My.Resources.Resources.enoceanTrans
        resources.ApplyResources(Me.pbEnOcean, "pbEnOcean")
        Me.pbEnOcean.Name = "pbEnOcean"
        Me.pbEnOcean.TabStop = False
        '
        'tlpInfo
        '
        resources.ApplyResources(Me.tlpInfo, "tlpInfo")
        Me.tlpInfo.Controls.Add(Me.lblRegFWCom, 2, 0)
        Me.tlpInfo.Controls.Add(Me.tbMinResp, 4, 3)
        Me.tlpInfo.Controls.Add(Me.cbRepeat, 4, 0)
        Me.tlpInfo.Controls.Add(Label10, 0, 0)
        Me.tlpInfo.Controls.Add(Me.tbFirmware, 1, 0)
        Me.tlpInfo.Controls.Add(Label12, 3, 0)
        Me.tlpInfo.Controls.Add(Label14, 3, 1)
        Me.tlpInfo.Controls.Add(Me.ckbResetCoil, 4, 1)
        Me.tlpInfo.Controls.Add(tbCounterStored, 0, 5)
        Me.tlpInfo.Controls.Add(Me.tbRxTelStored, 1, 5)
        Me.tlpInfo.Controls.Add(Label17, 0, 4)
        Me.tlpInfo.Controls.Add(Me.tbRxTelCount, 1, 4)
        Me.tlpInfo.Controls.Add(Label18, 0, 3)
        Me.tlpInfo.Controls.Add(Me.tbOpTime, 1, 3)
        Me.tlpInfo.Controls.Add(Label9, 0, 2)
        Me.tlpInfo.Controls.Add(Me.tbBaseID, 1, 2)
        Me.tlpInfo.Controls.Add(Label11, 0, 1)
        Me.tlpInfo.Controls.Add(Me.tbDevCoding, 1, 1)
        Me.tlpInfo.Controls.Add(Me.tbTxTelCountTrig, 4, 5)
        Me.tlpInfo.Controls.Add(lblTxCounterTrig, 3, 5)
        Me.tlpInfo.Controls.Add(Label8, 3, 4)
        Me.tlpInfo.Controls.Add(Me.tbTxTelCount, 4, 4)
        Me.tlpInfo.Controls.Add(Label15, 3, 2)
        Me.tlpInfo.Controls.Add(Me.nudTimeout, 4, 2)
        Me.tlpInfo.Controls.Add(Label13, 3, 3)
        Me.tlpInfo.Controls.Add(Me.lblRegDevCom, 2, 1)
        Me.tlpInfo.Controls.Add(Me.lblRegEnOcCom, 2, 2)
        Me.tlpInfo.Controls.Add(Me.lblRegOpCom, 2, 3)
        Me.tlpInfo.Controls.Add(Me.lblRegRxCom, 2, 4)
        Me.tlpInfo.Controls.Add(Me.lblRegRxStCom, 2, 5)
        Me.tlpInfo.Controls.Add(Me.btWriteInfo, 6, 1)
        Me.tlpInfo.Controls.Add(Me.lblRegRepCom, 5, 0)
        Me.tlpInfo.Controls.Add(Me.lblRegResCom, 5, 1)
        Me.tlpInfo.Controls.Add(Me.lblRegMinCom, 5, 3)
        Me.tlpInfo.Controls.Add(Me.lblRegTxCom, 5, 4)
        Me.tlpInfo.Controls.Add(Me.lblRegTxTrigCom, 5, 5)
        Me.tlpInfo.Controls.Add(Me.ckbPollInfo, 6, 2)
        Me.tlpInfo.Controls.Add(Me.btReadInfo, 6, 0)
        Me.tlpInfo.Controls.Add(Me.tbSmartAckNumber, 4, 6)
        Me.tlpInfo.Controls.Add(Me.lblRegSmartAckNumber, 5, 6)
        Me.tlpInfo.Controls.Add(Me.tbChipID, 1, 6)
        Me.tlpInfo.Controls.Add(Me.lblRegChipID, 2, 6)
        Me.tlpInfo.Controls.Add(Me.lblSmartAckNumber, 3, 6)
        Me.tlpInfo.Controls.Add(Me.lblChipID, 0, 6)
        Me.tlpInfo.Name = "tlpInfo"
        '
        'lblRegFWCom
        '
        resources.ApplyResources(Me.lblRegFWCom, "lblRegFWCom")
        Me.lblRegFWCom.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegFWCom.Name = "lblRegFWCom"
        '
        'tbMinResp
        '
        resources.ApplyResources(Me.tbMinResp, "tbMinResp")
        Me.tbMinResp.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "MinResponseTime", True))
        Me.tbMinResp.Name = "tbMinResp"
        '
        'InfoBindingSource
        '
        Me.InfoBindingSource.DataMember = "Info"
        Me.InfoBindingSource.DataSource = Me.DtsPelsaFen
        '
        'cbRepeat
        '
        resources.ApplyResources(Me.cbRepeat, "cbRepeat")
        Me.cbRepeat.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.InfoBindingSource, "RepeaterID", True))
        Me.cbRepeat.DataSource = Me.RepeaterBindingSource
        Me.cbRepeat.DisplayMember = "RepeaterLevel"
        Me.cbRepeat.FormattingEnabled = True
        Me.cbRepeat.Name = "cbRepeat"
        Me.cbRepeat.ValueMember = "RepeaterID"
        '
        'RepeaterBindingSource
        '
        Me.RepeaterBindingSource.DataMember = "Repeater"
        Me.RepeaterBindingSource.DataSource = Me.DtsPelsaFen
        '
        'tbFirmware
        '
        resources.ApplyResources(Me.tbFirmware, "tbFirmware")
        Me.tbFirmware.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbFirmware.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbFirmware.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "FirmwareVersion", True))
        Me.tbFirmware.Name = "tbFirmware"
        Me.tbFirmware.ReadOnly = True
        '
        'ckbResetCoil
        '
        resources.ApplyResources(Me.ckbResetCoil, "ckbResetCoil")
        Me.ckbResetCoil.Name = "ckbResetCoil"
        Me.ckbResetCoil.UseVisualStyleBackColor = True
        '
        'tbRxTelStored
        '
        resources.ApplyResources(Me.tbRxTelStored, "tbRxTelStored")
        Me.tbRxTelStored.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbRxTelStored.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbRxTelStored.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "TelegramCounterStoredIDs", True))
        Me.tbRxTelStored.Name = "tbRxTelStored"
        Me.tbRxTelStored.ReadOnly = True
        '
        'tbRxTelCount
        '
        resources.ApplyResources(Me.tbRxTelCount, "tbRxTelCount")
        Me.tbRxTelCount.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbRxTelCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbRxTelCount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "TelegramCounterAllIDs", True))
        Me.tbRxTelCount.Name = "tbRxTelCount"
        Me.tbRxTelCount.ReadOnly = True
        '
        'tbOpTime
        '
        resources.ApplyResources(Me.tbOpTime, "tbOpTime")
        Me.tbOpTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbOpTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbOpTime.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "OperatingTimeSinceReset", True))
        Me.tbOpTime.Name = "tbOpTime"
        Me.tbOpTime.ReadOnly = True
        '
        'tbBaseID
        '
        resources.ApplyResources(Me.tbBaseID, "tbBaseID")
        Me.tbBaseID.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbBaseID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbBaseID.Name = "tbBaseID"
        Me.tbBaseID.ReadOnly = True
        '
        'tbDevCoding
        '
        resources.ApplyResources(Me.tbDevCoding, "tbDevCoding")
        Me.tbDevCoding.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbDevCoding.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbDevCoding.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "DeviceCoding", True))
        Me.tbDevCoding.Name = "tbDevCoding"
        Me.tbDevCoding.ReadOnly = True
        '
        'tbTxTelCountTrig
        '
        resources.ApplyResources(Me.tbTxTelCountTrig, "tbTxTelCountTrig")
        Me.tbTxTelCountTrig.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbTxTelCountTrig.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTxTelCountTrig.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "TxTelegramCounterTrigg", True))
        Me.tbTxTelCountTrig.Name = "tbTxTelCountTrig"
        Me.tbTxTelCountTrig.ReadOnly = True
        '
        'tbTxTelCount
        '
        resources.ApplyResources(Me.tbTxTelCount, "tbTxTelCount")
        Me.tbTxTelCount.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbTxTelCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbTxTelCount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "TxTelegramCounterAll", True))
        Me.tbTxTelCount.Name = "tbTxTelCount"
        Me.tbTxTelCount.ReadOnly = True
        '
        'nudTimeout
        '
        resources.ApplyResources(Me.nudTimeout, "nudTimeout")
        Me.nudTimeout.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.InfoBindingSource, "Timeout", True))
        Me.nudTimeout.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudTimeout.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTimeout.Name = "nudTimeout"
        Me.nudTimeout.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblRegDevCom
        '
        resources.ApplyResources(Me.lblRegDevCom, "lblRegDevCom")
        Me.lblRegDevCom.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegDevCom.Name = "lblRegDevCom"
        '
        'lblRegEnOcCom
        '
        resources.ApplyResources(Me.lblRegEnOcCom, "lblRegEnOcCom")
        Me.lblRegEnOcCom.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegEnOcCom.Name = "lblRegEnOcCom"
        '
        'lblRegOpCom
        '
        resources.ApplyResources(Me.lblRegOpCom, "lblRegOpCom")
        Me.lblRegOpCom.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegOpCom.Name = "lblRegOpCom"
        '
        'lblRegRxCom
        '
        resources.ApplyResources(Me.lblRegRxCom, "lblRegRxCom")
        Me.lblRegRxCom.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegRxCom.Name = "lblRegRxCom"
        '
        'lblRegRxStCom
        '
        resources.ApplyResources(Me.lblRegRxStCom, "lblRegRxStCom")
        Me.lblRegRxStCom.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegRxStCom.Name = "lblRegRxStCom"
        '
        'btWriteInfo
        '
        resources.ApplyResources(Me.btWriteInfo, "btWriteInfo")
        Me.btWriteInfo.Name = "btWriteInfo"
        Me.btWriteInfo.UseVisualStyleBackColor = True
        '
        'lblRegRepCom
        '
        resources.ApplyResources(Me.lblRegRepCom, "lblRegRepCom")
        Me.lblRegRepCom.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegRepCom.Name = "lblRegRepCom"
        '
        'lblRegResCom
        '
        resources.ApplyResources(Me.lblRegResCom, "lblRegResCom")
        Me.lblRegResCom.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegResCom.Name = "lblRegResCom"
        '
        'lblRegMinCom
        '
        resources.ApplyResources(Me.lblRegMinCom, "lblRegMinCom")
        Me.lblRegMinCom.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegMinCom.Name = "lblRegMinCom"
        '
        'lblRegTxCom
        '
        resources.ApplyResources(Me.lblRegTxCom, "lblRegTxCom")
        Me.lblRegTxCom.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegTxCom.Name = "lblRegTxCom"
        '
        'lblRegTxTrigCom
        '
        resources.ApplyResources(Me.lblRegTxTrigCom, "lblRegTxTrigCom")
        Me.lblRegTxTrigCom.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegTxTrigCom.Name = "lblRegTxTrigCom"
        '
        'ckbPollInfo
        '
        resources.ApplyResources(Me.ckbPollInfo, "ckbPollInfo")
        Me.ckbPollInfo.Name = "ckbPollInfo"
        Me.ckbPollInfo.UseVisualStyleBackColor = True
        '
        'btReadInfo
        '
        resources.ApplyResources(Me.btReadInfo, "btReadInfo")
        Me.btReadInfo.Name = "btReadInfo"
        Me.btReadInfo.UseVisualStyleBackColor = True
        '
        'tbSmartAckNumber
        '
        resources.ApplyResources(Me.tbSmartAckNumber, "tbSmartAckNumber")
        Me.tbSmartAckNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbSmartAckNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbSmartAckNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InfoBindingSource, "SmartAckNumber", True))
        Me.tbSmartAckNumber.Name = "tbSmartAckNumber"
        Me.tbSmartAckNumber.ReadOnly = True
        '
        'lblRegSmartAckNumber
        '
        resources.ApplyResources(Me.lblRegSmartAckNumber, "lblRegSmartAckNumber")
        Me.lblRegSmartAckNumber.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegSmartAckNumber.Name = "lblRegSmartAckNumber"
        '
        'tbChipID
        '
        resources.ApplyResources(Me.tbChipID, "tbChipID")
        Me.tbChipID.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbChipID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbChipID.Name = "tbChipID"
        Me.tbChipID.ReadOnly = True
        '
        'lblRegChipID
        '
        resources.ApplyResources(Me.lblRegChipID, "lblRegChipID")
        Me.lblRegChipID.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblRegChipID.Name = "lblRegChipID"
        '
        'lblSmartAckNumber
        '
        resources.ApplyResources(Me.lblSmartAckNumber, "lblSmartAckNumber")
        Me.lblSmartAckNumber.Name = "lblSmartAckNumber"
        '
        'lblChipID
        '
        resources.ApplyResources(Me.lblChipID, "lblChipID")
        Me.lblChipID.Name = "lblChipID"
        '
        'Receive
        '
        resources.ApplyResources(Me.Receive, "Receive")
        Me.Receive.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Receive.Controls.Add(Me.splRec)
        Me.Receive.Controls.Add(DataColumn1Label)
        Me.Receive.Controls.Add(Me.TextBox1)
        Me.Receive.Name = "Receive"
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'Send
        '
        Me.Send.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Send.Controls.Add(Me.splSend)
        resources.ApplyResources(Me.Send, "Send")
        Me.Send.Name = "Send"
        '
        'Actuator
        '
        resources.ApplyResources(Me.Actuator, "Actuator")
        Me.Actuator.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Actuator.Controls.Add(Me.splAct)
        Me.Actuator.Controls.Add(Label7)
        Me.Actuator.Controls.Add(Me.TextBox11)
        Me.Actuator.Name = "Actuator"
        '
        'TextBox11
        '
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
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
        'ValueBindingSourceSim
        '
        Me.ValueBindingSourceSim.DataMember = "FK_MapDeviceValue_Value"
        Me.ValueBindingSourceSim.DataSource = Me.MapDeviceValueBindingSourceSim
        '
        'MapDeviceValueBindingSourceSim
        '
        Me.MapDeviceValueBindingSourceSim.DataMember = "FK_SimulSensor_MapDeviceValue"
        Me.MapDeviceValueBindingSourceSim.DataSource = Me.SimulSensorBindingSource
        '
        'pnlComPort
        '
        Me.pnlComPort.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.pnlComPort.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlComPort.Controls.Add(Me.pbLogo)
        Me.pnlComPort.Controls.Add(Me.pnlCommon)
        Me.pnlComPort.Controls.Add(Me.MenuStrip1)
        resources.ApplyResources(Me.pnlComPort, "pnlComPort")
        Me.pnlComPort.Name = "pnlComPort"
        '
        'pbLogo
        '
        Me.pbLogo.Image = My.Resources.Resources.LogoTrans
        resources.ApplyResources(Me.pbLogo, "pbLogo")
        Me.pbLogo.Name = "pbLogo"
        Me.pbLogo.TabStop = False
        '
        'pnlCommon
        '
        Me.pnlCommon.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.pnlCommon.Controls.Add(Me.btReadAll)
        Me.pnlCommon.Controls.Add(Me.lblLogging)
        Me.pnlCommon.Controls.Add(Me.lblExpert)
        resources.ApplyResources(Me.pnlCommon, "pnlCommon")
        Me.pnlCommon.Name = "pnlCommon"
        '
        'btReadAll
        '
        resources.ApplyResources(Me.btReadAll, "btReadAll")
        Me.btReadAll.Name = "btReadAll"
        Me.btReadAll.UseVisualStyleBackColor = True
        '
        'lblLogging
        '
        resources.ApplyResources(Me.lblLogging, "lblLogging")
        Me.lblLogging.ForeColor = System.Drawing.Color.DimGray
        Me.lblLogging.Name = "lblLogging"
        '
        'lblExpert
        '
        resources.ApplyResources(Me.lblExpert, "lblExpert")
        Me.lblExpert.ForeColor = System.Drawing.Color.DimGray
        Me.lblExpert.Name = "lblExpert"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.DarkGray
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InitToolStripMenuItem, Me.ModeToolStripMenuItem, Me.ExtrasToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'InitToolStripMenuItem
        '
        Me.InitToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.COMToolStripMenuItem, Me.ConfigurationToolStripMenuItem})
        Me.InitToolStripMenuItem.Name = "InitToolStripMenuItem"
        resources.ApplyResources(Me.InitToolStripMenuItem, "InitToolStripMenuItem")
        '
        'COMToolStripMenuItem
        '
        Me.COMToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InitComToolStripMenuItem, Me.CloseComToolStripMenuItem})
        Me.COMToolStripMenuItem.Name = "COMToolStripMenuItem"
        resources.ApplyResources(Me.COMToolStripMenuItem, "COMToolStripMenuItem")
        '
        'InitComToolStripMenuItem
        '
        Me.InitComToolStripMenuItem.Name = "InitComToolStripMenuItem"
        resources.ApplyResources(Me.InitComToolStripMenuItem, "InitComToolStripMenuItem")
        '
        'CloseComToolStripMenuItem
        '
        Me.CloseComToolStripMenuItem.Name = "CloseComToolStripMenuItem"
        resources.ApplyResources(Me.CloseComToolStripMenuItem, "CloseComToolStripMenuItem")
        '
        'ConfigurationToolStripMenuItem
        '
        Me.ConfigurationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadConfigurationToolStripMenuItem, Me.SendConfigurationToolStripMenuItem, Me.SaveConfigurationToolStripMenuItem})
        Me.ConfigurationToolStripMenuItem.Name = "ConfigurationToolStripMenuItem"
        resources.ApplyResources(Me.ConfigurationToolStripMenuItem, "ConfigurationToolStripMenuItem")
        '
        'LoadConfigurationToolStripMenuItem
        '
        Me.LoadConfigurationToolStripMenuItem.Name = "LoadConfigurationToolStripMenuItem"
        resources.ApplyResources(Me.LoadConfigurationToolStripMenuItem, "LoadConfigurationToolStripMenuItem")
        '
        'SendConfigurationToolStripMenuItem
        '
        Me.SendConfigurationToolStripMenuItem.Name = "SendConfigurationToolStripMenuItem"
        resources.ApplyResources(Me.SendConfigurationToolStripMenuItem, "SendConfigurationToolStripMenuItem")
        '
        'SaveConfigurationToolStripMenuItem
        '
        Me.SaveConfigurationToolStripMenuItem.Name = "SaveConfigurationToolStripMenuItem"
        resources.ApplyResources(Me.SaveConfigurationToolStripMenuItem, "SaveConfigurationToolStripMenuItem")
        '
        'ModeToolStripMenuItem
        '
        Me.ModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StandardToolStripMenuItem, Me.ExpertToolStripMenuItem})
        Me.ModeToolStripMenuItem.Name = "ModeToolStripMenuItem"
        resources.ApplyResources(Me.ModeToolStripMenuItem, "ModeToolStripMenuItem")
        '
        'StandardToolStripMenuItem
        '
        Me.StandardToolStripMenuItem.Name = "StandardToolStripMenuItem"
        resources.ApplyResources(Me.StandardToolStripMenuItem, "StandardToolStripMenuItem")
        '
        'ExpertToolStripMenuItem
        '
        Me.ExpertToolStripMenuItem.Name = "ExpertToolStripMenuItem"
        resources.ApplyResources(Me.ExpertToolStripMenuItem, "ExpertToolStripMenuItem")
        '
        'ExtrasToolStripMenuItem
        '
        Me.ExtrasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartLoggingToolStripMenuItem, Me.ChangeBaseIDToolStripMenuItem})
        Me.ExtrasToolStripMenuItem.Name = "ExtrasToolStripMenuItem"
        resources.ApplyResources(Me.ExtrasToolStripMenuItem, "ExtrasToolStripMenuItem")
        '
        'StartLoggingToolStripMenuItem
        '
        Me.StartLoggingToolStripMenuItem.Name = "StartLoggingToolStripMenuItem"
        resources.ApplyResources(Me.StartLoggingToolStripMenuItem, "StartLoggingToolStripMenuItem")
        '
        'ChangeBaseIDToolStripMenuItem
        '
        Me.ChangeBaseIDToolStripMenuItem.Name = "ChangeBaseIDToolStripMenuItem"
        resources.ApplyResources(Me.ChangeBaseIDToolStripMenuItem, "ChangeBaseIDToolStripMenuItem")
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DocumentationToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        '
        'DocumentationToolStripMenuItem
        '
        Me.DocumentationToolStripMenuItem.Name = "DocumentationToolStripMenuItem"
        resources.ApplyResources(Me.DocumentationToolStripMenuItem, "DocumentationToolStripMenuItem")
        '
        'tsiFile
        '
        Me.tsiFile.Name = "tsiFile"
        resources.ApplyResources(Me.tsiFile, "tsiFile")
        '
        'tsiLoadParameter
        '
        Me.tsiLoadParameter.Name = "tsiLoadParameter"
        resources.ApplyResources(Me.tsiLoadParameter, "tsiLoadParameter")
        '
        'tsiSaveParameter
        '
        Me.tsiSaveParameter.Name = "tsiSaveParameter"
        resources.ApplyResources(Me.tsiSaveParameter, "tsiSaveParameter")
        '
        'tsiSeparator1
        '
        Me.tsiSeparator1.Name = "tsiSeparator1"
        resources.ApplyResources(Me.tsiSeparator1, "tsiSeparator1")
        '
        'tsiNewProjectFile
        '
        Me.tsiNewProjectFile.Name = "tsiNewProjectFile"
        resources.ApplyResources(Me.tsiNewProjectFile, "tsiNewProjectFile")
        '
        'tsiEditProjectFile
        '
        Me.tsiEditProjectFile.Name = "tsiEditProjectFile"
        resources.ApplyResources(Me.tsiEditProjectFile, "tsiEditProjectFile")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'tsiClose
        '
        Me.tsiClose.Name = "tsiClose"
        resources.ApplyResources(Me.tsiClose, "tsiClose")
        '
        'tsiButton
        '
        Me.tsiButton.Name = "tsiButton"
        resources.ApplyResources(Me.tsiButton, "tsiButton")
        '
        'tsiButtonsChange
        '
        Me.tsiButtonsChange.Name = "tsiButtonsChange"
        resources.ApplyResources(Me.tsiButtonsChange, "tsiButtonsChange")
        '
        'tsiExtras
        '
        Me.tsiExtras.Name = "tsiExtras"
        resources.ApplyResources(Me.tsiExtras, "tsiExtras")
        '
        'tsiChangeSR06ID
        '
        Me.tsiChangeSR06ID.Name = "tsiChangeSR06ID"
        resources.ApplyResources(Me.tsiChangeSR06ID, "tsiChangeSR06ID")
        '
        'tsiUpdate
        '
        Me.tsiUpdate.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsiUpdateConfigSW, Me.tsiUpdateFirmware})
        Me.tsiUpdate.Name = "tsiUpdate"
        resources.ApplyResources(Me.tsiUpdate, "tsiUpdate")
        '
        'tsiUpdateConfigSW
        '
        Me.tsiUpdateConfigSW.Name = "tsiUpdateConfigSW"
        resources.ApplyResources(Me.tsiUpdateConfigSW, "tsiUpdateConfigSW")
        '
        'tsiUpdateFirmware
        '
        Me.tsiUpdateFirmware.Name = "tsiUpdateFirmware"
        resources.ApplyResources(Me.tsiUpdateFirmware, "tsiUpdateFirmware")
        '
        'tsiHelp
        '
        Me.tsiHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsiOpenDoc, Me.ToolStripSeparator1, Me.tsiAbout})
        Me.tsiHelp.Name = "tsiHelp"
        resources.ApplyResources(Me.tsiHelp, "tsiHelp")
        '
        'tsiOpenDoc
        '
        Me.tsiOpenDoc.Name = "tsiOpenDoc"
        resources.ApplyResources(Me.tsiOpenDoc, "tsiOpenDoc")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'tsiAbout
        '
        Me.tsiAbout.Name = "tsiAbout"
        resources.ApplyResources(Me.tsiAbout, "tsiAbout")
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'MySerialPort
        '
        Me.MySerialPort.RtsEnable = True
        '
        'MapDevBindingSourceTrans
        '
        Me.MapDevBindingSourceTrans.DataMember = "FK_Transceiver_MapDeviceValue"
        Me.MapDevBindingSourceTrans.DataSource = Me.TransceiverBindingSource
        '
        'ValueBindingSourceTrans
        '
        Me.ValueBindingSourceTrans.DataMember = "FK_MapDeviceValue_Value"
        Me.ValueBindingSourceTrans.DataSource = Me.MapDevBindingSourceTrans
        '
        'frmMain
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Controls.Add(Me.splTab)
        Me.Controls.Add(Me.pnlComPort)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.splSend.Panel1.ResumeLayout(False)
        Me.splSend.Panel2.ResumeLayout(False)
        CType(Me.splSend, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splSend.ResumeLayout(False)
        CType(Me.SendChannelDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimulSensorBindingSourceDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtsPelsaFen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SendChannelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splSimSensData.Panel1.ResumeLayout(False)
        Me.splSimSensData.Panel1.PerformLayout()
        Me.splSimSensData.Panel2.ResumeLayout(False)
        CType(Me.splSimSensData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splSimSensData.ResumeLayout(False)
        Me.grpSendData.ResumeLayout(False)
        Me.grpSendData.PerformLayout()
        Me.grpProfileSim.ResumeLayout(False)
        Me.grpProfileSim.PerformLayout()
        CType(Me.SimulSensorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrgByteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FuncByteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSendValue.ResumeLayout(False)
        Me.splRec.Panel1.ResumeLayout(False)
        Me.splRec.Panel1.PerformLayout()
        Me.splRec.Panel2.ResumeLayout(False)
        CType(Me.splRec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splRec.ResumeLayout(False)
        CType(Me.ReceiveChannelDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SensorBindingSourceDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiveChannelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splSensData.Panel1.ResumeLayout(False)
        Me.splSensData.Panel2.ResumeLayout(False)
        CType(Me.splSensData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splSensData.ResumeLayout(False)
        Me.grpRecData.ResumeLayout(False)
        Me.grpRecData.PerformLayout()
        Me.grpProfile.ResumeLayout(False)
        Me.grpProfile.PerformLayout()
        CType(Me.SensorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRecValue.ResumeLayout(False)
        Me.splAct.Panel1.ResumeLayout(False)
        Me.splAct.Panel1.PerformLayout()
        Me.splAct.Panel2.ResumeLayout(False)
        CType(Me.splAct, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splAct.ResumeLayout(False)
        CType(Me.ActuatorChannelDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransceiverBindingSourceDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActuatorChannelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splTransData.Panel1.ResumeLayout(False)
        Me.splTransData.Panel2.ResumeLayout(False)
        Me.splTransData.Panel2.PerformLayout()
        CType(Me.splTransData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splTransData.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TransceiverBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpActRead.ResumeLayout(False)
        Me.grpActRead.PerformLayout()
        CType(Me.ErrorStatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WindowStatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatteryStatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetPositionNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpActSet.ResumeLayout(False)
        Me.grpActSet.PerformLayout()
        CType(Me.ServiceFlagsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splTab.Panel1.ResumeLayout(False)
        Me.splTab.Panel2.ResumeLayout(False)
        CType(Me.splTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splTab.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.Common.ResumeLayout(False)
        Me.Common.PerformLayout()
        CType(Me.pbWaves, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbArrows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbModbus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbEnOcean, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpInfo.ResumeLayout(False)
        Me.tlpInfo.PerformLayout()
        CType(Me.InfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepeaterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTimeout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Receive.ResumeLayout(False)
        Me.Receive.PerformLayout()
        Me.Send.ResumeLayout(False)
        Me.Actuator.ResumeLayout(False)
        Me.Actuator.PerformLayout()
        CType(Me.ValueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MapDeviceValueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValueBindingSourceSim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MapDeviceValueBindingSourceSim, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlComPort.ResumeLayout(False)
        Me.pnlComPort.PerformLayout()
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCommon.ResumeLayout(False)
        Me.pnlCommon.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.MapDevBindingSourceTrans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValueBindingSourceTrans, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
