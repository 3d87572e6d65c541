' Supplies the XML schema for the SELDALIX_GetCNDNJournalEntries typed table and defines the
' SELDALIX_GetCNDNJournalEntries_BankInterest typed table inside the DsProGenBo DataSet.
' GetTypedTableSchema builds a schema type that allows an inline schema followed by a diffgram. It
' also adds the DataSet's own schema to the caller's schema set, but only when no byte-identical
' schema for that namespace is already there. The BankInterest table keeps one field per column,
' and InitVars fills those fields by looking the columns up by name. Every path that creates the
' table's columns (deserialization, Clone) must call InitVars afterwards, or the column properties
' return Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class SELDALIX_GetCNDNJournalEntriesDataTable
        Inherits TypedTableBase(Of SELDALIX_GetCNDNJournalEntriesRow)
        
        ''' <summary>
        ''' Returns the complex type describing this table for XML serialization. As a side effect
        ''' it registers the whole DsProGenBo schema in xs, unless xs already holds an identical
        ''' copy, so repeated calls with the same set do not add duplicates.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its Namespace and its serializable
            ' schema; it holds no rows.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard accepts any number of elements from the XML Schema namespace,
            ' from zero up to Decimal.MaxValue, which stands for unbounded. Lax processing means
            ' they are validated only when a matching definition is known.
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace;
            ' MaxOccurs keeps its default of one.
            Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes carry fixed values, so a document naming a different DataSet
            ' namespace or table type name does not match this type.
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SELDALIX_GetCNDNJournalEntriesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when the set already has schemas under the DataSet's target namespace is a byte
            ' comparison needed; otherwise execution falls through to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1, and each candidate schema is
                    ' then serialized into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated first; otherwise
                        ' bytes from an earlier, longer schema would remain and distort the length
                        ' test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap precondition; schemas whose serialized sizes
                        ' differ are skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both positions are rewound, and the streams are read in step until
                            ' s1 is exhausted or a byte pair differs. For example, with two 3-byte
                            ' streams that differ at the second byte, two reads happen,
                            ' s1.Position stops at 2, which is not 3, and the next candidate is
                            ' tried. Two empty serializations count as equal at once.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every compared byte matched, so the
                            ' existing schema is kept and nothing is added to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on the early Return as well as when
                    ' Write or the enumerator throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched byte for byte. A
            ' differing schema under the same namespace stays in the set next to the added one.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SELDALIX_GetCNDNJournalEntries_BankInterestDataTable
        Inherits TypedTableBase(Of SELDALIX_GetCNDNJournalEntries_BankInterestRow)
        
        ''' <summary>
        ''' TableName is set before InitClass runs, and BeginInit/EndInit bracket the initialization
        ''' so the table is marked as being initialized while InitClass runs.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SELDALIX_GetCNDNJournalEntries_BankInterest"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table; columns and rows are not copied
        ''' here. CaseSensitive, Locale and Namespace are taken over only when they differ from the
        ''' owning DataSet's, so matching values keep following the DataSet. table.DataSet must not
        ''' be Nothing, or the comparisons throw.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, i.e. the culture name, rather than by
            ' object identity.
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
        ''' The base constructor restores the serialized columns and rows. InitVars must follow so
        ''' the column fields point at those restored columns instead of staying Nothing.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the field bound by InitVars, so it is Nothing if the table
        ''' lacks a column with that exact name.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OP_PK_IDColumn() As DataColumn
            Get
                Return Me.columnOP_PK_ID
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UW_order_noColumn() As DataColumn
            Get
                Return Me.columnUW_order_no
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property client_codeColumn() As DataColumn
            Get
                Return Me.columnclient_code
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFECodeColumn() As DataColumn
            Get
                Return Me.columnBFECode
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property branchColumn() As DataColumn
            Get
                Return Me.columnbranch
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fund_idColumn() As DataColumn
            Get
                Return Me.columnfund_id
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fund_currencyColumn() As DataColumn
            Get
                Return Me.columnfund_currency
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property navColumn() As DataColumn
            Get
                Return Me.columnnav
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property net_amountColumn() As DataColumn
            Get
                Return Me.columnnet_amount
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property m_net_amountColumn() As DataColumn
            Get
                Return Me.columnm_net_amount
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unitColumn() As DataColumn
            Get
                Return Me.columnunit
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property currencyColumn() As DataColumn
            Get
                Return Me.columncurrency
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property currency_rateColumn() As DataColumn
            Get
                Return Me.columncurrency_rate
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property m_currency_rateColumn() As DataColumn
            Get
                Return Me.columnm_currency_rate
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property remarkColumn() As DataColumn
            Get
                Return Me.columnremark
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property typeColumn() As DataColumn
            Get
                Return Me.columntype
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property workflow_codeColumn() As DataColumn
            Get
                Return Me.columnworkflow_code
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ref_noColumn() As DataColumn
            Get
                Return Me.columnref_no
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ip_addressColumn() As DataColumn
            Get
                Return Me.columnip_address
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count; Browsable(false) keeps it out of designer property grids.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based. An index outside 0 to Count-1 throws from the Rows collection, and the cast
        ''' assumes every row in the table is this typed row class.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GetCNDNJournalEntries_BankInterestRow
            Get
                Return CType(Me.Rows(index),SELDALIX_GetCNDNJournalEntries_BankInterestRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events use the row-specific handler type, so subscribers receive rows of this
        ''' table's typed class.
        ''' </summary>
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GetCNDNJournalEntries_BankInterestRowChanging As SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEventHandler
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GetCNDNJournalEntries_BankInterestRowChanged As SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEventHandler
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GetCNDNJournalEntries_BankInterestRowDeleting As SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEventHandler
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GetCNDNJournalEntries_BankInterestRowDeleted As SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from this table's NewRow; DataRowCollection.Add rejects a row that
        ''' already belongs to another table.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSELDALIX_GetCNDNJournalEntries_BankInterestRow(ByVal row As SELDALIX_GetCNDNJournalEntries_BankInterestRow)
            Me.Rows.Add(row)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSELDALIX_GetCNDNJournalEntries_BankInterestRow( _
                    ByVal OP_PK_ID As String,  _
                    ByVal UW_order_no As String,  _
                    ByVal client_code As String,  _
                    ByVal BFECode As String,  _
                    ByVal branch As String,  _
                    ByVal fund_id As String,  _
                    ByVal fund_currency As String,  _
                    ByVal nav As Decimal,  _
                    ByVal net_amount As Decimal,  _
                    ByVal m_net_amount As Decimal,  _
                    ByVal unit As Decimal,  _
                    ByVal currency As String,  _
                    ByVal currency_rate As Decimal,  _
                    ByVal m_currency_rate As Decimal,  _
                    ByVal remark As String,  _
                    ByVal type As String,  _
                    ByVal workflow_code As String,  _
                    ByVal ref_no As String,  _
                    ByVal ip_address As String) As SELDALIX_GetCNDNJournalEntries_BankInterestRow
            ' NewRow yields a detached row with this table's schema; the cast relies on the table
            ' producing rows of the typed class.
            Dim rowSELDALIX_GetCNDNJournalEntries_BankInterestRow As SELDALIX_GetCNDNJournalEntries_BankInterestRow = CType(Me.NewRow,SELDALIX_GetCNDNJournalEntries_BankInterestRow)
            ' ItemArray assigns by position, so this array order must match the table's column
            ' order: OP_PK_ID lands in the first column, nav in the eighth, ip_address in the
            ' nineteenth. Reordering the parameters or the columns silently stores values in the
            ' wrong columns.
            Dim columnValuesArray() As Object = New Object() {OP_PK_ID, UW_order_no, client_code, BFECode, branch, fund_id, fund_currency, nav, net_amount, m_net_amount, unit, currency, currency_rate, m_currency_rate, remark, type, workflow_code, ref_no, ip_address}
            ' If a value cannot be converted to its column's type, the exception is raised here,
            ' before the row is added, so the table is left unchanged.
            rowSELDALIX_GetCNDNJournalEntries_BankInterestRow.ItemArray = columnValuesArray
            ' Adding the row enforces the table's constraints, so a duplicate key value makes Add
            ' throw.
            Me.Rows.Add(rowSELDALIX_GetCNDNJournalEntries_BankInterestRow)
            Return rowSELDALIX_GetCNDNJournalEntries_BankInterestRow
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByOP_PK_ID(ByVal OP_PK_ID As String) As SELDALIX_GetCNDNJournalEntries_BankInterestRow
            ' Rows.Find works on the table's primary key; this single-value lookup assumes that
            ' key is the OP_PK_ID column alone. It returns Nothing when no row matches and throws
            ' when the table has no primary key.
            Return CType(Me.Rows.Find(New Object() {OP_PK_ID}),SELDALIX_GetCNDNJournalEntries_BankInterestRow)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the structure through CreateInstance, so the result is already
            ' this typed class. InitVars then rebinds the fields to the clone's own columns rather
            ' than leaving them Nothing.
            Dim cln As SELDALIX_GetCNDNJournalEntries_BankInterestDataTable = CType(MyBase.Clone,SELDALIX_GetCNDNJournalEntries_BankInterestDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base DataTable calls this when it needs a new instance of the same type, which
            ' is what keeps clones and copies strongly typed.
            Return New SELDALIX_GetCNDNJournalEntries_BankInterestDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by its exact name in the current Columns collection. A name with no
        ''' matching column leaves that field Nothing, so a renamed column must also be renamed
        ''' here.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOP_PK_ID = Me.Columns("OP_PK_ID")
            Me.columnUW_order_no = Me.Columns("UW_order_no")
            Me.columnclient_code = Me.Columns("client_code")
            Me.columnBFECode = Me.Columns("BFECode")
            Me.columnbranch = Me.Columns("branch")
            Me.columnfund_id = Me.Columns("fund_id")
            Me.columnfund_currency = Me.Columns("fund_currency")
            Me.columnnav = Me.Columns("nav")
            Me.columnnet_amount = Me.Columns("net_amount")
            Me.columnm_net_amount = Me.Columns("m_net_amount")
            Me.columnunit = Me.Columns("unit")
            Me.columncurrency = Me.Columns("currency")
            Me.columncurrency_rate = Me.Columns("currency_rate")
            Me.columnm_currency_rate = Me.Columns("m_currency_rate")
            Me.columnremark = Me.Columns("remark")
            Me.columntype = Me.Columns("type")
            Me.columnworkflow_code = Me.Columns("workflow_code")
            Me.columnref_no = Me.Columns("ref_no")
            Me.columnip_address = Me.Columns("ip_address")
        End Sub
        
    End Class
    
End Class
End Namespace
