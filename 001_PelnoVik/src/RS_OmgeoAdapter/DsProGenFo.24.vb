' Defines part of a strongly typed ADO.NET DataSet: a table type for force-sell transaction rows
' and a row type for instruction history records. The table builds its eighteen columns and their
' limits in InitClass and keeps each column in a field, so rows can be read by column object
' instead of by name. Rows are made through NewRow, which NewRowFromBuilder turns into typed rows;
' the Add, Item and event members depend on that to cast safely. Clone must be followed by
' InitVars to point the column fields at the copied columns. GetTypedTableSchema describes the
' table for XML serialization and registers the DataSet schema in a schema set at most once per
' identical copy.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class SELDALIX_GetForceSellTransactionDataTable
        Inherits TypedTableBase(Of SELDALIX_GetForceSellTransactionRow)

        ''' <summary>
        ''' Each ...Column property returns the DataColumn held in a field. InitClass fills those
        ''' fields when it builds the columns, and InitVars fills them again after Clone. Indexing a
        ''' row with these objects skips the by-name column lookup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property navColumn() As DataColumn
            Get
                Return Me.columnnav
            End Get
        End Property

        ''' <summary>
        ''' branch is read-only once a row is in the table and holds at most 50 characters, per
        ''' InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property branchColumn() As DataColumn
            Get
                Return Me.columnbranch
            End Get
        End Property

        ''' <summary>
        ''' net_amount is typed Decimal and marked read-only, so it can only be given a value while
        ''' a row is still detached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property net_amountColumn() As DataColumn
            Get
                Return Me.columnnet_amount
            End Get
        End Property

        ''' <summary>
        ''' gross_amount has the same Decimal type and read-only rule as net_amount.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property gross_amountColumn() As DataColumn
            Get
                Return Me.columngross_amount
            End Get
        End Property

        ''' <summary>
        ''' m_net_amount is Decimal and read-only, the same as the other amount columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property m_net_amountColumn() As DataColumn
            Get
                Return Me.columnm_net_amount
            End Get
        End Property

        ''' <summary>
        ''' m_gross_amount follows the same Decimal, read-only pattern as m_net_amount.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property m_gross_amountColumn() As DataColumn
            Get
                Return Me.columnm_gross_amount
            End Get
        End Property

        ''' <summary>
        ''' sale_charge_amount is Decimal and read-only, while its companion sale_charge_rate is
        ''' stored as Double.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sale_charge_amountColumn() As DataColumn
            Get
                Return Me.columnsale_charge_amount
            End Get
        End Property

        ''' <summary>
        ''' sale_charge_rate is typed Double, not Decimal like the amount columns, so values set
        ''' through it take binary floating-point precision.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sale_charge_rateColumn() As DataColumn
            Get
                Return Me.columnsale_charge_rate
            End Get
        End Property

        ''' <summary>
        ''' currency accepts at most 3 characters and is read-only once the row is attached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property currencyColumn() As DataColumn
            Get
                Return Me.columncurrency
            End Get
        End Property

        ''' <summary>
        ''' currency_rate is a read-only Double column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property currency_rateColumn() As DataColumn
            Get
                Return Me.columncurrency_rate
            End Get
        End Property

        ''' <summary>
        ''' fund_id is one of the four columns that reject DBNull, and it holds at most 50
        ''' characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fund_idColumn() As DataColumn
            Get
                Return Me.columnfund_id
            End Get
        End Property

        ''' <summary>
        ''' type holds at most 2 characters and is read-only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property typeColumn() As DataColumn
            Get
                Return Me.columntype
            End Get
        End Property

        ''' <summary>
        ''' status is the only Integer column and is read-only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property statusColumn() As DataColumn
            Get
                Return Me.columnstatus
            End Get
        End Property

        ''' <summary>
        ''' ip_address allows DBNull and holds at most 100 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ip_addressColumn() As DataColumn
            Get
                Return Me.columnip_address
            End Get
        End Property

        ''' <summary>
        ''' Reads Rows.Count live, so the count includes rows marked Deleted until AcceptChanges
        ''' removes them. Browsable(false) hides the property from designer property grids.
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
        ''' The cast succeeds because NewRowFromBuilder creates every row as the typed class. An
        ''' index outside 0 to Count-1 raises the DataRowCollection's IndexOutOfRangeException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GetForceSellTransactionRow
            Get
                Return CType(Me.Rows(index),SELDALIX_GetForceSellTransactionRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised by the On... overrides below, each right after the
        ''' matching base DataTable event.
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
        ''' The row must come from NewSELDALIX_GetForceSellTransactionRow on this table.
        ''' DataRowCollection.Add throws if the row already belongs to this table or to another
        ''' table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSELDALIX_GetForceSellTransactionRow(ByVal row As SELDALIX_GetForceSellTransactionRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and attaches a row in one call. The parameters follow the same order as
        ''' the columns that InitClass adds.
        ''' </summary>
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
            Dim rowSELDALIX_GetForceSellTransactionRow As SELDALIX_GetForceSellTransactionRow = CType(Me.NewRow,SELDALIX_GetForceSellTransactionRow)
            ' The eighteen values line up by position with the eighteen columns added in
            ' InitClass. Reordering the parameters or the columns without the other would store
            ' values in the wrong fields.
            Dim columnValuesArray() As Object = New Object() {OP_PK_ID, UW_order_no, client_code, unit, nav, branch, net_amount, gross_amount, m_net_amount, m_gross_amount, sale_charge_amount, sale_charge_rate, currency, currency_rate, fund_id, type, status, ip_address}
            ' ItemArray is set while the row is still detached, because the read-only columns such
            ' as unit, branch and the amounts accept values only before the row joins the table. A
            ' string longer than its column's MaxLength is rejected here, for example a
            ' 16-character client_code against its limit of 15.
            rowSELDALIX_GetForceSellTransactionRow.ItemArray = columnValuesArray
            ' Adding the row enforces AllowDBNull. If OP_PK_ID, client_code or fund_id is passed
            ' as Nothing, the column keeps its null default and the add fails. nav is a Double
            ' value type, so it always receives a value.
            Me.Rows.Add(rowSELDALIX_GetForceSellTransactionRow)
            Return rowSELDALIX_GetForceSellTransactionRow
        End Function

        ''' <summary>
        ''' MyBase.Clone copies the column schema into an instance made by CreateInstance. InitVars
        ''' then binds that instance's column fields to the copied columns by name, so the typed
        ''' ...Column properties and row accessors on the clone refer to the clone's own columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As SELDALIX_GetForceSellTransactionDataTable = CType(MyBase.Clone,SELDALIX_GetForceSellTransactionDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this override when cloning or copying, so the copy is this typed
        ''' class and the CType in Clone succeeds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New SELDALIX_GetForceSellTransactionDataTable()
        End Function

        ''' <summary>
        ''' Looks up every column field by name in the existing Columns collection. If a name is
        ''' absent, the DataColumnCollection indexer returns Nothing for that field. Run this
        ''' whenever the columns were created by something other than InitClass, as Clone does.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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

        ''' <summary>
        ''' Creates the columns in the order that defines ItemArray positions and then applies their
        ''' limits. MappingType.Element makes each column serialize as a child element in the
        ''' DataSet's XML.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' OP_PK_ID is the first column, so position 0 of ItemArray and the first parameter of
            ' the Add overload belong to it.
            Me.columnOP_PK_ID = New DataColumn("OP_PK_ID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_PK_ID)
            Me.columnUW_order_no = New DataColumn("UW_order_no", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUW_order_no)
            Me.columnclient_code = New DataColumn("client_code", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_code)
            Me.columnunit = New DataColumn("unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit)
            Me.columnnav = New DataColumn("nav", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnav)
            Me.columnbranch = New DataColumn("branch", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbranch)
            Me.columnnet_amount = New DataColumn("net_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnet_amount)
            Me.columngross_amount = New DataColumn("gross_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngross_amount)
            Me.columnm_net_amount = New DataColumn("m_net_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_net_amount)
            Me.columnm_gross_amount = New DataColumn("m_gross_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_gross_amount)
            Me.columnsale_charge_amount = New DataColumn("sale_charge_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsale_charge_amount)
            Me.columnsale_charge_rate = New DataColumn("sale_charge_rate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsale_charge_rate)
            Me.columncurrency = New DataColumn("currency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrency)
            Me.columncurrency_rate = New DataColumn("currency_rate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrency_rate)
            Me.columnfund_id = New DataColumn("fund_id", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfund_id)
            Me.columntype = New DataColumn("type", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
            Me.columnstatus = New DataColumn("status", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatus)
            Me.columnip_address = New DataColumn("ip_address", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnip_address)
            ' Four columns reject DBNull: OP_PK_ID, client_code, nav and fund_id. MaxLength values
            ' bound the string columns, for example OP_PK_ID at 19 characters and UW_order_no at
            ' 100.
            Me.columnOP_PK_ID.AllowDBNull = false
            Me.columnOP_PK_ID.MaxLength = 19
            Me.columnUW_order_no.MaxLength = 100
            Me.columnclient_code.AllowDBNull = false
            Me.columnclient_code.MaxLength = 15
            ' Columns marked ReadOnly throw when changed on a row already in the table. They can
            ' only be filled while the row is detached, as the ItemArray step in the Add overload
            ' does.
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

        ''' <summary>
        ''' Returns a detached typed row with column defaults. It is not part of Rows until it is
        ''' passed to AddSELDALIX_GetForceSellTransactionRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSELDALIX_GetForceSellTransactionRow() As SELDALIX_GetForceSellTransactionRow
            Return CType(Me.NewRow,SELDALIX_GetForceSellTransactionRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Returning the typed row here is what lets the CType casts in
            ' NewSELDALIX_GetForceSellTransactionRow and the Add overload succeed.
            Return New SELDALIX_GetForceSellTransactionRow(builder)
        End Function

        ''' <summary>
        ''' The base DataTable uses this type when it builds row arrays, such as the result of
        ''' Select, so those arrays hold the typed row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(SELDALIX_GetForceSellTransactionRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so listeners on the plain RowChanged event are notified
        ''' before the typed event. The cast relies on every row here being the typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SELDALIX_GetForceSellTransactionRowChanged(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
        End Sub

        ''' <summary>
        ''' RowChanging fires before a change is committed. An exception thrown by a handler reaches
        ''' whatever code made the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SELDALIX_GetForceSellTransactionRowChanging(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires after a row is marked Deleted. The typed event receives the same row and action as
        ''' the base event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SELDALIX_GetForceSellTransactionRowDeleted(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before a delete takes effect, after the base RowDeleting listeners have run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SELDALIX_GetForceSellTransactionRowDeleting(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection instead of marking it Deleted. An
        ''' adapter update therefore sees no delete for it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSELDALIX_GetForceSellTransactionRow(ByVal row As SELDALIX_GetForceSellTransactionRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Describes the table for XML schema consumers as a complex type with any number of XML
        ''' Schema elements followed by one diffgram element. It also adds the DataSet's schema to
        ''' xs unless a byte-identical copy with the same target namespace is already there.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
            Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
            Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its Namespace and serializable
            ' schema.
            Dim ds As DsProGenFo = New DsProGenFo()
            Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue for MaxOccurs is the schema object model's way of saying unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element is required once, and its MaxOccurs stays at the default of
            ' one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed attribute value ties any instance document to this DataSet's namespace and
            ' to this table's type name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SELDALIX_GetForceSellTransactionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
            ' xs is only searched when it already holds a schema for the same target namespace.
            ' Otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim currentSchema As Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1, and each candidate from xs is
                    ' serialized into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        currentSchema = CType(schemas.Current,Schema.XmlSchema)
                        ' s2 is truncated for every candidate, so bytes left from a longer
                        ' previous schema cannot affect the length check.
                        s2.SetLength(0)
                        currentSchema.Write(s2)
                        ' Equal length is a quick filter before the byte-by-byte comparison. Both
                        ' streams are rewound because writing left them at their ends.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until s1 is exhausted or a byte pair
                            ' differs. For two 500-byte schemas that differ at byte 120, ReadByte
                            ' has already advanced s1 to position 121 when the loop stops, so the
                            ' test below does not match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every compared byte matched. The method
                            ' then returns without calling xs.Add.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on both the early return and the normal exit, so the memory streams are
                    ' closed either way.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema for the namespace existed or none of the candidates compared
            ' equal. The DataSet schema is then registered so the returned type's references can
            ' be resolved.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FoDORDAVIOInstructionTrnHstRow
        Inherits DataRow

        ''' <summary>
        ''' Caches the owning table so each property can reach its DataColumn object instead of
        ''' indexing by name.
        ''' </summary>
        Private tableFoDORDAVIOInstructionTrnHst As FoDORDAVIOInstructionTrnHstDataTable

        ''' <summary>
        ''' Called with the builder that DataTable.NewRow supplies. The cast assumes the row is
        ''' being created for a FoDORDAVIOInstructionTrnHstDataTable; any other table type makes it
        ''' fail.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoDORDAVIOInstructionTrnHst = CType(Me.Table,FoDORDAVIOInstructionTrnHstDataTable)
        End Sub

        ''' <summary>
        ''' Reading a DBNull HistoryDate fails, because converting DBNull to Date raises
        ''' InvalidCastException. The setter stores the value through the column, which applies the
        ''' column's own type and limits.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.HistoryDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading the property when the column holds DBNull raises InvalidCastException instead of
        ''' returning Nothing. Writing goes through the column indexer like the other setters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInstructionID() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qInstructionIDColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qInstructionIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same read and write behaviour as qInstructionID, applied to the qRepresentativeID
        ''' column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
