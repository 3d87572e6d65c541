' Defines the typed DataTable nested in DsProGenBo: twenty columns of strings, decimals and one
' date, with typed column accessors, a typed row class and typed row events. InitClass builds the
' columns in a fixed order and sets their null, length and read-only rules, and the column fields
' it fills are what each ...Column property returns; InitVars re-reads those fields by name after
' Clone. Rows the table creates come from NewRowFromBuilder, so Item, the Add overloads and the
' event overrides can cast each row to the typed row class. The four OnRow overrides let the base
' DataTable raise its own event first, then raise the matching typed event with the same row and
' action.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable
            Inherits TypedTableBase(Of sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
            
            ''' <summary>
            ''' Each ...Column property in this block returns the DataColumn field that InitClass
            ''' created or InitVars looked up by name, so it gives Nothing until one of those has
            ''' run on this instance. The returned object can be passed to a row's indexer to read
            ''' or write that column without a lookup by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property payment_mode_codeColumn() As DataColumn
                Get
                    Return Me.columnpayment_mode_code
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property portfolio_codeColumn() As DataColumn
                Get
                    Return Me.columnportfolio_code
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
            Public ReadOnly Property average_navColumn() As DataColumn
                Get
                    Return Me.columnaverage_nav
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_average_navColumn() As DataColumn
                Get
                    ' m_average_nav is read-only and may hold DBNull, while m_total_inv_amount
                    ' below must always hold a value; InitClass sets both rules.
                    Return Me.columnm_average_nav
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property total_inv_unitColumn() As DataColumn
                Get
                    Return Me.columntotal_inv_unit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property total_inv_amountColumn() As DataColumn
                Get
                    Return Me.columntotal_inv_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_total_inv_amountColumn() As DataColumn
                Get
                    ' m_total_inv_amount is a required Decimal: a row left with DBNull here fails
                    ' Rows.Add with NoNullAllowedException. Through the Add overload that takes
                    ' values this cannot happen, because a Decimal argument passed as Nothing
                    ' arrives as 0.
                    Return Me.columnm_total_inv_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fund_sub_accColumn() As DataColumn
                Get
                    Return Me.columnfund_sub_acc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_byColumn() As DataColumn
                Get
                    Return Me.columncreated_by
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_atColumn() As DataColumn
                Get
                    ' created_at is the only Date column; updated_at below is a String limited to
                    ' one character, so the two timestamps cannot be compared without converting
                    ' one of them.
                    Return Me.columncreated_at
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_ipColumn() As DataColumn
                Get
                    Return Me.columncreated_ip
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_byColumn() As DataColumn
                Get
                    Return Me.columnupdated_by
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_atColumn() As DataColumn
                Get
                    Return Me.columnupdated_at
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_ipColumn() As DataColumn
                Get
                    Return Me.columnupdated_ip
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property parcel_idColumn() As DataColumn
                Get
                    ' parcel_id is the twentieth and last column, index 19 in ItemArray; it is
                    ' required and holds up to 100 characters.
                    Return Me.columnparcel_id
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count still includes rows marked Deleted by DataRow.Delete until
                    ' AcceptChanges runs, so this can be larger than the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_SELDALIXGenerateTrnClientAvailableHoldingRow
                Get
                    ' The index is a zero-based position in Rows, deleted rows included; a
                    ' position out of range raises IndexOutOfRangeException from the row
                    ' collection. The cast cannot fail, because NewRowFromBuilder creates every
                    ' row of this table as the typed class.
                    Return CType(Me.Rows(index),sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised from the OnRow overrides below, each after the base
            ''' DataTable has raised its untyped event, and each carries the typed row and the
            ''' DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_SELDALIXGenerateTrnClientAvailableHoldingRowChanging As sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_SELDALIXGenerateTrnClientAvailableHoldingRowChanged As sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeleting As sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeleted As sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller has already filled; no values are copied here. The seven
            ''' required columns (client_code, fund_id, unit, total_inv_unit, total_inv_amount,
            ''' m_total_inv_amount, parcel_id) must be set first, or Rows.Add raises
            ''' NoNullAllowedException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_SELDALIXGenerateTrnClientAvailableHoldingRow(ByVal row As sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
                ' The row must come from Newsp_SELDALIXGenerateTrnClientAvailableHoldingRow on this
                ' table. A row that belongs to another table, or is already in this one, is
                ' rejected with an ArgumentException.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call and returns it, so the caller keeps a typed
            ''' reference. A String argument passed as Nothing leaves its column at DBNull, so
            ''' Nothing for client_code, fund_id or parcel_id makes the add fail; Decimal and Date
            ''' arguments cannot be Nothing and arrive as 0 or Date.MinValue instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_SELDALIXGenerateTrnClientAvailableHoldingRow( _
                        ByVal client_code As String,  _
                        ByVal branch As String,  _
                        ByVal fund_id As String,  _
                        ByVal dividend_instruction As String,  _
                        ByVal payment_mode_code As String,  _
                        ByVal portfolio_code As String,  _
                        ByVal unit As Decimal,  _
                        ByVal average_nav As Decimal,  _
                        ByVal m_average_nav As Decimal,  _
                        ByVal total_inv_unit As Decimal,  _
                        ByVal total_inv_amount As Decimal,  _
                        ByVal m_total_inv_amount As Decimal,  _
                        ByVal fund_sub_acc As String,  _
                        ByVal created_by As String,  _
                        ByVal created_at As Date,  _
                        ByVal created_ip As String,  _
                        ByVal updated_by As String,  _
                        ByVal updated_at As String,  _
                        ByVal updated_ip As String,  _
                        ByVal parcel_id As String) As sp_SELDALIXGenerateTrnClientAvailableHoldingRow
                ' NewRow, not New, is needed: it gives the row this table's schema through
                ' NewRowFromBuilder, and the row stays detached until Rows.Add below.
                Dim rowsp_SELDALIXGenerateTrnClientAvailableHoldingRow As sp_SELDALIXGenerateTrnClientAvailableHoldingRow = CType(Me.NewRow,sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
                ' Positions must follow the column order from InitClass. For example, entry 6 is
                ' unit and entry 15 is created_ip. An array longer than the column count raises
                ' ArgumentException when it is assigned; the twenty entries here match the twenty
                ' columns.
                Dim columnValuesArray() As Object = New Object() {client_code, branch, fund_id, dividend_instruction, payment_mode_code, portfolio_code, unit, average_nav, m_average_nav, total_inv_unit, total_inv_amount, m_total_inv_amount, fund_sub_acc, created_by, created_at, created_ip, updated_by, updated_at, updated_ip, parcel_id}
                ' Null entries, from String arguments passed as Nothing, are skipped, so those
                ' columns keep DBNull. A value that cannot be converted to its column's type
                ' raises an exception before the row joins the table.
                rowsp_SELDALIXGenerateTrnClientAvailableHoldingRow.ItemArray = columnValuesArray
                ' Add checks the row: a required column still at DBNull raises
                ' NoNullAllowedException and the row stays out of the table. On success, the
                ' RowChanging and RowChanged events fire with the action Add.
                Me.Rows.Add(rowsp_SELDALIXGenerateTrnClientAvailableHoldingRow)
                Return rowsp_SELDALIXGenerateTrnClientAvailableHoldingRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone gets the new table from CreateInstance below and copies the
                ' schema but no rows. The copy's private column fields must then be pointed at its
                ' own columns, which InitVars does by name.
                Dim cln As sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable = CType(MyBase.Clone,sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this when it needs a blank table of this exact type, as
                ' Clone does; returning a plain DataTable would make the cast in Clone fail.
                Return New sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each column is looked up by name among the columns already present. A name that
                ' is not found yields Nothing, and the matching ...Column property then returns
                ' Nothing, so these names must stay identical to those used in InitClass.
                Me.columnclient_code = MyBase.Columns("client_code")
                Me.columnbranch = MyBase.Columns("branch")
                Me.columnfund_id = MyBase.Columns("fund_id")
                Me.columndividend_instruction = MyBase.Columns("dividend_instruction")
                Me.columnpayment_mode_code = MyBase.Columns("payment_mode_code")
                Me.columnportfolio_code = MyBase.Columns("portfolio_code")
                Me.columnunit = MyBase.Columns("unit")
                Me.columnaverage_nav = MyBase.Columns("average_nav")
                Me.columnm_average_nav = MyBase.Columns("m_average_nav")
                Me.columntotal_inv_unit = MyBase.Columns("total_inv_unit")
                Me.columntotal_inv_amount = MyBase.Columns("total_inv_amount")
                Me.columnm_total_inv_amount = MyBase.Columns("m_total_inv_amount")
                Me.columnfund_sub_acc = MyBase.Columns("fund_sub_acc")
                Me.columncreated_by = MyBase.Columns("created_by")
                Me.columncreated_at = MyBase.Columns("created_at")
                Me.columncreated_ip = MyBase.Columns("created_ip")
                Me.columnupdated_by = MyBase.Columns("updated_by")
                Me.columnupdated_at = MyBase.Columns("updated_at")
                Me.columnupdated_ip = MyBase.Columns("updated_ip")
                Me.columnparcel_id = MyBase.Columns("parcel_id")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added sets their ordinals. ItemArray in
                ' Addsp_SELDALIXGenerateTrnClientAvailableHoldingRow and the row's positional
                ' values depend on this order, so a new column has to go in the same place in
                ' both.
                Me.columnclient_code = New DataColumn("client_code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnclient_code)
                Me.columnbranch = New DataColumn("branch", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbranch)
                Me.columnfund_id = New DataColumn("fund_id", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfund_id)
                Me.columndividend_instruction = New DataColumn("dividend_instruction", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndividend_instruction)
                Me.columnpayment_mode_code = New DataColumn("payment_mode_code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnpayment_mode_code)
                Me.columnportfolio_code = New DataColumn("portfolio_code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnportfolio_code)
                ' Units and amounts use Decimal, so they keep their exact decimal digits without
                ' binary floating-point rounding.
                Me.columnunit = New DataColumn("unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnunit)
                Me.columnaverage_nav = New DataColumn("average_nav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnaverage_nav)
                Me.columnm_average_nav = New DataColumn("m_average_nav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_average_nav)
                Me.columntotal_inv_unit = New DataColumn("total_inv_unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columntotal_inv_unit)
                Me.columntotal_inv_amount = New DataColumn("total_inv_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columntotal_inv_amount)
                Me.columnm_total_inv_amount = New DataColumn("m_total_inv_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_total_inv_amount)
                Me.columnfund_sub_acc = New DataColumn("fund_sub_acc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfund_sub_acc)
                Me.columncreated_by = New DataColumn("created_by", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncreated_by)
                Me.columncreated_at = New DataColumn("created_at", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncreated_at)
                Me.columncreated_ip = New DataColumn("created_ip", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncreated_ip)
                Me.columnupdated_by = New DataColumn("updated_by", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnupdated_by)
                Me.columnupdated_at = New DataColumn("updated_at", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnupdated_at)
                Me.columnupdated_ip = New DataColumn("updated_ip", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnupdated_ip)
                Me.columnparcel_id = New DataColumn("parcel_id", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnparcel_id)
                ' These rules are set after all the columns exist. AllowDBNull false marks the
                ' seven required columns. MaxLength caps string length: with client_code at 15, a
                ' 16-character code is rejected with an ArgumentException, and the one-character
                ' limits on portfolio_code, fund_sub_acc and the three updated_ columns reject any
                ' longer value.
                Me.columnclient_code.AllowDBNull = false
                Me.columnclient_code.MaxLength = 15
                Me.columnbranch.MaxLength = 50
                Me.columnfund_id.AllowDBNull = false
                Me.columnfund_id.MaxLength = 50
                ' A ReadOnly column's value cannot be changed once the row has been added to the
                ' table, so these values have to be in place when the row is built, as the
                ' ItemArray in the Add overload does.
                Me.columndividend_instruction.ReadOnly = true
                Me.columndividend_instruction.MaxLength = 1
                Me.columnpayment_mode_code.ReadOnly = true
                Me.columnpayment_mode_code.MaxLength = 10
                Me.columnportfolio_code.ReadOnly = true
                Me.columnportfolio_code.MaxLength = 1
                ' unit is required but not read-only, so it can still be changed on rows in the
                ' table. average_nav and m_average_nav, by contrast, are read-only and may stay
                ' DBNull.
                Me.columnunit.AllowDBNull = false
                Me.columnaverage_nav.ReadOnly = true
                Me.columnm_average_nav.ReadOnly = true
                Me.columntotal_inv_unit.AllowDBNull = false
                Me.columntotal_inv_amount.AllowDBNull = false
                Me.columnm_total_inv_amount.AllowDBNull = false
                Me.columnfund_sub_acc.ReadOnly = true
                Me.columnfund_sub_acc.MaxLength = 1
                Me.columncreated_by.ReadOnly = true
                Me.columncreated_by.MaxLength = 2
                Me.columncreated_at.ReadOnly = true
                Me.columncreated_ip.ReadOnly = true
                Me.columncreated_ip.MaxLength = 2
                Me.columnupdated_by.ReadOnly = true
                Me.columnupdated_by.MaxLength = 1
                Me.columnupdated_at.ReadOnly = true
                Me.columnupdated_at.MaxLength = 1
                Me.columnupdated_ip.ReadOnly = true
                Me.columnupdated_ip.MaxLength = 1
                Me.columnparcel_id.AllowDBNull = false
                Me.columnparcel_id.MaxLength = 100
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_SELDALIXGenerateTrnClientAvailableHoldingRow() As sp_SELDALIXGenerateTrnClientAvailableHoldingRow
                ' The new row is detached. It gets no checks for null or read-only values until it
                ' is added with Addsp_SELDALIXGenerateTrnClientAvailableHoldingRow.
                Return CType(Me.NewRow,sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row made through NewRow comes from here. That is why the casts to
                ' sp_SELDALIXGenerateTrnClientAvailableHoldingRow in Item and in the event handlers
                ' succeed.
                Return New sp_SELDALIXGenerateTrnClientAvailableHoldingRow(builder)
            End Function
            
            ''' <summary>
            ''' The base DataTable uses this type to create arrays of rows. It must name the same
            ''' class that NewRowFromBuilder creates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Calling the base first raises the untyped RowChanged event, so its handlers run
                ' before those of the typed event.
                MyBase.OnRowChanged(e)
                RaiseEvent sp_SELDALIXGenerateTrnClientAvailableHoldingRowChanged(Me, New sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientAvailableHoldingRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The untyped and then the typed RowChanging handlers run before the change is
                ' applied; e.Action tells apart Add, Change, Commit and the other actions.
                MyBase.OnRowChanging(e)
                RaiseEvent sp_SELDALIXGenerateTrnClientAvailableHoldingRowChanging(Me, New sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientAvailableHoldingRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' This is raised after the row is marked deleted. Reading the row's current values
                ' at this point raises DeletedRowInaccessibleException, so handlers should use
                ' e.Action or the Original version of the row.
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeleted(Me, New sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientAvailableHoldingRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' This is raised before the deletion, while the row's current values can still be
                ' read.
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeleting(Me, New sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientAvailableHoldingRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_SELDALIXGenerateTrnClientAvailableHoldingRow(ByVal row As sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
                ' Rows.Remove deletes the row and accepts the change at once, so the row becomes
                ' detached and no Deleted row is left behind for a later update to send. Count
                ' drops immediately, and the Deleting and Deleted events still fire.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
