' Defines a strongly typed DataTable, nested in the DsProGenBo DataSet, whose twenty columns hold
' client, branch and fund codes, decimal unit and amount figures, created and updated audit fields
' and a parcel_id. InitClass builds the columns in a fixed order and sets their null, length and
' read-only rules, while InitVars re-reads the same columns by name into the cached fields, which
' Clone relies on. Rows are made through NewRow, which the base class routes to NewRowFromBuilder
' so every row is the typed row class, then added either as a prepared row or from twenty
' positional values. The four row-event overrides pass each base DataTable notification on as a
' matching typed event.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CashService
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable
            Inherits TypedTableBase(Of sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
            
            ''' <summary>
            ''' Each column field caches the DataColumn of the same name so the typed properties and
            ''' the row class can reach a column without a string lookup; InitClass fills them when
            ''' it creates the columns and InitVars refills them by name from Columns.
            ''' </summary>
            Private columnclient_code As DataColumn
            
            Private columnbranch As DataColumn
            
            Private columnfund_id As DataColumn
            
            Private columndividend_instruction As DataColumn
            
            Private columnpayment_mode_code As DataColumn
            
            ''' <summary>
            ''' portfolio_code is a string column limited to one character and marked read-only once
            ''' a row is attached.
            ''' </summary>
            Private columnportfolio_code As DataColumn
            
            Private columnunit As DataColumn
            
            Private columnaverage_nav As DataColumn
            
            Private columnm_average_nav As DataColumn
            
            Private columntotal_inv_unit As DataColumn
            
            Private columntotal_inv_amount As DataColumn
            
            Private columnm_total_inv_amount As DataColumn
            
            Private columnfund_sub_acc As DataColumn
            
            Private columncreated_by As DataColumn
            
            Private columncreated_at As DataColumn
            
            Private columncreated_ip As DataColumn
            
            Private columnupdated_by As DataColumn
            
            Private columnupdated_at As DataColumn
            
            Private columnupdated_ip As DataColumn
            
            ''' <summary>
            ''' parcel_id is one of the seven columns that refuse DBNull, and it allows up to 100
            ''' characters.
            ''' </summary>
            Private columnparcel_id As DataColumn
            
            ''' <summary>
            ''' The column properties simply return the cached fields, so they reflect whatever
            ''' InitClass or the latest InitVars stored; if InitVars finds no column with the name,
            ''' the property returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property payment_mode_codeColumn() As DataColumn
                Get
                    Return Me.columnpayment_mode_code
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property portfolio_codeColumn() As DataColumn
                Get
                    Return Me.columnportfolio_code
                End Get
            End Property
            
            ''' <summary>
            ''' unit is a Decimal column that refuses DBNull, so every attached row must carry a
            ''' value here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property unitColumn() As DataColumn
                Get
                    Return Me.columnunit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property average_navColumn() As DataColumn
                Get
                    Return Me.columnaverage_nav
                End Get
            End Property
            
            ''' <summary>
            ''' m_average_nav is a Decimal column like average_nav, and both are read-only once a
            ''' row is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property m_average_navColumn() As DataColumn
                Get
                    Return Me.columnm_average_nav
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property total_inv_unitColumn() As DataColumn
                Get
                    Return Me.columntotal_inv_unit
                End Get
            End Property
            
            ''' <summary>
            ''' total_inv_amount, like total_inv_unit and m_total_inv_amount, is a Decimal column
            ''' that refuses DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property total_inv_amountColumn() As DataColumn
                Get
                    Return Me.columntotal_inv_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property m_total_inv_amountColumn() As DataColumn
                Get
                    Return Me.columnm_total_inv_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property fund_sub_accColumn() As DataColumn
                Get
                    Return Me.columnfund_sub_acc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property created_byColumn() As DataColumn
                Get
                    Return Me.columncreated_by
                End Get
            End Property
            
            ''' <summary>
            ''' created_at is typed Date, while updated_at further down is a String column limited
            ''' to one character, so the two audit timestamps do not share a type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property created_atColumn() As DataColumn
                Get
                    Return Me.columncreated_at
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property created_ipColumn() As DataColumn
                Get
                    Return Me.columncreated_ip
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property updated_byColumn() As DataColumn
                Get
                    Return Me.columnupdated_by
                End Get
            End Property
            
            ''' <summary>
            ''' updated_at holds a String, not a Date; the second Add overload takes it as a String
            ''' to match.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property updated_atColumn() As DataColumn
                Get
                    Return Me.columnupdated_at
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property updated_ipColumn() As DataColumn
                Get
                    Return Me.columnupdated_ip
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property parcel_idColumn() As DataColumn
                Get
                    Return Me.columnparcel_id
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every DataRow object in Rows, and that includes rows marked Deleted that have
            ''' not yet been removed by AcceptChanges. Rows created with NewRow but not yet added
            ''' are not counted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The cast cannot fail for rows made by this table, because NewRowFromBuilder makes
            ''' every row the typed class. An index outside 0 to Count - 1 makes Rows throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_SELDALIXGenerateTrnClientAvailableHoldingRow
                Get
                    Return CType(Me.Rows(index),sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the OnRow overrides below, each after the
            ''' matching base DataTable event has run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_SELDALIXGenerateTrnClientAvailableHoldingRowChanging As sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_SELDALIXGenerateTrnClientAvailableHoldingRowChanged As sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeleting As sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeleted As sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEventHandler
            
            ''' <summary>
            ''' This overload attaches a row the caller has already filled; the null rules are
            ''' checked as it is added, so a row still missing client_code, fund_id, unit, the three
            ''' total columns or parcel_id is refused.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub Addsp_SELDALIXGenerateTrnClientAvailableHoldingRow(ByVal row As sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
                ' The row must be detached and made by this table, for example via
                ' Newsp_SELDALIXGenerateTrnClientAvailableHoldingRow. A row that already belongs to
                ' a table is refused.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
                ' NewRow gives a detached row of the typed class, with each column at its default,
                ' which is DBNull here since no column sets a DefaultValue.
                Dim rowsp_SELDALIXGenerateTrnClientAvailableHoldingRow As sp_SELDALIXGenerateTrnClientAvailableHoldingRow = CType(Me.NewRow,sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
                ' The array is positional: its order must match the order InitClass adds the
                ' columns, so index 0 is client_code, index 6 is unit and index 19 is parcel_id.
                ' Reordering either list would put values into the wrong columns, or raise a type
                ' error when a String meets a Decimal column.
                Dim columnValuesArray() As Object = New Object() {client_code, branch, fund_id, dividend_instruction, payment_mode_code, portfolio_code, unit, average_nav, m_average_nav, total_inv_unit, total_inv_amount, m_total_inv_amount, fund_sub_acc, created_by, created_at, created_ip, updated_by, updated_at, updated_ip, parcel_id}
                ' Filling the row through ItemArray while it is still detached is what lets the
                ' read-only columns such as dividend_instruction and created_at receive values;
                ' the same assignment after Rows.Add would be refused. A Nothing string entry
                ' leaves its column at DBNull.
                rowsp_SELDALIXGenerateTrnClientAvailableHoldingRow.ItemArray = columnValuesArray
                ' Adding the row checks the null and length rules and raises the Changing and
                ' Changed events with action Add; a Nothing client_code, fund_id or parcel_id
                ' makes this call throw and leaves the row out of the table.
                Me.Rows.Add(rowsp_SELDALIXGenerateTrnClientAvailableHoldingRow)
                ' The returned row is attached, in the Added state, and is the same object the
                ' events carried.
                Return rowsp_SELDALIXGenerateTrnClientAvailableHoldingRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema and constraints but no rows, creating the new
                ' table through CreateInstance, so the cast to this class holds.
                Dim cln As sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable = CType(MyBase.Clone,sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable)
                ' Without this call the clone's cached column fields would stay unset and its
                ' column properties would not point at the clone's own columns; InitVars binds
                ' them by name to the copied columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returns a bare instance of this class; the base class uses it to build copies of
                ' the right type, and the cast in Clone depends on that.
                Return New sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name and yields Nothing when no such column exists, so
                ' these names must stay in step with the names used in InitClass.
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
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes their ordinals, which the
                ' positional array in the twenty-value Add overload follows.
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
                ' The six figure columns, unit through m_total_inv_amount, are created as Decimal,
                ' matching the Decimal parameters of the Add overload.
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
                ' Constraints are set only after all columns exist. A string over MaxLength is
                ' refused; for example, a 16-character client_code fails because the limit is 15.
                Me.columnclient_code.AllowDBNull = false
                Me.columnclient_code.MaxLength = 15
                Me.columnbranch.MaxLength = 50
                Me.columnfund_id.AllowDBNull = false
                Me.columnfund_id.MaxLength = 50
                ' A read-only column can be given a value only while its row is detached; once the
                ' row is in the table, assigning to it throws.
                Me.columndividend_instruction.ReadOnly = true
                Me.columndividend_instruction.MaxLength = 1
                Me.columnpayment_mode_code.ReadOnly = true
                Me.columnpayment_mode_code.MaxLength = 10
                Me.columnportfolio_code.ReadOnly = true
                Me.columnportfolio_code.MaxLength = 1
                ' Decimal columns carry no length limit; the null rule is the only constraint set
                ' on unit and the total columns.
                Me.columnunit.AllowDBNull = false
                Me.columnaverage_nav.ReadOnly = true
                Me.columnm_average_nav.ReadOnly = true
                Me.columntotal_inv_unit.AllowDBNull = false
                Me.columntotal_inv_amount.AllowDBNull = false
                Me.columnm_total_inv_amount.AllowDBNull = false
                Me.columnfund_sub_acc.ReadOnly = true
                Me.columnfund_sub_acc.MaxLength = 1
                ' created_by and created_ip allow two characters each, while updated_by,
                ' updated_at and updated_ip allow one.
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
                ' parcel_id is the last column to refuse DBNull, making seven required columns in
                ' all: client_code, fund_id, unit, total_inv_unit, total_inv_amount,
                ' m_total_inv_amount and parcel_id.
                Me.columnparcel_id.AllowDBNull = false
                Me.columnparcel_id.MaxLength = 100
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newsp_SELDALIXGenerateTrnClientAvailableHoldingRow() As sp_SELDALIXGenerateTrnClientAvailableHoldingRow
                ' The new row is detached. It only appears in Count and the indexer after it is
                ' passed to Addsp_SELDALIXGenerateTrnClientAvailableHoldingRow.
                Return CType(Me.NewRow,sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this, which is why every row it returns can be cast to the
                ' typed row class in Item, in Newsp_SELDALIXGenerateTrnClientAvailableHoldingRow
                ' and in the Add overload.
                Return New sp_SELDALIXGenerateTrnClientAvailableHoldingRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base DataTable, which uses it when it makes
                ' arrays of this table's rows.
                Return GetType(sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first so handlers on the plain RowChanged event run before
                ' the typed event.
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the event is Nothing while no handler is attached,
                ' so the typed event argument is built only when someone listens.
                If (Not (Me.sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangedEvent) Is Nothing) Then
                    ' e.Action is passed through unchanged, so a handler sees whether the change
                    ' was an Add, a Change, a Commit or another action.
                    RaiseEvent sp_SELDALIXGenerateTrnClientAvailableHoldingRowChanged(Me, New sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientAvailableHoldingRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing is raised before the change is applied; an exception thrown by a
                ' handler here cancels the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_SELDALIXGenerateTrnClientAvailableHoldingRowChanging(Me, New sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientAvailableHoldingRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Deleted is raised after Delete marks the row; the row is still in Rows in the
                ' Deleted state until AcceptChanges removes it.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeleted(Me, New sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientAvailableHoldingRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting is raised before the row is marked, so a handler can still read its
                ' current values or throw to stop the delete.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeleting(Me, New sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientAvailableHoldingRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removesp_SELDALIXGenerateTrnClientAvailableHoldingRow(ByVal row As sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
                ' Rows.Remove takes the row out of the table at once and discards its pending
                ' state, unlike Delete, which only marks it for removal; the row passed must
                ' belong to this table.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
