Partial Public Class dtsPelsaFen
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ValueRow
        Inherits Global.System.Data.DataRow
        
        Private tableValue As ValueDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValueTextNull()
            Me(Me.tableValue.ValueTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOrderNull() As Boolean
            Return Me.IsNull(Me.tableValue.OrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOrderNull()
            Me(Me.tableValue.OrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAvailNull() As Boolean
            Return Me.IsNull(Me.tableValue.AvailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAvailNull()
            Me(Me.tableValue.AvailColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MapDeviceValueRow
        Inherits Global.System.Data.DataRow
        
        Private tableMapDeviceValue As MapDeviceValueDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMapDeviceValue = CType(Me.Table,MapDeviceValueDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MapDevValID() As Integer
            Get
                Return CType(Me(Me.tableMapDeviceValue.MapDevValIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMapDeviceValue.MapDevValIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SensorID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMapDeviceValue.SensorIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SensorID in Tabelle MapDeviceValue ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMapDeviceValue.SensorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SimulSensorID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMapDeviceValue.SimulSensorIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SimulSensorID in Tabelle MapDeviceValue ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMapDeviceValue.SimulSensorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransceiverID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMapDeviceValue.TransceiverIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TransceiverID in Tabelle MapDeviceValue ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMapDeviceValue.TransceiverIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SensorRow() As SensorRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Sensor_MapDeviceValue")),SensorRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Sensor_MapDeviceValue"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SimulSensorRow() As SimulSensorRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_SimulSensor_MapDeviceValue")),SimulSensorRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_SimulSensor_MapDeviceValue"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransceiverRow() As TransceiverRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Transceiver_MapDeviceValue")),TransceiverRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Transceiver_MapDeviceValue"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSensorIDNull() As Boolean
            Return Me.IsNull(Me.tableMapDeviceValue.SensorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSensorIDNull()
            Me(Me.tableMapDeviceValue.SensorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSimulSensorIDNull() As Boolean
            Return Me.IsNull(Me.tableMapDeviceValue.SimulSensorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSimulSensorIDNull()
            Me(Me.tableMapDeviceValue.SimulSensorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTransceiverIDNull() As Boolean
            Return Me.IsNull(Me.tableMapDeviceValue.TransceiverIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTransceiverIDNull()
            Me(Me.tableMapDeviceValue.TransceiverIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetValueRows() As ValueRow()
            If (Me.Table.ChildRelations("FK_MapDeviceValue_Value") Is Nothing) Then
                Return New ValueRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MapDeviceValue_Value")),ValueRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MapProfFuncCommRow
        Inherits Global.System.Data.DataRow
        
        Private tableMapProfFuncComm As MapProfFuncCommDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMapProfFuncComm = CType(Me.Table,MapProfFuncCommDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MapProfFuncCommID() As Integer
            Get
                Return CType(Me(Me.tableMapProfFuncComm.MapProfFuncCommIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMapProfFuncComm.MapProfFuncCommIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MapProfFuncID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMapProfFuncComm.MapProfFuncIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MapProfFuncID in Tabelle MapProfFuncComm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMapProfFuncComm.MapProfFuncIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileCommandID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMapProfFuncComm.ProfileCommandIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ProfileCommandID in Tabelle MapProfFuncComm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMapProfFuncComm.ProfileCommandIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MapProfFuncRow() As MapProfFuncRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MapProfFunc_MapProfFuncComm")),MapProfFuncRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MapProfFunc_MapProfFuncComm"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfileCommandRow() As ProfileCommandRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ProfileCommand_MapProfFuncComm")),ProfileCommandRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ProfileCommand_MapProfFuncComm"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMapProfFuncIDNull() As Boolean
            Return Me.IsNull(Me.tableMapProfFuncComm.MapProfFuncIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMapProfFuncIDNull()
            Me(Me.tableMapProfFuncComm.MapProfFuncIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProfileCommandIDNull() As Boolean
            Return Me.IsNull(Me.tableMapProfFuncComm.ProfileCommandIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProfileCommandIDNull()
            Me(Me.tableMapProfFuncComm.ProfileCommandIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableInfo As InfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInfo = CType(Me.Table,InfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirmwareVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfo.FirmwareVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FirmwareVersion in Tabelle Info ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfo.FirmwareVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DeviceCoding() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfo.DeviceCodingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DeviceCoding in Tabelle Info ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfo.DeviceCodingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OperatingTimeSinceReset() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableInfo.OperatingTimeSinceResetColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte OperatingTimeSinceReset in Tabelle Info ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfo.OperatingTimeSinceResetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TelegramCounterAllIDs() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableInfo.TelegramCounterAllIDsColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TelegramCounterAllIDs in Tabelle Info ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfo.TelegramCounterAllIDsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TelegramCounterStoredIDs() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableInfo.TelegramCounterStoredIDsColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TelegramCounterStoredIDs in Tabelle Info ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfo.TelegramCounterStoredIDsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaseID() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableInfo.BaseIDColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BaseID in Tabelle Info ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfo.BaseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RemainingWriteCycles() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableInfo.RemainingWriteCyclesColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RemainingWriteCycles in Tabelle Info ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfo.RemainingWriteCyclesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Password() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableInfo.PasswordColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Password in Tabelle Info ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfo.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RepeaterID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInfo.RepeaterIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RepeaterID in Tabelle Info ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfo.RepeaterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinResponseTime() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableInfo.MinResponseTimeColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MinResponseTime in Tabelle Info ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfo.MinResponseTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResetRXCoilNecessary() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInfo.ResetRXCoilNecessaryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ResetRXCoilNecessary in Tabelle Info ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfo.ResetRXCoilNecessaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TxTelegramCounterAll() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableInfo.TxTelegramCounterAllColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TxTelegramCounterAll in Tabelle Info ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfo.TxTelegramCounterAllColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TxTelegramCounterTrigg() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableInfo.TxTelegramCounterTriggColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TxTelegramCounterTrigg in Tabelle Info ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfo.TxTelegramCounterTriggColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Timeout() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInfo.TimeoutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Timeout in Tabelle Info ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfo.TimeoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChipID() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableInfo.ChipIDColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ChipID in Tabelle Info ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfo.ChipIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SmartAckNumber() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableInfo.SmartAckNumberColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SmartAckNumber in Tabelle Info ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfo.SmartAckNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RepeaterRow() As RepeaterRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Repeater_Info")),RepeaterRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Repeater_Info"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFirmwareVersionNull() As Boolean
            Return Me.IsNull(Me.tableInfo.FirmwareVersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFirmwareVersionNull()
            Me(Me.tableInfo.FirmwareVersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeviceCodingNull() As Boolean
            Return Me.IsNull(Me.tableInfo.DeviceCodingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeviceCodingNull()
            Me(Me.tableInfo.DeviceCodingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOperatingTimeSinceResetNull() As Boolean
            Return Me.IsNull(Me.tableInfo.OperatingTimeSinceResetColumn)
        End Function
        
    End Class
    
End Class
