' Defines typed in-memory tables for a lookup of data types, keyed by a Short code, and for
' holidays, each with a keyed-in date and keyed-in-by column. A new table gets its name, then its
' columns and unique key are built by InitClass between BeginInit and EndInit. After a clone or
' deserialization, InitVars rebinds the cached column fields by column name instead. Adds, lookups
' and removals go through the base Rows collection, and base row events are re-raised as typed
' events. GetTypedTableSchema describes the table to XML serialization and adds the DataSet schema
' to a schema set only when no matching copy is already there.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCommon
Partial Public Class dsCALSAVOCommon
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' The schema provider attribute makes XmlSerializer call GetTypedTableSchema for this type's
    ''' schema, and Serializable pairs with the protected SerializationInfo constructor below.
    ''' </summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class aaDORDAVIODataTypeCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIODataTypeCalsavoRow)
        
        ''' <summary>
        ''' Cached column references that every typed accessor relies on; InitClass fills them for a
        ''' fresh table and InitVars refills them after a clone or deserialization, so they are
        ''' Nothing until one of those has run.
        ''' </summary>
        Private columnqDataType As Global.System.Data.DataColumn
        
        Private columnDataTypeDesc As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' TableName is set before InitClass so the columns and the constraint are created on
            ' an already-named table.
            MyBase.New
            Me.TableName = "aaDORDAVIODataTypeCalsavo"
            ' BeginInit defers constraint checking until EndInit, so the columns and unique
            ' constraint added in InitClass take effect together.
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
            ' Locales are compared by culture name, so two tables both on "en-US" count as equal
            ' and nothing is copied.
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
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return the cached fields, letting callers reach a column without
        ''' repeating its name string, for example when reading DataColumn properties such as
        ''' MaxLength.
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
                ' Rows.Count includes rows marked Deleted that have not yet been accepted, so a
                ' table with 3 rows, one of them deleted, still reports 3.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIODataTypeCalsavoRow
            Get
                ' The index is zero-based, and an index outside 0 to Count - 1 throws from the
                ' base collection. The cast holds because NewRowFromBuilder makes every row of
                ' this table the typed row class.
                Return CType(Me.Rows(index),aaDORDAVIODataTypeCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each typed event is raised from the matching On-override below, after the base handlers,
        ''' and carries the row already cast to the typed row class together with the DataRowAction.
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
            ' The row must come from this table's NewaaDORDAVIODataTypeCalsavoRow. The same key and null
            ' rules apply as for the other overload.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIODataTypeCalsavoRow(ByVal qDataType As Short, ByVal DataTypeDesc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIODataTypeCalsavoRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds
            ' for rows made by this table.
            Dim rowaaDORDAVIODataTypeCalsavoRow As aaDORDAVIODataTypeCalsavoRow = CType(Me.NewRow,aaDORDAVIODataTypeCalsavoRow)
            ' The array order must match the column order in InitClass: qDataType, DataTypeDesc,
            ' KeyInDate, KeyInBy. A DataTypeDesc longer than 50 characters or a KeyInBy longer
            ' than 20 is rejected when ItemArray is assigned.
            Dim columnValuesArray() As Object = New Object() {qDataType, DataTypeDesc, KeyInDate, KeyInBy}
            rowaaDORDAVIODataTypeCalsavoRow.ItemArray = columnValuesArray
            ' Rows.Add enforces the constraints, so adding qDataType 3 a second time throws a
            ' ConstraintException, and a column left null fails because none of the four allows
            ' DBNull.
            Me.Rows.Add(rowaaDORDAVIODataTypeCalsavoRow)
            Return rowaaDORDAVIODataTypeCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqDataType(ByVal qDataType As Short) As aaDORDAVIODataTypeCalsavoRow
            ' Rows.Find searches the primary key, which the constraint in InitClass sets to
            ' qDataType alone. It returns Nothing when no row matches, so FindByqDataType(7) on a
            ' table without code 7 gives Nothing rather than an error.
            Return CType(Me.Rows.Find(New Object() {qDataType}),aaDORDAVIODataTypeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies only the schema, with no rows, into an instance from
            ' CreateInstance. InitVars then points the clone's cached fields at its own columns
            ' instead of leaving them unset.
            Dim cln As aaDORDAVIODataTypeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIODataTypeCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this when it needs a fresh table of the same type, for example
            ' while cloning, so the copy is this typed class rather than a plain DataTable.
            Return New aaDORDAVIODataTypeCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, and a missing name yields Nothing. A column renamed
            ' in InitClass must therefore be renamed here too, or the typed accessors will return
            ' Nothing after a clone or deserialization.
            Me.columnqDataType = MyBase.Columns("qDataType")
            Me.columnDataTypeDesc = MyBase.Columns("DataTypeDesc")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which the columns are added fixes the ItemArray order used by the
            ' four-value Add overload.
            Me.columnqDataType = New Global.System.Data.DataColumn("qDataType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqDataType)
            Me.columnDataTypeDesc = New Global.System.Data.DataColumn("DataTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataTypeDesc)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' Passing True marks this unique constraint as the primary key. That lets Rows.Find
            ' work in FindByqDataType and makes duplicate codes fail on add.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqDataType}, true))
            ' All four columns reject DBNull, so every row must supply each value before it can be
            ' added.
            Me.columnqDataType.AllowDBNull = false
            Me.columnqDataType.Unique = true
            Me.columnDataTypeDesc.AllowDBNull = false
            ' MaxLength is checked on assignment, so a 51-character description is refused before
            ' the row reaches the table.
            Me.columnDataTypeDesc.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIODataTypeCalsavoRow() As aaDORDAVIODataTypeCalsavoRow
            ' The new row is detached with its columns unset; it only joins the table when passed
            ' to AddaaDORDAVIODataTypeCalsavoRow, and it fails there unless all four values have
            ' been set.
            Return CType(Me.NewRow,aaDORDAVIODataTypeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this, which is why every row in the table is the typed row
            ' class.
            Return New aaDORDAVIODataTypeCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table for its own row handling, such as
            ' building arrays of rows.
            Return GetType(aaDORDAVIODataTypeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base is called first, so ordinary RowChanged handlers run before the typed
            ' event; e.Action tells whether the change was an add, change, delete, commit or
            ' rollback.
            MyBase.OnRowChanged(e)
            RaiseEvent aaDORDAVIODataTypeCalsavoRowChanged(Me, New aaDORDAVIODataTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIODataTypeCalsavoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowChanging fires before the change is applied, and an exception thrown from a
            ' handler propagates out of the operation that caused it.
            MyBase.OnRowChanging(e)
            RaiseEvent aaDORDAVIODataTypeCalsavoRowChanging(Me, New aaDORDAVIODataTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIODataTypeCalsavoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Fires after a row has been deleted, once the base handlers have run.
            RaiseEvent aaDORDAVIODataTypeCalsavoRowDeleted(Me, New aaDORDAVIODataTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIODataTypeCalsavoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Fires before a delete is carried out, once the base handlers have run.
            RaiseEvent aaDORDAVIODataTypeCalsavoRowDeleting(Me, New aaDORDAVIODataTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIODataTypeCalsavoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIODataTypeCalsavoRow(ByVal row As aaDORDAVIODataTypeCalsavoRow)
            ' Rows.Remove takes the row out of the collection entirely instead of marking it
            ' Deleted the way DataRow.Delete does, so the row is not reported among the table's
            ' pending deletions.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type made of a lax wildcard for the XML Schema namespace, which
            ' holds the inline schema, followed by a required lax wildcard for the diffgram
            ' namespace, which holds the data. Two fixed attributes name the DataSet namespace and
            ' this table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet is created only to read its namespace and serializable schema.
            Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The schema wildcard may occur zero to unbounded times, while the diffgram wildcard
            ' below must occur at least once.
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
            attribute2.FixedValue = "aaDORDAVIODataTypeCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is added to xs unless a schema with the same target namespace and
            ' the same serialized bytes is already in the set. This keeps a shared schema set from
            ' receiving the same schema once per typed table.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both schemas are written to memory streams so that they can be compared byte for
                ' byte.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate, so its contents are only the
                        ' schema now being compared.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first as a cheap filter; a candidate of a
                        ' different length is skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per step while the bytes read match,
                            ' and the loop stops at the end of s1 or at the first mismatch.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, so the type is returned
                            ' without adding the schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on the early Return as well as on the
                    ' normal path out of the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema in xs has the DataSet's namespace or no candidate matched, so
            ' the DataSet schema is added before returning the type.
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
        ''' Cached column references for the holiday table, filled by InitClass for a new table and
        ''' by InitVars after a clone or deserialization, just as in the data-type table.
        ''' </summary>
        Private columnqHolidayCodeID As Global.System.Data.DataColumn
        
        Private columnHolidayDesc As Global.System.Data.DataColumn
        
        Private columnqStateID As Global.System.Data.DataColumn
        
        Private columnHolidayDate As Global.System.Data.DataColumn
        
        Private columnqCountryID As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' As in the data-type table, the name is set first and the column setup runs between
            ' BeginInit and EndInit so the constraints take effect together.
            Me.TableName = "aaDORDAVIOHolidayCalsavo"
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
            ' The base constructor restores the serialized columns and rows, and InitVars then
            ' rebinds the cached fields by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' As in the data-type table, these accessors return the cached column fields and are
        ''' Nothing until InitClass or InitVars has run.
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
                ' Counts rows marked Deleted but not yet accepted along with the rest.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOHolidayCalsavoRow
            Get
                ' The index is zero-based and must lie between 0 and Count - 1. The cast holds
                ' only if the table creates its rows as the typed holiday row class.
                Return CType(Me.Rows(index),aaDORDAVIOHolidayCalsavoRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
