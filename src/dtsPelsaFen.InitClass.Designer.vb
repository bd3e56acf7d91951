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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReceiveChannel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSensor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEnumFunc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLinFunc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMapProfFunc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProfile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEnumT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAvailFunc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFuncByte() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOrgByte() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProfileCommand() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSimulSensor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTransceiver() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSendChannel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeActuatorChannel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMapValFunc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeValue() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMapDeviceValue() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMapProfFuncComm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRepeater() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeServiceFlags() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeManufacturer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBatteryStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeWindowStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeErrorStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dtsPelsaFen = New dtsPelsaFen()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ReceiveChannelRowChangeEventHandler(ByVal sender As Object, ByVal e As ReceiveChannelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SensorRowChangeEventHandler(ByVal sender As Object, ByVal e As SensorRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub EnumFuncRowChangeEventHandler(ByVal sender As Object, ByVal e As EnumFuncRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LinFuncRowChangeEventHandler(ByVal sender As Object, ByVal e As LinFuncRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MapProfFuncRowChangeEventHandler(ByVal sender As Object, ByVal e As MapProfFuncRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ProfileRowChangeEventHandler(ByVal sender As Object, ByVal e As ProfileRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub EnumTRowChangeEventHandler(ByVal sender As Object, ByVal e As EnumTRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AvailFuncRowChangeEventHandler(ByVal sender As Object, ByVal e As AvailFuncRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FuncByteRowChangeEventHandler(ByVal sender As Object, ByVal e As FuncByteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub OrgByteRowChangeEventHandler(ByVal sender As Object, ByVal e As OrgByteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ProfileCommandRowChangeEventHandler(ByVal sender As Object, ByVal e As ProfileCommandRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SimulSensorRowChangeEventHandler(ByVal sender As Object, ByVal e As SimulSensorRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TransceiverRowChangeEventHandler(ByVal sender As Object, ByVal e As TransceiverRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SendChannelRowChangeEventHandler(ByVal sender As Object, ByVal e As SendChannelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ActuatorChannelRowChangeEventHandler(ByVal sender As Object, ByVal e As ActuatorChannelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MapValFuncRowChangeEventHandler(ByVal sender As Object, ByVal e As MapValFuncRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ValueRowChangeEventHandler(ByVal sender As Object, ByVal e As ValueRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MapDeviceValueRowChangeEventHandler(ByVal sender As Object, ByVal e As MapDeviceValueRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MapProfFuncCommRowChangeEventHandler(ByVal sender As Object, ByVal e As MapProfFuncCommRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub InfoRowChangeEventHandler(ByVal sender As Object, ByVal e As InfoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RepeaterRowChangeEventHandler(ByVal sender As Object, ByVal e As RepeaterRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ServiceFlagsRowChangeEventHandler(ByVal sender As Object, ByVal e As ServiceFlagsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ManufacturerRowChangeEventHandler(ByVal sender As Object, ByVal e As ManufacturerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub BatteryStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As BatteryStatusRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub WindowStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As WindowStatusRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ErrorStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As ErrorStatusRowChangeEvent)
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitExpressions()
        Me.Sensor.ManuDisplayColumn.Expression = "Parent(FK_Manufacturer_Sensor).ManuDisplay"
        Me.Profile.TypeByteDisplayColumn.Expression = "TypeByteValue+IIF(TypeByteTitle='','',' - '+TypeByteTitle)"
        Me.FuncByte.FuncByteDisplayColumn.Expression = "FuncByteValue+IIF(FuncByteTitle='','',' - '+FuncByteTitle)"
        Me.OrgByte.OrgByteDisplayColumn.Expression = "OrgByteValue+IIF(OrgByteTitle='','',' - '+OrgByteTitle)"
        Me.SimulSensor.ManuDisplayColumn.Expression = "Parent(FK_Manufacturer_SimulSensor).ManuDisplay"
        Me.Transceiver.ManuDisplayColumn.Expression = "Parent(FK_Manufacturer_Transceiver).ManuDisplay"
        Me.Transceiver.TempDisplayColumn.Expression = "Temperature + ' °C'"
        Me.Manufacturer.ManuDisplayColumn.Expression = "ManuValue+' - '+ManuTitle"
    End Sub
    
End Class
