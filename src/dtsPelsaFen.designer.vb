Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dtsPelsaFen"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dtsPelsaFen
    Inherits Global.System.Data.DataSet
    
    Private tableReceiveChannel As ReceiveChannelDataTable
    
    Private tableSensor As SensorDataTable
    
    Private tableEnumFunc As EnumFuncDataTable
    
    Private tableLinFunc As LinFuncDataTable
    
    Private tableMapProfFunc As MapProfFuncDataTable
    
    Private tableProfile As ProfileDataTable
    
    Private tableEnumT As EnumTDataTable
    
    Private tableAvailFunc As AvailFuncDataTable
    
    Private tableFuncByte As FuncByteDataTable
    
    Private tableOrgByte As OrgByteDataTable
    
    Private tableProfileCommand As ProfileCommandDataTable
    
    Private tableSimulSensor As SimulSensorDataTable
    
    Private tableTransceiver As TransceiverDataTable
    
    Private tableSendChannel As SendChannelDataTable
    
    Private tableActuatorChannel As ActuatorChannelDataTable
    
    Private tableMapValFunc As MapValFuncDataTable
    
    Private tableValue As ValueDataTable
    
    Private tableMapDeviceValue As MapDeviceValueDataTable
    
    Private tableMapProfFuncComm As MapProfFuncCommDataTable
    
    Private tableInfo As InfoDataTable
    
    Private tableRepeater As RepeaterDataTable
    
    Private tableServiceFlags As ServiceFlagsDataTable
    
    Private tableManufacturer As ManufacturerDataTable
    
    Private tableBatteryStatus As BatteryStatusDataTable
    
    Private tableWindowStatus As WindowStatusDataTable
    
    Private tableErrorStatus As ErrorStatusDataTable
    
    Private relationFK_Sensor_ReceiveChannel As Global.System.Data.DataRelation
    
    Private relationFK_Profile_Sensor As Global.System.Data.DataRelation
    
    Private relationFK_Manufacturer_Sensor As Global.System.Data.DataRelation
    
    Private relationFK_AvailFunc_MapProfFunc As Global.System.Data.DataRelation
    
    Private relationFK_LinFunc_MapProfFunc As Global.System.Data.DataRelation
    
    Private relationFK_EnumFunc_MapProfFunc As Global.System.Data.DataRelation
    
    Private relationFK_Profile_MapProfFunc As Global.System.Data.DataRelation
    
    Private relationFK_OrgByte_Profile As Global.System.Data.DataRelation
    
    Private relationFK_FuncByte_Profile As Global.System.Data.DataRelation
    
    Private relationFK_EnumFunc_Enum As Global.System.Data.DataRelation
    
    Private relationFK_LinFunc_AvailFunc As Global.System.Data.DataRelation
    
    Private relationFK_EnumFunc_AvailFunc As Global.System.Data.DataRelation
    
    Private relationFK_OrgByte_FuncByte As Global.System.Data.DataRelation
    
    Private relationFK_Profile_SimulSensor As Global.System.Data.DataRelation
    
    Private relationFK_Manufacturer_SimulSensor As Global.System.Data.DataRelation
    
    Private relationFK_ServiceFlags_Transceiver As Global.System.Data.DataRelation
    
    Private relationFK_Profile_Transceiver As Global.System.Data.DataRelation
    
    Private relationFK_Manufacturer_Transceiver As Global.System.Data.DataRelation
    
    Private relationFK_BatteryStatus_Transceiver As Global.System.Data.DataRelation
    
    Private relationFK_WindowStatus_Transceiver As Global.System.Data.DataRelation
    
    Private relationFK_ErrorStatus_Transceiver As Global.System.Data.DataRelation
    
    Private relationFK_SimulSensor_SendChannel As Global.System.Data.DataRelation
    
    Private relationFK_Transceiver_ActuatorChannel As Global.System.Data.DataRelation
    
    Private relationFK_EnumFunc_MapValFunc As Global.System.Data.DataRelation
    
    Private relationFK_LinFunc_MapValFunc As Global.System.Data.DataRelation
    
    Private relationFK_MapValFunc_Value As Global.System.Data.DataRelation
    
    Private relationFK_MapDeviceValue_Value As Global.System.Data.DataRelation
    
    Private relationFK_Sensor_MapDeviceValue As Global.System.Data.DataRelation
    
    Private relationFK_SimulSensor_MapDeviceValue As Global.System.Data.DataRelation
    
    Private relationFK_Transceiver_MapDeviceValue As Global.System.Data.DataRelation
    
    Private relationFK_MapProfFunc_MapProfFuncComm As Global.System.Data.DataRelation
    
    Private relationFK_ProfileCommand_MapProfFuncComm As Global.System.Data.DataRelation
    
    Private relationFK_Repeater_Info As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ReceiveChannel")) Is Nothing) Then
                MyBase.Tables.Add(New ReceiveChannelDataTable(ds.Tables("ReceiveChannel")))
            End If
            If (Not (ds.Tables("Sensor")) Is Nothing) Then
                MyBase.Tables.Add(New SensorDataTable(ds.Tables("Sensor")))
            End If
            If (Not (ds.Tables("EnumFunc")) Is Nothing) Then
                MyBase.Tables.Add(New EnumFuncDataTable(ds.Tables("EnumFunc")))
            End If
            If (Not (ds.Tables("LinFunc")) Is Nothing) Then
                MyBase.Tables.Add(New LinFuncDataTable(ds.Tables("LinFunc")))
            End If
            If (Not (ds.Tables("MapProfFunc")) Is Nothing) Then
                MyBase.Tables.Add(New MapProfFuncDataTable(ds.Tables("MapProfFunc")))
            End If
            If (Not (ds.Tables("Profile")) Is Nothing) Then
                MyBase.Tables.Add(New ProfileDataTable(ds.Tables("Profile")))
            End If
            If (Not (ds.Tables("EnumT")) Is Nothing) Then
                MyBase.Tables.Add(New EnumTDataTable(ds.Tables("EnumT")))
            End If
            If (Not (ds.Tables("AvailFunc")) Is Nothing) Then
                MyBase.Tables.Add(New AvailFuncDataTable(ds.Tables("AvailFunc")))
            End If
            If (Not (ds.Tables("FuncByte")) Is Nothing) Then
                MyBase.Tables.Add(New FuncByteDataTable(ds.Tables("FuncByte")))
            End If
            If (Not (ds.Tables("OrgByte")) Is Nothing) Then
                MyBase.Tables.Add(New OrgByteDataTable(ds.Tables("OrgByte")))
            End If
            If (Not (ds.Tables("ProfileCommand")) Is Nothing) Then
                MyBase.Tables.Add(New ProfileCommandDataTable(ds.Tables("ProfileCommand")))
            End If
            If (Not (ds.Tables("SimulSensor")) Is Nothing) Then
                MyBase.Tables.Add(New SimulSensorDataTable(ds.Tables("SimulSensor")))
            End If
            If (Not (ds.Tables("Transceiver")) Is Nothing) Then
                MyBase.Tables.Add(New TransceiverDataTable(ds.Tables("Transceiver")))
            End If
            If (Not (ds.Tables("SendChannel")) Is Nothing) Then
                MyBase.Tables.Add(New SendChannelDataTable(ds.Tables("SendChannel")))
            End If
            If (Not (ds.Tables("ActuatorChannel")) Is Nothing) Then
                MyBase.Tables.Add(New ActuatorChannelDataTable(ds.Tables("ActuatorChannel")))
            End If
            If (Not (ds.Tables("MapValFunc")) Is Nothing) Then
                MyBase.Tables.Add(New MapValFuncDataTable(ds.Tables("MapValFunc")))
            End If
            If (Not (ds.Tables("Value")) Is Nothing) Then
                MyBase.Tables.Add(New ValueDataTable(ds.Tables("Value")))
            End If
            If (Not (ds.Tables("MapDeviceValue")) Is Nothing) Then
                MyBase.Tables.Add(New MapDeviceValueDataTable(ds.Tables("MapDeviceValue")))
            End If
            If (Not (ds.Tables("MapProfFuncComm")) Is Nothing) Then
                MyBase.Tables.Add(New MapProfFuncCommDataTable(ds.Tables("MapProfFuncComm")))
            End If
            If (Not (ds.Tables("Info")) Is Nothing) Then
                MyBase.Tables.Add(New InfoDataTable(ds.Tables("Info")))
            End If
            If (Not (ds.Tables("Repeater")) Is Nothing) Then
                MyBase.Tables.Add(New RepeaterDataTable(ds.Tables("Repeater")))
            End If
            If (Not (ds.Tables("ServiceFlags")) Is Nothing) Then
                MyBase.Tables.Add(New ServiceFlagsDataTable(ds.Tables("ServiceFlags")))
            End If
            If (Not (ds.Tables("Manufacturer")) Is Nothing) Then
                MyBase.Tables.Add(New ManufacturerDataTable(ds.Tables("Manufacturer")))
            End If
            If (Not (ds.Tables("BatteryStatus")) Is Nothing) Then
                MyBase.Tables.Add(New BatteryStatusDataTable(ds.Tables("BatteryStatus")))
            End If
            If (Not (ds.Tables("WindowStatus")) Is Nothing) Then
                MyBase.Tables.Add(New WindowStatusDataTable(ds.Tables("WindowStatus")))
            End If
            If (Not (ds.Tables("ErrorStatus")) Is Nothing) Then
                MyBase.Tables.Add(New ErrorStatusDataTable(ds.Tables("ErrorStatus")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReceiveChannel() As ReceiveChannelDataTable
        Get
            Return Me.tableReceiveChannel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sensor() As SensorDataTable
        Get
            Return Me.tableSensor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EnumFunc() As EnumFuncDataTable
        Get
            Return Me.tableEnumFunc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LinFunc() As LinFuncDataTable
        Get
            Return Me.tableLinFunc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MapProfFunc() As MapProfFuncDataTable
        Get
            Return Me.tableMapProfFunc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Profile() As ProfileDataTable
        Get
            Return Me.tableProfile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EnumT() As EnumTDataTable
        Get
            Return Me.tableEnumT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AvailFunc() As AvailFuncDataTable
        Get
            Return Me.tableAvailFunc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FuncByte() As FuncByteDataTable
        Get
            Return Me.tableFuncByte
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrgByte() As OrgByteDataTable
        Get
            Return Me.tableOrgByte
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProfileCommand() As ProfileCommandDataTable
        Get
            Return Me.tableProfileCommand
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SimulSensor() As SimulSensorDataTable
        Get
            Return Me.tableSimulSensor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Transceiver() As TransceiverDataTable
        Get
            Return Me.tableTransceiver
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SendChannel() As SendChannelDataTable
        Get
            Return Me.tableSendChannel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ActuatorChannel() As ActuatorChannelDataTable
        Get
            Return Me.tableActuatorChannel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MapValFunc() As MapValFuncDataTable
        Get
            Return Me.tableMapValFunc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Value() As ValueDataTable
        Get
            Return Me.tableValue
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MapDeviceValue() As MapDeviceValueDataTable
        Get
            Return Me.tableMapDeviceValue
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MapProfFuncComm() As MapProfFuncCommDataTable
        Get
            Return Me.tableMapProfFuncComm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Info() As InfoDataTable
        Get
            Return Me.tableInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Repeater() As RepeaterDataTable
        Get
            Return Me.tableRepeater
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ServiceFlags() As ServiceFlagsDataTable
        Get
            Return Me.tableServiceFlags
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Manufacturer() As ManufacturerDataTable
        Get
            Return Me.tableManufacturer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BatteryStatus() As BatteryStatusDataTable
        Get
            Return Me.tableBatteryStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WindowStatus() As WindowStatusDataTable
        Get
            Return Me.tableWindowStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ErrorStatus() As ErrorStatusDataTable
        Get
            Return Me.tableErrorStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dtsPelsaFen = CType(MyBase.Clone,dtsPelsaFen)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
End Class
