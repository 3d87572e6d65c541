' Defines two typed DataTable classes nested in the dsCALSAVOSystem DataSet.
' sp_DynamicSQLDataTable defines no columns of its own. aaDORDAVIOProductTypeCalsavoDataTable
' builds five columns keyed on qProductType. In each table, NewRowFromBuilder makes every new row
' an instance of the table's row class, and the OnRow overrides pass the base row events on as
' typed events carrying that row. InitVars rebinds the column fields after Clone and after
' deserialization, because InitClass only runs in the parameterless constructor.
' GetTypedTableSchema describes a table for XML serialization and adds the DataSet schema to the
' caller's schema set only when an identical schema is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_MatchingEngine
    
    Partial Public Class dsCALSAVOSystem
        Inherits DataSet
        
        Partial Public Class sp_DynamicSQLDataTable
            Inherits TypedTableBase(Of sp_DynamicSQLRow)
            
            ''' <summary>
            ''' Appends a row already built by Newsp_DynamicSQLRow. Rows.Add rejects a row that
            ''' already belongs to a table, so a row cannot be added twice.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_DynamicSQLRow(ByVal row As sp_DynamicSQLRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Because the table defines no columns, this overload adds a row that holds no values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_DynamicSQLRow() As sp_DynamicSQLRow
                Dim rowsp_DynamicSQLRow As sp_DynamicSQLRow = CType(Me.NewRow,sp_DynamicSQLRow)
                ' An upper bound of -1 gives a zero-length array, which matches the zero columns
                ' InitClass creates. Assigning a longer array to ItemArray would fail.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_DynamicSQLRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_DynamicSQLRow)
                Return rowsp_DynamicSQLRow
            End Function
            
            ''' <summary>
            ''' MyBase.Clone copies the schema into an instance obtained from CreateInstance, so the
            ''' cast to the typed class holds. InitVars then points any column fields at the clone's
            ''' own columns instead of the source's. Here InitVars has nothing to bind.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_DynamicSQLDataTable = CType(MyBase.Clone,sp_DynamicSQLDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Clone and Copy in the base class get new tables through this method. Returning a
            ''' plain DataTable would make the cast in Clone fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_DynamicSQLDataTable()
            End Function
            
            ''' <summary>
            ''' Left empty because this table keeps no column fields that would need rebinding.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Adds no columns or constraints, so a new instance of this table starts with an empty
            ''' schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' The returned row is detached. It only joins the table once it is passed to
            ''' Addsp_DynamicSQLRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_DynamicSQLRow() As sp_DynamicSQLRow
                Return CType(Me.NewRow,sp_DynamicSQLRow)
            End Function
            
            ''' <summary>
            ''' DataTable.NewRow calls this method. As a result, every row the table creates is a
            ''' sp_DynamicSQLRow, and the casts in Newsp_DynamicSQLRow and the event overrides
            ''' depend on that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_DynamicSQLRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_DynamicSQLRow)
            End Function
            
            ''' <summary>
            ''' The base call raises DataTable.RowChanged first. The typed event then follows with
            ''' the same row and action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent sp_DynamicSQLRowChanged(Me, New sp_DynamicSQLRowChangeEvent(CType(e.Row,sp_DynamicSQLRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent sp_DynamicSQLRowChanging(Me, New sp_DynamicSQLRowChangeEvent(CType(e.Row,sp_DynamicSQLRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs after the row is marked deleted. A handler that reads the row's current values
            ''' gets an exception, because a deleted row has no current version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_DynamicSQLRowDeleted(Me, New sp_DynamicSQLRowChangeEvent(CType(e.Row,sp_DynamicSQLRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before the row is marked deleted, so handlers can still read its values here. A
            ''' handler that throws stops the deletion from reaching the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_DynamicSQLRowDeleting(Me, New sp_DynamicSQLRowChangeEvent(CType(e.Row,sp_DynamicSQLRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once. Row.Delete, by contrast,
            ''' only marks a row for a later update, so a row removed here leaves no pending change
            ''' behind.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_DynamicSQLRow(ByVal row As sp_DynamicSQLRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds a complex type whose content is any number of XML Schema elements followed by
            ''' exactly one diffgram element. Both wildcards are processed laxly. The type is tagged
            ''' with fixed namespace and tableTypeName attributes. As a side effect, the DataSet
            ''' schema is added to xs unless a byte-identical schema with the same target namespace
            ''' is already in it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dsCALSAVOSystem supplies the namespace and schema, so the result does not
                ' depend on any filled data set.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Decimal.MaxValue is the unbounded marker for MaxOccurs. With MinOccurs 0, the
                ' inline schema part may be absent or repeated any number of times.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates an element only when a schema for it is known, and
                ' accepts it otherwise.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so exactly one diffgram element is
                ' required.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed values let a reader check which DataSet namespace and which table type
                ' name the XML belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_DynamicSQLDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is only needed when xs already holds one or more schemas for the
                ' DataSet's target namespace. Otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1. Each candidate schema is
                        ' then written into s2 and compared byte for byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the previous candidate's bytes, so a shorter
                            ' schema is not compared against leftover data.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the byte loop only
                            ' runs for candidates of equal length.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per step. The loop stops at the
                                ' first mismatch or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched. For example, two
                                ' 1200-byte schemas that agree throughout leave Position at 1200,
                                ' and the method returns without adding a duplicate. If the bytes
                                ' differ at offset 37, the loop exits at position 38 and the next
                                ' candidate is tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' This runs on every path, including the early Return inside the loop, so
                        ' both memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with this target namespace exists in xs, or when none of
                ' them matches byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOProductTypeCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOProductTypeCalsavoRow)
            
            ''' <summary>
            ''' These column fields are set by InitClass or rebound by InitVars. The column
            ''' properties return them without looking anything up.
            ''' </summary>
            Private columnqProductType As DataColumn
            
            Private columnProductTypeDesc As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnValMethod As DataColumn
            
            ''' <summary>
            ''' TableName is set before InitClass builds the columns. BeginInit and EndInit bracket
            ''' the column and constraint setup.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOProductTypeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings, not columns or rows. It expects table to belong to
            ''' a DataSet, because table.DataSet is read without a check. CaseSensitive, Locale and
            ''' Namespace are copied only when they differ from the DataSet's values, so matching
            ''' values are left unset on the new table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names rather than by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the columns from the serialized data. InitClass does
            ''' not run on this path, so InitVars must bind the column fields to the restored
            ''' columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProductTypeDescColumn() As DataColumn
                Get
                    Return Me.columnProductTypeDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethodColumn() As DataColumn
                Get
                    Return Me.columnValMethod
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the same value as Rows.Count. Browsable(False) hides it from designer
            ''' property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes by position in Rows, so an index outside 0 to Count-1 throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOProductTypeCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOProductTypeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' This event and the three that follow are raised from the OnRow overrides below,
            ''' after the matching base event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOProductTypeCalsavoRowChanging As aaDORDAVIOProductTypeCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOProductTypeCalsavoRowChanged As aaDORDAVIOProductTypeCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOProductTypeCalsavoRowDeleting As aaDORDAVIOProductTypeCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOProductTypeCalsavoRowDeleted As aaDORDAVIOProductTypeCalsavoRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOProductTypeCalsavoRow(ByVal row As aaDORDAVIOProductTypeCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The array order must match the column order in InitClass: qProductType,
            ''' ProductTypeDesc, KeyInDate, KeyInBy, ValMethod. Adding a second row whose
            ''' qProductType equals an existing one, such as "ABC" twice, throws a constraint error.
            ''' A value longer than its MaxLength, such as four characters for qProductType, is
            ''' rejected.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOProductTypeCalsavoRow(ByVal qProductType As String, ByVal ProductTypeDesc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal ValMethod As String) As aaDORDAVIOProductTypeCalsavoRow
                Dim rowaaDORDAVIOProductTypeCalsavoRow As aaDORDAVIOProductTypeCalsavoRow = CType(Me.NewRow,aaDORDAVIOProductTypeCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qProductType, ProductTypeDesc, KeyInDate, KeyInBy, ValMethod}
                rowaaDORDAVIOProductTypeCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOProductTypeCalsavoRow)
                Return rowaaDORDAVIOProductTypeCalsavoRow
            End Function
            
            ''' <summary>
            ''' Rows.Find needs a primary key, which the UniqueConstraint created in InitClass
            ''' supplies. The method returns Nothing when no row has the given qProductType.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqProductType(ByVal qProductType As String) As aaDORDAVIOProductTypeCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qProductType}),aaDORDAVIOProductTypeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' After copying the schema, InitVars binds the five column fields to the clone's
                ' columns. Without this, the fields would still point into the source table.
                Dim cln As aaDORDAVIOProductTypeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOProductTypeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New aaDORDAVIOProductTypeCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks the columns up by name. A column missing from a deserialized or cloned schema
            ''' leaves its field as Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnProductTypeDesc = MyBase.Columns("ProductTypeDesc")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnValMethod = MyBase.Columns("ValMethod")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element writes each column as a child element when the table is
                ' serialized to XML.
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnProductTypeDesc = New DataColumn("ProductTypeDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProductTypeDesc)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnValMethod = New DataColumn("ValMethod", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValMethod)
                ' Passing True as the last argument makes qProductType the primary key, which
                ' FindByqProductType relies on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqProductType}, true))
                ' The key column may not be null, so every row needs a product type code of at
                ' most three characters.
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.Unique = true
                Me.columnqProductType.MaxLength = 3
                Me.columnProductTypeDesc.AllowDBNull = false
                Me.columnProductTypeDesc.MaxLength = 50
                ' KeyInDate is a Date column, so it has no MaxLength. Like KeyInBy, it must be
                ' supplied for every row.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' ValMethod keeps the default AllowDBNull of True, so rows may leave it null. When
                ' a value is set, it is limited to three characters.
                Me.columnValMethod.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' The returned row is detached. It takes part in the key and null checks only when it
            ''' is added to Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOProductTypeCalsavoRow() As aaDORDAVIOProductTypeCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOProductTypeCalsavoRow)
            End Function
            
            ''' <summary>
            ''' DataTable.NewRow calls this, so every row this table creates is an
            ''' aaDORDAVIOProductTypeCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New aaDORDAVIOProductTypeCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOProductTypeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handlers run first, then the typed event. The cast holds because
                ' NewRowFromBuilder creates only aaDORDAVIOProductTypeCalsavoRow rows.
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIOProductTypeCalsavoRowChanged(Me, New aaDORDAVIOProductTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOProductTypeCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the change is applied. An exception thrown by a handler reaches the
            ''' code that made the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIOProductTypeCalsavoRowChanging(Me, New aaDORDAVIOProductTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOProductTypeCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised after the row is marked deleted. Handlers cannot read the row's current
            ''' values at this point, only its original ones.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent aaDORDAVIOProductTypeCalsavoRowDeleted(Me, New aaDORDAVIOProductTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOProductTypeCalsavoRow), e.Action))
            End Sub
            
        End Class
        
    End Class
    
End Namespace
