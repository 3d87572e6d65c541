' Defines typed ADO.NET table behaviour: it finishes the spGenAdHocMJ table with typed row
' deletion, row removal and a schema provider, and it defines a table for bank-account rows with
' thirteen columns keyed on qBankAccNo. The public constructor builds the columns and constraints
' through InitClass. Deserialization and Clone instead call InitVars, which re-binds the cached
' column fields by name to columns that already exist. Rows come from NewRow through
' NewRowFromBuilder, and every base row event is re-raised as a typed event after the base
' handlers run. The schema method registers the dataset schema in a schema set and skips a copy
' whose serialized bytes already match.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spGenAdHocMJDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGenAdHocMJRow)
            
            ''' <summary>
            ''' Calls the base first, so handlers of the untyped RowDeleting event run before
            ''' spGenAdHocMJRowDeleting. The CType cast throws InvalidCastException if the deleted
            ''' row is not a spGenAdHocMJRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent spGenAdHocMJRowDeleting(Me, New spGenAdHocMJRowChangeEvent(CType(e.Row,spGenAdHocMJRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove drops the row from the collection at once instead of leaving it in the
            ''' Deleted state that row.Delete produces, so no pending delete is kept for a later
            ''' update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGenAdHocMJRow(ByVal row As spGenAdHocMJRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML complex type that stands for this table. It is a sequence of an
            ''' optional inline schema and a diffgram element, with fixed attributes naming the
            ''' dataset namespace and the table type. As a side effect it adds the dataset's own
            ''' schema to xs when xs does not already hold a matching one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' The dataset instance is created only to read its Namespace and to serialize its
                ' schema. No rows are involved.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts zero to unbounded elements from the XML Schema
                ' namespace with lax validation, so an inline schema may appear or be absent.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element from the diffgram namespace.
                ' MaxOccurs is left at its default of one, so exactly one diffgram element is
                ' expected.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the namespace attribute to the dataset's Namespace ties this table type
                ' to the schema that is added to xs below.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spGenAdHocMJDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is needed only when xs already holds schemas for the same target
                ' namespace. Otherwise execution falls straight through to the Add at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1, and each candidate in the
                        ' set is then serialized into s2 for a byte comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate is written, so bytes from a
                            ' longer earlier schema cannot linger past the new content.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths act as a cheap filter. A candidate of a different size
                            ' is skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per iteration. The loop stops when
                                ' s1 is exhausted or a read pair differs. For example, two
                                ' 500-byte streams that differ at the 120th byte stop with
                                ' s1.Position at 120 rather than 500, so that candidate is passed
                                ' over.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The type is returned
                                ' without calling xs.Add, which keeps the same schema from
                                ' entering the set twice.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on both the early Return and an exception from
                        ' Write, so both memory streams are closed on every path out of the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched by the byte test.
                ' The dataset schema is added so that the type returned above can be resolved
                ' against it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOBankAccountCalsavoSqlDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOBankAccountCalsavoSqlRow)
            
            ''' <summary>
            ''' Cached references to this table's columns. They are assigned by InitClass when the
            ''' table is built from scratch and by InitVars after deserialization or cloning. Until
            ''' one of those runs they are Nothing, and so are the matching Column properties.
            ''' </summary>
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnBankAccName As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnPaymentEntity As Global.System.Data.DataColumn
            
            Private columnBankGL As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' This field and the three DefaultedBank fields hold Short columns. They carry no
            ''' MaxLength, only the non-null rule set in InitClass.
            ''' </summary>
            Private columnDedicatedBank As Global.System.Data.DataColumn
            
            Private columnDefaultedBankLoc As Global.System.Data.DataColumn
            
            Private columnDefaultedBankFor As Global.System.Data.DataColumn
            
            Private columnDefaultedBankDist As Global.System.Data.DataColumn
            
            Private columnBankFlag As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds a fresh, empty table with its full column set and key. InitClass runs between
            ''' BeginInit and EndInit, so the columns and the unique constraint are set up as one
            ''' initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name must stay "aaDORDAVIOBankAccountCalsavoSqlDataTable" minus the suffix,
                ' as set here, because InitVars and schema matching look things up by the names
                ' set in this class.
                Me.TableName = "aaDORDAVIOBankAccountCalsavoSql"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table, not its columns or rows.
            ''' CaseSensitive, Locale and Namespace are set only when the source table overrides its
            ''' dataset's value, so a table that merely inherits those values keeps inheriting them.
            ''' table.DataSet must not be Nothing, because the comparisons dereference it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names. Two distinct culture objects with
                ' the same name therefore count as equal, and Locale is not set.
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
            ''' The base constructor restores the columns from serialized data, so only InitVars is
            ''' needed to point the cached fields at them. Calling InitClass here would try to add
            ''' every column a second time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the cached field and does no lookup. If InitVars ran
            ''' against a table missing that column name, the property returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAccNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankAccName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentEntityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentEntity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DedicatedBankColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDedicatedBank
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultedBankLocColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDefaultedBankLoc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultedBankForColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDefaultedBankFor
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultedBankDistColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDefaultedBankDist
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankFlag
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
            
            ''' <summary>
            ''' Returns Rows.Count, which still includes rows marked Deleted until changes are
            ''' accepted. Browsable(false) only hides the property from designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Valid indexes run from 0 to Count minus one, and any other index throws. The CType
            ''' cast fails if a row in the collection is not the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOBankAccountCalsavoSqlRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOBankAccountCalsavoSqlRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of RowChanging and RowChanged. OnRowChanging and OnRowChanged
            ''' raise them after the base handlers, with the row already cast to
            ''' aaDORDAVIOBankAccountCalsavoSqlRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountCalsavoSqlRowChanging As aaDORDAVIOBankAccountCalsavoSqlRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountCalsavoSqlRowChanged As aaDORDAVIOBankAccountCalsavoSqlRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add enforces the table's rules at insertion. A qBankAccNo already present
            ''' breaks Constraint1, and a column left as DBNull breaks its AllowDBNull setting;
            ''' either way the row is not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOBankAccountCalsavoSqlRow(ByVal row As aaDORDAVIOBankAccountCalsavoSqlRow)
                ' The row must come from this table's NewaaDORDAVIOBankAccountCalsavoSqlRow. A row that
                ' already belongs to another table is rejected.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from values in one call. The values are assigned by position through
            ''' ItemArray, so the array order must match the column order in InitClass. Swapping the
            ''' first two arguments, for example, would store the account name in the key column
            ''' qBankAccNo.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOBankAccountCalsavoSqlRow( _
                        ByVal qBankAccNo As String,  _
                        ByVal BankAccName As String,  _
                        ByVal qCPCode As String,  _
                        ByVal PaymentEntity As String,  _
                        ByVal BankGL As String,  _
                        ByVal qCurrencyCode As String,  _
                        ByVal DedicatedBank As Short,  _
                        ByVal DefaultedBankLoc As Short,  _
                        ByVal DefaultedBankFor As Short,  _
                        ByVal DefaultedBankDist As Short,  _
                        ByVal BankFlag As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As aaDORDAVIOBankAccountCalsavoSqlRow
                Dim rowaaDORDAVIOBankAccountCalsavoSqlRow As aaDORDAVIOBankAccountCalsavoSqlRow = CType(Me.NewRow,aaDORDAVIOBankAccountCalsavoSqlRow)
                ' The Short and Date arguments are boxed into the Object array. Each element lands
                ' in the column with the same ordinal, so the array has exactly thirteen entries,
                ' one per column.
                Dim columnValuesArray() As Object = New Object() {qBankAccNo, BankAccName, qCPCode, PaymentEntity, BankGL, qCurrencyCode, DedicatedBank, DefaultedBankLoc, DefaultedBankFor, DefaultedBankDist, BankFlag, KeyInDate, KeyInBy}
                ' Setting ItemArray applies each column's type and length rules. A qCurrencyCode
                ' of four characters is rejected, for example, because InitClass caps that column
                ' at three.
                rowaaDORDAVIOBankAccountCalsavoSqlRow.ItemArray = columnValuesArray
                ' The row joins the table only if Add passes the unique and non-null checks. When
                ' it fails, the exception propagates and the row is not returned.
                Me.Rows.Add(rowaaDORDAVIOBankAccountCalsavoSqlRow)
                Return rowaaDORDAVIOBankAccountCalsavoSqlRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches the primary key, which exists only because Constraint1 in
            ''' InitClass is created as a primary key on qBankAccNo. Find returns Nothing when no
            ''' row has the given value, and string matching follows the table's CaseSensitive
            ''' setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqBankAccNo(ByVal qBankAccNo As String) As aaDORDAVIOBankAccountCalsavoSqlRow
                Return CType(Me.Rows.Find(New Object() {qBankAccNo}),aaDORDAVIOBankAccountCalsavoSqlRow)
            End Function
            
            ''' <summary>
            ''' After the base Clone copies the schema, InitVars re-binds the cached column fields
            ''' by name. This makes the typed properties of the copy refer to its own Columns
            ''' collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As aaDORDAVIOBankAccountCalsavoSqlDataTable = CType(MyBase.Clone,aaDORDAVIOBankAccountCalsavoSqlDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base DataTable operations such as Clone produce this typed class instead of a
            ''' plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDORDAVIOBankAccountCalsavoSqlDataTable()
            End Function
            
            ''' <summary>
            ''' Re-binds every cached field by looking the column up by name. A name missing from
            ''' Columns yields Nothing rather than an exception, so it must run after the columns
            ''' exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnBankAccName = MyBase.Columns("BankAccName")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnPaymentEntity = MyBase.Columns("PaymentEntity")
                Me.columnBankGL = MyBase.Columns("BankGL")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnDedicatedBank = MyBase.Columns("DedicatedBank")
                Me.columnDefaultedBankLoc = MyBase.Columns("DefaultedBankLoc")
                Me.columnDefaultedBankFor = MyBase.Columns("DefaultedBankFor")
                Me.columnDefaultedBankDist = MyBase.Columns("DefaultedBankDist")
                Me.columnBankFlag = MyBase.Columns("BankFlag")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Creates all thirteen columns in a fixed order. That order sets the ordinals that the
            ''' value-list Add overload relies on, so reordering these additions changes which
            ''' argument lands in which column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnBankAccName = New Global.System.Data.DataColumn("BankAccName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccName)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnPaymentEntity = New Global.System.Data.DataColumn("PaymentEntity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentEntity)
                Me.columnBankGL = New Global.System.Data.DataColumn("BankGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankGL)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnDedicatedBank = New Global.System.Data.DataColumn("DedicatedBank", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDedicatedBank)
                Me.columnDefaultedBankLoc = New Global.System.Data.DataColumn("DefaultedBankLoc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultedBankLoc)
                Me.columnDefaultedBankFor = New Global.System.Data.DataColumn("DefaultedBankFor", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultedBankFor)
                Me.columnDefaultedBankDist = New Global.System.Data.DataColumn("DefaultedBankDist", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultedBankDist)
                Me.columnBankFlag = New Global.System.Data.DataColumn("BankFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankFlag)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True as the last argument makes Constraint1 the table's PrimaryKey, so
                ' qBankAccNo is both unique and the key that FindByqBankAccNo searches.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqBankAccNo}, true))
                ' Primary-key columns already reject nulls and duplicates, so these two lines
                ' restate what Constraint1 enforces.
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.Unique = true
                ' Each MaxLength is checked whenever a string is stored in that column. The string
                ' limits in this method are 20, 150, 20, 20, 6, 3, 1 and 20 characters in column
                ' order, and longer values are rejected.
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnBankAccName.AllowDBNull = false
                Me.columnBankAccName.MaxLength = 150
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnPaymentEntity.AllowDBNull = false
                Me.columnPaymentEntity.MaxLength = 20
                Me.columnBankGL.AllowDBNull = false
                Me.columnBankGL.MaxLength = 6
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                ' Every column disallows DBNull, and none is given a default value. A row from
                ' NewaaDORDAVIOBankAccountCalsavoSqlRow must therefore have all thirteen fields
                ' set, including the Short and Date ones, before it can be added.
                Me.columnDedicatedBank.AllowDBNull = false
                Me.columnDefaultedBankLoc.AllowDBNull = false
                Me.columnDefaultedBankFor.AllowDBNull = false
                Me.columnDefaultedBankDist.AllowDBNull = false
                Me.columnBankFlag.AllowDBNull = false
                Me.columnBankFlag.MaxLength = 1
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' The returned row is detached and belongs to no collection until it is passed to
            ''' AddaaDORDAVIOBankAccountCalsavoSqlRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOBankAccountCalsavoSqlRow() As aaDORDAVIOBankAccountCalsavoSqlRow
                Return CType(Me.NewRow,aaDORDAVIOBankAccountCalsavoSqlRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow goes through this override, so every new row is an
            ''' aaDORDAVIOBankAccountCalsavoSqlRow. That is why the casts in
            ''' NewaaDORDAVIOBankAccountCalsavoSqlRow, Item and the event overrides succeed for rows
            ''' made by this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOBankAccountCalsavoSqlRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when it needs to know
            ''' the row type without creating a row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOBankAccountCalsavoSqlRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first, so untyped RowChanged handlers see the change before the
            ''' typed aaDORDAVIOBankAccountCalsavoSqlRowChanged event. e.Action is passed through
            ''' unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIOBankAccountCalsavoSqlRowChanged(Me, New aaDORDAVIOBankAccountCalsavoSqlRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoSqlRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed. Untyped RowChanging handlers get the row first,
            ''' then the typed event carries the same row and action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIOBankAccountCalsavoSqlRowChanging(Me, New aaDORDAVIOBankAccountCalsavoSqlRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoSqlRow), e.Action))
            End Sub
            
        End Class
        
    End Class
    
End Namespace
