' Defines one typed table of DsProGenBo, whose 19 columns hold string codes and Decimal amounts
' and rates and whose primary key is OP_PK_ID. InitClass builds the columns and their rules, and
' InitVars binds the column fields to an existing schema by name after deserialization or Clone.
' Every row comes from NewRowFromBuilder, so each row in the table is a
' SELDALIX_GetCNDNJournalEntriesRow. Rows go in through AddSELDALIX_GetCNDNJournalEntriesRow,
' which fills ItemArray in column order. They are read back through Item or FindByOP_PK_ID, and
' the base row events are raised again as typed events.
Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_GetCNDNJournalEntriesDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GetCNDNJournalEntriesRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source differs
                ' from its own DataSet. Otherwise this table keeps its own value, which a
                ' DataTable takes from the DataSet it joins unless set explicitly.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString, so two CultureInfo
                ' objects for the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, with no comparison
                ' against the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds the columns from the serialized data. InitVars
                ' must follow so the column fields point at those columns, or every ...Column
                ' property would return Nothing after deserialization.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OP_PK_IDColumn() As Global.System.Data.DataColumn
                Get
                    ' Each ...Column property returns the field that InitClass sets while building
                    ' the schema and InitVars resets by name. Callers can use these to reach a
                    ' column without spelling its name as a string.
                    Return Me.columnOP_PK_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UW_order_noColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUW_order_no
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property client_codeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnclient_code
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFECodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBFECode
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
            Public ReadOnly Property fund_idColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfund_id
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fund_currencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfund_currency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property navColumn() As Global.System.Data.DataColumn
                Get
                    ' nav, net_amount and unit are Decimal columns that InitClass marks ReadOnly,
                    ' so this property is mainly useful for reading or for building filters and
                    ' sorts.
                    Return Me.columnnav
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
            Public ReadOnly Property m_net_amountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnm_net_amount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property unitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnunit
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
            Public ReadOnly Property m_currency_rateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnm_currency_rate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property remarkColumn() As Global.System.Data.DataColumn
                Get
                    ' remark is a required string column with the largest possible MaxLength, so
                    ' only a missing value is refused.
                    Return Me.columnremark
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
            Public ReadOnly Property workflow_codeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnworkflow_code
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ref_noColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnref_no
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
                    ' Counts every row in Rows, including rows marked Deleted that have not yet
                    ' been accepted. This can be more than the number of rows that FindByOP_PK_ID
                    ' can still reach.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GetCNDNJournalEntriesRow
                Get
                    ' The index runs from 0 to Count - 1, and anything outside that range throws.
                    ' The cast always succeeds because NewRowFromBuilder creates every row of this
                    ' table.
                    Return CType(Me.Rows(index),SELDALIX_GetCNDNJournalEntriesRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised from the On... overrides further down, each after the
            ''' base DataTable event has fired. They pass the row already cast to
            ''' SELDALIX_GetCNDNJournalEntriesRow along with the action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetCNDNJournalEntriesRowChanging As SELDALIX_GetCNDNJournalEntriesRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetCNDNJournalEntriesRowChanged As SELDALIX_GetCNDNJournalEntriesRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetCNDNJournalEntriesRowDeleting As SELDALIX_GetCNDNJournalEntriesRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetCNDNJournalEntriesRowDeleted As SELDALIX_GetCNDNJournalEntriesRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_GetCNDNJournalEntriesRow(ByVal row As SELDALIX_GetCNDNJournalEntriesRow)
                ' The row must come from NewSELDALIX_GetCNDNJournalEntriesRow on this table and
                ' must not already belong to a table, or Rows.Add throws. The same key, null and
                ' length checks apply as in the other overload.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSELDALIX_GetCNDNJournalEntriesRow(ByVal OP_PK_ID As String, ByVal UW_order_no As String, ByVal client_code As String, ByVal BFECode As String, ByVal branch As String, ByVal fund_id As String, ByVal fund_currency As String, ByVal nav As Decimal, ByVal net_amount As Decimal, ByVal m_net_amount As Decimal, ByVal unit As Decimal, ByVal currency As String, ByVal currency_rate As Decimal, ByVal m_currency_rate As Decimal, ByVal remark As String, ByVal type As String, ByVal workflow_code As String, ByVal ref_no As String, ByVal ip_address As String) As SELDALIX_GetCNDNJournalEntriesRow
                ' NewRow routes through NewRowFromBuilder, so the cast gives a detached typed row
                ' that has this table's columns and defaults.
                Dim rowSELDALIX_GetCNDNJournalEntriesRow As SELDALIX_GetCNDNJournalEntriesRow = CType(Me.NewRow,SELDALIX_GetCNDNJournalEntriesRow)
                ' Values are placed by position, so this array's order must match the order in
                ' which InitClass adds the columns. For example, the eighth value, nav, lands in
                ' the eighth column, nav. Reordering either list would silently put values in the
                ' wrong columns.
                Dim columnValuesArray() As Object = New Object() {OP_PK_ID, UW_order_no, client_code, BFECode, branch, fund_id, fund_currency, nav, net_amount, m_net_amount, unit, currency, currency_rate, m_currency_rate, remark, type, workflow_code, ref_no, ip_address}
                ' ItemArray is set while the row is still detached, which is why the ReadOnly
                ' columns such as BFECode, nav and type can receive values here. Once the row is
                ' added they refuse changes. A Nothing string leaves its column at DBNull.
                rowSELDALIX_GetCNDNJournalEntriesRow.ItemArray = columnValuesArray
                ' Adding runs the table's rules. A duplicate OP_PK_ID violates Constraint1, and a
                ' missing OP_PK_ID, client_code, currency, remark or ref_no breaks AllowDBNull. A
                ' string longer than its MaxLength is also rejected: for example, a currency of
                ' "EURO" has 4 characters against a limit of 3. In each case an exception is
                ' thrown and the row is not kept.
                Me.Rows.Add(rowSELDALIX_GetCNDNJournalEntriesRow)
                ' The returned row is the one now held in Rows, so later edits to it change the
                ' table directly.
                Return rowSELDALIX_GetCNDNJournalEntriesRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByOP_PK_ID(ByVal OP_PK_ID As String) As SELDALIX_GetCNDNJournalEntriesRow
                ' Rows.Find works because InitClass makes OP_PK_ID the primary key through
                ' Constraint1. It returns Nothing when no row has that key, and string matching
                ' follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {OP_PK_ID}),SELDALIX_GetCNDNJournalEntriesRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema, constraints and settings but no rows, and it
                ' creates the new table through CreateInstance, which is what makes this cast
                ' succeed. InitVars then points the copy's column fields at its own new columns
                ' rather than at this table's columns.
                Dim cln As SELDALIX_GetCNDNJournalEntriesDataTable = CType(MyBase.Clone,SELDALIX_GetCNDNJournalEntriesDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the typed class here lets the base Clone and Copy produce a
                ' SELDALIX_GetCNDNJournalEntriesDataTable instead of a plain DataTable.
                Return New SELDALIX_GetCNDNJournalEntriesDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Binds each field to an existing column by name without creating anything. If a
                ' name is absent from Columns, the lookup returns Nothing and that ...Column
                ' property returns Nothing.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls fixes each column's position. The
                ' position-based ItemArray in AddSELDALIX_GetCNDNJournalEntriesRow depends on that
                ' order.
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
                ' Six columns use Decimal: nav, net_amount, m_net_amount, unit, currency_rate and
                ' m_currency_rate. The typed Add overload takes non-nullable Decimal for these, so
                ' it cannot leave them null.
                Me.columnnav = New Global.System.Data.DataColumn("nav", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnav)
                Me.columnnet_amount = New Global.System.Data.DataColumn("net_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnet_amount)
                Me.columnm_net_amount = New Global.System.Data.DataColumn("m_net_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_net_amount)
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
                ' The true argument makes this unique constraint the table's primary key, which
                ' FindByOP_PK_ID relies on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOP_PK_ID}, true))
                ' OP_PK_ID repeats the key rules at column level: it must be present and unique.
                Me.columnOP_PK_ID.AllowDBNull = false
                Me.columnOP_PK_ID.Unique = true
                ' OP_PK_ID accepts at most 19 characters, so a 20-character key is refused when
                ' the row is set or added.
                Me.columnOP_PK_ID.MaxLength = 19
                Me.columnUW_order_no.MaxLength = 50
                ' client_code, currency, remark and ref_no are the other columns that cannot be
                ' DBNull. Every remaining column accepts DBNull.
                Me.columnclient_code.AllowDBNull = false
                Me.columnclient_code.MaxLength = 15
                ' ReadOnly columns accept values only while a row is detached. After a row joins
                ' the table, assigning to BFECode, branch, fund_id, fund_currency, nav,
                ' net_amount, unit, type, workflow_code or ip_address throws.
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
                Me.columnunit.ReadOnly = true
                ' currency is limited to 3 characters and must be present.
                Me.columncurrency.AllowDBNull = false
                Me.columncurrency.MaxLength = 3
                Me.columnremark.AllowDBNull = false
                ' 2147483647 equals Integer.MaxValue, so remark has no practical length limit
                ' beyond AllowDBNull.
                Me.columnremark.MaxLength = 2147483647
                Me.columntype.ReadOnly = true
                ' type accepts at most 2 characters and workflow_code at most 10.
                Me.columntype.MaxLength = 2
                Me.columnworkflow_code.ReadOnly = true
                Me.columnworkflow_code.MaxLength = 10
                ' ref_no is required and limited to 20 characters.
                Me.columnref_no.AllowDBNull = false
                Me.columnref_no.MaxLength = 20
                Me.columnip_address.ReadOnly = true
                Me.columnip_address.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_GetCNDNJournalEntriesRow() As SELDALIX_GetCNDNJournalEntriesRow
                ' The new row is detached. It has this table's columns but is not counted or found
                ' until AddSELDALIX_GetCNDNJournalEntriesRow adds it.
                Return CType(Me.NewRow,SELDALIX_GetCNDNJournalEntriesRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row this table creates is built here. That is why the casts to
                ' SELDALIX_GetCNDNJournalEntriesRow in Item and in the event overrides succeed.
                Return New SELDALIX_GetCNDNJournalEntriesRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base table uses this type when it creates row arrays, for example for
                ' Select. That lets those arrays be treated as arrays of
                ' SELDALIX_GetCNDNJournalEntriesRow.
                Return GetType(SELDALIX_GetCNDNJournalEntriesRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so handlers of the plain DataTable RowChanged event
                ' see the change before handlers of the typed event.
                MyBase.OnRowChanged(e)
                RaiseEvent SELDALIX_GetCNDNJournalEntriesRowChanged(Me, New SELDALIX_GetCNDNJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetCNDNJournalEntriesRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowChanging handlers may throw to reject a proposed change, and an exception
                ' from either the base event or the typed event stops the change.
                MyBase.OnRowChanging(e)
                RaiseEvent SELDALIX_GetCNDNJournalEntriesRowChanging(Me, New SELDALIX_GetCNDNJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetCNDNJournalEntriesRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' When this event fires, the row's RowState is Deleted, so reading its current
                ' values throws. Only its Original version can still be read.
                MyBase.OnRowDeleted(e)
                RaiseEvent SELDALIX_GetCNDNJournalEntriesRowDeleted(Me, New SELDALIX_GetCNDNJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetCNDNJournalEntriesRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the row is marked Deleted, so handlers can still read its current
                ' values here.
                MyBase.OnRowDeleting(e)
                RaiseEvent SELDALIX_GetCNDNJournalEntriesRowDeleting(Me, New SELDALIX_GetCNDNJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetCNDNJournalEntriesRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_GetCNDNJournalEntriesRow(ByVal row As SELDALIX_GetCNDNJournalEntriesRow)
                ' Rows.Remove takes the row out of the table entirely instead of leaving it marked
                ' Deleted. It therefore stops counting in Count and no longer appears as a pending
                ' deletion. The row must belong to this table, or an exception is thrown.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
