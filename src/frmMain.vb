' Declares the main window's controls together with the serial port, a Modbus scheduler, an info
' register, a device object, and the flags and cached table rows the form keeps between events.
' The controls, the serial port, the scheduler and the info register are declared WithEvents, so
' handlers in other parts of this partial class can bind to them with Handles clauses. Assigning a
' new instance to such a field moves those bindings from the old object to the new one. Fields
' declared with Dim are private to the form, while Friend fields are visible across the assembly.
Imports System.ComponentModel
Imports System.Threading
Imports LibSmallEd
Imports System.IO.Ports
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Cryptography
Imports OfficeOpenXml

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Unlike the Friend controls, this port is Public, so code outside the assembly can reach it
    ''' too. SerialPort raises DataReceived on a secondary thread, not the UI thread. A DataReceived
    ''' handler bound through this WithEvents field therefore cannot update the form's controls
    ''' directly.
    ''' </summary>
    Public WithEvents MySerialPort As System.IO.Ports.SerialPort
    Friend WithEvents lblRegStSend As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' As a combo-box column, each cell shows only values offered by the column's items or data
    ''' source. The grid raises DataError when a bound cell value is not in that list.
    ''' </summary>
    Friend WithEvents TransceiverID As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents tbRxTelCount As System.Windows.Forms.TextBox
    Friend WithEvents tbRxTelStored As System.Windows.Forms.TextBox
    Friend WithEvents tbMinResp As System.Windows.Forms.TextBox
    Friend WithEvents tbTxTelCountTrig As System.Windows.Forms.TextBox
    Friend WithEvents tbTxTelCount As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Same combo-box behaviour as TransceiverID: a row value that matches no entry in the column's
    ''' list triggers the grid's DataError event.
    ''' </summary>
    Friend WithEvents SimulSensorID As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents RecChannelToLRN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChanIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A third combo-box column, so the same rule applies: the bound sensor value must exist in the
    ''' column's list, or the grid raises DataError.
    ''' </summary>
    Friend WithEvents SensorID As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ResponseChannelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pbArrows As System.Windows.Forms.PictureBox
    Friend WithEvents pbWaves As System.Windows.Forms.PictureBox
    Friend WithEvents lblRegCom As System.Windows.Forms.Label
    Friend WithEvents lblRegFWCom As System.Windows.Forms.Label
    Friend WithEvents lblRegDevCom As System.Windows.Forms.Label
    Friend WithEvents lblRegEnOcCom As System.Windows.Forms.Label
    Friend WithEvents lblRegOpCom As System.Windows.Forms.Label
    Friend WithEvents lblRegRxCom As System.Windows.Forms.Label
    Friend WithEvents lblRegRxStCom As System.Windows.Forms.Label
    Friend WithEvents lblRegRepCom As System.Windows.Forms.Label
    Friend WithEvents lblRegResCom As System.Windows.Forms.Label
    Friend WithEvents lblRegMinCom As System.Windows.Forms.Label
    Friend WithEvents lblRegTxCom As System.Windows.Forms.Label
    Friend WithEvents lblRegTxTrigCom As System.Windows.Forms.Label
    Friend WithEvents lblRegCom2 As System.Windows.Forms.Label
    Friend WithEvents lblRegDtR As System.Windows.Forms.Label
    Friend WithEvents lblRegDatRec As System.Windows.Forms.Label
    Friend WithEvents lblRegDtS As System.Windows.Forms.Label
    Friend WithEvents lblRegDataSend As System.Windows.Forms.Label
    Friend WithEvents lblRegAct As System.Windows.Forms.Label
    Friend WithEvents lblRegRecTAct As System.Windows.Forms.Label
    Friend WithEvents lblRegEnAct As System.Windows.Forms.Label
    Friend WithEvents lblRegManAct As System.Windows.Forms.Label
    Friend WithEvents lblRegRSSIAct As System.Windows.Forms.Label
    Friend WithEvents lblSendDB As System.Windows.Forms.Label
    Friend WithEvents lblRecDB As System.Windows.Forms.Label
    Friend WithEvents ckbPollInfo As System.Windows.Forms.CheckBox
    Friend WithEvents btEditAct As System.Windows.Forms.Button
    Friend WithEvents COMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InitComToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseComToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblLogging As System.Windows.Forms.Label
    Friend WithEvents tbSmartAckNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblRegSmartAckNumber As System.Windows.Forms.Label
    Friend WithEvents lblSendSmartAck As System.Windows.Forms.Label
    Friend WithEvents lblRecSmartAck As System.Windows.Forms.Label
    Friend WithEvents tbChipID As System.Windows.Forms.TextBox
    Friend WithEvents lblRegChipID As System.Windows.Forms.Label
    Friend WithEvents lblSmartAckNumber As System.Windows.Forms.Label
    Friend WithEvents lblChipID As System.Windows.Forms.Label
    ''' <summary>
    ''' Typed as PelsaFen.FramesetTreeView instead of the standard TreeView. Any handler bound to it
    ''' through Handles depends on the events that type exposes.
    ''' </summary>
    Friend WithEvents tvFrame As PelsaFen.FramesetTreeView
    Friend WithEvents grpSendValue As System.Windows.Forms.GroupBox
    Friend WithEvents flpSendData As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents BatteryStatusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BatteryStatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WindowStatusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents WindowStatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ErrorStatusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ErrorStatusBindingSource As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' Aktueller Index der Logdatei
    ''' </summary>
    Dim LogIndex As Integer
    ''' <summary>
    ''' Es wird gerade der RxSensor abgefragt
    ''' </summary>
    Dim PollingRx As Boolean
    ''' <summary>
    ''' Es wird gerade der VAx abgefragt
    ''' </summary>
    Dim PollingVAx As Boolean
    ''' <summary>
    ''' Wert in DataGridView von Empfangskanal wurde geändert
    ''' </summary>
    Dim DGVRecValChang As Boolean
    ''' <summary>
    ''' Wert in DataGridView von Sendekanal wurde geändert
    ''' </summary>
    Dim DGVSendValChang As Boolean
    ''' <summary>
    ''' Verhindert Verändern einer Zeile in ReceiveChannelData DGV
    ''' </summary>
    Dim NotChangeRecBS As Boolean
    ''' <summary>
    ''' Verhindert Verändern einer Zeile in SendChannelData DGV
    ''' </summary>
    Dim NotChangeSendBS As Boolean

    ''' <summary>
    ''' Alte Row
    ''' </summary>
    Dim rwRecChanOld As dtsPelsaFen.ReceiveChannelRow
    ''' <summary>
    ''' Typed row of the SendChannel table in dtsPelsaFen, the send-side counterpart of
    ''' rwRecChanOld. As a reference field it is Nothing until first assigned, so any read before
    ''' that must allow for Nothing.
    ''' </summary>
    Dim rwSendChanOld As dtsPelsaFen.SendChannelRow
    ''' <summary>
    ''' Typed row of the ActuatorChannel table. Like the other cached rows it starts as Nothing and
    ''' keeps whatever row was last assigned until it is overwritten.
    ''' </summary>
    Dim rwActChanOld As dtsPelsaFen.ActuatorChannelRow
    ''' <summary>
    ''' Typed row of the Profile table, held in a private field. It stays Nothing until some code
    ''' assigns a row to it.
    ''' </summary>
    Dim rwProfileEmpty As dtsPelsaFen.ProfileRow
    ''' <summary>
    ''' Classe zur Anforderung von Daten
    ''' </summary>
    Friend WithEvents ModbusSchedule As PelsaFen.ModbusScheduler.ModbusScheduler
    ''' <summary>
    ''' Declared with Dim rather than WithEvents, so it is private to the form. Unlike
    ''' ModbusSchedule and InfoReg, it cannot be named in a Handles clause; any events it raises
    ''' would need AddHandler.
    ''' </summary>
    Dim Value As Values
    ''' <summary>
    ''' WithEvents like ModbusSchedule, so its events can be handled with Handles clauses on this
    ''' form. Replacing the instance detaches those handlers from the old register and attaches them
    ''' to the new one.
    ''' </summary>
    Friend WithEvents InfoReg As PelsaFen.Register.InfoRegister

    ''' <summary>
    ''' Es wird ein neues mbDevice angelegt mit Communicator
    ''' </summary>
    Dim mbDev As mbDevice
End Class
