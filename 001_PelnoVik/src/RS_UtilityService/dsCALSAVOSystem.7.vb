' Defines two typed tables nested in the dsCALSAVOSystem dataset: one with no columns, whose rows
' are added empty, and one holding product-type records keyed by a unique code of at most three
' characters. Rows are always made through NewRow, which the DataTable base routes to
' NewRowFromBuilder, so every row comes back as the table's own row class and the CType casts on
' it hold. The row-event overrides call the base handler first and then re-raise the same change
' as a typed event carrying the typed row. In the product-type table the cached column fields are
' filled by InitClass when the public constructor runs, and rebound by name through InitVars after
' Clone or deserialization. GetTypedTableSchema describes the first table for XML serialization
' and adds the dataset schema to the caller's schema set unless a byte-identical copy is already
' there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.Collections.Generic
Imports System.Diagnostics
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_DynamicSQLDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_DynamicSQLRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_DynamicSQLRow(ByVal row As sp_DynamicSQLRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_DynamicSQLRow() As sp_DynamicSQLRow
                Dim rowsp_DynamicSQLRow As sp_DynamicSQLRow = CType(Me.NewRow,sp_DynamicSQLRow)
                ' An upper bound of -1 gives a Visual Basic array of length zero, matching the
                ' empty column list.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_DynamicSQLRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_DynamicSQLRow)
                Return rowsp_DynamicSQLRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_DynamicSQLDataTable = CType(MyBase.Clone,sp_DynamicSQLDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_DynamicSQLDataTable()
            End Function
            
            ''' <summary>
            ''' Binds nothing because this table keeps no column fields; Clone still calls it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
            End Sub
            
            ''' <summary>
            ''' Adds no columns or constraints, so rows of this table carry no values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
            End Sub
            
            ''' <summary>
            ''' The row is detached and stays out of Rows until it is passed to Addsp_DynamicSQLRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_DynamicSQLRow() As sp_DynamicSQLRow
                Return CType(Me.NewRow,sp_DynamicSQLRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this to construct every row, so each row in the table is an
            ''' sp_DynamicSQLRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_DynamicSQLRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row class to the DataTable base so the base can create rows and row
            ''' arrays of the right type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_DynamicSQLRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers hear of the
                ' change before the typed event; the cast of e.Row holds because NewRowFromBuilder
                ' makes every row.
                MyBase.OnRowChanged(e)
                RaiseEvent sp_DynamicSQLRowChanged(Me, New sp_DynamicSQLRowChangeEvent(CType(e.Row,sp_DynamicSQLRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the change is applied; e.Action tells handlers whether the row is
                ' being added, changed, committed or rolled back.
                MyBase.OnRowChanging(e)
                RaiseEvent sp_DynamicSQLRowChanging(Me, New sp_DynamicSQLRowChangeEvent(CType(e.Row,sp_DynamicSQLRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' By now the row is in the Deleted state, so handlers that read its values must
                ' ask for DataRowVersion.Original or the read throws.
                RaiseEvent sp_DynamicSQLRowDeleted(Me, New sp_DynamicSQLRowChangeEvent(CType(e.Row,sp_DynamicSQLRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Fires before the row is marked Deleted, while its current values can still be
                ' read.
                RaiseEvent sp_DynamicSQLRowDeleting(Me, New sp_DynamicSQLRowChangeEvent(CType(e.Row,sp_DynamicSQLRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_DynamicSQLRow(ByVal row As sp_DynamicSQLRow)
                ' Rows.Remove takes the row out of the table at once instead of only marking it
                ' Deleted, so the removal is not kept as a pending change.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the schema type used when this table is serialized to XML: a sequence
                ' that admits any amount of XML Schema content followed by a diffgram element,
                ' both processed laxly, plus fixed attributes naming the dataset namespace and
                ' this table's type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is made only to read its Namespace and its serializable schema.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the schema part optional and
                ' unbounded, while the diffgram part below keeps the default maximum of one and a
                ' minimum of one, so it must appear.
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
                ' The fixed value ties the table type to the namespace of a fresh dsCALSAVOSystem, so
                ' both must stay in step.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_DynamicSQLDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The rest of the method makes sure the caller's set holds this dataset schema,
                ' adding it unless an identical one is found.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A byte comparison is needed only when the set already has schemas under the same
                ' target namespace; otherwise control falls straight to the Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1; each candidate is written
                        ' into s2 after SetLength(0) clears it, so no bytes from an earlier
                        ' candidate are left behind.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different written length cannot be identical, so the byte
                            ' loop runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together while their bytes match; for two
                                ' 10-byte streams that first differ at the fourth byte the loop
                                ' stops with s1.Position at 4, while fully equal streams drive it
                                ' to 10.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 at its end means every byte matched, so the set already holds
                                ' this schema and the type is returned without adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams whether a match returned
                        ' early, the loop ran out, or writing a schema threw.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in the set matched byte for byte, including when the
                ' namespace was absent; the dataset schema is then added before the type is
                ' returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOProductTypeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOProductTypeCalsavoRow)
            
            ''' <summary>
            ''' Column references kept so the typed properties and rows need no lookup by name;
            ''' InitClass creates them for a new table and InitVars rebinds them to an existing
            ''' Columns collection.
            ''' </summary>
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnProductTypeDesc As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnValMethod As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set first, and BeginInit and EndInit bracket InitClass so the
                ' columns and the key constraint are set up as one initialization.
                MyBase.New
                Me.TableName = "aaDORDAVIOProductTypeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset's value, so a table that simply inherits them keeps
                ' following its dataset.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name, so two separate culture objects for the same
                ' culture count as equal and nothing is copied.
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
                ' The base restores columns and rows from the serialized data, and InitVars then
                ' binds the column fields by name to the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProductTypeDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProductTypeDesc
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValMethod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOProductTypeCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOProductTypeCalsavoRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOProductTypeCalsavoRowChanging As aaDORDAVIOProductTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOProductTypeCalsavoRowChanged As aaDORDAVIOProductTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOProductTypeCalsavoRowDeleting As aaDORDAVIOProductTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOProductTypeCalsavoRowDeleted As aaDORDAVIOProductTypeCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOProductTypeCalsavoRow(ByVal row As aaDORDAVIOProductTypeCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOProductTypeCalsavoRow(ByVal qProductType As String, ByVal ProductTypeDesc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal ValMethod As String) As aaDORDAVIOProductTypeCalsavoRow
                Dim rowaaDORDAVIOProductTypeCalsavoRow As aaDORDAVIOProductTypeCalsavoRow = CType(Me.NewRow,aaDORDAVIOProductTypeCalsavoRow)
                ' The array order must match the column order built in InitClass; KeyInDate is a
                ' Date, so passing Nothing stores the minimum date rather than a null, while
                ' Nothing for ValMethod stores DBNull, which that column allows.
                Dim columnValuesArray() As Object = New Object() {qProductType, ProductTypeDesc, KeyInDate, KeyInBy, ValMethod}
                rowaaDORDAVIOProductTypeCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOProductTypeCalsavoRow)
                Return rowaaDORDAVIOProductTypeCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqProductType(ByVal qProductType As String) As aaDORDAVIOProductTypeCalsavoRow
                ' Rows.Find works because the unique constraint in InitClass makes qProductType
                ' the primary key; it returns Nothing when no row matches, and string matching
                ' follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qProductType}),aaDORDAVIOProductTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The copy has the same columns and constraint but no rows; InitVars then rebinds
                ' its column fields by name so they refer to the copy's own columns.
                Dim cln As aaDORDAVIOProductTypeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOProductTypeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The DataTable base calls this when it needs a new table of the same kind, as
                ' Clone does.
                Return New aaDORDAVIOProductTypeCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, so a column missing from the collection leaves
                ' its field Nothing rather than throwing here.
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnProductTypeDesc = MyBase.Columns("ProductTypeDesc")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnValMethod = MyBase.Columns("ValMethod")
            End Sub
            
            ''' <summary>
            ''' Creates the columns and their rules for a new table. The column order set here is
            ''' the order AddaaDORDAVIOProductTypeCalsavoRow relies on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnProductTypeDesc = New Global.System.Data.DataColumn("ProductTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProductTypeDesc)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnValMethod = New Global.System.Data.DataColumn("ValMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValMethod)
                ' Passing true makes this constraint the primary key, which FindByqProductType
                ' depends on; the key column also may not be null.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqProductType}, true))
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.Unique = true
                ' String lengths are capped at 3 for qProductType and ValMethod, 50 for
                ' ProductTypeDesc and 20 for KeyInBy, so a four-character product type is
                ' rejected; ValMethod is the only column left nullable.
                Me.columnqProductType.MaxLength = 3
                Me.columnProductTypeDesc.AllowDBNull = false
                Me.columnProductTypeDesc.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnValMethod.MaxLength = 3
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOProductTypeCalsavoRow() As aaDORDAVIOProductTypeCalsavoRow
                ' The new row is detached with every column at DBNull, so qProductType,
                ' ProductTypeDesc, KeyInDate and KeyInBy must be set before the row is added.
                Return CType(Me.NewRow,aaDORDAVIOProductTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this to construct every row, so each row in the table is
                ' an aaDORDAVIOProductTypeCalsavoRow and the casts elsewhere hold.
                Return New aaDORDAVIOProductTypeCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the row class to the DataTable base so the base can create rows and row
                ' arrays of the right type.
                Return GetType(aaDORDAVIOProductTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers are told before
                ' the typed event fires.
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIOProductTypeCalsavoRowChanged(Me, New aaDORDAVIOProductTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOProductTypeCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the change is applied; e.Action tells handlers whether the row is
                ' being added, changed, committed or rolled back.
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIOProductTypeCalsavoRowChanging(Me, New aaDORDAVIOProductTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOProductTypeCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row is already in the Deleted state, so handlers must read its values
                ' through DataRowVersion.Original or the read throws.
                MyBase.OnRowDeleted(e)
                RaiseEvent aaDORDAVIOProductTypeCalsavoRowDeleted(Me, New aaDORDAVIOProductTypeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOProductTypeCalsavoRow), e.Action))
            End Sub
            
        End Class
        
    End Class
    
End Namespace
