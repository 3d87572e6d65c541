Option Strict Off
Option Explicit On

Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_GetWrapFeeJournalEntriesDataTable
        Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GetWrapFeeJournalEntriesRow)
        
        Private columnOP_PK_ID As Global.System.Data.DataColumn
        
        Private columnUW_order_no As Global.System.Data.DataColumn
        
        Private columnclient_code As Global.System.Data.DataColumn
        
        Private columnBFECode As Global.System.Data.DataColumn
        
        Private columnbranch As Global.System.Data.DataColumn
        
        Private columnfund_id As Global.System.Data.DataColumn
        
        Private columnfund_currency As Global.System.Data.DataColumn
        
        Private columnnav As Global.System.Data.DataColumn
        
        Private columnnet_amount As Global.System.Data.DataColumn
        
        Private columnm_net_amount As Global.System.Data.DataColumn
        
        Private columnnet_sst_amount As Global.System.Data.DataColumn
        
        Private columnm_net_sst_amount As Global.System.Data.DataColumn
        
        Private columnunit As Global.System.Data.DataColumn
        
        Private columncurrency As Global.System.Data.DataColumn
        
        Private columncurrency_rate As Global.System.Data.DataColumn
        
        Private columnm_currency_rate As Global.System.Data.DataColumn
        
        Private columnremark As Global.System.Data.DataColumn
        
        Private columntype As Global.System.Data.DataColumn
        
        Private columnworkflow_code As Global.System.Data.DataColumn
        
        Private columnref_no As Global.System.Data.DataColumn
        
        Private columnip_address As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GetWrapFeeJournalEntriesRowDeleting As SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GetWrapFeeJournalEntriesRowDeleted As SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSELDALIX_GetWrapFeeJournalEntriesRow(ByVal row As SELDALIX_GetWrapFeeJournalEntriesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            Dim rowSELDALIX_GetWrapFeeJournalEntriesRow As SELDALIX_GetWrapFeeJournalEntriesRow = CType(Me.NewRow,SELDALIX_GetWrapFeeJournalEntriesRow)
            Dim columnValuesArray() As Object = New Object() {OP_PK_ID, UW_order_no, client_code, BFECode, branch, fund_id, fund_currency, nav, net_amount, m_net_amount, net_sst_amount, m_net_sst_amount, unit, currency, currency_rate, m_currency_rate, remark, type, workflow_code, ref_no, ip_address}
            rowSELDALIX_GetWrapFeeJournalEntriesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSELDALIX_GetWrapFeeJournalEntriesRow)
            Return rowSELDALIX_GetWrapFeeJournalEntriesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SELDALIX_GetWrapFeeJournalEntriesDataTable = CType(MyBase.Clone,SELDALIX_GetWrapFeeJournalEntriesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SELDALIX_GetWrapFeeJournalEntriesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOP_PK_ID = New Global.System.Data.DataColumn("OP_PK_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_PK_ID)
            Me.columnUW_order_no = New Global.System.Data.DataColumn("UW_order_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUW_order_no)
            Me.columnclient_code = New Global.System.Data.DataColumn("client_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_code)
            Me.columnBFECode = New Global.System.Data.DataColumn("BFECode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFECode)
            Me.columnbranch = New Global.System.Data.DataColumn("branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbranch)
            Me.columnfund_id = New Global.System.Data.DataColumn("fund_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfund_id)
            Me.columnfund_currency = New Global.System.Data.DataColumn("fund_currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfund_currency)
            Me.columnnav = New Global.System.Data.DataColumn("nav", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnav)
            Me.columnnet_amount = New Global.System.Data.DataColumn("net_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnet_amount)
            Me.columnm_net_amount = New Global.System.Data.DataColumn("m_net_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_net_amount)
            Me.columnnet_sst_amount = New Global.System.Data.DataColumn("net_sst_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnet_sst_amount)
            Me.columnm_net_sst_amount = New Global.System.Data.DataColumn("m_net_sst_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_net_sst_amount)
            Me.columnunit = New Global.System.Data.DataColumn("unit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit)
            Me.columncurrency = New Global.System.Data.DataColumn("currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrency)
            Me.columncurrency_rate = New Global.System.Data.DataColumn("currency_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrency_rate)
            Me.columnm_currency_rate = New Global.System.Data.DataColumn("m_currency_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_currency_rate)
            Me.columnremark = New Global.System.Data.DataColumn("remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremark)
            Me.columntype = New Global.System.Data.DataColumn("type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
            Me.columnworkflow_code = New Global.System.Data.DataColumn("workflow_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnworkflow_code)
            Me.columnref_no = New Global.System.Data.DataColumn("ref_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnref_no)
            Me.columnip_address = New Global.System.Data.DataColumn("ip_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnip_address)
            Me.columnOP_PK_ID.AllowDBNull = false
            Me.columnOP_PK_ID.MaxLength = 19
            Me.columnUW_order_no.MaxLength = 50
            Me.columnclient_code.AllowDBNull = false
            Me.columnclient_code.MaxLength = 15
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
            Me.columncurrency.MaxLength = 3
            Me.columncurrency_rate.ReadOnly = true
            Me.columnm_currency_rate.ReadOnly = true
            Me.columnremark.AllowDBNull = false
            Me.columnremark.MaxLength = 2147483647
            Me.columntype.ReadOnly = true
            Me.columntype.MaxLength = 4
            Me.columnworkflow_code.ReadOnly = true
            Me.columnworkflow_code.MaxLength = 10
            Me.columnref_no.AllowDBNull = false
            Me.columnref_no.MaxLength = 20
            Me.columnip_address.ReadOnly = true
            Me.columnip_address.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSELDALIX_GetWrapFeeJournalEntriesRow() As SELDALIX_GetWrapFeeJournalEntriesRow
            Return CType(Me.NewRow,SELDALIX_GetWrapFeeJournalEntriesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SELDALIX_GetWrapFeeJournalEntriesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SELDALIX_GetWrapFeeJournalEntriesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SELDALIX_GetWrapFeeJournalEntriesRowChangedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowChanged(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SELDALIX_GetWrapFeeJournalEntriesRowChangingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowChanging(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SELDALIX_GetWrapFeeJournalEntriesRowDeletedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowDeleted(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SELDALIX_GetWrapFeeJournalEntriesRowDeletingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowDeleting(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSELDALIX_GetWrapFeeJournalEntriesRow(ByVal row As SELDALIX_GetWrapFeeJournalEntriesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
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
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SELDALIX_GetWrapFeeJournalEntriesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SELDALIX_GenerateEODManualJournalDataTable
        Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GenerateEODManualJournalRow)
        
        Private columnGLKey As Global.System.Data.DataColumn
        
        Private columnJournalID As Global.System.Data.DataColumn
        
        Private columnGLCode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnAccDate As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnbranch As Global.System.Data.DataColumn
        
        Private columnFundCurrency As Global.System.Data.DataColumn
        
        Private columnUnitPricingFlag As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SELDALIX_GenerateEODManualJournal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JournalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJournalID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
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
        Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property branchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitPricingFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitPricingFlag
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GenerateEODManualJournalRow
            Get
                Return CType(Me.Rows(index),SELDALIX_GenerateEODManualJournalRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
