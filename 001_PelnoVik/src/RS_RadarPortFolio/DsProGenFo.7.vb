' Defines typed ADO.NET tables inside the DsProGenFo dataset: a force-sell transaction table with
' eighteen typed columns, and the start of an outbound API queue table. Each table keeps one
' private DataColumn field per column. InitClass creates the columns, adds them and sets their
' constraints, while InitVars re-reads the same fields by column name from a table whose columns
' already exist, as Clone needs. Rows are built through NewRow, which the NewRowFromBuilder
' override turns into typed rows. The four row events are re-raised as typed events.
' GetTypedTableSchema gives XML serialization a schema type for the table and registers the
' dataset schema in the caller's schema set once.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class SELDALIX_GetForceSellTransactionDataTable
            Inherits TypedTableBase(Of SELDALIX_GetForceSellTransactionRow)
            
            ''' <summary>
            ''' One cached column reference per column. InitClass or InitVars sets these, and the
            ''' typed property getters below return them. Until one of those runs they are Nothing,
            ''' and every getter returns Nothing.
            ''' </summary>
            Private columnOP_PK_ID As DataColumn
            
            Private columnUW_order_no As DataColumn
            
            Private columnclient_code As DataColumn
            
            Private columnunit As DataColumn
            
            Private columnnav As DataColumn
            
            Private columnbranch As DataColumn
            
            Private columnnet_amount As DataColumn
            
            Private columngross_amount As DataColumn
            
            Private columnm_net_amount As DataColumn
            
            Private columnm_gross_amount As DataColumn
            
            Private columnsale_charge_amount As DataColumn
            
            Private columnsale_charge_rate As DataColumn
            
            Private columncurrency As DataColumn
            
            Private columncurrency_rate As DataColumn
            
            Private columnfund_id As DataColumn
            
            Private columntype As DataColumn
            
            Private columnstatus As DataColumn
            
            Private columnip_address As DataColumn
            
            ''' <summary>
            ''' Like the other column getters, this returns the cached field without a name lookup,
            ''' so it stays valid only while the field matches the column in this table's Columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property navColumn() As DataColumn
                Get
                    Return Me.columnnav
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property branchColumn() As DataColumn
                Get
                    Return Me.columnbranch
                End Get
            End Property
            
            ''' <summary>
            ''' net_amount and the other money columns below are created as Decimal in InitClass,
            ''' while nav, sale_charge_rate and currency_rate are Double, so callers must convert to
            ''' those CLR types when comparing or filtering.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property net_amountColumn() As DataColumn
                Get
                    Return Me.columnnet_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property gross_amountColumn() As DataColumn
                Get
                    Return Me.columngross_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property m_net_amountColumn() As DataColumn
                Get
                    Return Me.columnm_net_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property m_gross_amountColumn() As DataColumn
                Get
                    Return Me.columnm_gross_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property sale_charge_amountColumn() As DataColumn
                Get
                    Return Me.columnsale_charge_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property sale_charge_rateColumn() As DataColumn
                Get
                    Return Me.columnsale_charge_rate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property currencyColumn() As DataColumn
                Get
                    Return Me.columncurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property currency_rateColumn() As DataColumn
                Get
                    Return Me.columncurrency_rate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property fund_idColumn() As DataColumn
                Get
                    Return Me.columnfund_id
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property typeColumn() As DataColumn
                Get
                    Return Me.columntype
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property statusColumn() As DataColumn
                Get
                    Return Me.columnstatus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ip_addressColumn() As DataColumn
                Get
                    Return Me.columnip_address
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from property browsers. It is a plain pass-through to Rows.Count, so it
            ''' counts rows marked Deleted but not yet accepted, as well as live ones.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GetForceSellTransactionRow
                Get
                    ' The cast works because NewRowFromBuilder makes every row of this table a
                    ' SELDALIX_GetForceSellTransactionRow. An index below zero or at or past Count
                    ' makes the row collection throw an IndexOutOfRangeException.
                    Return CType(Me.Rows(index),SELDALIX_GetForceSellTransactionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the OnRow* overrides below, each after the
            ''' matching untyped DataTable event, and carry the typed row plus the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event SELDALIX_GetForceSellTransactionRowChanging As SELDALIX_GetForceSellTransactionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event SELDALIX_GetForceSellTransactionRowChanged As SELDALIX_GetForceSellTransactionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event SELDALIX_GetForceSellTransactionRowDeleting As SELDALIX_GetForceSellTransactionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event SELDALIX_GetForceSellTransactionRowDeleted As SELDALIX_GetForceSellTransactionRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_GetForceSellTransactionRow(ByVal row As SELDALIX_GetForceSellTransactionRow)
                ' The row must be detached and made by this table. Adding a row that already
                ' belongs to a table makes Rows.Add throw, and the column constraints from
                ' InitClass are checked here.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
                ' NewRow gives a detached typed row that already has this table's schema. It is
                ' filled first and added last, so a value that breaks a type or length rule fails
                ' before the table changes.
                Dim rowSELDALIX_GetForceSellTransactionRow As SELDALIX_GetForceSellTransactionRow = CType(Me.NewRow,SELDALIX_GetForceSellTransactionRow)
                ' The array order must match the column order from InitClass, because ItemArray
                ' assigns by position. Swapping two arguments here would silently store, for
                ' example, the nav value in the unit column.
                Dim columnValuesArray() As Object = New Object() {OP_PK_ID, UW_order_no, client_code, unit, nav, branch, net_amount, gross_amount, m_net_amount, m_gross_amount, sale_charge_amount, sale_charge_rate, currency, currency_rate, fund_id, type, status, ip_address}
                ' Each value is converted to its column's type as it is stored. A string longer
                ' than its column's MaxLength is rejected here. For example, a 20-character
                ' OP_PK_ID fails because that column allows 19.
                rowSELDALIX_GetForceSellTransactionRow.ItemArray = columnValuesArray
                ' Adding to Rows checks the non-null rules on OP_PK_ID, client_code, nav and
                ' fund_id. A Nothing string for any of them is stored as DBNull and then refused
                ' here.
                Me.Rows.Add(rowSELDALIX_GetForceSellTransactionRow)
                Return rowSELDALIX_GetForceSellTransactionRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone creates the new table through CreateInstance and copies the
                ' schema, but the cached column fields of the new object do not point to its
                ' copied columns. InitVars sets them by name.
                Dim cln As SELDALIX_GetForceSellTransactionDataTable = CType(MyBase.Clone,SELDALIX_GetForceSellTransactionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone and Copy call this to get an empty instance of the right typed
                ' class. Returning a plain DataTable would make the CType in Clone fail.
                Return New SELDALIX_GetForceSellTransactionDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Unlike InitClass, this creates nothing. It looks up columns that already exist
                ' by name. If a name is absent, the collection returns Nothing and the matching
                ' typed property returns Nothing too, so every name here must match InitClass
                ' exactly.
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
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Add calls sets each column's ordinal, which the ItemArray in
                ' the add overload relies on. Every column maps to an XML element, with no
                ' expression.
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
                ' Non-null rules apply to OP_PK_ID, client_code, nav and fund_id. Together with
                ' MaxLength they are checked when values are set or rows are added, so a row from
                ' the add overload always has these four filled.
                Me.columnOP_PK_ID.AllowDBNull = false
                Me.columnOP_PK_ID.MaxLength = 19
                Me.columnUW_order_no.MaxLength = 100
                Me.columnclient_code.AllowDBNull = false
                Me.columnclient_code.MaxLength = 15
                ' The computed and derived values (unit, branch, the amounts, charge, currency
                ' fields, type and status) are marked ReadOnly. Once a row is in the table, code
                ' that writes to these columns gets a ReadOnlyException, so they are meant to be
                ' set only when the row is first filled.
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
                ' The currency code column holds at most three characters and the type column at
                ' most two, so longer values are rejected on assignment rather than cut short.
                Me.columncurrency.MaxLength = 3
                Me.columncurrency_rate.ReadOnly = true
                Me.columnfund_id.AllowDBNull = false
                Me.columnfund_id.MaxLength = 50
                Me.columntype.ReadOnly = true
                Me.columntype.MaxLength = 2
                Me.columnstatus.ReadOnly = true
                Me.columnip_address.MaxLength = 100
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewSELDALIX_GetForceSellTransactionRow() As SELDALIX_GetForceSellTransactionRow
                ' The new row is detached. It is not in Rows until it is passed to
                ' AddSELDALIX_GetForceSellTransactionRow.
                Return CType(Me.NewRow,SELDALIX_GetForceSellTransactionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Makes NewRow build SELDALIX_GetForceSellTransactionRow instances. The CType casts
                ' in Item, NewSELDALIX_GetForceSellTransactionRow and the add overload depend on
                ' this.
                Return New SELDALIX_GetForceSellTransactionRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the typed base class which row class this table holds. It must agree with
                ' NewRowFromBuilder, or typed row access fails.
                Return GetType(SELDALIX_GetForceSellTransactionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so handlers on the untyped RowChanged event run
                ' before the typed one. The cast cannot fail, because every row here is a typed
                ' row.
                MyBase.OnRowChanged(e)
                RaiseEvent SELDALIX_GetForceSellTransactionRowChanged(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Handlers on the Changing event can throw to cancel the change. The base event
                ' runs first, so its handlers can stop the change before typed handlers see it.
                RaiseEvent SELDALIX_GetForceSellTransactionRowChanging(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' After a delete the row is marked Deleted, so handlers on this event should read
                ' values only through the Original version.
                RaiseEvent SELDALIX_GetForceSellTransactionRowDeleted(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent SELDALIX_GetForceSellTransactionRowDeleting(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveSELDALIX_GetForceSellTransactionRow(ByVal row As SELDALIX_GetForceSellTransactionRow)
                ' Rows.Remove takes the row out of the table at once instead of marking it
                ' Deleted, so no deleted row is left for a later update to act on.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the schema type the XML serializer uses for this table. Its content is a
                ' sequence of an open XML Schema element and a diffgram element, plus fixed
                ' namespace and tableTypeName attributes. It also makes sure the dataset schema is
                ' in xs.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance gives the namespace and the serializable schema. It is
                ' not filled with data.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' Zero to Decimal.MaxValue occurrences means the inline schema element is optional
                ' and unbounded. Lax processing validates it only where a matching schema is
                ' known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must appear at least once. Its MaxOccurs keeps the default
                ' of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_GetForceSellTransactionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is added to xs only when no schema already there is
                ' byte-identical, so calling this for several tables of the same dataset does not
                ' register the schema again.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Both schemas are written to memory streams so they can be compared as
                        ' serialized bytes and not as object graphs.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate. Truncating it to zero before
                            ' writing keeps leftover bytes from a longer earlier schema out of the
                            ' compare.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte lengths are skipped without a byte
                            ' compare. Only equal-length pairs are rewound and read in step.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the end of s1 or right after the first unequal
                                ' pair of bytes. For example, two 500-byte schemas that differ at
                                ' byte 10 leave s1 at position 11, so the search moves on to the
                                ' next candidate.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' Reaching the end of s1 returns the type without adding
                                    ' dsSchema. The Finally block still closes both streams on
                                    ' this early return.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed whether the loop finds a match, finds none, or
                        ' throws while writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when the target namespace is absent or when no registered schema
                ' in it matched, and dsSchema is added.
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
            
            ''' <summary>
            ''' The queue table keeps the same pattern of one cached DataColumn field per column,
            ''' set when its columns are built.
            ''' </summary>
            Private columnQueueID As DataColumn
            
            Private columnApiName As DataColumn
            
            Private columnApiUrl As DataColumn
            
            Private columnPayloadJson As DataColumn
            
            Private columnEndpointKey As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnTryCount As DataColumn
            
            Private columnLastTriedOn As DataColumn
            
            Private columnCreatedOn As DataColumn
            
            Private columnCreatedBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                ' TableName is set before the columns are created, so the table has its name by
                ' the time any column is added. BeginInit and EndInit bracket InitClass so that
                ' column setup runs inside one initialization span.
                MyBase.New
                Me.TableName = "ApiOutboundQueue"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
