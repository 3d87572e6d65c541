' Defines two nested typed table classes of the DsProGenBo DataSet. One class contributes only a
' schema-provider function, which describes its table for XML serialization and registers the
' DataSet's schema in the caller's schema set. The other class is a complete strongly typed table
' of 19 columns for the SELDALIX_GetCNDNJournalEntries result. A fresh instance builds its columns
' in InitClass. A table restored by deserialization or Clone already holds its columns, so
' InitVars rebinds the cached column fields to them by name. The add-row helpers, the Item indexer
' and FindByOP_PK_ID all rely on the column order and the OP_PK_ID primary key that InitClass sets
' up.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class SELDALIX_GetWrapFeeJournalEntriesDataTable
            Inherits TypedTableBase(Of SELDALIX_GetWrapFeeJournalEntriesRow)
            
            ''' <summary>
            ''' Returns the complex type that describes this table in XML. As a side effect it adds
            ''' the owning DataSet's schema to xs, unless the comparison below finds an identical
            ''' copy already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows zero to unbounded elements from the XML Schema
                ' namespace, with Decimal.MaxValue standing for unbounded. This lets an inline
                ' schema precede the data. Lax processing validates such elements only when a
                ' declaration for them is known.
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace.
                ' MaxOccurs keeps its default of 1.
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Two fixed-value attributes tell a reader which DataSet namespace and which table
                ' type this element belongs to.
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_GetWrapFeeJournalEntriesDataTable"
                type.Attributes.Add(attribute2)
                ' The sequence of the two wildcards becomes the content model of the returned
                ' type.
                type.Particle = sequence
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when xs already holds schemas with the same target
                ' namespace. Otherwise execution falls through to the Add call below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 receives the serialized DataSet schema once. s2 is reused for each
                    ' candidate schema in turn.
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' Truncating s2 clears out the previous candidate's bytes, so its
                            ' length reflects only the current schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The length check is a cheap pre-filter, since schemas whose
                            ' serialized lengths differ are never compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound after writing, so the comparison starts
                                ' at their first bytes.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each step reads one byte from each stream. The loop continues
                                ' while s1 has bytes left and the two bytes read are equal.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the loop has consumed all of s1, the candidate counts as a
                                ' match. The type is returned without adding dsSchema a second
                                ' time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No candidate matched, or no schema existed for this namespace, so the DataSet
                ' schema is registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_GetCNDNJournalEntriesDataTable
            Inherits TypedTableBase(Of SELDALIX_GetCNDNJournalEntriesRow)
            
            ''' <summary>
            ''' Each column field caches a DataColumn. InitClass sets these fields when it creates
            ''' the columns, and InitVars sets them when the columns already exist.
            ''' </summary>
            Private columnOP_PK_ID As DataColumn
            
            Private columnUW_order_no As DataColumn
            
            Private columnclient_code As DataColumn
            
            Private columnBFECode As DataColumn
            
            Private columnbranch As DataColumn
            
            Private columnfund_id As DataColumn
            
            Private columnfund_currency As DataColumn
            
            Private columnnav As DataColumn
            
            Private columnnet_amount As DataColumn
            
            Private columnm_net_amount As DataColumn
            
            Private columnunit As DataColumn
            
            Private columncurrency As DataColumn
            
            Private columncurrency_rate As DataColumn
            
            Private columnm_currency_rate As DataColumn
            
            Private columnremark As DataColumn
            
            Private columntype As DataColumn
            
            Private columnworkflow_code As DataColumn
            
            Private columnref_no As DataColumn
            
            Private columnip_address As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The parameterless constructor sets the fixed table name. It then builds the
                ' schema between BeginInit and EndInit, so the column and constraint setup happens
                ' inside one initialization bracket.
                MyBase.New
                Me.TableName = "SELDALIX_GetCNDNJournalEntries"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies table-level settings from an existing untyped table, which must belong to
                ' a DataSet because its DataSet properties are read. This constructor adds no
                ' columns and does not set the column fields.
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when the source table
                ' overrides its DataSet's value. When they match, this table keeps inheriting them
                ' from whatever DataSet contains it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names rather than as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns and rows from the serialized data.
                ' InitVars then points the cached fields at those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Every column property returns its cached field. The field is Nothing if InitVars
            ''' found no column with the expected name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OP_PK_IDColumn() As DataColumn
                Get
                    Return Me.columnOP_PK_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UW_order_noColumn() As DataColumn
                Get
                    Return Me.columnUW_order_no
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property client_codeColumn() As DataColumn
                Get
                    Return Me.columnclient_code
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFECodeColumn() As DataColumn
                Get
                    Return Me.columnBFECode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property branchColumn() As DataColumn
                Get
                    Return Me.columnbranch
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fund_idColumn() As DataColumn
                Get
                    Return Me.columnfund_id
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fund_currencyColumn() As DataColumn
                Get
                    Return Me.columnfund_currency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property navColumn() As DataColumn
                Get
                    Return Me.columnnav
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property net_amountColumn() As DataColumn
                Get
                    Return Me.columnnet_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_net_amountColumn() As DataColumn
                Get
                    Return Me.columnm_net_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property unitColumn() As DataColumn
                Get
                    Return Me.columnunit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property currencyColumn() As DataColumn
                Get
                    Return Me.columncurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property currency_rateColumn() As DataColumn
                Get
                    Return Me.columncurrency_rate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_currency_rateColumn() As DataColumn
                Get
                    Return Me.columnm_currency_rate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property remarkColumn() As DataColumn
                Get
                    Return Me.columnremark
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property typeColumn() As DataColumn
                Get
                    Return Me.columntype
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property workflow_codeColumn() As DataColumn
                Get
                    Return Me.columnworkflow_code
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ref_noColumn() As DataColumn
                Get
                    Return Me.columnref_no
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ip_addressColumn() As DataColumn
                Get
                    Return Me.columnip_address
                End Get
            End Property
            
            ''' <summary>
            ''' Gives the same value as Rows.Count. The Browsable(false) attribute hides it from
            ''' designer property grids.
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
            ''' Casts the row at the given position to the typed row. An index outside 0 to Count-1
            ''' makes Rows throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GetCNDNJournalEntriesRow
                Get
                    Return CType(Me.Rows(index),SELDALIX_GetCNDNJournalEntriesRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events use the typed row-change delegate, so handlers receive the typed
            ''' row.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetCNDNJournalEntriesRowChanging As SELDALIX_GetCNDNJournalEntriesRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetCNDNJournalEntriesRowChanged As SELDALIX_GetCNDNJournalEntriesRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetCNDNJournalEntriesRowDeleting As SELDALIX_GetCNDNJournalEntriesRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetCNDNJournalEntriesRowDeleted As SELDALIX_GetCNDNJournalEntriesRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was created by this table. Rows.Add applies the unique OP_PK_ID
            ''' constraint and the non-null rules at this point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_GetCNDNJournalEntriesRow(ByVal row As SELDALIX_GetCNDNJournalEntriesRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The parameters follow the column order set in InitClass. For example, nav is the
            ''' eighth value and ip_address the nineteenth. Reordering columns there requires the
            ''' same change here and in the array below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSELDALIX_GetCNDNJournalEntriesRow( _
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
                        ByVal ip_address As String) As SELDALIX_GetCNDNJournalEntriesRow
                ' NewRow yields a detached row with this table's schema. It becomes visible in
                ' Rows only after the Add call below.
                Dim rowSELDALIX_GetCNDNJournalEntriesRow As SELDALIX_GetCNDNJournalEntriesRow = CType(Me.NewRow,SELDALIX_GetCNDNJournalEntriesRow)
                ' The array is assigned positionally to ItemArray, so element i goes to column i.
                ' The Decimal parameters cannot be Nothing, so those columns always receive a
                ' number, zero included.
                Dim columnValuesArray() As Object = New Object() {OP_PK_ID, UW_order_no, client_code, BFECode, branch, fund_id, fund_currency, nav, net_amount, m_net_amount, unit, currency, currency_rate, m_currency_rate, remark, type, workflow_code, ref_no, ip_address}
                rowSELDALIX_GetCNDNJournalEntriesRow.ItemArray = columnValuesArray
                ' A duplicate OP_PK_ID, or a value longer than its column's MaxLength, makes this
                ' call throw, and the row is then not returned.
                Me.Rows.Add(rowSELDALIX_GetCNDNJournalEntriesRow)
                Return rowSELDALIX_GetCNDNJournalEntriesRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByOP_PK_ID(ByVal OP_PK_ID As String) As SELDALIX_GetCNDNJournalEntriesRow
                ' Looks up the primary key that Constraint1 sets in InitClass. The result is
                ' Nothing when no row has that OP_PK_ID.
                Return CType(Me.Rows.Find(New Object() {OP_PK_ID}),SELDALIX_GetCNDNJournalEntriesRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema without rows into a new instance created by
                ' CreateInstance. InitVars is needed because that instance's fields would
                ' otherwise not point at the cloned columns.
                Dim cln As SELDALIX_GetCNDNJournalEntriesDataTable = CType(MyBase.Clone,SELDALIX_GetCNDNJournalEntriesDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Base operations that make new tables, such as Clone, call this override, so they
                ' produce the typed table rather than a plain DataTable.
                Return New SELDALIX_GetCNDNJournalEntriesDataTable()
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Every column maps to an XML element and has no expression. Seven are Decimal and
                ' the rest are String.
                Me.columnOP_PK_ID = New DataColumn("OP_PK_ID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOP_PK_ID)
                Me.columnUW_order_no = New DataColumn("UW_order_no", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUW_order_no)
                Me.columnclient_code = New DataColumn("client_code", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnclient_code)
                Me.columnBFECode = New DataColumn("BFECode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBFECode)
                Me.columnbranch = New DataColumn("branch", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnbranch)
                Me.columnfund_id = New DataColumn("fund_id", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnfund_id)
                Me.columnfund_currency = New DataColumn("fund_currency", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnfund_currency)
                Me.columnnav = New DataColumn("nav", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnnav)
                Me.columnnet_amount = New DataColumn("net_amount", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnnet_amount)
                Me.columnm_net_amount = New DataColumn("m_net_amount", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnm_net_amount)
                Me.columnunit = New DataColumn("unit", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnunit)
                Me.columncurrency = New DataColumn("currency", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columncurrency)
                Me.columncurrency_rate = New DataColumn("currency_rate", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columncurrency_rate)
                Me.columnm_currency_rate = New DataColumn("m_currency_rate", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnm_currency_rate)
                Me.columnremark = New DataColumn("remark", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnremark)
                Me.columntype = New DataColumn("type", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columntype)
                Me.columnworkflow_code = New DataColumn("workflow_code", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnworkflow_code)
                Me.columnref_no = New DataColumn("ref_no", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnref_no)
                Me.columnip_address = New DataColumn("ip_address", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnip_address)
                ' The true argument makes OP_PK_ID the table's primary key, which FindByOP_PK_ID
                ' depends on. Duplicate keys are rejected when a row is added.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnOP_PK_ID}, true))
                ' The key column is also marked non-null and unique on the column itself,
                ' consistent with the constraint above.
                Me.columnOP_PK_ID.AllowDBNull = false
                Me.columnOP_PK_ID.Unique = true
                ' MaxLength is enforced when a value is set. For example, a 20-character OP_PK_ID
                ' exceeds the limit of 19 and throws.
                Me.columnOP_PK_ID.MaxLength = 19
                Me.columnUW_order_no.MaxLength = 50
                ' client_code, currency, remark, ref_no and OP_PK_ID are the columns that disallow
                ' DBNull. Every other column accepts null.
                Me.columnclient_code.AllowDBNull = false
                Me.columnclient_code.MaxLength = 15
                ' The columns marked ReadOnly in this block are BFECode, branch, fund_id,
                ' fund_currency, nav, net_amount, unit, type, workflow_code and ip_address. The
                ' DataColumn rules limit changes to their values. m_net_amount, currency_rate and
                ' m_currency_rate remain writable.
                Me.columnBFECode.ReadOnly = true
                Me.columnBFECode.MaxLength = 50
                Me.columnbranch.ReadOnly = true
                Me.columnbranch.MaxLength = 50
                Me.columnfund_id.ReadOnly = true
                Me.columnfund_id.MaxLength = 50
                Me.columnfund_currency.ReadOnly = true
                Me.columnfund_currency.MaxLength = 50
                Me.columnnav.ReadOnly = true
                Me.columnnet_amount.ReadOnly = true
                Me.columnunit.ReadOnly = true
                Me.columncurrency.AllowDBNull = false
                ' currency holds at most 3 characters.
                Me.columncurrency.MaxLength = 3
                Me.columnremark.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so remark has no practical length limit even
                ' though it is required.
                Me.columnremark.MaxLength = 2147483647
                Me.columntype.ReadOnly = true
                ' type is capped at 2 characters and workflow_code at 10.
                Me.columntype.MaxLength = 2
                Me.columnworkflow_code.ReadOnly = true
                Me.columnworkflow_code.MaxLength = 10
                Me.columnref_no.AllowDBNull = false
                Me.columnref_no.MaxLength = 20
                Me.columnip_address.ReadOnly = true
                Me.columnip_address.MaxLength = 50
            End Sub
            
        End Class
        
    End Class
    
End Namespace
