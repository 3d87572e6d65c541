' Option Strict Off lets the file use implicit narrowing conversions and late binding. The
' force-sell transaction table lists its columns in a fixed order in InitClass and keeps each one
' in a field. The typed accessors and InitVars use those fields, and the value-based add fills
' rows by that same position. The row-event overrides pass each base event on as a typed event,
' but only when a handler is attached. GetTypedTableSchema gives XML serialization a table type
' and adds the DataSet schema to the caller's set unless an identical one is already there. The
' outbound queue table keeps its own column fields, sets its name in the constructor and declares
' four typed row events.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_GetForceSellTransactionDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GetForceSellTransactionRow)
            
            ''' <summary>
            ''' Returns the column cached in columnnav. InitClass sets that field, and InitVars
            ''' points it again at the clone's own column after Clone, so this accessor and the
            ''' others below read the fields and never look a column up by name.
            ''' </summary>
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
            
            ''' <summary>
            ''' sale_charge_rate, currency_rate and nav are Double columns, while the money amounts
            ''' are Decimal, so code that mixes them converts between the two types; with Option
            ''' Strict Off that conversion can happen silently.
            ''' </summary>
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
            
            ''' <summary>
            ''' Rows.Count also counts rows that are marked Deleted until their changes are
            ''' accepted, so it can be larger than the number of live rows. Browsable(false) hides
            ''' this property from design-time property grids.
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
            ''' The cast holds because NewRowFromBuilder builds every row of this table as the typed
            ''' row. An index outside 0 to Count - 1 makes the Rows indexer throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GetForceSellTransactionRow
                Get
                    Return CType(Me.Rows(index),SELDALIX_GetForceSellTransactionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row made by NewSELDALIX_GetForceSellTransactionRow. Rows.Add rejects a row
            ''' that already belongs to this or another table, and it throws if OP_PK_ID,
            ''' client_code, nav or fund_id holds DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_GetForceSellTransactionRow(ByVal row As SELDALIX_GetForceSellTransactionRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and attaches a row in one call. The parameters go into the row by position,
            ''' not by name, so their order must match the order of the adds in InitClass.
            ''' </summary>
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
                ' Positions run from OP_PK_ID at index 0 to ip_address at index 17, so status
                ' lands at index 16 and currency at index 12. If a column is inserted in InitClass
                ' without updating this array, every later value shifts one slot and may fail its
                ' type check.
                Dim columnValuesArray() As Object = New Object() {OP_PK_ID, UW_order_no, client_code, unit, nav, branch, net_amount, gross_amount, m_net_amount, m_gross_amount, sale_charge_amount, sale_charge_rate, currency, currency_rate, fund_id, type, status, ip_address}
                ' The row is still detached here, so the ReadOnly columns such as unit, branch and
                ' status can still take values; ReadOnly only blocks changes once the row is in
                ' the table. A string longer than its column's MaxLength, such as a four-letter
                ' currency, is rejected at this point.
                rowSELDALIX_GetForceSellTransactionRow.ItemArray = columnValuesArray
                ' From here on the ReadOnly columns of this row can no longer be assigned, and the
                ' non-null rules on OP_PK_ID, client_code, nav and fund_id have been checked.
                Me.Rows.Add(rowSELDALIX_GetForceSellTransactionRow)
                Return rowSELDALIX_GetForceSellTransactionRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base clone copies the schema and not the rows, and it gets its new table
                ' through CreateInstance, so the result can be cast to this typed table.
                Dim cln As SELDALIX_GetForceSellTransactionDataTable = CType(MyBase.Clone,SELDALIX_GetForceSellTransactionDataTable)
                ' Points the clone's column fields at columns in the clone's own collection;
                ' otherwise its typed accessors could refer to columns that are not part of it.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Base operations that need a fresh table of the same kind, such as Clone, call
                ' this, so their results stay typed.
                Return New SELDALIX_GetForceSellTransactionDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name. A name missing from Columns gives Nothing, so a
                ' renamed column would leave its accessor returning Nothing instead of throwing
                ' here.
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
                ' The order of adds here defines the ItemArray positions used by
                ' AddSELDALIX_GetForceSellTransactionRow.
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
                ' The constraints are set after all the columns exist. OP_PK_ID, client_code, nav
                ' and fund_id refuse DBNull; every other column allows it.
                Me.columnOP_PK_ID.AllowDBNull = false
                ' A 20-character OP_PK_ID is rejected when assigned, while 19 characters are
                ' accepted; the other MaxLength values below work the same way for their string
                ' columns.
                Me.columnOP_PK_ID.MaxLength = 19
                Me.columnUW_order_no.MaxLength = 100
                Me.columnclient_code.AllowDBNull = false
                Me.columnclient_code.MaxLength = 15
                ' Columns marked ReadOnly from here on can be set only before their row joins the
                ' table, for example through the value-based add, and assigning them on an
                ' attached row throws.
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
                ' The limit of three characters fits a code such as "USD", and type likewise
                ' allows at most two characters.
                Me.columncurrency.MaxLength = 3
                Me.columncurrency_rate.ReadOnly = true
                Me.columnfund_id.AllowDBNull = false
                Me.columnfund_id.MaxLength = 50
                Me.columntype.ReadOnly = true
                Me.columntype.MaxLength = 2
                Me.columnstatus.ReadOnly = true
                ' ip_address stays writable and nullable, so it can be changed after the row is
                ' added, unlike most of the columns set above.
                Me.columnip_address.MaxLength = 100
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_GetForceSellTransactionRow() As SELDALIX_GetForceSellTransactionRow
                ' Returns a detached row. It joins the table only when passed to
                ' AddSELDALIX_GetForceSellTransactionRow.
                Return CType(Me.NewRow,SELDALIX_GetForceSellTransactionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow calls this to build each row, so it is the one place where this table's
                ' typed rows are created; the casts in Item and in the event overrides depend on
                ' it.
                Return New SELDALIX_GetForceSellTransactionRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row type to use when it creates arrays of rows for
                ' this table.
                Return GetType(SELDALIX_GetForceSellTransactionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so untyped RowChanged handlers run before the typed
                ' event.
                MyBase.OnRowChanged(e)
                ' VB's RaiseEvent already skips an event with no handlers, so this check on the
                ' event's backing delegate only avoids building the typed event args when nobody
                ' is listening.
                If (Not (Me.SELDALIX_GetForceSellTransactionRowChangedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GetForceSellTransactionRowChanged(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' This fires before the change is committed, and e.Action tells handlers whether
                ' it is an add, a change or a commit.
                MyBase.OnRowChanging(e)
                If (Not (Me.SELDALIX_GetForceSellTransactionRowChangingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GetForceSellTransactionRowChanging(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this fires the row is in the Deleted state, so handlers reading its
                ' current column values get an exception; only the original version is still
                ' readable.
                MyBase.OnRowDeleted(e)
                If (Not (Me.SELDALIX_GetForceSellTransactionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GetForceSellTransactionRowDeleted(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' This fires while the row still has its current values, so it is the last point
                ' where handlers can read them before the delete.
                MyBase.OnRowDeleting(e)
                If (Not (Me.SELDALIX_GetForceSellTransactionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent SELDALIX_GetForceSellTransactionRowDeleting(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_GetForceSellTransactionRow(ByVal row As SELDALIX_GetForceSellTransactionRow)
                ' Rows.Remove deletes the row and accepts that change at once, so no Deleted row
                ' is left behind for a later update to send; use the row's Delete when the
                ' deletion must be tracked.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet is built only to read its Namespace and its serializable schema;
                ' none of its tables or rows are used.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows from none up to any number of
                ' schema elements before the diffgram.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs keeps its default of 1, so exactly one diffgram element must follow.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace and tableTypeName attributes let a reader match the XML to
                ' this DataSet and to this table type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_GetForceSellTransactionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas already in the set under the same target namespace can be
                ' duplicates, so the byte comparison runs only in that case.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet's own schema is written once into s1 and compared against
                        ' each candidate written into s2.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied for each candidate so that bytes from the previous
                            ' schema are not compared.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a quick pre-check; only candidates of the same
                            ' length are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the end of s1 or at the first byte that
                                ' differs. For two 500-byte streams that differ at index 120,
                                ' s1.Position ends at 121, which is not 500, so there is no match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Every byte matched, so an identical schema is already in the set
                                ' and the method returns without adding a second copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally closes both streams on every exit, including the early
                        ' Return on a match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema exists under that namespace or none matched byte for
                ' byte, so the DataSet's schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class ApiOutboundQueueDataTable
            Inherits Global.System.Data.TypedTableBase(Of ApiOutboundQueueRow)
            
            ''' <summary>
            ''' These fields hold the queue table's columns so that typed access can skip lookups by
            ''' name; they are filled during InitClass, which the constructor calls.
            ''' </summary>
            Private columnQueueID As Global.System.Data.DataColumn
            
            Private columnApiName As Global.System.Data.DataColumn
            
            Private columnApiUrl As Global.System.Data.DataColumn
            
            Private columnPayloadJson As Global.System.Data.DataColumn
            
            Private columnEndpointKey As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnTryCount As Global.System.Data.DataColumn
            
            Private columnLastTriedOn As Global.System.Data.DataColumn
            
            Private columnCreatedOn As Global.System.Data.DataColumn
            
            Private columnCreatedBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before InitClass, so the columns are built on a table that
                ' already has its final name.
                Me.TableName = "ApiOutboundQueue"
                ' BeginInit and EndInit bracket the column setup, so the table treats InitClass as
                ' one initialization and completes it only at EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Each typed event uses ApiOutboundQueueRowChangeEventHandler, so handlers get the row
            ''' as an ApiOutboundQueueRow rather than an untyped DataRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ApiOutboundQueueRowChanging As ApiOutboundQueueRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ApiOutboundQueueRowChanged As ApiOutboundQueueRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ApiOutboundQueueRowDeleting As ApiOutboundQueueRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ApiOutboundQueueRowDeleted As ApiOutboundQueueRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
