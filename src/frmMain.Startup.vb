Imports HelpersSmallEd
Imports System.Threading
Imports Modbus.Data
Imports System.ComponentModel
Imports System.Windows.Forms

Partial Public Class frmMain : Inherits System.Windows.Forms.Form

    Public pathLogFile As String = "D:\test.xlsx" ' Path + log file name
    Protected IsPasswordOK As Boolean = False
    Protected ExpertMode As Boolean = False

    Private oLock As Object = New Object


#Region "Global Variable"

    Dim IsOpen As Boolean = False
    Dim IsLoad As Boolean = False
    Dim IsNewProfile As Boolean = False
    Dim ShouldPoll As Boolean = False
    Dim ReadAll As Boolean = False

    ''' <summary>
    ''' The log queue shares oLock with this form, so code that takes oLock and the queue exclude
    ''' each other.
    ''' </summary>
    Private WithEvents lstLogData As New EventQueue(Of Data.LogData)(10, oLock)

    Dim IsUpdate As Boolean = False
    Dim IsInit As Boolean = False
    Dim lstRecChnData As New List(Of Data.ReceiveChannelData)
    Dim lstSendChnData As New List(Of Data.SendChannelData)
    Dim lstActChnData As New List(Of Data.ActChannelData)
    Dim lstucRecValue As New List(Of ucRecValue)
    Dim lstucSendValue As New List(Of ucSendValue)
    Dim lstucActValue As New List(Of ucRecValue)
    Dim lstRecTB, lstSendTB As New List(Of TextBox)
    Dim dictDev As New Dictionary(Of Integer, mbDevice)
    Dim dictucSend As New Dictionary(Of dtsPelsaFen.ValueRow, ucSendValue)

    Dim Version As SensorInfo.FW_VERSION = SensorInfo.FW_VERSION.OLD

    Dim Log As Boolean = False

#End Region

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If g_intLanguageLCID = 1031 Then
            ' 1031 is the Windows locale ID for German; every other language gets the English
            ' captions. Keys 0 to 3 give the Common, Rx, Tx and VA sections in the same order in
            ' both languages.
            tvFrame.SetDic(0, "Allgemein")
        Else
            tvFrame.SetDic(0, "Common")
        End If
        If g_intLanguageLCID = 1031 Then
            tvFrame.SetDic(1, "Empfänger (Rx)")
        Else
            tvFrame.SetDic(1, "Receive (Rx)")
        End If
        If g_intLanguageLCID = 1031 Then
            tvFrame.SetDic(2, "Sender (Tx)")
        Else
            tvFrame.SetDic(2, "Send (Tx)")
        End If
        If g_intLanguageLCID = 1031 Then
            tvFrame.SetDic(3, "Aktor (VA)")
        Else
            tvFrame.SetDic(3, "Actuator (VA)")
        End If

        ' tvFrame receives this TabControl. The settings below shrink the tab headers to a
        ' one-pixel button strip, so pages are picked from the tree rather than from visible tabs.
        tvFrame.TabControl = Me.TabControl1
        With Me.TabControl1
            .SuspendLayout()
            .SizeMode = Windows.Forms.TabSizeMode.Fixed
            .ItemSize = New Size(0, 1)
            .Appearance = Windows.Forms.TabAppearance.Buttons
            .ResumeLayout()
        End With

        ' The XML path is built from the executable's folder, not the current working directory.
        ' Starting the tool from another directory still finds the same dts.xml.
        Me.DtsPelsaFen.Register(Me, False).DataFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "XML", "dts.xml")).Fill()

        ' Mono drops a relation DataMember that its parent BindingSource cannot list while the
        ' designer initializes them (the child then shares, and resets, its parent's list); set
        ' again once the rows are there, parents first.
        FuncByteBindingSource.DataMember = "FK_OrgByte_FuncByte"
        ProfileBindingSource.DataMember = "FK_FuncByte_Profile"
        MapDeviceValueBindingSource.DataMember = "FK_Sensor_MapDeviceValue"
        ValueBindingSource.DataMember = "FK_MapDeviceValue_Value"
        MapDeviceValueBindingSourceSim.DataMember = "FK_SimulSensor_MapDeviceValue"
        ValueBindingSourceSim.DataMember = "FK_MapDeviceValue_Value"
        MapDevBindingSourceTrans.DataMember = "FK_Transceiver_MapDeviceValue"
        ValueBindingSourceTrans.DataMember = "FK_MapDeviceValue_Value"

    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The scheduler is stopped before the port is closed so that no Modbus request goes out on
        ' a port that is already shut. The pauses are fixed waits for it to wind down.
        If ModbusSchedule IsNot Nothing Then
            ModbusSchedule.StoppMB()
            Thread.Sleep(1000)
        End If
        Thread.Sleep(200)
        If MySerialPort.IsOpen Then MySerialPort.Close()
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ctlParent As Control = grpProfileSim.Parent

        CreateChan()

        ' Picks the first profile row whose org byte has no data bytes: the empty profile.
        ' ElementAtOrDefault leaves this Nothing when no row matches.
        Me.rwProfileEmpty = Me.DtsPelsaFen.Profile.Where(Function(rw) rw.OrgByteRow.NumberOfDB = 0).ElementAtOrDefault(0)

        Value = New Values(DtsPelsaFen, lstRecChnData, lstSendChnData, dictucSend)

        ' Info(0) needs at least one row in the Info table, otherwise this throws while the form
        ' loads.
        InfoReg = New Register.InfoRegister(Me.DtsPelsaFen.Info(0), DtsPelsaFen.Repeater, AddressOf RedirectData)
        lblLogging.Visible = False

        Me.tlpInfo.Visible = False

        ' Buttons, teach-in actions and menus all start disabled.
        Me.ButtonEnable(False)

        btWriteConfRec.Enabled = False
        btTeachInSend.Enabled = False
        btTeachInAct.Enabled = False

        Me.MenuEnable(False)

        Me.PBVisible(True)

        Me.SetExpertMode(False)

        ' The second panel of the Rx, Tx and VA splitters starts hidden.
        Me.splRec.Panel2.Visible = False
        Me.splSend.Panel2.Visible = False
        Me.splAct.Panel2.Visible = False

        Me.ckbButton.Visible = False

        ' These are fixed pixel positions for the overview pictures, so moving one means adjusting
        ' the others by hand.
        Me.pbModbus.Location = New Point(35, 251)
        Me.pbSTC.Location = New Point(402, 210)
        Me.pbEnOcean.Location = New Point(850, 251)
        Me.pbWaves.Location = New Point(720, 230)
        Me.pbArrows.Location = New Point(280, 295)

        IsInit = False

    End Sub

End Class
