' Defines typed in-memory tables nested in the dsCALSAVOCommon DataSet. One table is keyed by a
' Short qDataType and holds a description, an entry date and an entry user. The other holds a
' holiday code, description, state, date, country, entry date and entry user. Each table caches
' its DataColumn objects in fields so typed accessors avoid name lookups: the parameterless
' constructor fills them through InitClass, and the deserialization path and Clone refill them
' through InitVars. Row adds, removals and lookups go through the base Rows collection, and base
' row notifications are raised again as typed events. GetTypedTableSchema gives XML serialization
' a schema type and registers the DataSet schema once per identical copy.
Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOCommon
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIODataTypeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIODataTypeCalsavoRow)
            
            ''' <summary>
            ''' Cached qDataType column. InitClass sets it on a new table, and InitVars sets it
            ''' after deserialization or Clone. It stays Nothing until one of them has run.
            ''' </summary>
            Private columnqDataType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Cached DataTypeDesc column, which is non-null and capped at 50 characters by
            ''' InitClass.
            ''' </summary>
            Private columnDataTypeDesc As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Cached KeyInDate column, typed Date and non-null.
            ''' </summary>
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Cached KeyInBy column, which is non-null and capped at 20 characters.
            ''' </summary>
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The name is set before InitClass runs. BeginInit and EndInit wrap the column and
                ' constraint setup so the table stays in its initialization state while the schema
                ' is built.
                Me.TableName = "aaDORDAVIODataTypeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when the source overrides
                ' its DataSet's value. A source that merely inherits them leaves this table
                ' inheriting too.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name. For example "en-US" on both sides leaves
                ' Locale untouched, while "fr-FR" on the table against "en-US" on the DataSet
                ' copies fr-FR.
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data but does
                ' not touch this class's fields. InitVars then binds them by column name, and
                ' without it every Column property would return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns its cached field and does no lookup, so it reflects
            ''' whatever InitClass or InitVars last assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDataTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqDataType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DataTypeDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDataTypeDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted that have not yet
                    ' been accepted, so Count can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIODataTypeCalsavoRow
                Get
                    ' The cast holds because NewRowFromBuilder only ever creates
                    ' aaDORDAVIODataTypeCalsavoRow. An index outside 0 to Count - 1 throws.
                    Return CType(Me.Rows(index),aaDORDAVIODataTypeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below are raised only from the OnRow overrides further down,
            ''' each after the base handler has run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIODataTypeCalsavoRowChanging As aaDORDAVIODataTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIODataTypeCalsavoRowChanged As aaDORDAVIODataTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIODataTypeCalsavoRowDeleting As aaDORDAVIODataTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIODataTypeCalsavoRowDeleted As aaDORDAVIODataTypeCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIODataTypeCalsavoRow(ByVal row As aaDORDAVIODataTypeCalsavoRow)
                ' Rows.Add validates the row against the table's constraints. A duplicate
                ' qDataType or a null required column throws, and a row that already belongs to a
                ' table is rejected.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIODataTypeCalsavoRow(ByVal qDataType As Short, ByVal DataTypeDesc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIODataTypeCalsavoRow
                ' NewRow builds the row through NewRowFromBuilder, so the cast to the typed row
                ' succeeds. The row is detached until Rows.Add.
                Dim rowaaDORDAVIODataTypeCalsavoRow As aaDORDAVIODataTypeCalsavoRow = CType(Me.NewRow,aaDORDAVIODataTypeCalsavoRow)
                ' Values are positional and must match the column order fixed by InitClass. For
                ' example (3, "Text", now, "admin") fills qDataType = 3, DataTypeDesc = "Text",
                ' KeyInDate = now and KeyInBy = "admin".
                Dim columnValuesArray() As Object = New Object() {qDataType, DataTypeDesc, KeyInDate, KeyInBy}
                ' Assigning ItemArray converts and checks each value, so a description longer than
                ' 50 characters or a user longer than 20 throws here, before the row is added.
                rowaaDORDAVIODataTypeCalsavoRow.ItemArray = columnValuesArray
                ' If qDataType repeats an existing key, the add throws and the newly created row
                ' is left detached.
                Me.Rows.Add(rowaaDORDAVIODataTypeCalsavoRow)
                Return rowaaDORDAVIODataTypeCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqDataType(ByVal qDataType As Short) As aaDORDAVIODataTypeCalsavoRow
                ' Rows.Find searches the primary key, which Constraint1 set to qDataType. When no
                ' row matches, Find returns Nothing and the cast passes it through, so
                ' FindByqDataType(7) on a table without key 7 returns Nothing.
                Return CType(Me.Rows.Find(New Object() {qDataType}),aaDORDAVIODataTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies structure but not data, using CreateInstance to get a
                ' typed instance. InitVars then points the cached fields at the clone's own
                ' columns by name, so they never refer to this table's columns.
                Dim cln As aaDORDAVIODataTypeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIODataTypeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Used by the base Clone and similar copy operations so that copies are this typed
                ' class rather than a plain DataTable.
                Return New aaDORDAVIODataTypeCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks columns up by name. If a name is absent, the indexer yields Nothing and
                ' the matching Column property returns Nothing instead of throwing.
                Me.columnqDataType = MyBase.Columns("qDataType")
                Me.columnDataTypeDesc = MyBase.Columns("DataTypeDesc")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes their positions, and
                ' AddaaDORDAVIODataTypeCalsavoRow relies on that order.
                Me.columnqDataType = New Global.System.Data.DataColumn("qDataType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                ' Columns are added in declaration order, so qDataType is index 0, DataTypeDesc is
                ' 1, KeyInDate is 2 and KeyInBy is 3.
                MyBase.Columns.Add(Me.columnqDataType)
                Me.columnDataTypeDesc = New Global.System.Data.DataColumn("DataTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDataTypeDesc)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final argument true marks this unique constraint as the primary key, which
                ' is what FindByqDataType depends on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqDataType}, true))
                ' Null and uniqueness are also set on the column itself, matching the constraint
                ' above, so a second row with the same qDataType throws on add.
                Me.columnqDataType.AllowDBNull = false
                Me.columnqDataType.Unique = true
                Me.columnDataTypeDesc.AllowDBNull = false
                ' Setting a DataTypeDesc value longer than 50 characters throws when the value is
                ' assigned.
                Me.columnDataTypeDesc.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' Setting a KeyInBy value longer than 20 characters throws when the value is
                ' assigned.
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIODataTypeCalsavoRow() As aaDORDAVIODataTypeCalsavoRow
                ' Returns a detached row with this table's schema. It joins the table only when
                ' passed to AddaaDORDAVIODataTypeCalsavoRow or Rows.Add.
                Return CType(Me.NewRow,aaDORDAVIODataTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow and row loading both create rows here, which is why every row in this
                ' table can be cast to the typed row class.
                Return New aaDORDAVIODataTypeCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class its rows use, for example when it allocates
                ' row arrays.
                Return GetType(aaDORDAVIODataTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers see the change
                ' before typed subscribers. e.Action carries through unchanged, for example Add,
                ' Change or Commit.
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIODataTypeCalsavoRowChanged(Me, New aaDORDAVIODataTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIODataTypeCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before a change is applied. An exception from a subscriber here
                ' propagates out of the change that triggered it.
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIODataTypeCalsavoRowChanging(Me, New aaDORDAVIODataTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIODataTypeCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this fires, the row is in the Deleted state, so subscribers reading
                ' current values from it will get an exception.
                MyBase.OnRowDeleted(e)
                RaiseEvent aaDORDAVIODataTypeCalsavoRowDeleted(Me, New aaDORDAVIODataTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIODataTypeCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before deletion while the row's values can still be read.
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIODataTypeCalsavoRowDeleting(Me, New aaDORDAVIODataTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIODataTypeCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIODataTypeCalsavoRow(ByVal row As aaDORDAVIODataTypeCalsavoRow)
                ' Rows.Remove detaches the row at once, unlike row.Delete, which only marks it
                ' Deleted until AcceptChanges. A removed row therefore leaves no pending delete
                ' for a later database update.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows any number of schema
                ' elements, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIODataTypeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate is possible only when the set already holds schemas for this target
                ' namespace. Otherwise the byte comparison is skipped and the schema is added
                ' directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once, and each candidate is rewritten into
                        ' s2 after its length is reset to 0, so an earlier candidate's bytes never
                        ' linger.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter, and only schemas of the same
                            ' serialized size are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, and the loop stops at
                                ' the first differing byte or at the end of s1. For two 120-byte
                                ' schemas that differ at byte index 40, s1.Position ends at 41.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered and the method returns without
                                ' adding a copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' return for a matching schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema matched byte for byte, or when none shared the
                ' namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOHolidayCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOHolidayCalsavoRow)
            
            ''' <summary>
            ''' Cached holiday code column, filled by InitClass in the parameterless constructor and
            ''' by InitVars after deserialization.
            ''' </summary>
            Private columnqHolidayCodeID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Cached holiday description column.
            ''' </summary>
            Private columnHolidayDesc As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Cached state column.
            ''' </summary>
            Private columnqStateID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Cached holiday date column.
            ''' </summary>
            Private columnHolidayDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Cached country column.
            ''' </summary>
            Private columnqCountryID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Cached entry date column.
            ''' </summary>
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Cached entry user column.
            ''' </summary>
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is assigned first, and column setup in InitClass runs inside
                ' BeginInit and EndInit.
                Me.TableName = "aaDORDAVIOHolidayCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies only table-level settings from a table that must belong to a DataSet,
                ' because table.DataSet is dereferenced without a check.
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only where the source differs
                ' from its DataSet, so inherited settings stay inherited.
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the serialized columns, and InitVars then binds
                ' the cached fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached field, which is Nothing until InitClass or InitVars has set it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qHolidayCodeIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqHolidayCodeID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HolidayDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHolidayDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStateIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStateID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HolidayDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHolidayDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Includes rows marked Deleted but not yet accepted, the same as Rows.Count.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOHolidayCalsavoRow
                Get
                    ' The cast expects every row to be aaDORDAVIOHolidayCalsavoRow. An index outside 0 to
                    ' Count - 1 throws.
                    Return CType(Me.Rows(index),aaDORDAVIOHolidayCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events carry the row as the typed holiday row class together with the
            ''' triggering DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOHolidayCalsavoRowChanging As aaDORDAVIOHolidayCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOHolidayCalsavoRowChanged As aaDORDAVIOHolidayCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOHolidayCalsavoRowDeleting As aaDORDAVIOHolidayCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOHolidayCalsavoRowDeleted As aaDORDAVIOHolidayCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
