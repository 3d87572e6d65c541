' Defines two strongly typed tables nested inside dsCALSAVOAccounting. spGenAdHocMJDataTable
' supplies a typed row-deleting hook and typed row removal. It also builds the XML schema type
' that describes the table to serializers, adding the owning data set's schema to the given schema
' set unless a matching copy is already there. aaDORDAVIOBankAccountCalsavoSqlDataTable builds
' thirteen typed columns with null and length rules and a primary key on qBankAccNo. It keeps a
' field per column that InitClass or InitVars must set before the column accessors return
' anything, and re-raises the base row events as typed events carrying its own row class. Rows are
' created through NewRow, which routes to NewRowFromBuilder, and are attached through the Add
' overloads, where the column rules are enforced.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_CALSAVOAccounting

    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet

        Partial Public Class spGenAdHocMJDataTable
            Inherits TypedTableBase(Of spGenAdHocMJRow)

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so listeners on the plain RowDeleting event see the
                ' row before handlers of the typed event. e.Row is then cast to spGenAdHocMJRow,
                ' which holds only while every row in this table is of that class.
                MyBase.OnRowDeleting(e)
                RaiseEvent spGenAdHocMJRowDeleting(Me, New spGenAdHocMJRowChangeEvent(CType(e.Row, spGenAdHocMJRow), e.Action))
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub RemovespGenAdHocMJRow(ByVal row As spGenAdHocMJRow)
                ' Rows.Remove takes the row out of the collection at once instead of marking it
                ' Deleted as row.Delete would, so no pending deletion is left behind for a later
                ' update to send.
                Me.Rows.Remove(row)
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type has two halves. The first is a particle that accepts
                ' open content: inline XML Schema elements followed by a DiffGram block. The
                ' second is a pair of fixed attributes that let a reader map the XML back to this
                ' table type within this data set's namespace.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' This data set instance exists only to read its Namespace and its serializable
                ' schema; nothing is added to it.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the schema elements optional
                ' and unbounded in number. Lax processing validates them only where a matching
                ' declaration is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The DiffGram element is required, and it may appear only once because its
                ' MaxOccurs keeps the default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spGenAdHocMJDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' From here on, the data set schema is put into xs unless the set already holds a
                ' schema for the same target namespace whose written form compares equal to it.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both streams are closed in the Finally block, so they are released on the
                    ' early return inside the loop as well as on an exception.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Only schemas already registered under dsSchema's target namespace are
                        ' candidates; schemas in other namespaces are never compared.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                            ' s2 is truncated and rewritten for each candidate, so every
                            ' comparison starts from a fresh serialization of one schema and no
                            ' bytes are left over from the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Differing lengths rule a candidate out without reading any bytes.
                            ' For example, serializations of 4,210 and 4,198 bytes skip straight
                            ' to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0

                                ' Both streams are rewound and read in step. The loop stops at the
                                ' end of s1 or at the first read where the two bytes differ.
                                Do While ((s1.Position <> s1.Length) _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                ' Reaching the end of s1 counts the candidate as the same schema,
                                ' so the type is returned without adding dsSchema to xs a second
                                ' time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If

                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close()
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close()
                        End If
                    End Try
                End If
                ' This is reached when xs has no schema for that namespace or no candidate
                ' compared equal, so xs ends up holding the data set schema alongside the returned
                ' type.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class

        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(), _
         XmlSchemaProviderAttribute("GetTypedTableSchema")> _
        Partial Public Class aaDORDAVIOBankAccountCalsavoSqlDataTable
            Inherits TypedTableBase(Of aaDORDAVIOBankAccountCalsavoSqlRow)

            ''' <summary>
            ''' Each column field is set either by InitClass, when the table is built fresh, or by
            ''' InitVars, which looks the columns up by name after cloning or deserialization.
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

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub New()
                MyBase.New()
                ' The table name is set before any columns exist. BeginInit and EndInit bracket
                ' InitClass, so the columns and the constraint are set up as a single
                ' initialization step.
                Me.TableName = "aaDORDAVIOBankAccountCalsavoSql"
                Me.BeginInit()
                Me.InitClass()
                Me.EndInit()
            End Sub

            ''' <summary>
            ''' This constructor copies only table-level settings from an existing table; it copies
            ''' no columns or rows and runs neither InitClass nor InitVars. CaseSensitive, Locale
            ''' and Namespace are taken only where the source table differs from its own DataSet, so
            ''' otherwise they keep following the data set this table joins. The table passed in
            ''' must belong to a DataSet, because table.DataSet is read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New()
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names through ToString. For example, a table set
                ' to fr-FR inside a data set on en-US gets fr-FR copied, while equal names copy
                ' nothing.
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
            ''' This is the deserialization constructor. The base class restores the columns and
            ''' rows from info, so InitVars is called instead of InitClass, binding the column
            ''' fields to the restored columns without adding them a second time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars()
            End Sub

            ''' <summary>
            ''' Each Column property returns the field that InitClass or InitVars set. On an
            ''' instance where neither has run, the property returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BankAccNameColumn() As DataColumn
                Get
                    Return Me.columnBankAccName
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property PaymentEntityColumn() As DataColumn
                Get
                    Return Me.columnPaymentEntity
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BankGLColumn() As DataColumn
                Get
                    Return Me.columnBankGL
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DedicatedBankColumn() As DataColumn
                Get
                    Return Me.columnDedicatedBank
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DefaultedBankLocColumn() As DataColumn
                Get
                    Return Me.columnDefaultedBankLoc
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DefaultedBankForColumn() As DataColumn
                Get
                    Return Me.columnDefaultedBankFor
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DefaultedBankDistColumn() As DataColumn
                Get
                    Return Me.columnDefaultedBankDist
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BankFlagColumn() As DataColumn
                Get
                    Return Me.columnBankFlag
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property

            ''' <summary>
            ''' Browsable(False) hides Count from property grids. It always equals Rows.Count and is
            ''' 0 for an empty table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
             System.ComponentModel.Browsable(False)> _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' The row at the given index is cast to the typed row class. An index outside 0 to
            ''' Count - 1 raises the row collection's out-of-range exception rather than returning
            ''' Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOBankAccountCalsavoSqlRow
                Get
                    Return CType(Me.Rows(index), aaDORDAVIOBankAccountCalsavoSqlRow)
                End Get
            End Property

            ''' <summary>
            ''' Handlers of these typed events receive the row already cast to
            ''' aaDORDAVIOBankAccountCalsavoSqlRow, together with the DataRowAction taken from the
            ''' base event arguments.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event aaDORDAVIOBankAccountCalsavoSqlRowChanging As aaDORDAVIOBankAccountCalsavoSqlRowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event aaDORDAVIOBankAccountCalsavoSqlRowChanged As aaDORDAVIOBankAccountCalsavoSqlRowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event aaDORDAVIOBankAccountCalsavoSqlRowDeleting As aaDORDAVIOBankAccountCalsavoSqlRowChangeEventHandler

            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event aaDORDAVIOBankAccountCalsavoSqlRowDeleted As aaDORDAVIOBankAccountCalsavoSqlRowChangeEventHandler

            ''' <summary>
            ''' This overload attaches a row made by NewaaDORDAVIOBankAccountCalsavoSqlRow. Rows.Add
            ''' checks the null rules and the primary key at this point, so a missing required value
            ''' or a repeated qBankAccNo makes the add fail and leaves the table without the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Sub AddaaDORDAVIOBankAccountCalsavoSqlRow(ByVal row As aaDORDAVIOBankAccountCalsavoSqlRow)
                Me.Rows.Add(row)
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Function AddaaDORDAVIOBankAccountCalsavoSqlRow(ByVal qBankAccNo As String, ByVal BankAccName As String, ByVal qCPCode As String, ByVal PaymentEntity As String, ByVal BankGL As String, ByVal qCurrencyCode As String, ByVal DedicatedBank As Short, ByVal DefaultedBankLoc As Short, ByVal DefaultedBankFor As Short, ByVal DefaultedBankDist As Short, ByVal BankFlag As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOBankAccountCalsavoSqlRow
                ' The row is built, filled and attached in one call. The array order must match
                ' the column order set in InitClass, because ItemArray assigns values by position.
                Dim rowaaDORDAVIOBankAccountCalsavoSqlRow As aaDORDAVIOBankAccountCalsavoSqlRow = CType(Me.NewRow, aaDORDAVIOBankAccountCalsavoSqlRow)
                ' The thirteen values go in column order. For example, DedicatedBank is seventh
                ' and lands in the seventh column, which is a Short. Reordering either the
                ' parameters or the columns without the other puts values under the wrong columns
                ' or fails type conversion.
                Dim columnValuesArray() As Object = New Object() {qBankAccNo, BankAccName, qCPCode, PaymentEntity, BankGL, qCurrencyCode, DedicatedBank, DefaultedBankLoc, DefaultedBankFor, DefaultedBankDist, BankFlag, KeyInDate, KeyInBy}
                ' Setting ItemArray applies each column's checks as the values go in. A
                ' four-character qCurrencyCode, for instance, fails here against its MaxLength of
                ' 3 before the row is ever added.
                rowaaDORDAVIOBankAccountCalsavoSqlRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOBankAccountCalsavoSqlRow)
                Return rowaaDORDAVIOBankAccountCalsavoSqlRow
            End Function

            ''' <summary>
            ''' Rows.Find searches on the primary key set by the constraint in InitClass, so
            ''' qBankAccNo alone is the whole key. The method returns Nothing when no row holds that
            ''' value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function FindByqBankAccNo(ByVal qBankAccNo As String) As aaDORDAVIOBankAccountCalsavoSqlRow
                Return CType(Me.Rows.Find(New Object() {qBankAccNo}), aaDORDAVIOBankAccountCalsavoSqlRow)
            End Function

            ''' <summary>
            ''' The base Clone copies the schema but not the rows. InitVars then binds this class's
            ''' column fields to the clone's own columns by name, so the clone's accessors return
            ''' its columns rather than those of this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overrides Function Clone() As DataTable
                Dim cln As aaDORDAVIOBankAccountCalsavoSqlDataTable = CType(MyBase.Clone, aaDORDAVIOBankAccountCalsavoSqlDataTable)
                cln.InitVars()
                Return cln
            End Function

            ''' <summary>
            ''' The base Clone calls this to obtain an instance of this class instead of a plain
            ''' DataTable, and the cast in Clone relies on that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function CreateInstance() As DataTable
                Return New aaDORDAVIOBankAccountCalsavoSqlDataTable()
            End Function

            ''' <summary>
            ''' Columns are looked up by name. A name missing from Columns leaves its field set to
            ''' Nothing instead of throwing, so renaming a column in InitClass must be matched here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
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
            ''' Columns are added in the same order as the parameters of the Add overload and its
            ''' value array. After that, the constraint and the per-column rules are applied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Private Sub InitClass()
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
                ' The final True makes this unique constraint the table's primary key, which
                ' FindByqBankAccNo needs for Rows.Find to work.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqBankAccNo}, True))
                ' Every column rejects DBNull, and the string columns cap their length; for
                ' example, BankFlag holds one character and BankGL at most six. The Short and Date
                ' columns get no MaxLength, because that setting applies only to text.
                Me.columnqBankAccNo.AllowDBNull = False
                Me.columnqBankAccNo.Unique = True
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnBankAccName.AllowDBNull = False
                Me.columnBankAccName.MaxLength = 150
                Me.columnqCPCode.AllowDBNull = False
                Me.columnqCPCode.MaxLength = 20
                Me.columnPaymentEntity.AllowDBNull = False
                Me.columnPaymentEntity.MaxLength = 20
                Me.columnBankGL.AllowDBNull = False
                Me.columnBankGL.MaxLength = 6
                Me.columnqCurrencyCode.AllowDBNull = False
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnDedicatedBank.AllowDBNull = False
                Me.columnDefaultedBankLoc.AllowDBNull = False
                Me.columnDefaultedBankFor.AllowDBNull = False
                Me.columnDefaultedBankDist.AllowDBNull = False
                Me.columnBankFlag.AllowDBNull = False
                Me.columnBankFlag.MaxLength = 1
                Me.columnKeyInDate.AllowDBNull = False
                Me.columnKeyInBy.AllowDBNull = False
                Me.columnKeyInBy.MaxLength = 20
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function NewaaDORDAVIOBankAccountCalsavoSqlRow() As aaDORDAVIOBankAccountCalsavoSqlRow
                ' The new row stays detached, and is not counted, until it is passed to
                ' AddaaDORDAVIOBankAccountCalsavoSqlRow.
                Return CType(Me.NewRow, aaDORDAVIOBankAccountCalsavoSqlRow)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row NewRow creates for this table is an aaDORDAVIOBankAccountCalsavoSqlRow, which
                ' the casts in Item, the Add overload and the row events depend on.
                Return New aaDORDAVIOBankAccountCalsavoSqlRow(builder)
            End Function

            ''' <summary>
            ''' Tells the base table which row class its rows use, matching the class that
            ''' NewRowFromBuilder creates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOBankAccountCalsavoSqlRow)
            End Function

            ''' <summary>
            ''' This runs after a change has been applied to the row, for example with e.Action set
            ''' to Add after Rows.Add. The base handler runs first, then the typed Changed event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIOBankAccountCalsavoSqlRowChanged(Me, New aaDORDAVIOBankAccountCalsavoSqlRowChangeEvent(CType(e.Row, aaDORDAVIOBankAccountCalsavoSqlRow), e.Action))
            End Sub

            ''' <summary>
            ''' This runs before a change is applied to the row. The base handler runs first, then
            ''' the typed Changing event, and an exception from either handler stops the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIOBankAccountCalsavoSqlRowChanging(Me, New aaDORDAVIOBankAccountCalsavoSqlRowChangeEvent(CType(e.Row, aaDORDAVIOBankAccountCalsavoSqlRow), e.Action))
            End Sub

        End Class

    End Class

End Namespace
