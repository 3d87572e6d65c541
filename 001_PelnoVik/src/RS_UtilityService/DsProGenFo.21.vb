' Typed wrappers over ADO.NET DataTables nested in the DsProGenFo DataSet: one table holds
' force-sell transaction rows with eighteen fixed columns, and a second table named
' ApiOutboundQueue is set up by its constructor. In the transaction table, InitClass creates the
' columns and their limits, and InitVars re-reads the cached column fields by name after Clone.
' The typed New, Add and Remove helpers wrap the base Rows collection. Every row is built through
' NewRowFromBuilder, so casts from DataRow to the typed row hold, and the row-change overrides
' re-raise base notifications as typed events. GetTypedTableSchema supplies the XML schema used
' when the table is serialized.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel
Imports System.Xml
Imports System.Xml.Serialization


Namespace RS_UtilityService
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class SELDALIX_GetForceSellTransactionDataTable
            Inherits TypedTableBase(Of SELDALIX_GetForceSellTransactionRow)
            
            ''' <summary>
            ''' The four typed events carry the row already cast to
            ''' SELDALIX_GetForceSellTransactionRow, so handlers need no cast. The OnRowChanging,
            ''' OnRowChanged, OnRowDeleting and OnRowDeleted overrides below raise them, each after
            ''' the matching untyped DataTable event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetForceSellTransactionRowChanging As SELDALIX_GetForceSellTransactionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetForceSellTransactionRowChanged As SELDALIX_GetForceSellTransactionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetForceSellTransactionRowDeleting As SELDALIX_GetForceSellTransactionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetForceSellTransactionRowDeleted As SELDALIX_GetForceSellTransactionRowChangeEventHandler
            
            ''' <summary>
            ''' Each Column property returns the DataColumn cached by InitClass or InitVars, for use
            ''' with row indexers, Select filters or Compute. After Clone the clone's own column is
            ''' returned, because Clone calls InitVars on the new instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property navColumn() As DataColumn
                Get
                    ' Nav is a Double column with AllowDBNull false, so a row cannot be added to
                    ' the table while nav holds no value.
                    Return Me.columnnav
                End Get
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property branchColumn() As DataColumn
                Get
                    ' Branch is read-only with MaxLength 50. A value of 51 characters is refused
                    ' when it is assigned.
                    Return Me.columnbranch
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property net_amountColumn() As DataColumn
                Get
                    ' The amount columns are Decimal, unlike nav and the two rate columns, which
                    ' are Double. Mixing them in arithmetic needs an explicit conversion.
                    Return Me.columnnet_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property gross_amountColumn() As DataColumn
                Get
                    Return Me.columngross_amount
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
            Public ReadOnly Property m_gross_amountColumn() As DataColumn
                Get
                    Return Me.columnm_gross_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property sale_charge_amountColumn() As DataColumn
                Get
                    ' Sale_charge_amount is Decimal and sale_charge_rate is Double. Both are
                    ' read-only once the row is in the table.
                    Return Me.columnsale_charge_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property sale_charge_rateColumn() As DataColumn
                Get
                    Return Me.columnsale_charge_rate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property currencyColumn() As DataColumn
                Get
                    ' MaxLength 3 here means a value such as "USD" fits, but any longer code is
                    ' rejected when it is assigned.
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
            Public ReadOnly Property fund_idColumn() As DataColumn
                Get
                    ' Fund_id is one of the four non-nullable columns, together with OP_PK_ID,
                    ' client_code and nav.
                    Return Me.columnfund_id
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property typeColumn() As DataColumn
                Get
                    ' The type column allows at most two characters and is read-only, like status.
                    Return Me.columntype
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property statusColumn() As DataColumn
                Get
                    Return Me.columnstatus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ip_addressColumn() As DataColumn
                Get
                    Return Me.columnip_address
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges runs. With three
                    ' rows, one of them deleted but not yet accepted, this property still returns
                    ' 3.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GetForceSellTransactionRow
                Get
                    ' Index runs from 0 to Count - 1, and any other value makes the Rows indexer
                    ' throw. The cast holds because every row comes from NewRowFromBuilder.
                    Return CType(Me.Rows(index),SELDALIX_GetForceSellTransactionRow)
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_GetForceSellTransactionRow(ByVal row As SELDALIX_GetForceSellTransactionRow)
                ' The row must be detached, normally one made by
                ' NewSELDALIX_GetForceSellTransactionRow. A row already in this table or in
                ' another table makes Rows.Add throw. Null in OP_PK_ID, client_code, nav or
                ' fund_id also fails here, because those columns have AllowDBNull false.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow produces a detached row typed by NewRowFromBuilder. Its values are filled
                ' in before it joins Rows, so the constraints are checked only once, at Rows.Add.
                Dim rowSELDALIX_GetForceSellTransactionRow As SELDALIX_GetForceSellTransactionRow = CType(Me.NewRow,SELDALIX_GetForceSellTransactionRow)
                ' Array position i feeds column i in the order InitClass added them, so OP_PK_ID
                ' goes to index 0, unit to index 3 and ip_address to index 17. Reordering the
                ' parameters or the columns silently puts values in the wrong fields.
                Dim columnValuesArray() As Object = New Object() {OP_PK_ID, UW_order_no, client_code, unit, nav, branch, net_amount, gross_amount, m_net_amount, m_gross_amount, sale_charge_amount, sale_charge_rate, currency, currency_rate, fund_id, type, status, ip_address}
                ' Setting ItemArray checks MaxLength on each string. A client_code of 16
                ' characters throws here, before the row is added.
                rowSELDALIX_GetForceSellTransactionRow.ItemArray = columnValuesArray
                ' Adding the row raises RowChanging and RowChanged with the Add action, so the
                ' typed events fire for rows created through this overload too.
                Me.Rows.Add(rowSELDALIX_GetForceSellTransactionRow)
                Return rowSELDALIX_GetForceSellTransactionRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema, but not the data, into the instance from
                ' CreateInstance. InitVars then points the cached column fields at the clone's own
                ' columns. Without it, the clone's Column properties could refer to columns of
                ' another table.
                Dim cln As SELDALIX_GetForceSellTransactionDataTable = CType(MyBase.Clone,SELDALIX_GetForceSellTransactionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone and Copy use this factory, so clones keep the typed class rather
                ' than a plain DataTable.
                Return New SELDALIX_GetForceSellTransactionDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is looked up by column name. A name missing from Columns leaves its
                ' field as Nothing, so a renamed column must be changed here and in InitClass
                ' together.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, and AddSELDALIX_GetForceSellTransactionRow
                ' relies on the same order. MappingType.Element writes each value as a child
                ' element in XML.
                Me.columnOP_PK_ID = New DataColumn("OP_PK_ID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOP_PK_ID)
                Me.columnUW_order_no = New DataColumn("UW_order_no", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUW_order_no)
                Me.columnclient_code = New DataColumn("client_code", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnclient_code)
                Me.columnunit = New DataColumn("unit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnunit)
                Me.columnnav = New DataColumn("nav", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnav)
                Me.columnbranch = New DataColumn("branch", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbranch)
                Me.columnnet_amount = New DataColumn("net_amount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnet_amount)
                Me.columngross_amount = New DataColumn("gross_amount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columngross_amount)
                Me.columnm_net_amount = New DataColumn("m_net_amount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_net_amount)
                Me.columnm_gross_amount = New DataColumn("m_gross_amount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_gross_amount)
                Me.columnsale_charge_amount = New DataColumn("sale_charge_amount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsale_charge_amount)
                Me.columnsale_charge_rate = New DataColumn("sale_charge_rate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsale_charge_rate)
                Me.columncurrency = New DataColumn("currency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncurrency)
                Me.columncurrency_rate = New DataColumn("currency_rate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncurrency_rate)
                Me.columnfund_id = New DataColumn("fund_id", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfund_id)
                Me.columntype = New DataColumn("type", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columntype)
                Me.columnstatus = New DataColumn("status", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnstatus)
                Me.columnip_address = New DataColumn("ip_address", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnip_address)
                ' Only OP_PK_ID, client_code, nav and fund_id reject DBNull. Every other column
                ' keeps the default and may stay empty.
                Me.columnOP_PK_ID.AllowDBNull = false
                ' MaxLength applies only to the String columns. OP_PK_ID accepts at most 19
                ' characters and UW_order_no at most 100.
                Me.columnOP_PK_ID.MaxLength = 19
                Me.columnUW_order_no.MaxLength = 100
                Me.columnclient_code.AllowDBNull = false
                Me.columnclient_code.MaxLength = 15
                ' Unit and eleven more columns are marked ReadOnly. Changing one of their values
                ' on a row already in the table throws ReadOnlyException, while OP_PK_ID,
                ' UW_order_no, client_code, nav, fund_id and ip_address stay writable.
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
                ' Ip_address allows up to 100 characters and accepts DBNull.
                Me.columnip_address.MaxLength = 100
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_GetForceSellTransactionRow() As SELDALIX_GetForceSellTransactionRow
                ' Returns a detached row that belongs to no table's Rows until it is passed to
                ' AddSELDALIX_GetForceSellTransactionRow.
                Return CType(Me.NewRow,SELDALIX_GetForceSellTransactionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this for every new row, which is why the casts to
                ' SELDALIX_GetForceSellTransactionRow elsewhere hold.
                Return New SELDALIX_GetForceSellTransactionRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base table uses this type when it creates typed row arrays, such as the
                ' result of Select.
                Return GetType(SELDALIX_GetForceSellTransactionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so handlers of the untyped RowChanged event see the
                ' change before handlers of the typed event.
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when it has subscribers, so no event-argument
                ' object is made otherwise.
                If (Not (Me.SELDALIX_GetForceSellTransactionRowChangedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GetForceSellTransactionRowChanged(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing fires before the value is committed, so an exception from a typed
                ' handler here stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.SELDALIX_GetForceSellTransactionRowChangingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GetForceSellTransactionRowChanging(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time Deleted fires, the row is in the Deleted state, so handlers that
                ' read its current values get an exception. They must read the Original version
                ' instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.SELDALIX_GetForceSellTransactionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GetForceSellTransactionRowDeleted(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires while the row still holds its current values. This is the last
                ' point where typed handlers can read them normally.
                MyBase.OnRowDeleting(e)
                If (Not (Me.SELDALIX_GetForceSellTransactionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GetForceSellTransactionRowDeleting(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_GetForceSellTransactionRow(ByVal row As SELDALIX_GetForceSellTransactionRow)
                ' Rows.Remove takes the row out of the collection completely, instead of marking
                ' it Deleted. A later GetChanges therefore does not report it as a deletion.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                ' The complex type produced here describes the serialized table. Its content is an
                ' optional inline XML Schema followed by a DiffGram holding the rows.
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                ' A new DsProGenFo instance is made only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                ' The first wildcard accepts any number of elements from the XML Schema namespace,
                ' up to Decimal.MaxValue, which stands for unbounded. This allows the inline
                ' schema that precedes the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                ' The second wildcard requires exactly one element from the DiffGram namespace,
                ' which carries the row data with its change states.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attributes record the DataSet namespace and the table type name, so a
                ' reader of the schema can tell which typed table it describes.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_GetForceSellTransactionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's full schema must be present in xs, because the complex type above
                ' relies on it. It is added below unless an equal schema with the same target
                ' namespace is already registered.
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim currentSchema As Schema.XmlSchema = Nothing
                        ' The schema is written once to s1. Each candidate in xs under the same
                        ' target namespace is written to s2 and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            currentSchema = CType(schemas.Current,Schema.XmlSchema)
                            ' Resetting s2 to zero length lets one stream be reused for every
                            ' candidate without leftover bytes from the previous one.
                            s2.SetLength(0)
                            currentSchema.Write(s2)
                            ' Only candidates with the same serialized length are compared byte by
                            ' byte. A length mismatch moves straight to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams together and stops at the end of
                                ' s1 or when the two streams read different bytes.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the function
                                ' returns without adding a second copy of the schema. Several
                                ' typed tables from one DataSet can therefore share one schema
                                ' set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both memory streams are closed in every case, including on the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when xs has no schema for the target namespace, or when
                ' none of its candidates matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class ApiOutboundQueueDataTable
            Inherits TypedTableBase(Of ApiOutboundQueueRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before InitClass runs. Serialization and the DataSet's
                ' table collection use this name, so it must match what the rest of the DataSet
                ' expects.
                MyBase.New
                Me.TableName = "ApiOutboundQueue"
                ' InitClass runs between BeginInit and EndInit, so the table is still initializing
                ' while its columns and settings are applied. EndInit completes the setup once
                ' InitClass returns.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
