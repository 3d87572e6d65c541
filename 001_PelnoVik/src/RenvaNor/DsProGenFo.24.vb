' Defines a typed table of transaction rows with eighteen columns (order and client identifiers,
' unit, nav, amounts, sale charge, currency, fund, type, status and ip address) and the start of a
' typed row class for an instruction history table. InitClass builds the columns and their
' constraints. InitVars re-binds the cached column fields after a clone. The Add method fills each
' new row by column position, so the order of its parameters must match the order in InitClass.
' The OnRow overrides pass each base DataTable row event on as a typed event after the base
' handlers run. GetTypedTableSchema describes the table for XML schema consumers and adds the
' dataset schema to a schema set only when no identical copy is already there.
Option Strict Off
Option Explicit On

Namespace RenvaNor
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_GetForceSellTransactionDataTable
        Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GetForceSellTransactionRow)
        
        ''' <summary>
        ''' Each column accessor returns the DataColumn field that InitClass creates and InitVars
        ''' re-binds, so callers can index rows by column object instead of by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property navColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnav
            End Get
        End Property
        
        ''' <summary>
        ''' branch is ReadOnly in InitClass, so once a row is in the table, assigning to this column
        ''' throws ReadOnlyException; its values are limited to 50 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property branchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbranch
            End Get
        End Property
        
        ''' <summary>
        ''' The amount columns are Decimal, while nav, sale_charge_rate and currency_rate are
        ''' Double, so copying values between them needs a conversion; under Option Strict Off such
        ''' conversions compile without an explicit cast.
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
        
        ''' <summary>
        ''' m_net_amount and m_gross_amount are Decimal columns separate from net_amount and
        ''' gross_amount; all four are ReadOnly once a row is attached.
        ''' </summary>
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
        
        ''' <summary>
        ''' currency holds at most 3 characters and is ReadOnly after the row joins the table.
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
        ''' fund_id has AllowDBNull set to false, so adding a row without a fund_id value throws
        ''' NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fund_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfund_id
            End Get
        End Property
        
        ''' <summary>
        ''' type is limited to 2 characters and, like status, is ReadOnly after attachment.
        ''' </summary>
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
        
        ''' <summary>
        ''' ip_address is one of the columns that is not ReadOnly, along with OP_PK_ID, UW_order_no,
        ''' client_code, nav and fund_id, so it can still be changed after the row is added; it
        ''' accepts DBNull and up to 100 characters.
        ''' </summary>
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
                ' Counts every row in Rows, including rows marked Deleted that have not yet been
                ' accepted. Browsable(false) keeps it out of designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GetForceSellTransactionRow
            Get
                ' The cast cannot fail for rows this table created, because NewRowFromBuilder
                ' always builds the typed row class. An index outside 0 to Count - 1 throws
                ' IndexOutOfRangeException.
                Return CType(Me.Rows(index),SELDALIX_GetForceSellTransactionRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events fire only from the OnRow overrides below: Changing and Deleting fire
        ''' before the base table commits a change, and Changed and Deleted fire after it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GetForceSellTransactionRowChanging As SELDALIX_GetForceSellTransactionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GetForceSellTransactionRowChanged As SELDALIX_GetForceSellTransactionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GetForceSellTransactionRowDeleting As SELDALIX_GetForceSellTransactionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GetForceSellTransactionRowDeleted As SELDALIX_GetForceSellTransactionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSELDALIX_GetForceSellTransactionRow(ByVal row As SELDALIX_GetForceSellTransactionRow)
            ' Adds a row already built with NewSELDALIX_GetForceSellTransactionRow. A row that
            ' belongs to another table or is already in this one is rejected with
            ' ArgumentException, and null values in non-nullable columns raise
            ' NoNullAllowedException here.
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
            ' NewRow goes through NewRowFromBuilder, so this cast to the typed row always
            ' succeeds.
            Dim rowSELDALIX_GetForceSellTransactionRow As SELDALIX_GetForceSellTransactionRow = CType(Me.NewRow,SELDALIX_GetForceSellTransactionRow)
            ' The values are placed by position, not by name. For example, element 4 (nav) lands
            ' in the fifth column created in InitClass, which is nav. Reordering either list would
            ' silently put values into the wrong columns or fail type conversion.
            Dim columnValuesArray() As Object = New Object() {OP_PK_ID, UW_order_no, client_code, unit, nav, branch, net_amount, gross_amount, m_net_amount, m_gross_amount, sale_charge_amount, sale_charge_rate, currency, currency_rate, fund_id, type, status, ip_address}
            ' Setting ItemArray converts each value to its column's type and checks MaxLength. For
            ' example, a client_code of 16 characters exceeds the limit of 15 and is rejected.
            rowSELDALIX_GetForceSellTransactionRow.ItemArray = columnValuesArray
            ' The row is only validated against AllowDBNull when it is added, so a missing
            ' OP_PK_ID, client_code, nav or fund_id fails at this step.
            Me.Rows.Add(rowSELDALIX_GetForceSellTransactionRow)
            Return rowSELDALIX_GetForceSellTransactionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema but not the data, and it obtains the new instance
            ' through CreateInstance; that is why the cast to this type holds.
            Dim cln As SELDALIX_GetForceSellTransactionDataTable = CType(MyBase.Clone,SELDALIX_GetForceSellTransactionDataTable)
            ' Without this call, the column fields of the copy would not point at the copy's own
            ' columns, and every accessor on the clone would return the wrong column or Nothing.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' DataTable uses this override whenever it must create a fresh table of the same kind,
            ' for example during Clone.
            Return New SELDALIX_GetForceSellTransactionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name; if a name is missing from Columns, the string indexer
            ' returns Nothing and the matching accessor returns Nothing too.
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
            ' The order of the Columns.Add calls fixes the column ordinals.
            ' AddSELDALIX_GetForceSellTransactionRow depends on that order through ItemArray.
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
            ' Four columns reject DBNull: OP_PK_ID, client_code, nav and fund_id. Every other
            ' column accepts missing values.
            Me.columnOP_PK_ID.AllowDBNull = false
            ' MaxLength applies only to the String columns and is checked whenever a value is set;
            ' longer text raises ArgumentException instead of being cut short.
            Me.columnOP_PK_ID.MaxLength = 19
            Me.columnUW_order_no.MaxLength = 100
            Me.columnclient_code.AllowDBNull = false
            Me.columnclient_code.MaxLength = 15
            ' ReadOnly stops changes after a row is attached to the table: assigning unit through
            ' the indexer or a typed property then throws ReadOnlyException.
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
            ' The new row is detached. It joins the table only when passed to
            ' AddSELDALIX_GetForceSellTransactionRow or Rows.Add.
            Return CType(Me.NewRow,SELDALIX_GetForceSellTransactionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow calls this override, so every row this table creates is a
            ' SELDALIX_GetForceSellTransactionRow; the casts in Item and the event overrides rely
            ' on that.
            Return New SELDALIX_GetForceSellTransactionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base DataTable which row class to expect, for example when it creates
            ' arrays of rows.
            Return GetType(SELDALIX_GetForceSellTransactionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so listeners on the untyped RowChanged event see the
            ' change before typed subscribers do.
            MyBase.OnRowChanged(e)
            ' The explicit null check skips building the typed event argument when no handler is
            ' attached.
            If (Not (Me.SELDALIX_GetForceSellTransactionRowChangedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GetForceSellTransactionRowChanged(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing fires before the value is committed, so a typed handler that throws here
            ' stops the change from being applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.SELDALIX_GetForceSellTransactionRowChangingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GetForceSellTransactionRowChanging(Me, New SELDALIX_GetForceSellTransactionRowChangeEvent(CType(e.Row,SELDALIX_GetForceSellTransactionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time Deleted fires, the row's current values cannot be read through the
            ' normal accessors, so handlers should read the original version if they need its
            ' data.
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
            ' Remove detaches the row completely instead of marking it Deleted the way Delete
            ' does, so the removal is not tracked as a pending change for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type describes the table to XML schema tools: any elements from the XML
            ' Schema namespace, then a diffgram element, plus two fixed attributes that name the
            ' dataset namespace and this table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenFo = New DsProGenFo()
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means zero or more of these elements,
            ' which is how the schema object model expresses unbounded.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates these elements only when a matching schema is known and
            ' accepts them otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' At least one diffgram element is required, because MinOccurs is 1 and MaxOccurs
            ' keeps its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value is read from a new, empty DsProGenFo, so it reflects that dataset's
            ' Namespace setting rather than any instance the caller holds.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SELDALIX_GetForceSellTransactionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' dsSchema is the dataset's full schema. The code below adds it to xs only when xs
            ' does not already hold a byte-for-byte identical schema under the same target
            ' namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' The two streams hold the serialized dataset schema and each candidate schema in
                ' turn, so they can be compared byte by byte.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 to zero length before each write keeps bytes from an
                        ' earlier, longer candidate out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules a candidate out without reading it; only schemas
                        ' of equal size are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop advances both streams together and stops at the end of s1
                            ' or at the first differing byte. For example, with two 1200-byte
                            ' schemas that differ at byte 300, it stops with s1.Position at 300,
                            ' not 1200.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position reaches Length only when every byte matched, which means an
                            ' identical schema is already registered, so the type is returned
                            ' without adding dsSchema again.
                            If (s1.Position = s1.Length) Then
                                ' Returning from inside the Try still runs the Finally block, so
                                ' both memory streams are closed on this path too.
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
            ' This line is reached when xs has no schema for the target namespace or when none of
            ' the existing schemas matched byte for byte. xs then gains the dataset schema, and
            ' later calls find it and skip the add.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FoDORDAVIOInstructionTrnHstRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cast once and cached, so each property can reach its column
            ' object directly; the row must belong to a FoDORDAVIOInstructionTrnHstDataTable or
            ' the cast fails.
            Me.tableFoDORDAVIOInstructionTrnHst = CType(Me.Table,FoDORDAVIOInstructionTrnHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' The stored value is cast to Date, so a DBNull in HistoryDate throws
                ' InvalidCastException instead of returning a default date.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.HistoryDateColumn),Date)
            End Get
            Set
                ' Assigning through the row indexer applies the column's type conversion and
                ' constraints, and the table's change events fire for it.
                Me(Me.tableFoDORDAVIOInstructionTrnHst.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInstructionID() As String
            Get
                ' The getter reads the column through the cached table's qInstructionIDColumn
                ' accessor and casts the result to String.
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
                ' qRepresentativeID is read and written the same way, through the cached table's
                ' qRepresentativeIDColumn accessor.
                Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.qRepresentativeIDColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOInstructionTrnHst.qRepresentativeIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
