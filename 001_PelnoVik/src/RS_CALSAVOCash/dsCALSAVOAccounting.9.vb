' Extends a typed DataSet with two strongly typed DataTables. One is a table class whose shown
' members forward row-deleting events, remove rows and supply an XML schema for serialization. The
' other is a thirteen-column table of bank account records keyed on qBankAccNo. When a table is
' built, InitClass creates and registers the column objects and constraints. After deserialization
' or cloning, InitVars rebinds the same fields by column name, and the typed accessors, Add
' overloads and FindByqBankAccNo all read those fields. Row events from the base DataTable are
' wrapped in typed event args and raised only when a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_CALSAVOCash
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class spGenAdHocMJDataTable
            Inherits TypedTableBase(Of spGenAdHocMJRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so the untyped RowDeleting event and the standard
                ' handling happen before the typed event, which reuses the same row and action.
                MyBase.OnRowDeleting(e)
                ' The backing field of the event is Nothing while no handler is subscribed, so
                ' this check skips building an event-args object that no one would receive.
                If (Not (Me.spGenAdHocMJRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGenAdHocMJRowDeleting(Me, New spGenAdHocMJRowChangeEvent(CType(e.Row,spGenAdHocMJRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGenAdHocMJRow(ByVal row As spGenAdHocMJRow)
                ' Rows.Remove takes the row out of the collection instead of marking it Deleted,
                ' so the removal is not kept as a pending change that a later update could send to
                ' a database.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
                ' A fresh dataset instance is created only to read its namespace and its
                ' serializable schema; no rows are involved.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting
                Dim any1 As XmlSchemaAny = New XmlSchemaAny
                ' The first wildcard accepts elements from the W3C XML Schema namespace, so an
                ' inline schema may precede the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue makes the first wildcard
                ' optional and effectively unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element in the diffgram namespace;
                ' MaxOccurs is left at its default of one.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
                ' The fixed namespace and tableTypeName attributes let a schema reader match the
                ' content back to this dataset and this table type.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spGenAdHocMJDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' A comparison is only needed when xs already holds schemas for the same target
                ' namespace; otherwise control goes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1, and each candidate schema
                        ' from the set is serialized into s2 so the two can be compared byte by
                        ' byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 before each write removes bytes left over from the
                            ' previous candidate, so lengths and contents reflect only the current
                            ' schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths act as a cheap first filter. For example, a 4,096-byte
                            ' s1 and a 4,100-byte s2 skip the byte loop entirely and move on to
                            ' the next candidate.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound after being written so the comparison
                                ' starts from their first bytes.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams in step while the bytes read agree, and
                                ' stops when s1 is exhausted or a pair of bytes differs; the loop
                                ' body is empty because ReadByte does the advancing.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, and the type is
                                ' returned without adding the dataset schema to xs a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams whether the loop returned
                        ' early or ran through every candidate schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched, so the dataset
                ' schema is added before the type is returned.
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
            Inherits TypedTableBase(Of aaDORDAVIOBankAccountCalsavoSqlRow)
            
            ''' <summary>
            ''' Each column field is assigned by InitClass when the table is built, or by InitVars
            ''' after deserialization or cloning; the read-only column properties below return these
            ''' fields directly.
            ''' </summary>
            Private columnqBankAccNo As DataColumn
            
            Private columnBankAccName As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnPaymentEntity As DataColumn
            
            Private columnBankGL As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnDedicatedBank As DataColumn
            
            Private columnDefaultedBankLoc As DataColumn
            
            Private columnDefaultedBankFor As DataColumn
            
            Private columnDefaultedBankDist As DataColumn
            
            Private columnBankFlag As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass so the columns and the primary-key
                ' constraint are added as one initialization step.
                MyBase.New
                Me.TableName = "aaDORDAVIOBankAccountCalsavoSql"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only when the source table differs
                ' from its dataset, so values that the table merely inherits are not pinned onto
                ' the new table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two distinct culture objects that
                ' both print as en-US count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, whatever the dataset
                ' holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base deserialization constructor restores the columns from the serialized
                ' data, so InitVars binds the fields by name instead of InitClass creating a
                ' second set of columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column accessors return the fields set by InitClass or InitVars; a field stays
            ''' Nothing if neither has run or if a column name was not found.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAccNameColumn() As DataColumn
                Get
                    Return Me.columnBankAccName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentEntityColumn() As DataColumn
                Get
                    Return Me.columnPaymentEntity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankGLColumn() As DataColumn
                Get
                    Return Me.columnBankGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DedicatedBankColumn() As DataColumn
                Get
                    Return Me.columnDedicatedBank
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultedBankLocColumn() As DataColumn
                Get
                    Return Me.columnDefaultedBankLoc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultedBankForColumn() As DataColumn
                Get
                    Return Me.columnDefaultedBankFor
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultedBankDistColumn() As DataColumn
                Get
                    Return Me.columnDefaultedBankDist
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankFlagColumn() As DataColumn
                Get
                    Return Me.columnBankFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted that have not been accepted yet, so
                    ' Count can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOBankAccountCalsavoSqlRow
                Get
                    ' The index is a position in Rows, which also holds Deleted rows; the cast
                    ' succeeds because NewRowFromBuilder creates every row as the typed row class.
                    Return CType(Me.Rows(index),aaDORDAVIOBankAccountCalsavoSqlRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are typed counterparts of the base row events. The overrides of
            ''' the base handlers raise them after the base processing, wrapping e.Row and e.Action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountCalsavoSqlRowChanging As aaDORDAVIOBankAccountCalsavoSqlRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountCalsavoSqlRowChanged As aaDORDAVIOBankAccountCalsavoSqlRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountCalsavoSqlRowDeleting As aaDORDAVIOBankAccountCalsavoSqlRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBankAccountCalsavoSqlRowDeleted As aaDORDAVIOBankAccountCalsavoSqlRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOBankAccountCalsavoSqlRow(ByVal row As aaDORDAVIOBankAccountCalsavoSqlRow)
                ' The row must be detached and belong to this table. Adding it enforces the
                ' constraints set in InitClass, so a null in any column or a duplicate qBankAccNo
                ' causes the add to throw.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOBankAccountCalsavoSqlRow(ByVal qBankAccNo As String, ByVal BankAccName As String, ByVal qCPCode As String, ByVal PaymentEntity As String, ByVal BankGL As String, ByVal qCurrencyCode As String, ByVal DedicatedBank As Short, ByVal DefaultedBankLoc As Short, ByVal DefaultedBankFor As Short, ByVal DefaultedBankDist As Short, ByVal BankFlag As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOBankAccountCalsavoSqlRow
                ' Builds the row through NewRow so it is the typed row class with this table's
                ' thirteen columns.
                Dim rowaaDORDAVIOBankAccountCalsavoSqlRow As aaDORDAVIOBankAccountCalsavoSqlRow = CType(Me.NewRow,aaDORDAVIOBankAccountCalsavoSqlRow)
                ' The array order must match the column order in InitClass. For example,
                ' DedicatedBank is the seventh element and lands in the seventh column, a Short
                ' column.
                Dim columnValuesArray() As Object = New Object() {qBankAccNo, BankAccName, qCPCode, PaymentEntity, BankGL, qCurrencyCode, DedicatedBank, DefaultedBankLoc, DefaultedBankFor, DefaultedBankDist, BankFlag, KeyInDate, KeyInBy}
                ' Assigning ItemArray checks each value against its column. A four-character
                ' qCurrencyCode such as "ABCD" exceeds MaxLength 3 and is rejected.
                rowaaDORDAVIOBankAccountCalsavoSqlRow.ItemArray = columnValuesArray
                ' The row is added only after all values are set, so the not-null and unique
                ' checks see the complete row.
                Me.Rows.Add(rowaaDORDAVIOBankAccountCalsavoSqlRow)
                Return rowaaDORDAVIOBankAccountCalsavoSqlRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqBankAccNo(ByVal qBankAccNo As String) As aaDORDAVIOBankAccountCalsavoSqlRow
                ' Rows.Find searches by the primary key that InitClass sets on qBankAccNo and
                ' returns Nothing when no row has that key. Matching follows the table's
                ' CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qBankAccNo}),aaDORDAVIOBankAccountCalsavoSqlRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the structure into a typed instance from CreateInstance.
                ' InitVars then rebinds the column fields by name so the accessors refer to the
                ' clone's own columns.
                Dim cln As aaDORDAVIOBankAccountCalsavoSqlDataTable = CType(MyBase.Clone,aaDORDAVIOBankAccountCalsavoSqlDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Overriding CreateInstance makes base operations such as Clone produce this typed
                ' table instead of a plain DataTable.
                Return New aaDORDAVIOBankAccountCalsavoSqlDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looking up a column by name in DataColumnCollection returns Nothing for an
                ' unknown name, so a renamed or missing column leaves its field Nothing instead of
                ' throwing here.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The columns are added in this order, and that order defines the ItemArray
                ' positions used by the Add overload that takes values. Reordering these lines
                ' would shift every value into a different column.
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnBankAccName = New DataColumn("BankAccName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankAccName)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnPaymentEntity = New DataColumn("PaymentEntity", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentEntity)
                Me.columnBankGL = New DataColumn("BankGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankGL)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnDedicatedBank = New DataColumn("DedicatedBank", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDedicatedBank)
                Me.columnDefaultedBankLoc = New DataColumn("DefaultedBankLoc", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultedBankLoc)
                Me.columnDefaultedBankFor = New DataColumn("DefaultedBankFor", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultedBankFor)
                Me.columnDefaultedBankDist = New DataColumn("DefaultedBankDist", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultedBankDist)
                Me.columnBankFlag = New DataColumn("BankFlag", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankFlag)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final argument, true, makes this unique constraint the primary key on
                ' qBankAccNo, which FindByqBankAccNo depends on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqBankAccNo}, true))
                ' AllowDBNull is false on all thirteen columns, so every row needs a value in each
                ' column before it can be added; no DefaultValue is set to fill gaps.
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.Unique = true
                ' MaxLength applies only to the string columns; the Short and Date columns have no
                ' length limit.
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnBankAccName.AllowDBNull = false
                Me.columnBankAccName.MaxLength = 150
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnPaymentEntity.AllowDBNull = false
                Me.columnPaymentEntity.MaxLength = 20
                Me.columnBankGL.AllowDBNull = false
                ' BankGL accepts at most six characters, so a seven-character value is rejected
                ' when it is assigned to the row.
                Me.columnBankGL.MaxLength = 6
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnDedicatedBank.AllowDBNull = false
                Me.columnDefaultedBankLoc.AllowDBNull = false
                Me.columnDefaultedBankFor.AllowDBNull = false
                Me.columnDefaultedBankDist.AllowDBNull = false
                Me.columnBankFlag.AllowDBNull = false
                ' BankFlag holds a single character: "A" is accepted and "AB" is rejected.
                Me.columnBankFlag.MaxLength = 1
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOBankAccountCalsavoSqlRow() As aaDORDAVIOBankAccountCalsavoSqlRow
                ' The new row is detached, with every column holding DBNull, and it appears in
                ' Rows only after it is passed to the Add method that takes a row.
                Return CType(Me.NewRow,aaDORDAVIOBankAccountCalsavoSqlRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Returning the typed row here is what makes NewRow produce
                ' aaDORDAVIOBankAccountCalsavoSqlRow objects, which lets the casts in
                ' NewaaDORDAVIOBankAccountCalsavoSqlRow and the indexer succeed.
                Return New aaDORDAVIOBankAccountCalsavoSqlRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row type it holds, so arrays of rows it creates use
                ' the typed row class.
                Return GetType(aaDORDAVIOBankAccountCalsavoSqlRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handling runs first, so untyped RowChanged subscribers are notified
                ' before the typed event is raised.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOBankAccountCalsavoSqlRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBankAccountCalsavoSqlRowChanged(Me, New aaDORDAVIOBankAccountCalsavoSqlRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoSqlRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The base call raises the untyped RowChanging event first, and then the typed
                ' event reports the same row and action before the change is committed.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOBankAccountCalsavoSqlRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBankAccountCalsavoSqlRowChanging(Me, New aaDORDAVIOBankAccountCalsavoSqlRowChangeEvent(CType(e.Row,aaDORDAVIOBankAccountCalsavoSqlRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
