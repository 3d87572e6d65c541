' Defines a strongly typed table for journal entries: 19 named columns, each with a typed
' accessor, a primary key on OP_PK_ID, and typed row add, find, remove and change events.
' InitClass builds the schema, and the order in which it adds columns fixes the positions the
' value-list Add overload relies on. InitVars rebinds the cached column fields by name whenever
' the schema comes from elsewhere, such as deserialization or Clone. The NewRowFromBuilder and
' GetRowType overrides make the base DataTable create the typed row class, so every cast from
' DataRow in this class succeeds. The four OnRow overrides forward base notifications as typed
' events, but only when a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization


Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class SELDALIX_GetWrapFeeJournalEntriesDataTable
        Inherits TypedTableBase(Of SELDALIX_GetWrapFeeJournalEntriesRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only table-level settings from an existing table. No columns or rows are
            ' copied here, and the column fields keep whatever value they had until InitVars or
            ' InitClass assigns them.
            MyBase.New
            Me.TableName = table.TableName
            ' Reads table.DataSet without a null check, so the source table must belong to a
            ' DataSet. CaseSensitive is set only when it differs from the DataSet's value. When
            ' the values match, the setting is left unset, so this table keeps following whichever
            ' DataSet it is later added to.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString. For example, en-US on both
            ' the table and its DataSet counts as equal, and Locale is not pinned here.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: it is copied only when the table overrides the
            ' DataSet's value.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because a DataSet has no value
            ' for them to inherit.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores schema and rows from the serialized stream. InitVars
            ' then has to run so the typed column properties point at the restored columns instead
            ' of staying Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OP_PK_IDColumn() As DataColumn
            Get
                ' Each column property returns the field cached by InitVars or InitClass. It is
                ' Nothing if neither has run or if no column with that name exists.
                Return Me.columnOP_PK_ID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UW_order_noColumn() As DataColumn
            Get
                Return Me.columnUW_order_no
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property client_codeColumn() As DataColumn
            Get
                Return Me.columnclient_code
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFECodeColumn() As DataColumn
            Get
                Return Me.columnBFECode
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
        Public ReadOnly Property fund_idColumn() As DataColumn
            Get
                Return Me.columnfund_id
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fund_currencyColumn() As DataColumn
            Get
                Return Me.columnfund_currency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property navColumn() As DataColumn
            Get
                Return Me.columnnav
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property net_amountColumn() As DataColumn
            Get
                Return Me.columnnet_amount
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
        Public ReadOnly Property unitColumn() As DataColumn
            Get
                Return Me.columnunit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property currencyColumn() As DataColumn
            Get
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
        Public ReadOnly Property m_currency_rateColumn() As DataColumn
            Get
                Return Me.columnm_currency_rate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property remarkColumn() As DataColumn
            Get
                Return Me.columnremark
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property typeColumn() As DataColumn
            Get
                Return Me.columntype
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property workflow_codeColumn() As DataColumn
            Get
                Return Me.columnworkflow_code
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ref_noColumn() As DataColumn
            Get
                Return Me.columnref_no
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
                ' Rows.Count includes rows in the Deleted state that have not been accepted yet,
                ' because they stay in the collection.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GetWrapFeeJournalEntriesRow
            Get
                ' The cast always succeeds because NewRowFromBuilder makes every row in this table
                ' the typed class. An index outside 0 to Count-1 throws from the Rows indexer.
                Return CType(Me.Rows(index),SELDALIX_GetWrapFeeJournalEntriesRow)
            End Get
        End Property
        
        
        
        
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSELDALIX_GetWrapFeeJournalEntriesRow(ByVal row As SELDALIX_GetWrapFeeJournalEntriesRow)
            ' The row must have been created by this table, for example through
            ' NewSELDALIX_GetWrapFeeJournalEntriesRow, and not yet added. Adding it checks
            ' Constraint1, so a second row with an OP_PK_ID already present throws a
            ' ConstraintException, and a Nothing OP_PK_ID is rejected by AllowDBNull.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSELDALIX_GetWrapFeeJournalEntriesRow(ByVal OP_PK_ID As String, ByVal UW_order_no As String, ByVal client_code As String, ByVal BFECode As String, ByVal branch As String, ByVal fund_id As String, ByVal fund_currency As String, ByVal nav As Decimal, ByVal net_amount As Decimal, ByVal m_net_amount As Decimal, ByVal unit As Decimal, ByVal currency As String, ByVal currency_rate As Decimal, ByVal m_currency_rate As Decimal, ByVal remark As String, ByVal type As String, ByVal workflow_code As String, ByVal ref_no As String, ByVal ip_address As String) As SELDALIX_GetWrapFeeJournalEntriesRow
            ' The new row starts detached, which is why the ReadOnly columns such as nav,
            ' net_amount and unit can still be filled here. Once Rows.Add attaches the row, those
            ' values can no longer be changed.
            Dim rowSELDALIX_GetWrapFeeJournalEntriesRow As SELDALIX_GetWrapFeeJournalEntriesRow = CType(Me.NewRow,SELDALIX_GetWrapFeeJournalEntriesRow)
            ' The array order must match the column order set up in InitClass, position by
            ' position. For example, nav is index 7 and ip_address is index 18. Reordering either
            ' the parameters or the InitClass adds would shift values into the wrong columns.
            ' Decimal parameters cannot carry DBNull; a caller passing Nothing gets 0D.
            Dim columnValuesArray() As Object = New Object() {OP_PK_ID, UW_order_no, client_code, BFECode, branch, fund_id, fund_currency, nav, net_amount, m_net_amount, unit, currency, currency_rate, m_currency_rate, remark, type, workflow_code, ref_no, ip_address}
            ' Assigning ItemArray enforces MaxLength and type per column. For example, a currency
            ' value of four characters exceeds MaxLength 3 and throws before the row is ever
            ' added.
            rowSELDALIX_GetWrapFeeJournalEntriesRow.ItemArray = columnValuesArray
            ' The primary key and not-null rules are checked on add. The row is returned already
            ' attached, so its ReadOnly columns are fixed from this point.
            Me.Rows.Add(rowSELDALIX_GetWrapFeeJournalEntriesRow)
            Return rowSELDALIX_GetWrapFeeJournalEntriesRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByOP_PK_ID(ByVal OP_PK_ID As String) As SELDALIX_GetWrapFeeJournalEntriesRow
            ' Rows.Find needs a primary key, which InitClass provides through Constraint1 with
            ' isPrimaryKey True. It returns Nothing when no row matches. Whether the key
            ' comparison ignores case depends on the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {OP_PK_ID}),SELDALIX_GetWrapFeeJournalEntriesRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema but no rows, and it obtains the new instance
            ' through CreateInstance, so the cast to the typed table holds.
            Dim cln As SELDALIX_GetWrapFeeJournalEntriesDataTable = CType(MyBase.Clone,SELDALIX_GetWrapFeeJournalEntriesDataTable)
            ' Rebinds the clone's column fields by name so its typed properties refer to its own
            ' columns and not to this table's.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returns an empty typed instance so that base operations which create a table of the
            ' same kind, such as Clone, produce this class rather than a plain DataTable.
            Return New SELDALIX_GetWrapFeeJournalEntriesDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by exact column name, and the collection returns Nothing for a name
            ' it does not hold. A column renamed in the schema therefore leaves its property
            ' Nothing here without raising an error.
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
            ' Columns are added in a fixed order, and that order defines the ItemArray positions
            ' used by the value-list Add overload. MappingType.Element means each column is
            ' written as a child element when the table is serialized to XML.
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
            ' Decimal columns take no MaxLength because that limit applies only to string columns.
            Me.columnnav = New DataColumn("nav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnav)
            Me.columnnet_amount = New DataColumn("net_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnet_amount)
            Me.columnm_net_amount = New DataColumn("m_net_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm_net_amount)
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
            ' The final argument True makes this constraint the table's primary key, which
            ' FindByOP_PK_ID depends on. Removing it would make Rows.Find throw
            ' MissingPrimaryKeyException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnOP_PK_ID}, true))
            ' These two lines restate what the primary-key constraint already enforces, so an
            ' OP_PK_ID has to be present and distinct in every row.
            Me.columnOP_PK_ID.AllowDBNull = false
            Me.columnOP_PK_ID.Unique = true
            ' String length limits are checked each time a value is assigned. For example, an
            ' OP_PK_ID of 20 characters is rejected because the limit is 19.
            Me.columnOP_PK_ID.MaxLength = 19
            Me.columnUW_order_no.MaxLength = 50
            Me.columnclient_code.AllowDBNull = false
            Me.columnclient_code.MaxLength = 15
            ' A ReadOnly column accepts values only while a row is detached. After a row is added,
            ' assigning any of these columns throws a ReadOnlyException.
            Me.columnBFECode.ReadOnly = true
            Me.columnBFECode.MaxLength = 50
            Me.columnbranch.ReadOnly = true
            Me.columnbranch.MaxLength = 50
            Me.columnfund_id.ReadOnly = true
            Me.columnfund_id.MaxLength = 50
            Me.columnfund_currency.ReadOnly = true
            Me.columnfund_currency.MaxLength = 50
            Me.columnnav.ReadOnly = true
            ' Of the decimal columns, only nav, net_amount and unit are ReadOnly. m_net_amount,
            ' currency_rate and m_currency_rate stay editable on rows already added.
            Me.columnnet_amount.ReadOnly = true
            Me.columnunit.ReadOnly = true
            ' Together, currency, remark and ref_no join OP_PK_ID and client_code as the not-null
            ' columns. A row missing any of these five values is rejected when it is added.
            Me.columncurrency.AllowDBNull = false
            Me.columncurrency.MaxLength = 3
            Me.columnremark.AllowDBNull = false
            ' 2147483647 equals Integer.MaxValue, so remark has no practical length limit.
            Me.columnremark.MaxLength = 2147483647
            Me.columntype.ReadOnly = true
            ' type holds at most four characters, and, like workflow_code below, it is fixed once
            ' the row is added.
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
            ' The row is created with this table's schema and default values but stays detached.
            ' It is not part of Rows until it is passed to the single-argument Add overload.
            Return CType(Me.NewRow,SELDALIX_GetWrapFeeJournalEntriesRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This override makes NewRow produce the typed row class. The casts in Item,
            ' NewSELDALIX_GetWrapFeeJournalEntriesRow and the Add overload all rely on it and would
            ' throw an InvalidCastException without it.
            Return New SELDALIX_GetWrapFeeJournalEntriesRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' The base DataTable uses this type whenever it needs the row class, for example when
            ' building typed row arrays. It has to match the class that NewRowFromBuilder returns.
            Return GetType(SELDALIX_GetWrapFeeJournalEntriesRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers are notified before the
            ' typed event.
            MyBase.OnRowChanged(e)
            ' The check on the backing event field avoids creating an event-args object when
            ' nobody has subscribed. When handlers exist, they receive the typed row and the same
            ' DataRowAction as the base event.
            If (Not (Me.SELDALIX_GetWrapFeeJournalEntriesRowChangedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowChanged(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing events fire before the change is applied. An exception thrown by a handler
            ' propagates to the code making the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.SELDALIX_GetWrapFeeJournalEntriesRowChangingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowChanging(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' The Deleted event carries a row whose values can no longer be read as current
            ' values, so handlers should read them through the Original version.
            If (Not (Me.SELDALIX_GetWrapFeeJournalEntriesRowDeletedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowDeleted(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Deleting fires while the row still holds its current values, which makes it the last
            ' point where handlers can read them normally.
            If (Not (Me.SELDALIX_GetWrapFeeJournalEntriesRowDeletingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowDeleting(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSELDALIX_GetWrapFeeJournalEntriesRow(ByVal row As SELDALIX_GetWrapFeeJournalEntriesRow)
            ' Remove takes the row out of the collection entirely instead of marking it Deleted,
            ' so no pending delete remains for a later data-adapter update. A row that does not
            ' belong to this table causes an exception.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
