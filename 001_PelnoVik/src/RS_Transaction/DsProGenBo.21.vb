' Defines two strongly typed tables inside the DsProGenBo dataset: a 21-column table of wrap-fee
' journal entries and an 11-column end-of-day manual journal table. Each table keeps a private
' field per column. InitClass creates the columns and stores them in those fields, and InitVars
' looks them up again by name after Clone or deserialization. Rows are built by the base DataTable
' through NewRowFromBuilder, so they can be cast to the typed row class. Base row events are
' passed on as typed events. GetTypedTableSchema describes the table for XML serialization and
' adds the dataset schema to the caller's schema set unless it finds a match already there.
Option Strict Off
Option Explicit On

Namespace RS_Transaction
Partial Public Class DsProGenBo
    Inherits System.Data.DataSet
    
    Partial Public Class SELDALIX_GetWrapFeeJournalEntriesDataTable
        Inherits System.Data.TypedTableBase(Of SELDALIX_GetWrapFeeJournalEntriesRow)
        
        ''' <summary>
        ''' Each column field caches one DataColumn of this table. It is assigned when InitClass
        ''' builds the column, or when InitVars finds it by name. Until one of those runs, the field
        ''' is Nothing.
        ''' </summary>
        Private columnOP_PK_ID As System.Data.DataColumn
        
        Private columnUW_order_no As System.Data.DataColumn
        
        Private columnclient_code As System.Data.DataColumn
        
        Private columnBFECode As System.Data.DataColumn
        
        Private columnbranch As System.Data.DataColumn
        
        Private columnfund_id As System.Data.DataColumn
        
        Private columnfund_currency As System.Data.DataColumn
        
        Private columnnav As System.Data.DataColumn
        
        ''' <summary>
        ''' net_amount, net_sst_amount and their m_ counterparts are Decimal columns. All four are
        ''' made ReadOnly in InitClass, so they can only be given values while a row is still
        ''' detached.
        ''' </summary>
        Private columnnet_amount As System.Data.DataColumn
        
        Private columnm_net_amount As System.Data.DataColumn
        
        Private columnnet_sst_amount As System.Data.DataColumn
        
        Private columnm_net_sst_amount As System.Data.DataColumn
        
        Private columnunit As System.Data.DataColumn
        
        Private columncurrency As System.Data.DataColumn
        
        Private columncurrency_rate As System.Data.DataColumn
        
        Private columnm_currency_rate As System.Data.DataColumn
        
        ''' <summary>
        ''' remark is a required string column whose MaxLength is Integer.MaxValue, so its length is
        ''' in practice unbounded.
        ''' </summary>
        Private columnremark As System.Data.DataColumn
        
        Private columntype As System.Data.DataColumn
        
        Private columnworkflow_code As System.Data.DataColumn
        
        Private columnref_no As System.Data.DataColumn
        
        Private columnip_address As System.Data.DataColumn
        
        ''' <summary>
        ''' Raised from OnRowDeleting after the base class has handled the event. Handlers get the
        ''' row as a SELDALIX_GetWrapFeeJournalEntriesRow together with the DataRowAction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SELDALIX_GetWrapFeeJournalEntriesRowDeleting As SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the base deletion handling has finished, with the same
        ''' typed row and action as the Deleting event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SELDALIX_GetWrapFeeJournalEntriesRowDeleted As SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddSELDALIX_GetWrapFeeJournalEntriesRow(ByVal row As SELDALIX_GetWrapFeeJournalEntriesRow)
            ' DataRowCollection.Add rejects a row that already belongs to this table or to another
            ' table. Pass only rows from NewSELDALIX_GetWrapFeeJournalEntriesRow that have not
            ' been added yet.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddSELDALIX_GetWrapFeeJournalEntriesRow(ByVal OP_PK_ID As String, ByVal UW_order_no As String, ByVal client_code As String, ByVal BFECode As String, ByVal branch As String, ByVal fund_id As String, ByVal fund_currency As String, ByVal nav As Decimal, ByVal net_amount As Decimal, ByVal m_net_amount As Decimal, ByVal net_sst_amount As Decimal, ByVal m_net_sst_amount As Decimal, ByVal unit As Decimal, ByVal currency As String, ByVal currency_rate As Decimal, ByVal m_currency_rate As Decimal, ByVal remark As String, ByVal type As String, ByVal workflow_code As String, ByVal ref_no As String, ByVal ip_address As String) As SELDALIX_GetWrapFeeJournalEntriesRow
            ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
            ' succeeds.
            Dim rowSELDALIX_GetWrapFeeJournalEntriesRow As SELDALIX_GetWrapFeeJournalEntriesRow = CType(Me.NewRow,SELDALIX_GetWrapFeeJournalEntriesRow)
            ' Values are matched to columns by position, so this array must keep the column order
            ' of InitClass. For example, nav is the eighth argument, at index 7, and lands in the
            ' eighth column, nav. Swapping two arguments of the same type would silently store the
            ' values in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {OP_PK_ID, UW_order_no, client_code, BFECode, branch, fund_id, fund_currency, nav, net_amount, m_net_amount, net_sst_amount, m_net_sst_amount, unit, currency, currency_rate, m_currency_rate, remark, type, workflow_code, ref_no, ip_address}
            ' The row is still detached here, so the fifteen ReadOnly columns such as BFECode and
            ' nav can be filled. Once the row is in the table, assigning to them throws.
            rowSELDALIX_GetWrapFeeJournalEntriesRow.ItemArray = columnValuesArray
            ' A Nothing for OP_PK_ID, client_code, currency, remark or ref_no leaves DBNull in a
            ' column marked AllowDBNull = false, so adding the row fails on that column.
            Me.Rows.Add(rowSELDALIX_GetWrapFeeJournalEntriesRow)
            Return rowSELDALIX_GetWrapFeeJournalEntriesRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone copies the schema into a new instance made by CreateInstance. The
            ' cloned columns are new objects, so InitVars must point the clone's fields at them.
            ' Without that, the clone's fields would be Nothing.
            Dim cln As SELDALIX_GetWrapFeeJournalEntriesDataTable = CType(MyBase.Clone,SELDALIX_GetWrapFeeJournalEntriesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' Base Clone and Copy call this to get a new table, so the result has this typed class
            ' and the cast in Clone works.
            Return New SELDALIX_GetWrapFeeJournalEntriesDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name, and DataColumnCollection returns Nothing for a name
            ' it lacks. A renamed column therefore leaves its field Nothing instead of raising an
            ' error here.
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
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, and that order defines positions for ItemArray and
            ' for the array built in AddSELDALIX_GetWrapFeeJournalEntriesRow.
            Me.columnOP_PK_ID = New System.Data.DataColumn("OP_PK_ID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Every new DataColumn is added to MyBase.Columns at once, before the next is built,
            ' so its index equals the number of columns added before it.
            MyBase.Columns.Add(Me.columnOP_PK_ID)
            Me.columnUW_order_no = New System.Data.DataColumn("UW_order_no", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUW_order_no)
            Me.columnclient_code = New System.Data.DataColumn("client_code", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_code)
            Me.columnBFECode = New System.Data.DataColumn("BFECode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFECode)
            Me.columnbranch = New System.Data.DataColumn("branch", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbranch)
            Me.columnfund_id = New System.Data.DataColumn("fund_id", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfund_id)
            Me.columnfund_currency = New System.Data.DataColumn("fund_currency", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfund_currency)
            Me.columnnav = New System.Data.DataColumn("nav", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnav)
            Me.columnnet_amount = New System.Data.DataColumn("net_amount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnet_amount)
            Me.columnm_net_amount = New System.Data.DataColumn("m_net_amount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_net_amount)
            Me.columnnet_sst_amount = New System.Data.DataColumn("net_sst_amount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnet_sst_amount)
            Me.columnm_net_sst_amount = New System.Data.DataColumn("m_net_sst_amount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_net_sst_amount)
            Me.columnunit = New System.Data.DataColumn("unit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit)
            Me.columncurrency = New System.Data.DataColumn("currency", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrency)
            Me.columncurrency_rate = New System.Data.DataColumn("currency_rate", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrency_rate)
            Me.columnm_currency_rate = New System.Data.DataColumn("m_currency_rate", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_currency_rate)
            Me.columnremark = New System.Data.DataColumn("remark", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremark)
            Me.columntype = New System.Data.DataColumn("type", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
            Me.columnworkflow_code = New System.Data.DataColumn("workflow_code", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnworkflow_code)
            Me.columnref_no = New System.Data.DataColumn("ref_no", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnref_no)
            Me.columnip_address = New System.Data.DataColumn("ip_address", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnip_address)
            ' Exactly five columns refuse DBNull: OP_PK_ID, client_code, currency, remark and
            ' ref_no. UW_order_no is writable but may stay null.
            Me.columnOP_PK_ID.AllowDBNull = false
            ' MaxLength bounds string values. OP_PK_ID takes at most 19 characters, so a
            ' 20-character key is rejected.
            Me.columnOP_PK_ID.MaxLength = 19
            Me.columnUW_order_no.MaxLength = 50
            Me.columnclient_code.AllowDBNull = false
            Me.columnclient_code.MaxLength = 15
            ' From here on, 15 columns are marked ReadOnly. Only OP_PK_ID, UW_order_no,
            ' client_code, currency, remark and ref_no stay writable on a row that is already in
            ' the table.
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
            ' currency holds at most 3 characters. A three-letter code fits, while a
            ' four-character value is rejected.
            Me.columncurrency.MaxLength = 3
            Me.columncurrency_rate.ReadOnly = true
            Me.columnm_currency_rate.ReadOnly = true
            Me.columnremark.AllowDBNull = false
            Me.columnremark.MaxLength = Integer.MaxValue
            Me.columntype.ReadOnly = true
            ' type is limited to 4 characters and workflow_code to 10, and both are ReadOnly.
            Me.columntype.MaxLength = 4
            Me.columnworkflow_code.ReadOnly = true
            Me.columnworkflow_code.MaxLength = 10
            Me.columnref_no.AllowDBNull = false
            Me.columnref_no.MaxLength = 20
            Me.columnip_address.ReadOnly = true
            Me.columnip_address.MaxLength = 50
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewSELDALIX_GetWrapFeeJournalEntriesRow() As SELDALIX_GetWrapFeeJournalEntriesRow
            ' The returned row is detached and holds column defaults. It joins the table only when
            ' passed to AddSELDALIX_GetWrapFeeJournalEntriesRow or added to Rows.
            Return CType(Me.NewRow,SELDALIX_GetWrapFeeJournalEntriesRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The base DataTable calls this whenever it needs a row, so every row in this table is
            ' a SELDALIX_GetWrapFeeJournalEntriesRow.
            Return New SELDALIX_GetWrapFeeJournalEntriesRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' The base class uses this type when it creates arrays of rows for this table.
            Return GetType(SELDALIX_GetWrapFeeJournalEntriesRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, and then the typed event is raised. The cast of e.Row
            ' cannot fail because NewRowFromBuilder creates every row.
            MyBase.OnRowChanged(e)
            RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowChanged(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, but raised before the change is committed.
            MyBase.OnRowChanging(e)
            RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowChanging(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' After the base handling, listeners get the deleted row in its typed form.
            MyBase.OnRowDeleted(e)
            RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowDeleted(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Runs before the deletion completes, base handling first and then the typed Deleting
            ' event.
            MyBase.OnRowDeleting(e)
            RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowDeleting(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveSELDALIX_GetWrapFeeJournalEntriesRow(ByVal row As SELDALIX_GetWrapFeeJournalEntriesRow)
            ' Rows.Remove takes the row out of the collection at once, so no row in Deleted state
            ' is left behind, unlike DataRow.Delete.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' The returned complex type wraps the table in a sequence of two wildcard elements and
            ' carries two fixed attributes naming the dataset namespace and this table type.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new DsProGenBo is created only to read its Namespace and its serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace.
            ' Decimal.MaxValue is used to mean unbounded.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element from the diffgram namespace. Lax
            ' processing validates content only where a schema for it is available.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SELDALIX_GetWrapFeeJournalEntriesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already holds schemas for this target namespace, each is serialized and
            ' compared byte by byte with dsSchema's serialized form. Finding a match returns
            ' without adding a second copy.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written, so its length reflects
                        ' only the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose serialized lengths differ are skipped without any byte
                        ' comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per pass. The loop stops at the end of
                            ' s1 or at the first pair that differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 ends the search and returns the type without
                            ' adding dsSchema to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from xs or when no schema under it matched.
            ' dsSchema is then added even if another schema with the same target namespace is
            ' already present.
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
        Inherits System.Data.TypedTableBase(Of SELDALIX_GenerateEODManualJournalRow)
        
        ''' <summary>
        ''' The eleven column fields of the EOD manual journal table follow the same pattern:
        ''' accessor properties return them, and they are Nothing until the columns are built or
        ''' rebound.
        ''' </summary>
        Private columnGLKey As System.Data.DataColumn
        
        Private columnJournalID As System.Data.DataColumn
        
        Private columnGLCode As System.Data.DataColumn
        
        Private columnqFundCode As System.Data.DataColumn
        
        Private columnqCurrencyCode As System.Data.DataColumn
        
        Private columnAccDate As System.Data.DataColumn
        
        Private columnDescription As System.Data.DataColumn
        
        Private columnAmount As System.Data.DataColumn
        
        Private columnbranch As System.Data.DataColumn
        
        Private columnFundCurrency As System.Data.DataColumn
        
        Private columnUnitPricingFlag As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            ' TableName is set before InitClass builds the columns. BeginInit and EndInit bracket
            ' that step so the table's initialization is completed in one pass.
            MyBase.New
            Me.TableName = "SELDALIX_GenerateEODManualJournal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the table differs from its
            ' DataSet, so settings that match the DataSet are left at this table's own values.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then binds the fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GLKeyColumn() As System.Data.DataColumn
            Get
                ' Returns the cached field rather than searching Columns, so it is Nothing if
                ' InitVars could not find a GLKey column.
                Return Me.columnGLKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property JournalIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnJournalID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GLCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnGLCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AccDateColumn() As System.Data.DataColumn
            Get
                Return Me.columnAccDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property branchColumn() As System.Data.DataColumn
            Get
                Return Me.columnbranch
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundCurrencyColumn() As System.Data.DataColumn
            Get
                Return Me.columnFundCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UnitPricingFlagColumn() As System.Data.DataColumn
            Get
                Return Me.columnUnitPricingFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows in Deleted state until changes are accepted.
                ' Browsable(false) hides this property from designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GenerateEODManualJournalRow
            Get
                ' The index is passed to the Rows indexer, which throws for a value below zero or
                ' at least Count. The cast holds because this table's rows are of the typed class.
                Return CType(Me.Rows(index),SELDALIX_GenerateEODManualJournalRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
