' Defines typed-table code inside the DsProGenBo DataSet: one table supplies an XML schema
' provider, and a second table exposes nineteen columns through typed properties, row events, add
' and find helpers. GetTypedTableSchema describes the table as a wildcard sequence with two fixed
' attributes. It registers the DataSet's own schema in the caller's XmlSchemaSet unless a
' byte-identical schema with the same target namespace is already there. In the bank-interest
' table, the private column fields are the shared state behind every typed accessor. The
' deserialization constructor and Clone call InitVars to bind those fields to live DataColumn
' objects by name, so the accessors stay valid after either path.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class SELDALIX_GetCNDNJournalEntriesDataTable
            Inherits System.Data.TypedTableBase(Of SELDALIX_GetCNDNJournalEntriesRow)
            
            ''' <summary>
            ''' Builds the schema type an XML serializer uses for this table. The table's content is
            ''' declared as open wildcards, and the real structure comes from the DataSet schema
            ''' that this method puts into xs. It returns the same type object whether or not the
            ''' schema had to be added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenBo is created only to read its Namespace and its serializable
                ' schema; it is not kept after the method returns.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard admits zero up to an unbounded number of XML Schema elements,
                ' so an inline schema may appear or be absent. Lax processing validates those
                ' elements only where a definition is available.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element from the diffgram namespace.
                ' Its MaxOccurs is not set, so it keeps the default of one.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes carry the DataSet namespace and the table type name, so a
                ' reader of the schema can tell which typed table the wildcard content belongs to.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_GetCNDNJournalEntriesDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison below runs only when xs already holds schemas for this
                ' target namespace. Otherwise control falls straight through to the Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the serialized DataSet schema once. s2 is reused as scratch space
                    ' for each candidate schema already in the set.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each write so bytes from a longer earlier
                            ' candidate cannot remain at its end and spoil the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap precondition; two schemas whose serialized
                            ' sizes differ cannot be identical, so the byte loop is skipped for
                            ' them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per step. For two 100-byte streams
                                ' that first differ at index 37, the loop stops with s1.Position
                                ' at 38, which is not equal to the length, so there is no match.
                                ' If every byte agrees, the position reaches 100 and the schemas
                                ' count as identical. Two empty streams match at once.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' An identical schema is already registered, so the method returns
                                ' without adding a second copy of the same namespace's schema to
                                ' xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit: the early Return,
                        ' normal completion of the loop, or an exception from Write or the
                        ' enumerator.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no schema for the namespace exists or when none of the
                ' existing ones matched byte for byte. The DataSet schema is then added so the set
                ' holds the definitions the returned type refers to by namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_GetCNDNJournalEntries_BankInterestDataTable
            Inherits System.Data.TypedTableBase(Of SELDALIX_GetCNDNJournalEntries_BankInterestRow)
            
            ''' <summary>
            ''' The nineteen column fields below cache DataColumn references for the typed
            ''' properties. They stay Nothing until InitVars runs, and InitVars sets each one by
            ''' looking up the exact column name.
            ''' </summary>
            Private columnOP_PK_ID As System.Data.DataColumn
            
            Private columnUW_order_no As System.Data.DataColumn
            
            Private columnclient_code As System.Data.DataColumn
            
            Private columnBFECode As System.Data.DataColumn
            
            Private columnbranch As System.Data.DataColumn
            
            Private columnfund_id As System.Data.DataColumn
            
            Private columnfund_currency As System.Data.DataColumn
            
            Private columnnav As System.Data.DataColumn
            
            Private columnnet_amount As System.Data.DataColumn
            
            Private columnm_net_amount As System.Data.DataColumn
            
            Private columnunit As System.Data.DataColumn
            
            Private columncurrency As System.Data.DataColumn
            
            Private columncurrency_rate As System.Data.DataColumn
            
            Private columnm_currency_rate As System.Data.DataColumn
            
            Private columnremark As System.Data.DataColumn
            
            Private columntype As System.Data.DataColumn
            
            Private columnworkflow_code As System.Data.DataColumn
            
            Private columnref_no As System.Data.DataColumn
            
            Private columnip_address As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "SELDALIX_GetCNDNJournalEntries_BankInterest"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Where they agree, the new table is left to follow
                ' its own DataSet's setting.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString, so two distinct
                ' CultureInfo objects for the same culture count as equal and are not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they have no
                ' DataSet-level value to inherit from.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property below returns the field that InitVars bound. Before that
            ''' binding, or if a name was not found, the property returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OP_PK_IDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnOP_PK_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UW_order_noColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUW_order_no
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property client_codeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnclient_code
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFECodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBFECode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property branchColumn() As System.Data.DataColumn
                Get
                    Return Me.columnbranch
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fund_idColumn() As System.Data.DataColumn
                Get
                    Return Me.columnfund_id
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fund_currencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnfund_currency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property navColumn() As System.Data.DataColumn
                Get
                    Return Me.columnnav
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property net_amountColumn() As System.Data.DataColumn
                Get
                    Return Me.columnnet_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_net_amountColumn() As System.Data.DataColumn
                Get
                    Return Me.columnm_net_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property unitColumn() As System.Data.DataColumn
                Get
                    Return Me.columnunit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property currencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columncurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property currency_rateColumn() As System.Data.DataColumn
                Get
                    Return Me.columncurrency_rate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_currency_rateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnm_currency_rate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property remarkColumn() As System.Data.DataColumn
                Get
                    Return Me.columnremark
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property typeColumn() As System.Data.DataColumn
                Get
                    Return Me.columntype
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property workflow_codeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnworkflow_code
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ref_noColumn() As System.Data.DataColumn
                Get
                    Return Me.columnref_no
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ip_addressColumn() As System.Data.DataColumn
                Get
                    Return Me.columnip_address
                End Get
            End Property
            
            ''' <summary>
            ''' Count mirrors Rows.Count and is hidden from designer property browsing by
            ''' Browsable(false).
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GetCNDNJournalEntries_BankInterestRow
                Get
                    Return CType(Me.Rows(index),SELDALIX_GetCNDNJournalEntries_BankInterestRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four row events share one handler delegate type, so a single handler method can
            ''' serve changing, changed, deleting and deleted notifications.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetCNDNJournalEntries_BankInterestRowChanging As SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetCNDNJournalEntries_BankInterestRowChanged As SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetCNDNJournalEntries_BankInterestRowDeleting As SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetCNDNJournalEntries_BankInterestRowDeleted As SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_GetCNDNJournalEntries_BankInterestRow(ByVal row As SELDALIX_GetCNDNJournalEntries_BankInterestRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and appends a row in one call. The values are placed by position, so
            ''' the parameter order must match the column order exactly. For example, nav is the
            ''' eighth value (index 7) and lands in column index 7. The Decimal parameters cannot
            ''' carry Nothing, so this overload always fills those columns with a number, never
            ''' DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSELDALIX_GetCNDNJournalEntries_BankInterestRow(ByVal OP_PK_ID As String, ByVal UW_order_no As String, ByVal client_code As String, ByVal BFECode As String, ByVal branch As String, ByVal fund_id As String, ByVal fund_currency As String, ByVal nav As Decimal, ByVal net_amount As Decimal, ByVal m_net_amount As Decimal, ByVal unit As Decimal, ByVal currency As String, ByVal currency_rate As Decimal, ByVal m_currency_rate As Decimal, ByVal remark As String, ByVal type As String, ByVal workflow_code As String, ByVal ref_no As String, ByVal ip_address As String) As SELDALIX_GetCNDNJournalEntries_BankInterestRow
                Dim rowSELDALIX_GetCNDNJournalEntries_BankInterestRow As SELDALIX_GetCNDNJournalEntries_BankInterestRow = CType(Me.NewRow,SELDALIX_GetCNDNJournalEntries_BankInterestRow)
                Dim columnValuesArray() As Object = New Object() {OP_PK_ID, UW_order_no, client_code, BFECode, branch, fund_id, fund_currency, nav, net_amount, m_net_amount, unit, currency, currency_rate, m_currency_rate, remark, type, workflow_code, ref_no, ip_address}
                ' Assigning ItemArray converts and checks each value against its column. A value
                ' that cannot be converted throws here, before the row reaches Rows.
                rowSELDALIX_GetCNDNJournalEntries_BankInterestRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowSELDALIX_GetCNDNJournalEntries_BankInterestRow)
                Return rowSELDALIX_GetCNDNJournalEntries_BankInterestRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByOP_PK_ID(ByVal OP_PK_ID As String) As SELDALIX_GetCNDNJournalEntries_BankInterestRow
                ' Searches by the single-column primary key. The table's PrimaryKey must be set,
                ' otherwise Rows.Find throws MissingPrimaryKeyException. When no row has the key,
                ' the result is Nothing.
                Return CType(Me.Rows.Find(New Object() {OP_PK_ID}),SELDALIX_GetCNDNJournalEntries_BankInterestRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema into an instance made by CreateInstance.
                ' InitVars then rebinds the cached fields by name to the clone's own Columns, so
                ' the clone's typed properties refer to the clone and not to this table.
                Dim cln As SELDALIX_GetCNDNJournalEntries_BankInterestDataTable = CType(MyBase.Clone,SELDALIX_GetCNDNJournalEntries_BankInterestDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Returning the typed class makes the base Clone and Copy produce this table type
                ' instead of a plain DataTable, which the cast in Clone depends on.
                Return New SELDALIX_GetCNDNJournalEntries_BankInterestDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnOP_PK_ID = MyBase.Columns("OP_PK_ID")
                Me.columnUW_order_no = MyBase.Columns("UW_order_no")
                Me.columnclient_code = MyBase.Columns("client_code")
                Me.columnBFECode = MyBase.Columns("BFECode")
                Me.columnbranch = MyBase.Columns("branch")
                Me.columnfund_id = MyBase.Columns("fund_id")
                Me.columnfund_currency = MyBase.Columns("fund_currency")
                Me.columnnav = MyBase.Columns("nav")
                Me.columnnet_amount = MyBase.Columns("net_amount")
                Me.columnm_net_amount = MyBase.Columns("m_net_amount")
                Me.columnunit = MyBase.Columns("unit")
                Me.columncurrency = MyBase.Columns("currency")
                Me.columncurrency_rate = MyBase.Columns("currency_rate")
                Me.columnm_currency_rate = MyBase.Columns("m_currency_rate")
                Me.columnremark = MyBase.Columns("remark")
                Me.columntype = MyBase.Columns("type")
                Me.columnworkflow_code = MyBase.Columns("workflow_code")
                Me.columnref_no = MyBase.Columns("ref_no")
                Me.columnip_address = MyBase.Columns("ip_address")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
