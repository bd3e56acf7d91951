Partial Public Class dtsPelsaFen
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dtsPelsaFen"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet2.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableReceiveChannel = New ReceiveChannelDataTable()
        MyBase.Tables.Add(Me.tableReceiveChannel)
        Me.tableSensor = New SensorDataTable(false)
        MyBase.Tables.Add(Me.tableSensor)
        Me.tableEnumFunc = New EnumFuncDataTable()
        MyBase.Tables.Add(Me.tableEnumFunc)
        Me.tableLinFunc = New LinFuncDataTable()
        MyBase.Tables.Add(Me.tableLinFunc)
        Me.tableMapProfFunc = New MapProfFuncDataTable()
        MyBase.Tables.Add(Me.tableMapProfFunc)
        Me.tableProfile = New ProfileDataTable(false)
        MyBase.Tables.Add(Me.tableProfile)
        Me.tableEnumT = New EnumTDataTable()
        MyBase.Tables.Add(Me.tableEnumT)
        Me.tableAvailFunc = New AvailFuncDataTable()
        MyBase.Tables.Add(Me.tableAvailFunc)
        Me.tableFuncByte = New FuncByteDataTable(false)
        MyBase.Tables.Add(Me.tableFuncByte)
        Me.tableOrgByte = New OrgByteDataTable(false)
        MyBase.Tables.Add(Me.tableOrgByte)
        Me.tableProfileCommand = New ProfileCommandDataTable()
        MyBase.Tables.Add(Me.tableProfileCommand)
        Me.tableSimulSensor = New SimulSensorDataTable(false)
        MyBase.Tables.Add(Me.tableSimulSensor)
        Me.tableTransceiver = New TransceiverDataTable(false)
        MyBase.Tables.Add(Me.tableTransceiver)
        Me.tableSendChannel = New SendChannelDataTable()
        MyBase.Tables.Add(Me.tableSendChannel)
        Me.tableActuatorChannel = New ActuatorChannelDataTable()
        MyBase.Tables.Add(Me.tableActuatorChannel)
        Me.tableMapValFunc = New MapValFuncDataTable()
        MyBase.Tables.Add(Me.tableMapValFunc)
        Me.tableValue = New ValueDataTable()
        MyBase.Tables.Add(Me.tableValue)
        Me.tableMapDeviceValue = New MapDeviceValueDataTable()
        MyBase.Tables.Add(Me.tableMapDeviceValue)
        Me.tableMapProfFuncComm = New MapProfFuncCommDataTable()
        MyBase.Tables.Add(Me.tableMapProfFuncComm)
        Me.tableInfo = New InfoDataTable()
        MyBase.Tables.Add(Me.tableInfo)
        Me.tableRepeater = New RepeaterDataTable()
        MyBase.Tables.Add(Me.tableRepeater)
        Me.tableServiceFlags = New ServiceFlagsDataTable()
        MyBase.Tables.Add(Me.tableServiceFlags)
        Me.tableManufacturer = New ManufacturerDataTable(false)
        MyBase.Tables.Add(Me.tableManufacturer)
        Me.tableBatteryStatus = New BatteryStatusDataTable()
        MyBase.Tables.Add(Me.tableBatteryStatus)
        Me.tableWindowStatus = New WindowStatusDataTable()
        MyBase.Tables.Add(Me.tableWindowStatus)
        Me.tableErrorStatus = New ErrorStatusDataTable()
        MyBase.Tables.Add(Me.tableErrorStatus)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Sensor_ReceiveChannel", New Global.System.Data.DataColumn() {Me.tableSensor.SensorIDColumn}, New Global.System.Data.DataColumn() {Me.tableReceiveChannel.SensorIDColumn})
        Me.tableReceiveChannel.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Profile_Sensor", New Global.System.Data.DataColumn() {Me.tableProfile.ProfileIDColumn}, New Global.System.Data.DataColumn() {Me.tableSensor.ProfileIDColumn})
        Me.tableSensor.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Manufacturer_Sensor", New Global.System.Data.DataColumn() {Me.tableManufacturer.ManuIDColumn}, New Global.System.Data.DataColumn() {Me.tableSensor.ManuIDColumn})
        Me.tableSensor.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_AvailFunc_MapProfFunc", New Global.System.Data.DataColumn() {Me.tableAvailFunc.AvailFuncIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapProfFunc.AvailFuncIDColumn})
        Me.tableMapProfFunc.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_LinFunc_MapProfFunc", New Global.System.Data.DataColumn() {Me.tableLinFunc.LinFuncIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapProfFunc.LinFuncIDColumn})
        Me.tableMapProfFunc.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_EnumFunc_MapProfFunc", New Global.System.Data.DataColumn() {Me.tableEnumFunc.EnumFuncIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapProfFunc.EnumFuncIDColumn})
        Me.tableMapProfFunc.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Profile_MapProfFunc", New Global.System.Data.DataColumn() {Me.tableProfile.ProfileIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapProfFunc.ProfileIDColumn})
        Me.tableMapProfFunc.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_OrgByte_Profile", New Global.System.Data.DataColumn() {Me.tableOrgByte.OrgByteIDColumn}, New Global.System.Data.DataColumn() {Me.tableProfile.ORGByteIDColumn})
        Me.tableProfile.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_FuncByte_Profile", New Global.System.Data.DataColumn() {Me.tableFuncByte.FuncByteIDColumn}, New Global.System.Data.DataColumn() {Me.tableProfile.FuncByteIDColumn})
        Me.tableProfile.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_EnumFunc_Enum", New Global.System.Data.DataColumn() {Me.tableEnumFunc.EnumFuncIDColumn}, New Global.System.Data.DataColumn() {Me.tableEnumT.EnumFuncIDColumn})
        Me.tableEnumT.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_LinFunc_AvailFunc", New Global.System.Data.DataColumn() {Me.tableLinFunc.LinFuncIDColumn}, New Global.System.Data.DataColumn() {Me.tableAvailFunc.LinFuncIDColumn})
        Me.tableAvailFunc.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_EnumFunc_AvailFunc", New Global.System.Data.DataColumn() {Me.tableEnumFunc.EnumFuncIDColumn}, New Global.System.Data.DataColumn() {Me.tableAvailFunc.EnumFuncIDColumn})
        Me.tableAvailFunc.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_OrgByte_FuncByte", New Global.System.Data.DataColumn() {Me.tableOrgByte.OrgByteIDColumn}, New Global.System.Data.DataColumn() {Me.tableFuncByte.OrgByteIDColumn})
        Me.tableFuncByte.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Profile_SimulSensor", New Global.System.Data.DataColumn() {Me.tableProfile.ProfileIDColumn}, New Global.System.Data.DataColumn() {Me.tableSimulSensor.ProfileIDColumn})
        Me.tableSimulSensor.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Manufacturer_SimulSensor", New Global.System.Data.DataColumn() {Me.tableManufacturer.ManuIDColumn}, New Global.System.Data.DataColumn() {Me.tableSimulSensor.ManuIDColumn})
        Me.tableSimulSensor.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_ServiceFlags_Transceiver", New Global.System.Data.DataColumn() {Me.tableServiceFlags.ServiceFlagIDColumn}, New Global.System.Data.DataColumn() {Me.tableTransceiver.ServiceFlagsIDColumn})
        Me.tableTransceiver.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Profile_Transceiver", New Global.System.Data.DataColumn() {Me.tableProfile.ProfileIDColumn}, New Global.System.Data.DataColumn() {Me.tableTransceiver.ProfileIDColumn})
        Me.tableTransceiver.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Manufacturer_Transceiver", New Global.System.Data.DataColumn() {Me.tableManufacturer.ManuIDColumn}, New Global.System.Data.DataColumn() {Me.tableTransceiver.ManuIDColumn})
        Me.tableTransceiver.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_BatteryStatus_Transceiver", New Global.System.Data.DataColumn() {Me.tableBatteryStatus.BatteryStatusIDColumn}, New Global.System.Data.DataColumn() {Me.tableTransceiver.BatteryStatusIDColumn})
        Me.tableTransceiver.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_WindowStatus_Transceiver", New Global.System.Data.DataColumn() {Me.tableWindowStatus.WindowStatusIDColumn}, New Global.System.Data.DataColumn() {Me.tableTransceiver.WindowStatusIDColumn})
        Me.tableTransceiver.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_ErrorStatus_Transceiver", New Global.System.Data.DataColumn() {Me.tableErrorStatus.ErrorStatusIDColumn}, New Global.System.Data.DataColumn() {Me.tableTransceiver.ErrorStatusIDColumn})
        Me.tableTransceiver.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_SimulSensor_SendChannel", New Global.System.Data.DataColumn() {Me.tableSimulSensor.SimulSensorIDColumn}, New Global.System.Data.DataColumn() {Me.tableSendChannel.SimulSensorIDColumn})
        Me.tableSendChannel.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Transceiver_ActuatorChannel", New Global.System.Data.DataColumn() {Me.tableTransceiver.TransceiverIDColumn}, New Global.System.Data.DataColumn() {Me.tableActuatorChannel.TransceiverIDColumn})
        Me.tableActuatorChannel.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_EnumFunc_MapValFunc", New Global.System.Data.DataColumn() {Me.tableEnumFunc.EnumFuncIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapValFunc.EnumFuncIDColumn})
        Me.tableMapValFunc.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_LinFunc_MapValFunc", New Global.System.Data.DataColumn() {Me.tableLinFunc.LinFuncIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapValFunc.LinFuncIDColumn})
        Me.tableMapValFunc.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_MapValFunc_Value", New Global.System.Data.DataColumn() {Me.tableMapValFunc.MapValFuncIDColumn}, New Global.System.Data.DataColumn() {Me.tableValue.MapValFuncIDColumn})
        Me.tableValue.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_MapDeviceValue_Value", New Global.System.Data.DataColumn() {Me.tableMapDeviceValue.MapDevValIDColumn}, New Global.System.Data.DataColumn() {Me.tableValue.MapDevValIDColumn})
        Me.tableValue.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Sensor_MapDeviceValue", New Global.System.Data.DataColumn() {Me.tableSensor.SensorIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapDeviceValue.SensorIDColumn})
        Me.tableMapDeviceValue.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_SimulSensor_MapDeviceValue", New Global.System.Data.DataColumn() {Me.tableSimulSensor.SimulSensorIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapDeviceValue.SimulSensorIDColumn})
        Me.tableMapDeviceValue.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Transceiver_MapDeviceValue", New Global.System.Data.DataColumn() {Me.tableTransceiver.TransceiverIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapDeviceValue.TransceiverIDColumn})
        Me.tableMapDeviceValue.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_MapProfFunc_MapProfFuncComm", New Global.System.Data.DataColumn() {Me.tableMapProfFunc.MapProfFuncIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapProfFuncComm.MapProfFuncIDColumn})
        Me.tableMapProfFuncComm.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_ProfileCommand_MapProfFuncComm", New Global.System.Data.DataColumn() {Me.tableProfileCommand.ProfileCommandIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapProfFuncComm.ProfileCommandIDColumn})
        Me.tableMapProfFuncComm.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Repeater_Info", New Global.System.Data.DataColumn() {Me.tableRepeater.RepeaterIDColumn}, New Global.System.Data.DataColumn() {Me.tableInfo.RepeaterIDColumn})
        Me.tableInfo.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Sensor_ReceiveChannel = New Global.System.Data.DataRelation("FK_Sensor_ReceiveChannel", New Global.System.Data.DataColumn() {Me.tableSensor.SensorIDColumn}, New Global.System.Data.DataColumn() {Me.tableReceiveChannel.SensorIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Sensor_ReceiveChannel)
        Me.relationFK_Profile_Sensor = New Global.System.Data.DataRelation("FK_Profile_Sensor", New Global.System.Data.DataColumn() {Me.tableProfile.ProfileIDColumn}, New Global.System.Data.DataColumn() {Me.tableSensor.ProfileIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Profile_Sensor)
        Me.relationFK_Manufacturer_Sensor = New Global.System.Data.DataRelation("FK_Manufacturer_Sensor", New Global.System.Data.DataColumn() {Me.tableManufacturer.ManuIDColumn}, New Global.System.Data.DataColumn() {Me.tableSensor.ManuIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Manufacturer_Sensor)
        Me.relationFK_AvailFunc_MapProfFunc = New Global.System.Data.DataRelation("FK_AvailFunc_MapProfFunc", New Global.System.Data.DataColumn() {Me.tableAvailFunc.AvailFuncIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapProfFunc.AvailFuncIDColumn}, false)
        Me.Relations.Add(Me.relationFK_AvailFunc_MapProfFunc)
        Me.relationFK_LinFunc_MapProfFunc = New Global.System.Data.DataRelation("FK_LinFunc_MapProfFunc", New Global.System.Data.DataColumn() {Me.tableLinFunc.LinFuncIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapProfFunc.LinFuncIDColumn}, false)
        Me.Relations.Add(Me.relationFK_LinFunc_MapProfFunc)
        Me.relationFK_EnumFunc_MapProfFunc = New Global.System.Data.DataRelation("FK_EnumFunc_MapProfFunc", New Global.System.Data.DataColumn() {Me.tableEnumFunc.EnumFuncIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapProfFunc.EnumFuncIDColumn}, false)
        Me.Relations.Add(Me.relationFK_EnumFunc_MapProfFunc)
        Me.relationFK_Profile_MapProfFunc = New Global.System.Data.DataRelation("FK_Profile_MapProfFunc", New Global.System.Data.DataColumn() {Me.tableProfile.ProfileIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapProfFunc.ProfileIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Profile_MapProfFunc)
        Me.relationFK_OrgByte_Profile = New Global.System.Data.DataRelation("FK_OrgByte_Profile", New Global.System.Data.DataColumn() {Me.tableOrgByte.OrgByteIDColumn}, New Global.System.Data.DataColumn() {Me.tableProfile.ORGByteIDColumn}, false)
        Me.Relations.Add(Me.relationFK_OrgByte_Profile)
        Me.relationFK_FuncByte_Profile = New Global.System.Data.DataRelation("FK_FuncByte_Profile", New Global.System.Data.DataColumn() {Me.tableFuncByte.FuncByteIDColumn}, New Global.System.Data.DataColumn() {Me.tableProfile.FuncByteIDColumn}, false)
        Me.Relations.Add(Me.relationFK_FuncByte_Profile)
        Me.relationFK_EnumFunc_Enum = New Global.System.Data.DataRelation("FK_EnumFunc_Enum", New Global.System.Data.DataColumn() {Me.tableEnumFunc.EnumFuncIDColumn}, New Global.System.Data.DataColumn() {Me.tableEnumT.EnumFuncIDColumn}, false)
        Me.Relations.Add(Me.relationFK_EnumFunc_Enum)
        Me.relationFK_LinFunc_AvailFunc = New Global.System.Data.DataRelation("FK_LinFunc_AvailFunc", New Global.System.Data.DataColumn() {Me.tableLinFunc.LinFuncIDColumn}, New Global.System.Data.DataColumn() {Me.tableAvailFunc.LinFuncIDColumn}, false)
        Me.Relations.Add(Me.relationFK_LinFunc_AvailFunc)
        Me.relationFK_EnumFunc_AvailFunc = New Global.System.Data.DataRelation("FK_EnumFunc_AvailFunc", New Global.System.Data.DataColumn() {Me.tableEnumFunc.EnumFuncIDColumn}, New Global.System.Data.DataColumn() {Me.tableAvailFunc.EnumFuncIDColumn}, false)
        Me.Relations.Add(Me.relationFK_EnumFunc_AvailFunc)
        Me.relationFK_OrgByte_FuncByte = New Global.System.Data.DataRelation("FK_OrgByte_FuncByte", New Global.System.Data.DataColumn() {Me.tableOrgByte.OrgByteIDColumn}, New Global.System.Data.DataColumn() {Me.tableFuncByte.OrgByteIDColumn}, false)
        Me.Relations.Add(Me.relationFK_OrgByte_FuncByte)
        Me.relationFK_Profile_SimulSensor = New Global.System.Data.DataRelation("FK_Profile_SimulSensor", New Global.System.Data.DataColumn() {Me.tableProfile.ProfileIDColumn}, New Global.System.Data.DataColumn() {Me.tableSimulSensor.ProfileIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Profile_SimulSensor)
        Me.relationFK_Manufacturer_SimulSensor = New Global.System.Data.DataRelation("FK_Manufacturer_SimulSensor", New Global.System.Data.DataColumn() {Me.tableManufacturer.ManuIDColumn}, New Global.System.Data.DataColumn() {Me.tableSimulSensor.ManuIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Manufacturer_SimulSensor)
        Me.relationFK_ServiceFlags_Transceiver = New Global.System.Data.DataRelation("FK_ServiceFlags_Transceiver", New Global.System.Data.DataColumn() {Me.tableServiceFlags.ServiceFlagIDColumn}, New Global.System.Data.DataColumn() {Me.tableTransceiver.ServiceFlagsIDColumn}, false)
        Me.Relations.Add(Me.relationFK_ServiceFlags_Transceiver)
        Me.relationFK_Profile_Transceiver = New Global.System.Data.DataRelation("FK_Profile_Transceiver", New Global.System.Data.DataColumn() {Me.tableProfile.ProfileIDColumn}, New Global.System.Data.DataColumn() {Me.tableTransceiver.ProfileIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Profile_Transceiver)
        Me.relationFK_Manufacturer_Transceiver = New Global.System.Data.DataRelation("FK_Manufacturer_Transceiver", New Global.System.Data.DataColumn() {Me.tableManufacturer.ManuIDColumn}, New Global.System.Data.DataColumn() {Me.tableTransceiver.ManuIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Manufacturer_Transceiver)
        Me.relationFK_BatteryStatus_Transceiver = New Global.System.Data.DataRelation("FK_BatteryStatus_Transceiver", New Global.System.Data.DataColumn() {Me.tableBatteryStatus.BatteryStatusIDColumn}, New Global.System.Data.DataColumn() {Me.tableTransceiver.BatteryStatusIDColumn}, false)
        Me.Relations.Add(Me.relationFK_BatteryStatus_Transceiver)
        Me.relationFK_WindowStatus_Transceiver = New Global.System.Data.DataRelation("FK_WindowStatus_Transceiver", New Global.System.Data.DataColumn() {Me.tableWindowStatus.WindowStatusIDColumn}, New Global.System.Data.DataColumn() {Me.tableTransceiver.WindowStatusIDColumn}, false)
        Me.Relations.Add(Me.relationFK_WindowStatus_Transceiver)
        Me.relationFK_ErrorStatus_Transceiver = New Global.System.Data.DataRelation("FK_ErrorStatus_Transceiver", New Global.System.Data.DataColumn() {Me.tableErrorStatus.ErrorStatusIDColumn}, New Global.System.Data.DataColumn() {Me.tableTransceiver.ErrorStatusIDColumn}, false)
        Me.Relations.Add(Me.relationFK_ErrorStatus_Transceiver)
        Me.relationFK_SimulSensor_SendChannel = New Global.System.Data.DataRelation("FK_SimulSensor_SendChannel", New Global.System.Data.DataColumn() {Me.tableSimulSensor.SimulSensorIDColumn}, New Global.System.Data.DataColumn() {Me.tableSendChannel.SimulSensorIDColumn}, false)
        Me.Relations.Add(Me.relationFK_SimulSensor_SendChannel)
        Me.relationFK_Transceiver_ActuatorChannel = New Global.System.Data.DataRelation("FK_Transceiver_ActuatorChannel", New Global.System.Data.DataColumn() {Me.tableTransceiver.TransceiverIDColumn}, New Global.System.Data.DataColumn() {Me.tableActuatorChannel.TransceiverIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Transceiver_ActuatorChannel)
        Me.relationFK_EnumFunc_MapValFunc = New Global.System.Data.DataRelation("FK_EnumFunc_MapValFunc", New Global.System.Data.DataColumn() {Me.tableEnumFunc.EnumFuncIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapValFunc.EnumFuncIDColumn}, false)
        Me.Relations.Add(Me.relationFK_EnumFunc_MapValFunc)
        Me.relationFK_LinFunc_MapValFunc = New Global.System.Data.DataRelation("FK_LinFunc_MapValFunc", New Global.System.Data.DataColumn() {Me.tableLinFunc.LinFuncIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapValFunc.LinFuncIDColumn}, false)
        Me.Relations.Add(Me.relationFK_LinFunc_MapValFunc)
        Me.relationFK_MapValFunc_Value = New Global.System.Data.DataRelation("FK_MapValFunc_Value", New Global.System.Data.DataColumn() {Me.tableMapValFunc.MapValFuncIDColumn}, New Global.System.Data.DataColumn() {Me.tableValue.MapValFuncIDColumn}, false)
        Me.Relations.Add(Me.relationFK_MapValFunc_Value)
        Me.relationFK_MapDeviceValue_Value = New Global.System.Data.DataRelation("FK_MapDeviceValue_Value", New Global.System.Data.DataColumn() {Me.tableMapDeviceValue.MapDevValIDColumn}, New Global.System.Data.DataColumn() {Me.tableValue.MapDevValIDColumn}, false)
        Me.Relations.Add(Me.relationFK_MapDeviceValue_Value)
        Me.relationFK_Sensor_MapDeviceValue = New Global.System.Data.DataRelation("FK_Sensor_MapDeviceValue", New Global.System.Data.DataColumn() {Me.tableSensor.SensorIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapDeviceValue.SensorIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Sensor_MapDeviceValue)
        Me.relationFK_SimulSensor_MapDeviceValue = New Global.System.Data.DataRelation("FK_SimulSensor_MapDeviceValue", New Global.System.Data.DataColumn() {Me.tableSimulSensor.SimulSensorIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapDeviceValue.SimulSensorIDColumn}, false)
        Me.Relations.Add(Me.relationFK_SimulSensor_MapDeviceValue)
        Me.relationFK_Transceiver_MapDeviceValue = New Global.System.Data.DataRelation("FK_Transceiver_MapDeviceValue", New Global.System.Data.DataColumn() {Me.tableTransceiver.TransceiverIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapDeviceValue.TransceiverIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Transceiver_MapDeviceValue)
        Me.relationFK_MapProfFunc_MapProfFuncComm = New Global.System.Data.DataRelation("FK_MapProfFunc_MapProfFuncComm", New Global.System.Data.DataColumn() {Me.tableMapProfFunc.MapProfFuncIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapProfFuncComm.MapProfFuncIDColumn}, false)
        Me.Relations.Add(Me.relationFK_MapProfFunc_MapProfFuncComm)
        Me.relationFK_ProfileCommand_MapProfFuncComm = New Global.System.Data.DataRelation("FK_ProfileCommand_MapProfFuncComm", New Global.System.Data.DataColumn() {Me.tableProfileCommand.ProfileCommandIDColumn}, New Global.System.Data.DataColumn() {Me.tableMapProfFuncComm.ProfileCommandIDColumn}, false)
        Me.Relations.Add(Me.relationFK_ProfileCommand_MapProfFuncComm)
        Me.relationFK_Repeater_Info = New Global.System.Data.DataRelation("FK_Repeater_Info", New Global.System.Data.DataColumn() {Me.tableRepeater.RepeaterIDColumn}, New Global.System.Data.DataColumn() {Me.tableInfo.RepeaterIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Repeater_Info)
    End Sub
    
End Class
