Option Strict Off
Option Explicit On

Partial Public Class dtsPelsaFen
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SimulSensorDataTable
        Inherits Global.System.Data.TypedTableBase(Of SimulSensorRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dtsPelsaFen = New dtsPelsaFen()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SimulSensorDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TransceiverDataTable
        Inherits Global.System.Data.TypedTableBase(Of TransceiverRow)
        
        Private columnTransceiverID As Global.System.Data.DataColumn
        
        Private columnProfileID As Global.System.Data.DataColumn
        
        Private columnNewProfile As Global.System.Data.DataColumn
        
        Private columnManuID As Global.System.Data.DataColumn
        
        Private columnManuDisplay As Global.System.Data.DataColumn
        
        Private columnEnoceanID As Global.System.Data.DataColumn
        
        Private columnReceivingTime As Global.System.Data.DataColumn
        
        Private columnRSSIPegel As Global.System.Data.DataColumn
        
        Private columnNumberTelegramm As Global.System.Data.DataColumn
        
        Private columnSetPosition As Global.System.Data.DataColumn
        
        Private columnServiceFlagsID As Global.System.Data.DataColumn
        
        Private columnTemperature As Global.System.Data.DataColumn
        
        Private columnTempDisplay As Global.System.Data.DataColumn
        
        Private columnBatteryStatusID As Global.System.Data.DataColumn
        
        Private columnWindowStatusID As Global.System.Data.DataColumn
        
        Private columnErrorStatusID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "Transceiver"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransceiverIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransceiverID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProfileIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfileID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NewProfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewProfile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ManuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ManuDisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManuDisplay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnoceanIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnoceanID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReceivingTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivingTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RSSIPegelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRSSIPegel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumberTelegrammColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberTelegramm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SetPositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ServiceFlagsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceFlagsID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TemperatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TempDisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempDisplay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BatteryStatusIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatteryStatusID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WindowStatusIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWindowStatusID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ErrorStatusIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrorStatusID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TransceiverRow
            Get
                Return CType(Me.Rows(index),TransceiverRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TransceiverRowChanging As TransceiverRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TransceiverRowChanged As TransceiverRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TransceiverRowDeleting As TransceiverRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TransceiverRowDeleted As TransceiverRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTransceiverRow(ByVal row As TransceiverRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTransceiverRow(ByVal parentProfileRowByFK_Profile_Transceiver As ProfileRow, ByVal NewProfile As Boolean, ByVal parentManufacturerRowByFK_Manufacturer_Transceiver As ManufacturerRow, ByVal ManuDisplay As String, ByVal EnoceanID As String, ByVal ReceivingTime As UShort, ByVal RSSIPegel As Integer, ByVal NumberTelegramm As UShort, ByVal SetPosition As UShort, ByVal parentServiceFlagsRowByFK_ServiceFlags_Transceiver As ServiceFlagsRow, ByVal Temperature As Double, ByVal TempDisplay As String, ByVal parentBatteryStatusRowByFK_BatteryStatus_Transceiver As BatteryStatusRow, ByVal parentWindowStatusRowByFK_WindowStatus_Transceiver As WindowStatusRow, ByVal parentErrorStatusRowByFK_ErrorStatus_Transceiver As ErrorStatusRow) As TransceiverRow
            Dim rowTransceiverRow As TransceiverRow = CType(Me.NewRow,TransceiverRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, NewProfile, Nothing, ManuDisplay, EnoceanID, ReceivingTime, RSSIPegel, NumberTelegramm, SetPosition, Nothing, Temperature, TempDisplay, Nothing, Nothing, Nothing}
            If (Not (parentProfileRowByFK_Profile_Transceiver) Is Nothing) Then
                columnValuesArray(1) = parentProfileRowByFK_Profile_Transceiver(0)
            End If
            If (Not (parentManufacturerRowByFK_Manufacturer_Transceiver) Is Nothing) Then
                columnValuesArray(3) = parentManufacturerRowByFK_Manufacturer_Transceiver(0)
            End If
            If (Not (parentServiceFlagsRowByFK_ServiceFlags_Transceiver) Is Nothing) Then
                columnValuesArray(10) = parentServiceFlagsRowByFK_ServiceFlags_Transceiver(0)
            End If
            If (Not (parentBatteryStatusRowByFK_BatteryStatus_Transceiver) Is Nothing) Then
                columnValuesArray(13) = parentBatteryStatusRowByFK_BatteryStatus_Transceiver(0)
            End If
            If (Not (parentWindowStatusRowByFK_WindowStatus_Transceiver) Is Nothing) Then
                columnValuesArray(14) = parentWindowStatusRowByFK_WindowStatus_Transceiver(0)
            End If
            If (Not (parentErrorStatusRowByFK_ErrorStatus_Transceiver) Is Nothing) Then
                columnValuesArray(15) = parentErrorStatusRowByFK_ErrorStatus_Transceiver(0)
            End If
            rowTransceiverRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTransceiverRow)
            Return rowTransceiverRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTransceiverRow(ByVal parentProfileRowByFK_Profile_Transceiver As ProfileRow, ByVal NewProfile As Boolean, ByVal parentManufacturerRowByFK_Manufacturer_Transceiver As ManufacturerRow, ByVal EnoceanID As String, ByVal ReceivingTime As UShort, ByVal RSSIPegel As Integer, ByVal NumberTelegramm As UShort, ByVal SetPosition As UShort, ByVal parentServiceFlagsRowByFK_ServiceFlags_Transceiver As ServiceFlagsRow, ByVal Temperature As Double, ByVal parentBatteryStatusRowByFK_BatteryStatus_Transceiver As BatteryStatusRow, ByVal parentWindowStatusRowByFK_WindowStatus_Transceiver As WindowStatusRow, ByVal parentErrorStatusRowByFK_ErrorStatus_Transceiver As ErrorStatusRow) As TransceiverRow
            Dim rowTransceiverRow As TransceiverRow = CType(Me.NewRow,TransceiverRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, NewProfile, Nothing, Nothing, EnoceanID, ReceivingTime, RSSIPegel, NumberTelegramm, SetPosition, Nothing, Temperature, Nothing, Nothing, Nothing, Nothing}
            If (Not (parentProfileRowByFK_Profile_Transceiver) Is Nothing) Then
                columnValuesArray(1) = parentProfileRowByFK_Profile_Transceiver(0)
            End If
            If (Not (parentManufacturerRowByFK_Manufacturer_Transceiver) Is Nothing) Then
                columnValuesArray(3) = parentManufacturerRowByFK_Manufacturer_Transceiver(0)
            End If
            If (Not (parentServiceFlagsRowByFK_ServiceFlags_Transceiver) Is Nothing) Then
                columnValuesArray(10) = parentServiceFlagsRowByFK_ServiceFlags_Transceiver(0)
            End If
            If (Not (parentBatteryStatusRowByFK_BatteryStatus_Transceiver) Is Nothing) Then
                columnValuesArray(13) = parentBatteryStatusRowByFK_BatteryStatus_Transceiver(0)
            End If
            If (Not (parentWindowStatusRowByFK_WindowStatus_Transceiver) Is Nothing) Then
                columnValuesArray(14) = parentWindowStatusRowByFK_WindowStatus_Transceiver(0)
            End If
            If (Not (parentErrorStatusRowByFK_ErrorStatus_Transceiver) Is Nothing) Then
                columnValuesArray(15) = parentErrorStatusRowByFK_ErrorStatus_Transceiver(0)
            End If
            rowTransceiverRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTransceiverRow)
            Return rowTransceiverRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTransceiverID(ByVal TransceiverID As Integer) As TransceiverRow
            Return CType(Me.Rows.Find(New Object() {TransceiverID}),TransceiverRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TransceiverDataTable = CType(MyBase.Clone,TransceiverDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TransceiverDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTransceiverID = MyBase.Columns("TransceiverID")
            Me.columnProfileID = MyBase.Columns("ProfileID")
            Me.columnNewProfile = MyBase.Columns("NewProfile")
            Me.columnManuID = MyBase.Columns("ManuID")
            Me.columnManuDisplay = MyBase.Columns("ManuDisplay")
            Me.columnEnoceanID = MyBase.Columns("EnoceanID")
            Me.columnReceivingTime = MyBase.Columns("ReceivingTime")
            Me.columnRSSIPegel = MyBase.Columns("RSSIPegel")
            Me.columnNumberTelegramm = MyBase.Columns("NumberTelegramm")
            Me.columnSetPosition = MyBase.Columns("SetPosition")
            Me.columnServiceFlagsID = MyBase.Columns("ServiceFlagsID")
            Me.columnTemperature = MyBase.Columns("Temperature")
            Me.columnTempDisplay = MyBase.Columns("TempDisplay")
            Me.columnBatteryStatusID = MyBase.Columns("BatteryStatusID")
            Me.columnWindowStatusID = MyBase.Columns("WindowStatusID")
            Me.columnErrorStatusID = MyBase.Columns("ErrorStatusID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTransceiverID = New Global.System.Data.DataColumn("TransceiverID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransceiverID)
            Me.columnProfileID = New Global.System.Data.DataColumn("ProfileID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileID)
            Me.columnNewProfile = New Global.System.Data.DataColumn("NewProfile", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewProfile)
            Me.columnManuID = New Global.System.Data.DataColumn("ManuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManuID)
            Me.columnManuDisplay = New Global.System.Data.DataColumn("ManuDisplay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManuDisplay)
            Me.columnEnoceanID = New Global.System.Data.DataColumn("EnoceanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnoceanID)
            Me.columnReceivingTime = New Global.System.Data.DataColumn("ReceivingTime", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivingTime)
            Me.columnRSSIPegel = New Global.System.Data.DataColumn("RSSIPegel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRSSIPegel)
            Me.columnNumberTelegramm = New Global.System.Data.DataColumn("NumberTelegramm", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberTelegramm)
            Me.columnSetPosition = New Global.System.Data.DataColumn("SetPosition", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetPosition)
            Me.columnServiceFlagsID = New Global.System.Data.DataColumn("ServiceFlagsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceFlagsID)
            Me.columnTemperature = New Global.System.Data.DataColumn("Temperature", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperature)
            Me.columnTempDisplay = New Global.System.Data.DataColumn("TempDisplay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempDisplay)
            Me.columnBatteryStatusID = New Global.System.Data.DataColumn("BatteryStatusID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatteryStatusID)
            Me.columnWindowStatusID = New Global.System.Data.DataColumn("WindowStatusID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWindowStatusID)
            Me.columnErrorStatusID = New Global.System.Data.DataColumn("ErrorStatusID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrorStatusID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnTransceiverID}, true))
            Me.columnTransceiverID.AutoIncrement = true
            Me.columnTransceiverID.AutoIncrementSeed = -1
            Me.columnTransceiverID.AutoIncrementStep = -1
            Me.columnTransceiverID.AllowDBNull = false
            Me.columnTransceiverID.ReadOnly = true
            Me.columnTransceiverID.Unique = true
            Me.columnTransceiverID.Caption = "SendID"
            Me.columnProfileID.Caption = "ORG-Byte"
            Me.columnManuDisplay.ReadOnly = true
            Me.columnSetPosition.Caption = "Set Position"
            Me.columnServiceFlagsID.Caption = "Set Service flags"
            Me.columnTempDisplay.ReadOnly = true
            Me.Locale = New Global.System.Globalization.CultureInfo("")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTransceiverRow() As TransceiverRow
            Return CType(Me.NewRow,TransceiverRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TransceiverRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TransceiverRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitExpressions()
            Me.ManuDisplayColumn.Expression = "Parent(FK_Manufacturer_Transceiver).ManuDisplay"
            Me.TempDisplayColumn.Expression = "Temperature + ' °C'"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TransceiverRowChangedEvent) Is Nothing) Then
                RaiseEvent TransceiverRowChanged(Me, New TransceiverRowChangeEvent(CType(e.Row,TransceiverRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TransceiverRowChangingEvent) Is Nothing) Then
                RaiseEvent TransceiverRowChanging(Me, New TransceiverRowChangeEvent(CType(e.Row,TransceiverRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
