' Defines typed DataTable classes nested in the dsCALSAVOCommon data set. One is a four-column
' table keyed by a Short qDataType, and the other is a holiday table exposing seven typed column
' accessors. A table built with the public constructor creates its columns through InitClass,
' while the deserializing constructor and Clone reuse columns that already exist and only rebind
' the cached column fields through InitVars. Row creation goes through NewRowFromBuilder and
' GetRowType, so the indexer, Find and the typed change events can cast every row to the typed row
' class. GetTypedTableSchema describes the first table for XML serialization and adds the data
' set's schema to the caller's schema set unless its comparison against an already stored schema
' succeeds.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOCommon
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class aaDORDAVIODataTypeCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIODataTypeCalsavoRow)
        
        ''' <summary>
        ''' Cached reference to the qDataType column, returned by qDataTypeColumn. It is set by
        ''' InitClass on fresh construction, or by InitVars after deserialization or cloning, and
        ''' stays Nothing until one of them runs.
        ''' </summary>
        Private columnqDataType As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached DataTypeDesc column. InitClass makes it non-null and limits it to 50 characters.
        ''' </summary>
        Private columnDataTypeDesc As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached KeyInDate column, typed as Date and made non-null by InitClass.
        ''' </summary>
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached KeyInBy column. InitClass makes it non-null and limits it to 20 characters.
        ''' </summary>
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIODataTypeCalsavo"
            ' InitClass runs between BeginInit and EndInit, so the columns and the primary-key
            ' constraint are added while the table is in its initialization phase.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their names, so two culture objects with the same name
            ' count as equal and nothing is copied.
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
            ' The base constructor restores the columns from the serialized data, so InitVars only
            ' looks them up by name. Running InitClass here would try to add a second column under
            ' each existing name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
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
                ' Rows.Count also counts rows marked deleted whose deletion has not been accepted
                ' yet.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIODataTypeCalsavoRow
            Get
                ' An index outside 0 to Count - 1 throws from the row collection.
                Return CType(Me.Rows(index),aaDORDAVIODataTypeCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' This event and the three below are raised from the On... overrides further down, and
        ''' only when at least one handler is attached. Each carries the typed row and the
        ''' DataRowAction of the change.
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
            ' The row must come from this table's NewRow and must not already belong to a table. A
            ' qDataType equal to an existing row's value violates Constraint1 and the add throws.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIODataTypeCalsavoRow(ByVal qDataType As Short, ByVal DataTypeDesc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIODataTypeCalsavoRow
            ' The row is created detached and receives its values before Rows.Add, so the
            ' constraints are checked once, against the complete row.
            Dim rowaaDORDAVIODataTypeCalsavoRow As aaDORDAVIODataTypeCalsavoRow = CType(Me.NewRow,aaDORDAVIODataTypeCalsavoRow)
            ' The positions follow the column order fixed by InitClass. For example, arguments (3,
            ' "Text", someDate, "user") place 3 in qDataType and "user" in KeyInBy.
            Dim columnValuesArray() As Object = New Object() {qDataType, DataTypeDesc, KeyInDate, KeyInBy}
            rowaaDORDAVIODataTypeCalsavoRow.ItemArray = columnValuesArray
            ' If a row with the same qDataType already exists, this throws, and the returned row
            ' is never reached or added.
            Me.Rows.Add(rowaaDORDAVIODataTypeCalsavoRow)
            Return rowaaDORDAVIODataTypeCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqDataType(ByVal qDataType As Short) As aaDORDAVIODataTypeCalsavoRow
            ' Rows.Find searches on the primary key. Constraint1 is created as the primary key on
            ' qDataType alone, so the key array has one element. FindByqDataType(3) returns the
            ' row whose qDataType is 3, or Nothing when no row has that value.
            Return CType(Me.Rows.Find(New Object() {qDataType}),aaDORDAVIODataTypeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the copy through CreateInstance and copies the schema without
            ' copying rows. InitVars then rebinds the copy's column fields by name, so its typed
            ' accessors return the copy's own columns.
            Dim cln As aaDORDAVIODataTypeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIODataTypeCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs a new empty instance, for example in
            ' Clone, so copies stay of this typed class instead of a plain DataTable.
            Return New aaDORDAVIODataTypeCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookups are by column name, and a name that is not present yields Nothing. The
            ' matching accessor then returns Nothing rather than throwing.
            Me.columnqDataType = MyBase.Columns("qDataType")
            Me.columnDataTypeDesc = MyBase.Columns("DataTypeDesc")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added fixes the ItemArray order used by
            ' AddaaDORDAVIODataTypeCalsavoRow: qDataType, DataTypeDesc, KeyInDate, KeyInBy. Reordering them
            ' puts values into the wrong columns.
            Me.columnqDataType = New Global.System.Data.DataColumn("qDataType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqDataType)
            Me.columnDataTypeDesc = New Global.System.Data.DataColumn("DataTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataTypeDesc)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True marks the unique constraint as the primary key. FindByqDataType
            ' depends on this, and it also makes qDataType required.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqDataType}, true))
            ' These two settings repeat what the primary-key constraint already enforces on
            ' qDataType.
            Me.columnqDataType.AllowDBNull = false
            Me.columnqDataType.Unique = true
            Me.columnDataTypeDesc.AllowDBNull = false
            ' Assigning a DataTypeDesc longer than 50 characters throws at the time of assignment,
            ' not when the row is added.
            Me.columnDataTypeDesc.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
            ' With all four columns non-null, a row whose value for any column is still DBNull is
            ' rejected when it is added.
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIODataTypeCalsavoRow() As aaDORDAVIODataTypeCalsavoRow
            ' The row is detached: it is not in Rows and not counted by Count until it is passed
            ' to AddaaDORDAVIODataTypeCalsavoRow.
            Return CType(Me.NewRow,aaDORDAVIODataTypeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This and GetRowType make NewRow and the row collection produce aaDORDAVIODataTypeCalsavoRow.
            ' The CType casts in this class rely on that and would fail otherwise.
            Return New aaDORDAVIODataTypeCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class, so the base table and the row collection create and
            ' expose aaDORDAVIODataTypeCalsavoRow instances.
            Return GetType(aaDORDAVIODataTypeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handling runs first, then the typed event is raised with the same row and
            ' action. Checking the backing delegate avoids allocating the event arguments when
            ' nobody listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIODataTypeCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIODataTypeCalsavoRowChanged(Me, New aaDORDAVIODataTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIODataTypeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before a change is applied, so handlers see the row's values as they are
            ' before the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIODataTypeCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIODataTypeCalsavoRowChanging(Me, New aaDORDAVIODataTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIODataTypeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after the row has been deleted, so handlers receive a row already in the
            ' deleted state.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIODataTypeCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIODataTypeCalsavoRowDeleted(Me, New aaDORDAVIODataTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIODataTypeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the deletion, while the row still has its current values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIODataTypeCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIODataTypeCalsavoRowDeleting(Me, New aaDORDAVIODataTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIODataTypeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIODataTypeCalsavoRow(ByVal row As aaDORDAVIODataTypeCalsavoRow)
            ' Rows.Remove takes the row out of the collection outright, raising the deleting and
            ' deleted events. DataRow.Delete, in contrast, only marks a row as deleted.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type whose content is a sequence of two wildcard elements and whose
            ' attributes carry the data set namespace and the table type name. This lets the
            ' serializer write the table as an inline schema followed by diffgram data.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new data set is created only to read its namespace and its serializable schema.
            Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts any number of elements from the XML Schema namespace,
            ' including none, for the inline schema.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the diffgram namespace, since
            ' MaxOccurs keeps its default of one.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Both attributes have fixed values, so a reader can match the serialized content to
            ' this data set namespace and to this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIODataTypeCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The data set schema is added only when no schema under its target namespace passes
            ' the comparison below. This avoids putting a second copy into the set.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The data set schema is written to s1 once. Each candidate stored under the
                    ' same target namespace is then written to s2 and compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate, so the bytes left over from the
                        ' previous schema cannot affect the next comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only serialized forms of equal length are compared byte by byte. A
                        ' difference in length moves straight on to the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the end of s1 or at the
                            ' first pair of bytes that differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 ends the method early, so the data set schema
                            ' is not added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the set holds no schema for the target namespace, or when no stored
            ' schema passed the comparison.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' As in the first table, the columns are created inside the BeginInit and EndInit
            ' bracket, and the table name is fixed here rather than taken from the caller.
            Me.TableName = "aaDORDAVIOHolidayCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The same settings copy as the first table's Friend constructor, with the same
            ' requirement that table.DataSet is not Nothing.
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The columns come back from the serialized data, and InitVars only looks up the
            ' existing columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qHolidayCodeIDColumn() As Global.System.Data.DataColumn
            Get
                ' Each accessor in this table returns the cached column field as it stands,
                ' without looking the column up again.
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
                ' Like the first table's Count, this also counts rows whose deletion has not been
                ' accepted yet.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOHolidayCalsavoRow
            Get
                ' The cast holds because every row this table creates is an aaDORDAVIOHolidayCalsavoRow; an
                ' index out of range throws.
                Return CType(Me.Rows(index),aaDORDAVIOHolidayCalsavoRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
