' Defines two typed DataTable classes nested in the dtsPelsaFen DataSet. Each table holds rows
' with an integer ID key that counts down from -1, an unsigned 16-bit value and a title string. In
' the table whose constructors are shown, construction runs InitClass to build the columns and
' key. After Clone or deserialization, InitVars rebinds the column fields by name. Both tables
' create typed rows through NewRowFromBuilder, and each override of the base row events raises a
' matching typed event for listeners. GetTypedTableSchema describes a table for XML serialization
' and adds the DataSet's schema to the caller's set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.IO

Partial Public Class dtsPelsaFen
    Inherits DataSet

    Partial Public Class BatteryStatusDataTable
        Inherits TypedTableBase(Of BatteryStatusRow)

        ''' <summary>
        ''' Raised from OnRowDeleted only after the base table has finished removing the row, so
        ''' handlers see the finished deletion together with its DataRowAction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event BatteryStatusRowDeleted As BatteryStatusRowChangeEventHandler

        ''' <summary>
        ''' Takes a row already made by NewBatteryStatusRow and filled by the caller; Rows.Add
        ''' throws if the row already belongs to this or another table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddBatteryStatusRow(ByVal row As BatteryStatusRow)
            Me.Rows.Add(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddBatteryStatusRow(ByVal BatteryStatusValue As UShort, ByVal BatteryStatusTitle As String) As BatteryStatusRow
            ' NewRow goes through NewRowFromBuilder, so the cast to BatteryStatusRow holds.
            Dim rowBatteryStatusRow As BatteryStatusRow = CType(Me.NewRow, BatteryStatusRow)
            ' The values follow the column order set in InitClass (ID, Value, Title); Nothing in
            ' the ID slot keeps the value the auto-increment column assigned, so callers never
            ' supply the key.
            Dim columnValuesArray() As Object = New Object() {Nothing, BatteryStatusValue, BatteryStatusTitle}
            rowBatteryStatusRow.ItemArray = columnValuesArray
            ' On an empty table the first call yields ID -1 and the second -2, because the seed
            ' and step are both -1.
            Me.Rows.Add(rowBatteryStatusRow)
            Return rowBatteryStatusRow
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByBatteryStatusID(ByVal BatteryStatusID As Integer) As BatteryStatusRow
            ' Rows.Find searches the primary key that InitClass set through the UniqueConstraint,
            ' and returns Nothing when no row has that ID.
            Return CType(Me.Rows.Find(New Object() {BatteryStatusID}), BatteryStatusRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the structure into an instance from CreateInstance, but the
            ' copy's column fields are not pointed at its own columns by that step.
            Dim cln As BatteryStatusDataTable = CType(MyBase.Clone, BatteryStatusDataTable)
            ' InitVars makes the copy's column fields refer to the copy's columns, found by name,
            ' and not to the source's columns.
            cln.InitVars()
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets the base table create copies of this typed class rather than a plain DataTable.
            Return New BatteryStatusDataTable()
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            ' A name lookup on Columns returns Nothing for a missing column, so a renamed column
            ' leaves its field Nothing without any error here.
            Me.columnBatteryStatusID = MyBase.Columns("BatteryStatusID")
            Me.columnBatteryStatusValue = MyBase.Columns("BatteryStatusValue")
            Me.columnBatteryStatusTitle = MyBase.Columns("BatteryStatusTitle")
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            ' The columns are added in the order ID, Value, Title, which the ItemArray built in
            ' AddBatteryStatusRow depends on.
            Me.columnBatteryStatusID = New DataColumn("BatteryStatusID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatteryStatusID)
            Me.columnBatteryStatusValue = New DataColumn("BatteryStatusValue", GetType(UShort), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatteryStatusValue)
            Me.columnBatteryStatusTitle = New DataColumn("BatteryStatusTitle", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatteryStatusTitle)
            ' The True argument makes this constraint the primary key, which Rows.Find in
            ' FindByBatteryStatusID needs.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnBatteryStatusID}, True))
            Me.columnBatteryStatusID.AutoIncrement = True
            ' With seed -1 and step -1, new rows get IDs -1, -2, -3 and so on, counting away from
            ' zero.
            Me.columnBatteryStatusID.AutoIncrementSeed = -1
            Me.columnBatteryStatusID.AutoIncrementStep = -1
            ' The ID can never be null, and the Unique flag repeats what Constraint1 already
            ' enforces on the same column.
            Me.columnBatteryStatusID.AllowDBNull = False
            Me.columnBatteryStatusID.Unique = True
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewBatteryStatusRow() As BatteryStatusRow
            ' Returns a detached row; it joins the table only when passed to AddBatteryStatusRow.
            Return CType(Me.NewRow, BatteryStatusRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row the table creates comes through here, which is why the casts to
            ' BatteryStatusRow elsewhere hold.
            Return New BatteryStatusRow(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class to the base table, which uses it wherever it needs the
            ' row type.
            Return GetType(BatteryStatusRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base handler runs first; then the typed event is raised, only when a handler is
            ' attached, through the event's backing field that Visual Basic names
            ' BatteryStatusRowChangedEvent.
            MyBase.OnRowChanged(e)
            If (Not (Me.BatteryStatusRowChangedEvent) Is Nothing) Then
                RaiseEvent BatteryStatusRowChanged(Me, New BatteryStatusRowChangeEvent(CType(e.Row, BatteryStatusRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Runs before the change takes effect, so an exception from a typed handler propagates
            ' to the code that changed the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.BatteryStatusRowChangingEvent) Is Nothing) Then
                RaiseEvent BatteryStatusRowChanging(Me, New BatteryStatusRowChangeEvent(CType(e.Row, BatteryStatusRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Relays the base deletion notice as the typed BatteryStatusRowDeleted event, passing
            ' the row and action unchanged.
            MyBase.OnRowDeleted(e)
            If (Not (Me.BatteryStatusRowDeletedEvent) Is Nothing) Then
                RaiseEvent BatteryStatusRowDeleted(Me, New BatteryStatusRowChangeEvent(CType(e.Row, BatteryStatusRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised before the row is deleted; handlers receive the row while it is still in the
            ' table.
            MyBase.OnRowDeleting(e)
            If (Not (Me.BatteryStatusRowDeletingEvent) Is Nothing) Then
                RaiseEvent BatteryStatusRowDeleting(Me, New BatteryStatusRowChangeEvent(CType(e.Row, BatteryStatusRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveBatteryStatusRow(ByVal row As BatteryStatusRow)
            ' Rows.Remove takes the row out at once instead of marking it Deleted, so no pending
            ' deletion remains for later processing.
            Me.Rows.Remove(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' The returned complex type carries no element definitions of its own; the lax
            ' wildcards accept the schema and diffgram content that DataSet XML serialization
            ' writes.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet is made here only to read its Namespace and its serializable schema.
            Dim ds As dtsPelsaFen = New dtsPelsaFen()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The XML Schema wildcard may appear from zero to unbounded times, with
            ' Decimal.MaxValue standing for unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required, since MaxOccurs keeps its default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values record the DataSet namespace and the table class name, so a
            ' reader can tie the XML back to this table.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BatteryStatusDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The block below adds the DataSet schema to xs only when no byte-identical schema for
            ' the same target namespace is already present.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1; each candidate schema in xs is
                    ' written into s2 in turn for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                        ' Clearing s2 first keeps the bytes of an earlier, longer candidate from
                        ' trailing after the current one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates of a different written length are skipped without the byte
                        ' loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Reads paired bytes until s1 reaches its end or a pair differs; the
                            ' empty body is intended, since all the work happens in the condition.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 counts as a match, and the method returns
                            ' without adding a second copy of the schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams, whether the method returns from
                    ' inside the loop or an exception leaves it.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace or no candidate matched, so the
            ' DataSet schema is added exactly once on this path.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(), _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class WindowStatusDataTable
        Inherits TypedTableBase(Of WindowStatusRow)

        ''' <summary>
        ''' Holds the ID column; InitClass or InitVars sets it, and the typed properties read from
        ''' it.
        ''' </summary>
        Private columnWindowStatusID As DataColumn

        ''' <summary>
        ''' Holds the UShort value column, bound the same way as the ID field.
        ''' </summary>
        Private columnWindowStatusValue As DataColumn

        ''' <summary>
        ''' Holds the title string column, bound the same way as the ID field.
        ''' </summary>
        Private columnWindowStatusTitle As DataColumn

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            ' The table name is set before InitClass, so the columns are created on a table
            ' already named WindowStatus.
            MyBase.New()
            Me.TableName = "WindowStatus"
            ' BeginInit and EndInit bracket column and constraint setup, so the table treats
            ' InitClass as one initialization.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As DataTable)
            ' Copies table-level settings from an untyped table but creates no columns, so the
            ' column fields stay Nothing unless InitVars runs later.
            MyBase.New()
            Me.TableName = table.TableName
            ' table.DataSet must not be Nothing, because each of these comparisons reads it;
            ' CaseSensitive, Locale and Namespace are copied only where the source table differs
            ' from its DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two cultures with the same name
            ' count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any condition.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then binds the column fields to them.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property WindowStatusIDColumn() As DataColumn
            Get
                ' Returns Nothing until InitClass or InitVars has run on this instance.
                Return Me.columnWindowStatusID
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property WindowStatusValueColumn() As DataColumn
            Get
                ' Same binding rule as WindowStatusIDColumn; callers use it to address the value
                ' column without its name string.
                Return Me.columnWindowStatusValue
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property WindowStatusTitleColumn() As DataColumn
            Get
                ' Same binding rule as WindowStatusIDColumn, for the title column.
                Return Me.columnWindowStatusTitle
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted but not yet removed;
                ' Browsable(False) hides it from property grids.
                Return Me.Rows.Count
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As WindowStatusRow
            Get
                ' An index outside 0 to Count-1 makes the Rows indexer throw; the cast holds
                ' because NewRowFromBuilder makes every row a WindowStatusRow.
                Return CType(Me.Rows(index), WindowStatusRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanging before a change takes effect; OnRowChanged raises
        ''' WindowStatusRowChanged after it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event WindowStatusRowChanging As WindowStatusRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event WindowStatusRowChanged As WindowStatusRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleting before a deletion, paired with WindowStatusRowDeleted from
        ''' OnRowDeleted after it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event WindowStatusRowDeleting As WindowStatusRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event WindowStatusRowDeleted As WindowStatusRowChangeEventHandler

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddWindowStatusRow(ByVal row As WindowStatusRow)
            ' The row must come from NewWindowStatusRow and must not already belong to a table, or
            ' Rows.Add throws.
            Me.Rows.Add(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddWindowStatusRow(ByVal WindowStatusValue As UShort, ByVal WindowStatusTitle As String) As WindowStatusRow
            Dim rowWindowStatusRow As WindowStatusRow = CType(Me.NewRow, WindowStatusRow)
            ' Nothing in the ID slot keeps the auto-increment value, so on an empty table the
            ' first added row gets -1 and the next -2.
            Dim columnValuesArray() As Object = New Object() {Nothing, WindowStatusValue, WindowStatusTitle}
            rowWindowStatusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWindowStatusRow)
            Return rowWindowStatusRow
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByWindowStatusID(ByVal WindowStatusID As Integer) As WindowStatusRow
            ' Searches the primary key set in InitClass; returns Nothing when no row has the given
            ' ID.
            Return CType(Me.Rows.Find(New Object() {WindowStatusID}), WindowStatusRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As DataTable
            Dim cln As WindowStatusDataTable = CType(MyBase.Clone, WindowStatusDataTable)
            ' The copy from the base Clone has its column fields rebound by name through InitVars
            ' before it is returned.
            cln.InitVars()
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As DataTable
            ' Gives the base table an instance of this typed class whenever it builds a copy.
            Return New WindowStatusDataTable()
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            ' Any column missing by name leaves its field Nothing; this is called after Clone and
            ' from the deserialization constructor.
            Me.columnWindowStatusID = MyBase.Columns("WindowStatusID")
            Me.columnWindowStatusValue = MyBase.Columns("WindowStatusValue")
            Me.columnWindowStatusTitle = MyBase.Columns("WindowStatusTitle")
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            ' The column order ID, Value, Title is the order AddWindowStatusRow fills through
            ' ItemArray.
            Me.columnWindowStatusID = New DataColumn("WindowStatusID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWindowStatusID)
            Me.columnWindowStatusValue = New DataColumn("WindowStatusValue", GetType(UShort), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWindowStatusValue)
            Me.columnWindowStatusTitle = New DataColumn("WindowStatusTitle", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWindowStatusTitle)
            ' Making ID the primary key is what lets FindByWindowStatusID call Rows.Find.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnWindowStatusID}, True))
            Me.columnWindowStatusID.AutoIncrement = True
            ' Seed -1 and step -1 give new rows the IDs -1, -2, -3 and so on.
            Me.columnWindowStatusID.AutoIncrementSeed = -1
            Me.columnWindowStatusID.AutoIncrementStep = -1
            Me.columnWindowStatusID.AllowDBNull = False
            Me.columnWindowStatusID.Unique = True
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewWindowStatusRow() As WindowStatusRow
            ' The row stays detached until AddWindowStatusRow(row) adds it, so its values can be
            ' set first.
            Return CType(Me.NewRow, WindowStatusRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Makes NewRow produce a WindowStatusRow, which the casts in Item, NewWindowStatusRow
            ' and the event overrides rely on.
            Return New WindowStatusRow(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class to the base table, which uses it wherever it needs the
            ' row type.
            Return GetType(WindowStatusRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event fires only when a handler is
            ' attached to it.
            MyBase.OnRowChanged(e)
            If (Not (Me.WindowStatusRowChangedEvent) Is Nothing) Then
                RaiseEvent WindowStatusRowChanged(Me, New WindowStatusRowChangeEvent(CType(e.Row, WindowStatusRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Runs before the change is applied; an exception from a handler propagates to the
            ' code that changed the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.WindowStatusRowChangingEvent) Is Nothing) Then
                RaiseEvent WindowStatusRowChanging(Me, New WindowStatusRowChangeEvent(CType(e.Row, WindowStatusRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Passes the deleted row and its action to WindowStatusRowDeleted after the base
            ' handling.
            MyBase.OnRowDeleted(e)
            If (Not (Me.WindowStatusRowDeletedEvent) Is Nothing) Then
                RaiseEvent WindowStatusRowDeleted(Me, New WindowStatusRowChangeEvent(CType(e.Row, WindowStatusRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Handlers receive the row while it is still in the table, before it is deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.WindowStatusRowDeletingEvent) Is Nothing) Then
                RaiseEvent WindowStatusRowDeleting(Me, New WindowStatusRowChangeEvent(CType(e.Row, WindowStatusRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveWindowStatusRow(ByVal row As WindowStatusRow)
            ' Removes the row outright rather than marking it Deleted.
            Me.Rows.Remove(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' The DataSet is made only to supply its Namespace and its schema for the checks
            ' below.
            Dim ds As dtsPelsaFen = New dtsPelsaFen()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' One diffgram element is required, after any number of XML Schema elements, both
            ' processed laxly.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The fixed attribute names WindowStatusDataTable, so a reader can tie the XML to this
            ' table type.
            attribute2.FixedValue = "WindowStatusDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' As in the battery table, the DataSet schema is added only when xs holds no
            ' byte-identical schema for the same target namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                        ' s2 is cleared for each candidate, so it holds only that candidate's
                        ' bytes.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Compares bytes pairwise until s1 ends or a pair differs; reaching
                            ' s1's end counts as a match.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' Both streams are closed whether the method returns early on a match or an
                    ' exception leaves it.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Added only after no identical schema was found, so a repeated call with the same set
            ' takes the early return instead.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

End Class
