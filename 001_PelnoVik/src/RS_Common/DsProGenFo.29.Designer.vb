Option Strict Off
Option Explicit On

Namespace RS_Common
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_GetForceSellTransactionDataTable
        Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GetForceSellTransactionRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property navColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnav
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
        Public ReadOnly Property net_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnet_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property gross_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngross_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property m_net_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_net_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property m_gross_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm_gross_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sale_charge_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsale_charge_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sale_charge_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsale_charge_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property currencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property currency_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrency_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fund_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfund_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ip_addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnip_address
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GetForceSellTransactionRow
            Get
                Return CType(Me.Rows(index),SELDALIX_GetForceSellTransactionRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSELDALIX_GetForceSellTransactionRow(ByVal row As SELDALIX_GetForceSellTransactionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSELDALIX_GetForceSellTransactionRow( _
                    ByVal OP_PK_ID As String,  _
                    ByVal UW_order_no As String,  _
                    ByVal client_code As String,  _
                    ByVal unit As Decimal,  _
                    ByVal nav As Double,  _
                    ByVal branch As String,  _
                    ByVal net_amount As Decimal,  _
                    ByVal gross_amount As Decimal,  _
                    ByVal m_net_amount As Decimal,  _
                    ByVal m_gross_amount As Decimal,  _
                    ByVal sale_charge_amount As Decimal,  _
                    ByVal sale_charge_rate As Double,  _
                    ByVal currency As String,  _
                    ByVal currency_rate As Double,  _
                    ByVal fund_id As String,  _
                    ByVal type As String,  _
                    ByVal status As Integer,  _
                    ByVal ip_address As String) As SELDALIX_GetForceSellTransactionRow
            Dim rowSELDALIX_GetForceSellTransactionRow As SELDALIX_GetForceSellTransactionRow = CType(Me.NewRow,SELDALIX_GetForceSellTransactionRow)
            Dim columnValuesArray() As Object = New Object() {OP_PK_ID, UW_order_no, client_code, unit, nav, branch, net_amount, gross_amount, m_net_amount, m_gross_amount, sale_charge_amount, sale_charge_rate, currency, currency_rate, fund_id, type, status, ip_address}
            rowSELDALIX_GetForceSellTransactionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSELDALIX_GetForceSellTransactionRow)
            Return rowSELDALIX_GetForceSellTransactionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SELDALIX_GetForceSellTransactionDataTable = CType(MyBase.Clone,SELDALIX_GetForceSellTransactionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SELDALIX_GetForceSellTransactionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOP_PK_ID = MyBase.Columns("OP_PK_ID")
            Me.columnUW_order_no = MyBase.Columns("UW_order_no")
            Me.columnclient_code = MyBase.Columns("client_code")
            Me.columnunit = MyBase.Columns("unit")
            Me.columnnav = MyBase.Columns("nav")
            Me.columnbranch = MyBase.Columns("branch")
            Me.columnnet_amount = MyBase.Columns("net_amount")
            Me.columngross_amount = MyBase.Columns("gross_amount")
            Me.columnm_net_amount = MyBase.Columns("m_net_amount")
            Me.columnm_gross_amount = MyBase.Columns("m_gross_amount")
            Me.columnsale_charge_amount = MyBase.Columns("sale_charge_amount")
            Me.columnsale_charge_rate = MyBase.Columns("sale_charge_rate")
            Me.columncurrency = MyBase.Columns("currency")
            Me.columncurrency_rate = MyBase.Columns("currency_rate")
            Me.columnfund_id = MyBase.Columns("fund_id")
            Me.columntype = MyBase.Columns("type")
            Me.columnstatus = MyBase.Columns("status")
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
            Me.columnunit = New Global.System.Data.DataColumn("unit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit)
            Me.columnnav = New Global.System.Data.DataColumn("nav", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnav)
            Me.columnbranch = New Global.System.Data.DataColumn("branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbranch)
            Me.columnnet_amount = New Global.System.Data.DataColumn("net_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnet_amount)
            Me.columngross_amount = New Global.System.Data.DataColumn("gross_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngross_amount)
            Me.columnm_net_amount = New Global.System.Data.DataColumn("m_net_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_net_amount)
            Me.columnm_gross_amount = New Global.System.Data.DataColumn("m_gross_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_gross_amount)
            Me.columnsale_charge_amount = New Global.System.Data.DataColumn("sale_charge_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsale_charge_amount)
            Me.columnsale_charge_rate = New Global.System.Data.DataColumn("sale_charge_rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsale_charge_rate)
            Me.columncurrency = New Global.System.Data.DataColumn("currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrency)
            Me.columncurrency_rate = New Global.System.Data.DataColumn("currency_rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrency_rate)
            Me.columnfund_id = New Global.System.Data.DataColumn("fund_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfund_id)
            Me.columntype = New Global.System.Data.DataColumn("type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
            Me.columnstatus = New Global.System.Data.DataColumn("status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.columnip_address = New Global.System.Data.DataColumn("ip_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnip_address)
            Me.columnOP_PK_ID.AllowDBNull = false
            Me.columnOP_PK_ID.MaxLength = 19
            Me.columnUW_order_no.MaxLength = 100
            Me.columnclient_code.AllowDBNull = false
            Me.columnclient_code.MaxLength = 15
            Me.columnunit.ReadOnly = true
            Me.columnnav.AllowDBNull = false
            Me.columnbranch.ReadOnly = true
            Me.columnbranch.MaxLength = 50
            Me.columnnet_amount.ReadOnly = true
            Me.columngross_amount.ReadOnly = true
            Me.columnm_net_amount.ReadOnly = true
            Me.columnm_gross_amount.ReadOnly = true
            Me.columnsale_charge_amount.ReadOnly = true
            Me.columnsale_charge_rate.ReadOnly = true
            Me.columncurrency.ReadOnly = true
            Me.columncurrency.MaxLength = 3
            Me.columncurrency_rate.ReadOnly = true
            Me.columnfund_id.AllowDBNull = false
            Me.columnfund_id.MaxLength = 50
            Me.columntype.ReadOnly = true
            Me.columntype.MaxLength = 2
            Me.columnstatus.ReadOnly = true
            Me.columnip_address.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSELDALIX_GetForceSellTransactionRow() As SELDALIX_GetForceSellTransactionRow
            Return CType(Me.NewRow,SELDALIX_GetForceSellTransactionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SELDALIX_GetForceSellTransactionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SELDALIX_GetForceSellTransactionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SELDALIX_GetForceSellTransactionRowChangedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GetForceSellTransactionRowChanged(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SELDALIX_GetForceSellTransactionRowChangingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GetForceSellTransactionRowChanging(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SELDALIX_GetForceSellTransactionRowDeletedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GetForceSellTransactionRowDeleted(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SELDALIX_GetForceSellTransactionRowDeletingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GetForceSellTransactionRowDeleting(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSELDALIX_GetForceSellTransactionRow(ByVal row As SELDALIX_GetForceSellTransactionRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenFo = New DsProGenFo()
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
            attribute2.FixedValue = "SELDALIX_GetForceSellTransactionDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FoDORDAVIOInstructionTrnHstRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoDORDAVIOInstructionTrnHst As FoDORDAVIOInstructionTrnHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoDORDAVIOInstructionTrnHst = CType(Me.Table,FoDORDAVIOInstructionTrnHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInstructionID() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qInstructionIDColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qInstructionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRepresentativeID() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qRepresentativeIDColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qRepresentativeIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
