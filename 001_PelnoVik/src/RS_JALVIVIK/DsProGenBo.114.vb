' Two strongly typed tables nested in the DsProGenBo dataset hold journal rows:
' SELDALIX_GetWrapFeeJournalEntriesDataTable and SELDALIX_GenerateEODManualJournalDataTable. In
' the first table, InitClass builds 21 columns with their length, null and read-only rules.
' InitVars re-points the column fields after a clone. Rows are created through the overridden
' NewRowFromBuilder, filled positionally through ItemArray, and each row change or delete is
' re-raised as a typed event. GetTypedTableSchema describes the table to XML serialization and
' adds the dataset schema to the caller's schema set only when no byte-identical copy is already
' there. The second table shows its construction paths, typed column accessors, a row count and a
' positional indexer.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization


Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class SELDALIX_GetWrapFeeJournalEntriesDataTable
            Inherits TypedTableBase(Of SELDALIX_GetWrapFeeJournalEntriesRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base DataTable handling, with the row cast to
            ''' the typed row; at this point the row has not yet been marked Deleted, so its current
            ''' values can still be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetWrapFeeJournalEntriesRowDeleting As SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is in the Deleted state; handlers that read
            ''' the row's current-version values get a DeletedRowInaccessibleException, so they must
            ''' ask for the Original version instead.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetWrapFeeJournalEntriesRowDeleted As SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_GetWrapFeeJournalEntriesRow(ByVal row As SELDALIX_GetWrapFeeJournalEntriesRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSELDALIX_GetWrapFeeJournalEntriesRow( _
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
                        ByVal net_sst_amount As Decimal,  _
                        ByVal m_net_sst_amount As Decimal,  _
                        ByVal unit As Decimal,  _
                        ByVal currency As String,  _
                        ByVal currency_rate As Decimal,  _
                        ByVal m_currency_rate As Decimal,  _
                        ByVal remark As String,  _
                        ByVal type As String,  _
                        ByVal workflow_code As String,  _
                        ByVal ref_no As String,  _
                        ByVal ip_address As String) As SELDALIX_GetWrapFeeJournalEntriesRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row succeeds;
                ' the row starts detached with every column at its default.
                Dim rowSELDALIX_GetWrapFeeJournalEntriesRow As SELDALIX_GetWrapFeeJournalEntriesRow = CType(Me.NewRow,SELDALIX_GetWrapFeeJournalEntriesRow)
                ' The values are placed by position, so this order must match the Columns.Add
                ' order in InitClass: all 21 parameters map one to one, e.g. nav at index 7 lands
                ' in the nav column and ip_address at index 20 in the last column.
                Dim columnValuesArray() As Object = New Object() {OP_PK_ID, UW_order_no, client_code, BFECode, branch, fund_id, fund_currency, nav, net_amount, m_net_amount, net_sst_amount, m_net_sst_amount, unit, currency, currency_rate, m_currency_rate, remark, type, workflow_code, ref_no, ip_address}
                ' A Nothing element in the array means no value was given, so that column keeps
                ' its default DBNull; for OP_PK_ID, client_code, currency, remark or ref_no this
                ' makes the following Rows.Add fail because those columns do not allow DBNull.
                rowSELDALIX_GetWrapFeeJournalEntriesRow.ItemArray = columnValuesArray
                ' Adding raises RowChanging and RowChanged with the Add action, which reach
                ' callers through the typed Changing and Changed events below.
                Me.Rows.Add(rowSELDALIX_GetWrapFeeJournalEntriesRow)
                Return rowSELDALIX_GetWrapFeeJournalEntriesRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but no rows and builds the new table through
                ' CreateInstance, so the cast to this type succeeds.
                Dim cln As SELDALIX_GetWrapFeeJournalEntriesDataTable = CType(MyBase.Clone,SELDALIX_GetWrapFeeJournalEntriesDataTable)
                ' Points each column field at the clone's own column of the same name, so the
                ' clone's typed members use its columns and not the source table's.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Called by the base DataTable when it needs a new empty instance, e.g. during
                ' Clone, so copies keep this subclass type.
                Return New SELDALIX_GetWrapFeeJournalEntriesDataTable()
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
                Me.columnnet_sst_amount = MyBase.Columns("net_sst_amount")
                Me.columnm_net_sst_amount = MyBase.Columns("m_net_sst_amount")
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
                ' These Columns.Add calls fix the column order that the ItemArray in
                ' AddSELDALIX_GetWrapFeeJournalEntriesRow depends on.
                Me.columnOP_PK_ID = New DataColumn("OP_PK_ID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOP_PK_ID)
                Me.columnUW_order_no = New DataColumn("UW_order_no", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUW_order_no)
                Me.columnclient_code = New DataColumn("client_code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnclient_code)
                Me.columnBFECode = New DataColumn("BFECode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFECode)
                Me.columnbranch = New DataColumn("branch", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbranch)
                Me.columnfund_id = New DataColumn("fund_id", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfund_id)
                Me.columnfund_currency = New DataColumn("fund_currency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfund_currency)
                Me.columnnav = New DataColumn("nav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnav)
                Me.columnnet_amount = New DataColumn("net_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnet_amount)
                Me.columnm_net_amount = New DataColumn("m_net_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_net_amount)
                Me.columnnet_sst_amount = New DataColumn("net_sst_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnet_sst_amount)
                Me.columnm_net_sst_amount = New DataColumn("m_net_sst_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_net_sst_amount)
                Me.columnunit = New DataColumn("unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnunit)
                Me.columncurrency = New DataColumn("currency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncurrency)
                Me.columncurrency_rate = New DataColumn("currency_rate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncurrency_rate)
                Me.columnm_currency_rate = New DataColumn("m_currency_rate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_currency_rate)
                Me.columnremark = New DataColumn("remark", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnremark)
                Me.columntype = New DataColumn("type", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columntype)
                Me.columnworkflow_code = New DataColumn("workflow_code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnworkflow_code)
                Me.columnref_no = New DataColumn("ref_no", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnref_no)
                Me.columnip_address = New DataColumn("ip_address", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnip_address)
                ' Constraints are set after every column is in the collection. Five columns
                ' (OP_PK_ID, client_code, currency, remark, ref_no) reject DBNull, fifteen are
                ' read-only, and UW_order_no has only a length limit, which accounts for all 21.
                Me.columnOP_PK_ID.AllowDBNull = false
                ' Assigning a string longer than MaxLength throws ArgumentException, e.g. a
                ' 20-character OP_PK_ID is refused while 19 characters are accepted.
                Me.columnOP_PK_ID.MaxLength = 19
                Me.columnUW_order_no.MaxLength = 50
                Me.columnclient_code.AllowDBNull = false
                Me.columnclient_code.MaxLength = 15
                ' A read-only column throws ReadOnlyException when its value is changed on a row
                ' that is already in the table, so the values of these fifteen columns are meant
                ' to come in with the row as it is loaded or added.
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
                Me.columnm_net_amount.ReadOnly = true
                Me.columnnet_sst_amount.ReadOnly = true
                Me.columnm_net_sst_amount.ReadOnly = true
                Me.columnunit.ReadOnly = true
                Me.columncurrency.AllowDBNull = false
                ' Limits currency to three characters; a four-character value is refused when it
                ' is set.
                Me.columncurrency.MaxLength = 3
                Me.columncurrency_rate.ReadOnly = true
                Me.columnm_currency_rate.ReadOnly = true
                Me.columnremark.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so remark has in effect no length limit, though
                ' it still may not be DBNull.
                Me.columnremark.MaxLength = 2147483647
                Me.columntype.ReadOnly = true
                ' type accepts at most four characters, and being read-only it cannot be changed
                ' once the row is in the table.
                Me.columntype.MaxLength = 4
                Me.columnworkflow_code.ReadOnly = true
                Me.columnworkflow_code.MaxLength = 10
                Me.columnref_no.AllowDBNull = false
                Me.columnref_no.MaxLength = 20
                Me.columnip_address.ReadOnly = true
                Me.columnip_address.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_GetWrapFeeJournalEntriesRow() As SELDALIX_GetWrapFeeJournalEntriesRow
                Return CType(Me.NewRow,SELDALIX_GetWrapFeeJournalEntriesRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This makes NewRow produce the typed row, which the CType casts in
                ' NewSELDALIX_GetWrapFeeJournalEntriesRow and the event methods depend on.
                Return New SELDALIX_GetWrapFeeJournalEntriesRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(SELDALIX_GetWrapFeeJournalEntriesRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so subscribers to the untyped RowChanged event are
                ' notified before the typed event; RaiseEvent with no handlers attached does
                ' nothing.
                MyBase.OnRowChanged(e)
                RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowChanged(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is committed; the base RowChanging subscribers are
                ' notified ahead of the typed Changing event, and both get the same Action value.
                MyBase.OnRowChanging(e)
                RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowChanging(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Forwards the base RowDeleted notification as the typed Deleted event, passing
                ' the original DataRowAction through unchanged.
                MyBase.OnRowDeleted(e)
                RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowDeleted(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Forwards the base RowDeleting notification as the typed Deleting event, before
                ' the row's state changes.
                MyBase.OnRowDeleting(e)
                RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowDeleting(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_GetWrapFeeJournalEntriesRow(ByVal row As SELDALIX_GetWrapFeeJournalEntriesRow)
                ' Rows.Remove deletes the row and accepts that change at once, so the row leaves
                ' the table with no pending Deleted state for a later database update; to keep a
                ' pending delete the row's Delete method is needed instead.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' The type is a sequence of two wildcards followed by two fixed attributes; the
                ' namespace and tableTypeName attributes let a reader identify which dataset and
                ' table the XML belongs to.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh dataset instance is created only to read its Namespace and its
                ' serializable schema; it holds no data.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue lets the first wildcard
                ' match any number of inline schema elements, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one element from the second namespace is required, and Lax processing
                ' validates it only when a matching schema is available.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_GetWrapFeeJournalEntriesDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is compared and, if needed, added below, so xs receives at
                ' most one copy of it from this method.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for the dataset's target namespace does a
                ' byte comparison run; otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is written once into s1; each candidate schema in xs
                        ' is then written into s2 and compared byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Clears s2 before each candidate so that bytes from a previous,
                            ' longer schema cannot remain in it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot match, so the byte
                            ' loop runs only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances while the bytes agree and stops at the first difference
                                ' or at the end; e.g. with two 100-byte streams that differ at
                                ' index 40, s1.Position stops at 41, which is not 100, so the next
                                ' candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the
                                ' identical schema is already present and the method returns
                                ' without adding a copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path: the early
                        ' Return, a normal end of the loop, or an exception from writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schemas for the namespace or none of them matched byte
                ' for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_GenerateEODManualJournalDataTable
            Inherits TypedTableBase(Of SELDALIX_GenerateEODManualJournalRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "SELDALIX_GenerateEODManualJournal"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' differs from its dataset; otherwise this table keeps its own defaults.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString culture names, so two different
                ' CultureInfo objects for the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied in every case, without comparing them to
                ' the dataset's values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the column field as it stands, so it reflects the
            ''' latest InitClass or InitVars binding and is Nothing before either has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLKeyColumn() As DataColumn
                Get
                    Return Me.columnGLKey
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JournalIDColumn() As DataColumn
                Get
                    Return Me.columnJournalID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As DataColumn
                Get
                    Return Me.columnGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As DataColumn
                Get
                    Return Me.columnAmount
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
            Public ReadOnly Property FundCurrencyColumn() As DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitPricingFlagColumn() As DataColumn
                Get
                    Return Me.columnUnitPricingFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) hides Count from designer property grids; the value equals
            ''' Rows.Count, which includes rows marked Deleted but not yet accepted.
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
            ''' Default property, so table(i) returns the i-th row of Rows cast to the typed row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GenerateEODManualJournalRow
                Get
                    ' The index is zero-based over all rows, including rows marked Deleted; an
                    ' index outside 0 to Count - 1 throws IndexOutOfRangeException.
                    Return CType(Me.Rows(index),SELDALIX_GenerateEODManualJournalRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
