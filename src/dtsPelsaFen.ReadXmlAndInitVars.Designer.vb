Option Strict Off
Option Explicit On

Partial Public Class dtsPelsaFen
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableReceiveChannel = CType(MyBase.Tables("ReceiveChannel"),ReceiveChannelDataTable)
        If (initTable = True) Then
            If (Not (Me.tableReceiveChannel) Is Nothing) Then
                Me.tableReceiveChannel.InitVars
            End If
        End If
        Me.tableSensor = CType(MyBase.Tables("Sensor"),SensorDataTable)
        If (initTable = True) Then
            If (Not (Me.tableSensor) Is Nothing) Then
                Me.tableSensor.InitVars
            End If
        End If
        Me.tableEnumFunc = CType(MyBase.Tables("EnumFunc"),EnumFuncDataTable)
        If (initTable = True) Then
            If (Not (Me.tableEnumFunc) Is Nothing) Then
                Me.tableEnumFunc.InitVars
            End If
        End If
        Me.tableLinFunc = CType(MyBase.Tables("LinFunc"),LinFuncDataTable)
        If (initTable = True) Then
            If (Not (Me.tableLinFunc) Is Nothing) Then
                Me.tableLinFunc.InitVars
            End If
        End If
        Me.tableMapProfFunc = CType(MyBase.Tables("MapProfFunc"),MapProfFuncDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMapProfFunc) Is Nothing) Then
                Me.tableMapProfFunc.InitVars
            End If
        End If
        Me.tableProfile = CType(MyBase.Tables("Profile"),ProfileDataTable)
        If (initTable = True) Then
            If (Not (Me.tableProfile) Is Nothing) Then
                Me.tableProfile.InitVars
            End If
        End If
        Me.tableEnumT = CType(MyBase.Tables("EnumT"),EnumTDataTable)
        If (initTable = True) Then
            If (Not (Me.tableEnumT) Is Nothing) Then
                Me.tableEnumT.InitVars
            End If
        End If
        Me.tableAvailFunc = CType(MyBase.Tables("AvailFunc"),AvailFuncDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAvailFunc) Is Nothing) Then
                Me.tableAvailFunc.InitVars
            End If
        End If
        Me.tableFuncByte = CType(MyBase.Tables("FuncByte"),FuncByteDataTable)
        If (initTable = True) Then
            If (Not (Me.tableFuncByte) Is Nothing) Then
                Me.tableFuncByte.InitVars
            End If
        End If
        Me.tableOrgByte = CType(MyBase.Tables("OrgByte"),OrgByteDataTable)
        If (initTable = True) Then
            If (Not (Me.tableOrgByte) Is Nothing) Then
                Me.tableOrgByte.InitVars
            End If
        End If
        Me.tableProfileCommand = CType(MyBase.Tables("ProfileCommand"),ProfileCommandDataTable)
        If (initTable = True) Then
            If (Not (Me.tableProfileCommand) Is Nothing) Then
                Me.tableProfileCommand.InitVars
            End If
        End If
        Me.tableSimulSensor = CType(MyBase.Tables("SimulSensor"),SimulSensorDataTable)
        If (initTable = True) Then
            If (Not (Me.tableSimulSensor) Is Nothing) Then
                Me.tableSimulSensor.InitVars
            End If
        End If
        Me.tableTransceiver = CType(MyBase.Tables("Transceiver"),TransceiverDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTransceiver) Is Nothing) Then
                Me.tableTransceiver.InitVars
            End If
        End If
        Me.tableSendChannel = CType(MyBase.Tables("SendChannel"),SendChannelDataTable)
        If (initTable = True) Then
            If (Not (Me.tableSendChannel) Is Nothing) Then
                Me.tableSendChannel.InitVars
            End If
        End If
        Me.tableActuatorChannel = CType(MyBase.Tables("ActuatorChannel"),ActuatorChannelDataTable)
        If (initTable = True) Then
            If (Not (Me.tableActuatorChannel) Is Nothing) Then
                Me.tableActuatorChannel.InitVars
            End If
        End If
        Me.tableMapValFunc = CType(MyBase.Tables("MapValFunc"),MapValFuncDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMapValFunc) Is Nothing) Then
                Me.tableMapValFunc.InitVars
            End If
        End If
        Me.tableValue = CType(MyBase.Tables("Value"),ValueDataTable)
        If (initTable = True) Then
            If (Not (Me.tableValue) Is Nothing) Then
                Me.tableValue.InitVars
            End If
        End If
        Me.tableMapDeviceValue = CType(MyBase.Tables("MapDeviceValue"),MapDeviceValueDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMapDeviceValue) Is Nothing) Then
                Me.tableMapDeviceValue.InitVars
            End If
        End If
        Me.tableMapProfFuncComm = CType(MyBase.Tables("MapProfFuncComm"),MapProfFuncCommDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMapProfFuncComm) Is Nothing) Then
                Me.tableMapProfFuncComm.InitVars
            End If
        End If
        Me.tableInfo = CType(MyBase.Tables("Info"),InfoDataTable)
        If (initTable = True) Then
            If (Not (Me.tableInfo) Is Nothing) Then
                Me.tableInfo.InitVars
            End If
        End If
        Me.tableRepeater = CType(MyBase.Tables("Repeater"),RepeaterDataTable)
        If (initTable = True) Then
            If (Not (Me.tableRepeater) Is Nothing) Then
                Me.tableRepeater.InitVars
            End If
        End If
        Me.tableServiceFlags = CType(MyBase.Tables("ServiceFlags"),ServiceFlagsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableServiceFlags) Is Nothing) Then
                Me.tableServiceFlags.InitVars
            End If
        End If
        Me.tableManufacturer = CType(MyBase.Tables("Manufacturer"),ManufacturerDataTable)
        If (initTable = True) Then
            If (Not (Me.tableManufacturer) Is Nothing) Then
                Me.tableManufacturer.InitVars
            End If
        End If
        Me.tableBatteryStatus = CType(MyBase.Tables("BatteryStatus"),BatteryStatusDataTable)
        If (initTable = True) Then
            If (Not (Me.tableBatteryStatus) Is Nothing) Then
                Me.tableBatteryStatus.InitVars
            End If
        End If
        Me.tableWindowStatus = CType(MyBase.Tables("WindowStatus"),WindowStatusDataTable)
        If (initTable = True) Then
            If (Not (Me.tableWindowStatus) Is Nothing) Then
                Me.tableWindowStatus.InitVars
            End If
        End If
        Me.tableErrorStatus = CType(MyBase.Tables("ErrorStatus"),ErrorStatusDataTable)
        If (initTable = True) Then
            If (Not (Me.tableErrorStatus) Is Nothing) Then
                Me.tableErrorStatus.InitVars
            End If
        End If
        Me.relationFK_Sensor_ReceiveChannel = Me.Relations("FK_Sensor_ReceiveChannel")
        Me.relationFK_Profile_Sensor = Me.Relations("FK_Profile_Sensor")
        Me.relationFK_Manufacturer_Sensor = Me.Relations("FK_Manufacturer_Sensor")
        Me.relationFK_AvailFunc_MapProfFunc = Me.Relations("FK_AvailFunc_MapProfFunc")
        Me.relationFK_LinFunc_MapProfFunc = Me.Relations("FK_LinFunc_MapProfFunc")
        Me.relationFK_EnumFunc_MapProfFunc = Me.Relations("FK_EnumFunc_MapProfFunc")
        Me.relationFK_Profile_MapProfFunc = Me.Relations("FK_Profile_MapProfFunc")
        Me.relationFK_OrgByte_Profile = Me.Relations("FK_OrgByte_Profile")
        Me.relationFK_FuncByte_Profile = Me.Relations("FK_FuncByte_Profile")
        Me.relationFK_EnumFunc_Enum = Me.Relations("FK_EnumFunc_Enum")
        Me.relationFK_LinFunc_AvailFunc = Me.Relations("FK_LinFunc_AvailFunc")
        Me.relationFK_EnumFunc_AvailFunc = Me.Relations("FK_EnumFunc_AvailFunc")
        Me.relationFK_OrgByte_FuncByte = Me.Relations("FK_OrgByte_FuncByte")
        Me.relationFK_Profile_SimulSensor = Me.Relations("FK_Profile_SimulSensor")
        Me.relationFK_Manufacturer_SimulSensor = Me.Relations("FK_Manufacturer_SimulSensor")
        Me.relationFK_ServiceFlags_Transceiver = Me.Relations("FK_ServiceFlags_Transceiver")
        Me.relationFK_Profile_Transceiver = Me.Relations("FK_Profile_Transceiver")
        Me.relationFK_Manufacturer_Transceiver = Me.Relations("FK_Manufacturer_Transceiver")
        Me.relationFK_BatteryStatus_Transceiver = Me.Relations("FK_BatteryStatus_Transceiver")
        Me.relationFK_WindowStatus_Transceiver = Me.Relations("FK_WindowStatus_Transceiver")
        Me.relationFK_ErrorStatus_Transceiver = Me.Relations("FK_ErrorStatus_Transceiver")
        Me.relationFK_SimulSensor_SendChannel = Me.Relations("FK_SimulSensor_SendChannel")
        Me.relationFK_Transceiver_ActuatorChannel = Me.Relations("FK_Transceiver_ActuatorChannel")
        Me.relationFK_EnumFunc_MapValFunc = Me.Relations("FK_EnumFunc_MapValFunc")
        Me.relationFK_LinFunc_MapValFunc = Me.Relations("FK_LinFunc_MapValFunc")
        Me.relationFK_MapValFunc_Value = Me.Relations("FK_MapValFunc_Value")
        Me.relationFK_MapDeviceValue_Value = Me.Relations("FK_MapDeviceValue_Value")
        Me.relationFK_Sensor_MapDeviceValue = Me.Relations("FK_Sensor_MapDeviceValue")
        Me.relationFK_SimulSensor_MapDeviceValue = Me.Relations("FK_SimulSensor_MapDeviceValue")
        Me.relationFK_Transceiver_MapDeviceValue = Me.Relations("FK_Transceiver_MapDeviceValue")
        Me.relationFK_MapProfFunc_MapProfFuncComm = Me.Relations("FK_MapProfFunc_MapProfFuncComm")
        Me.relationFK_ProfileCommand_MapProfFuncComm = Me.Relations("FK_ProfileCommand_MapProfFuncComm")
        Me.relationFK_Repeater_Info = Me.Relations("FK_Repeater_Info")
    End Sub
    
End Class
