' Holds part of a typed DataSet: a table class for force-sell transaction rows and a row class
' that exposes instruction-history fields as typed properties. The table builds its eighteen
' columns in a fixed order in InitClass and binds its cached column fields to them by name in
' InitVars. The typed accessors, the value-based add overload and Clone all depend on that column
' order and those cached fields. Rows come from NewRow through NewRowFromBuilder and stay detached
' until added, and each table change event is raised again as a typed event after the base handler
' runs. GetTypedTableSchema describes the table for XML schema export and adds the dataset schema
' to a schema set unless a copy that compares equal is already there.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_GetForceSellTransactionDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GetForceSellTransactionRow)
            
            ''' <summary>
            ''' Each column accessor returns the field that InitVars cached, so it is valid only
            ''' while that field points at a column of this table instance. nav is a Double column
            ''' that rejects DBNull and is not ReadOnly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property navColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnnav
                End Get
            End Property
            
            ''' <summary>
            ''' branch is ReadOnly and capped at 50 characters. It can be filled while the row is
            ''' detached, but changing it on a row already in the table throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property branchColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbranch
                End Get
            End Property
            
            ''' <summary>
            ''' net_amount, gross_amount, m_net_amount, m_gross_amount and sale_charge_amount are
            ''' all ReadOnly Decimal columns, so their values have to be set before the row joins
            ''' the table.
            ''' </summary>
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
            
            ''' <summary>
            ''' sale_charge_rate is a ReadOnly Double column, unlike the Decimal amount columns
            ''' beside it, so arithmetic that mixes the two needs an explicit conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property sale_charge_rateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnsale_charge_rate
                End Get
            End Property
            
            ''' <summary>
            ''' currency is ReadOnly and capped at 3 characters, and currency_rate is a ReadOnly
            ''' Double.
            ''' </summary>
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
            
            ''' <summary>
            ''' fund_id is writable but rejects DBNull and strings longer than 50 characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fund_idColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfund_id
                End Get
            End Property
            
            ''' <summary>
            ''' type is ReadOnly and capped at 2 characters. Assigning a longer string throws
            ''' instead of truncating it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property typeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columntype
                End Get
            End Property
            
            ''' <summary>
            ''' status is a ReadOnly Integer column, and ip_address is writable with a 100-character
            ''' cap.
            ''' </summary>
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
            
            ''' <summary>
            ''' Rows.Count also counts rows marked Deleted until AcceptChanges runs, so after one
            ''' Delete on a three-row table this still returns 3. Browsable(false) keeps the
            ''' property out of designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The cast cannot fail for rows this table created through NewRowFromBuilder. An index
            ''' outside 0 to Count-1 throws, and a returned row that is marked Deleted throws when
            ''' its current values are read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GetForceSellTransactionRow
                Get
                    Return CType(Me.Rows(index),SELDALIX_GetForceSellTransactionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The row must come from this table's NewRow and still be detached. A row that is
            ''' already in this table or belongs to another table makes Rows.Add throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_GetForceSellTransactionRow(ByVal row As SELDALIX_GetForceSellTransactionRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The parameters follow the column order that InitClass sets up, because they are
            ''' copied into ItemArray by position.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSELDALIX_GetForceSellTransactionRow(ByVal OP_PK_ID As String, ByVal UW_order_no As String, ByVal client_code As String, ByVal unit As Decimal, ByVal nav As Double, ByVal branch As String, ByVal net_amount As Decimal, ByVal gross_amount As Decimal, ByVal m_net_amount As Decimal, ByVal m_gross_amount As Decimal, ByVal sale_charge_amount As Decimal, ByVal sale_charge_rate As Double, ByVal currency As String, ByVal currency_rate As Double, ByVal fund_id As String, ByVal type As String, ByVal status As Integer, ByVal ip_address As String) As SELDALIX_GetForceSellTransactionRow
                ' NewRow goes through NewRowFromBuilder, so the detached row is already typed and
                ' carries the column defaults.
                Dim rowSELDALIX_GetForceSellTransactionRow As SELDALIX_GetForceSellTransactionRow = CType(Me.NewRow,SELDALIX_GetForceSellTransactionRow)
                ' Position decides the target column. Element 4 (nav) goes to the fifth column
                ' created in InitClass, which is "nav", so reordering either list silently moves
                ' values into the wrong columns.
                Dim columnValuesArray() As Object = New Object() {OP_PK_ID, UW_order_no, client_code, unit, nav, branch, net_amount, gross_amount, m_net_amount, m_gross_amount, sale_charge_amount, sale_charge_rate, currency, currency_rate, fund_id, type, status, ip_address}
                ' ItemArray is filled while the row is still detached, which lets the ReadOnly
                ' columns such as branch and status receive their values. Setting them after
                ' Rows.Add would throw.
                rowSELDALIX_GetForceSellTransactionRow.ItemArray = columnValuesArray
                ' The AllowDBNull and MaxLength constraints apply here. A null OP_PK_ID,
                ' client_code, nav or fund_id, or a client_code longer than 15 characters, makes
                ' the add fail and no row is appended.
                Me.Rows.Add(rowSELDALIX_GetForceSellTransactionRow)
                Return rowSELDALIX_GetForceSellTransactionRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the column structure into a fresh instance from CreateInstance
            ''' but no rows. InitVars then rebinds the copy's cached column fields to the copy's own
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As SELDALIX_GetForceSellTransactionDataTable = CType(MyBase.Clone,SELDALIX_GetForceSellTransactionDataTable)
                ' Without this step the clone's typed column accessors would not refer to the
                ' clone's own columns, and typed rows created by the clone would read the wrong
                ' cells.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Base cloning and copying call this, so that copies of the table keep this typed
            ''' class instead of becoming a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New SELDALIX_GetForceSellTransactionDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name in the existing Columns collection, which lets it
            ''' rebind fields on a table whose columns were built elsewhere, for example by the base
            ''' Clone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A name that is not in Columns gives Nothing, and the matching accessor then
                ' returns Nothing as well.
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
            ''' Creates the columns and then applies the constraints. The order in which the columns
            ''' are added defines the ItemArray positions used by the value-based add overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child element of the row in
                ' XML output.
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
                ' OP_PK_ID must be non-null and at most 19 characters. A longer string throws when
                ' it is assigned rather than being truncated.
                Me.columnOP_PK_ID.AllowDBNull = false
                Me.columnOP_PK_ID.MaxLength = 19
                Me.columnUW_order_no.MaxLength = 100
                ' client_code must be non-null and is capped at 15 characters.
                Me.columnclient_code.AllowDBNull = false
                Me.columnclient_code.MaxLength = 15
                ' ReadOnly blocks changes only after a row is in the table. Values supplied while
                ' the row is detached, as in the add overload, are still accepted.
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
                ' fund_id is the only column besides OP_PK_ID, client_code and nav that rejects
                ' DBNull. Every other column may be left null when a row is added.
                Me.columnfund_id.AllowDBNull = false
                Me.columnfund_id.MaxLength = 50
                Me.columntype.ReadOnly = true
                Me.columntype.MaxLength = 2
                Me.columnstatus.ReadOnly = true
                Me.columnip_address.MaxLength = 100
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row. Values set on it have no effect on the table until it
            ''' is passed to AddSELDALIX_GetForceSellTransactionRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_GetForceSellTransactionRow() As SELDALIX_GetForceSellTransactionRow
                Return CType(Me.NewRow,SELDALIX_GetForceSellTransactionRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this hook, so every row this table creates is a
            ''' SELDALIX_GetForceSellTransactionRow, and the casts in Item and the event methods
            ''' rely on that.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New SELDALIX_GetForceSellTransactionRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table machinery, which uses it when it
            ''' builds row arrays, for example for Select results.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(SELDALIX_GetForceSellTransactionRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so handlers of the untyped RowChanged event see the
            ''' change before the typed event fires. e.Action tells apart adds, changes, commits and
            ''' rollbacks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent SELDALIX_GetForceSellTransactionRowChanged(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires before the change is applied. An exception thrown by a handler of either the
            ''' untyped or the typed event stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent SELDALIX_GetForceSellTransactionRowChanging(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised after deletion, when the row's current values are no longer readable.
            ''' Handlers should use the row reference or its Original version only.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent SELDALIX_GetForceSellTransactionRowDeleted(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while the row's current values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent SELDALIX_GetForceSellTransactionRowDeleting(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that deletion at once, so the row leaves the
            ''' collection and no Deleted row is left for an adapter to send as a delete.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_GetForceSellTransactionRow(ByVal row As SELDALIX_GetForceSellTransactionRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the schema type that describes this table when it is exported as XML. The
            ''' type consists of a sequence of wildcard elements plus two fixed attributes that name
            ''' the dataset namespace and this table class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new, empty dataset instance serves only as the source of the namespace and the
                ' serializable schema.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' which leaves room for an embedded inline schema. Decimal.MaxValue stands for an
                ' unbounded upper limit.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which carries the table data. Lax processing validates such elements only when a
                ' matching schema is known.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the namespace attribute to the dataset's own Namespace ties the exported
                ' type to this dataset's schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_GetForceSellTransactionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' If the schema set already holds schemas under the same target namespace, each of
                ' them is compared with this one before anything is added.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written to s1 once, and each candidate schema is
                        ' written into s2 for comparison against it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write lets the same stream be reused for
                            ' every candidate, so that bytes left over from a longer earlier
                            ' schema do not affect the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The byte walk runs only when the lengths match. Candidates of a
                            ' different length are skipped at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first unequal pair of bytes or at the end
                                ' of s1. The position check that follows decides whether the
                                ' candidate counts as already present.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' If a candidate is accepted here, the method returns early and
                                ' the schema set is left unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed in Finally, so they are released both on the
                        ' early return and on an exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the set has no schema with this target namespace or no candidate
                ' matched. The dataset schema is then added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class FoDORDAVIOInstructionTrnHstRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Cached once in the constructor so that each property reaches its column through the
            ''' typed table without casting Me.Table again.
            ''' </summary>
            Private tableFoDORDAVIOInstructionTrnHst As FoDORDAVIOInstructionTrnHstDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The constructor is Friend, so rows are only built by the table's row builder,
                ' and Me.Table is always a FoDORDAVIOInstructionTrnHstDataTable here.
                Me.tableFoDORDAVIOInstructionTrnHst = CType(Me.Table,FoDORDAVIOInstructionTrnHstDataTable)
            End Sub
            
            ''' <summary>
            ''' The getter casts the cell straight to Date without a DBNull check, so reading a null
            ''' HistoryDate throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.HistoryDateColumn),Date)
                End Get
                Set
                    ' Assigning through the row indexer applies the column's constraints and, when
                    ' the row is attached, raises the table's changing and changed events.
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads and writes the qInstructionID cell through the cached table's column accessor.
            ''' The getter casts the stored value to String without a DBNull check.
            ''' </summary>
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
            
            ''' <summary>
            ''' Follows the same pattern as qInstructionID, this time for the qRepresentativeID
            ''' column.
            ''' </summary>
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
