' Defines a typed DataTable, nested in the DsProGenBo DataSet, that holds twenty columns of client
' holding data: client, branch and fund codes, unit and NAV figures, audit fields and parcel_id.
' InitClass builds the columns and their constraints. InitVars rebinds the private column fields
' by name, and Clone relies on it so a copy points at its own columns. Rows come from NewRow,
' which goes through NewRowFromBuilder so each row is the typed row class, and are filled by
' position from an object array in column order. Row change and delete notifications from the
' DataTable base are raised again as typed events, each only when a handler is attached.
Option Strict Off
Option Explicit On

Imports System

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
            
            ''' <summary>
            ''' This property and the other ...Column properties down to parcel_idColumn return the
            ''' DataColumn objects held in private fields. They are only as current as the last
            ''' InitClass or InitVars call that filled those fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property payment_mode_codeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnpayment_mode_code
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property portfolio_codeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnportfolio_code
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property unitColumn() As Global.System.Data.DataColumn
                Get
                    ' unit is a Decimal column that InitClass marks as not allowing DBNull.
                    Return Me.columnunit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property average_navColumn() As Global.System.Data.DataColumn
                Get
                    ' average_nav is Decimal and ReadOnly, unlike unit, which can be edited but
                    ' not left null.
                    Return Me.columnaverage_nav
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_average_navColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnm_average_nav
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property total_inv_unitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columntotal_inv_unit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property total_inv_amountColumn() As Global.System.Data.DataColumn
                Get
                    ' total_inv_amount, like total_inv_unit and m_total_inv_amount, must hold a
                    ' value when the row is added.
                    Return Me.columntotal_inv_amount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_total_inv_amountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnm_total_inv_amount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fund_sub_accColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfund_sub_acc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_byColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncreated_by
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_atColumn() As Global.System.Data.DataColumn
                Get
                    ' created_at is typed Date, while updated_at further down is a String column,
                    ' so the two timestamps are read as different types.
                    Return Me.columncreated_at
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_ipColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columncreated_ip
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_byColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnupdated_by
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_atColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnupdated_at
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_ipColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnupdated_ip
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property parcel_idColumn() As Global.System.Data.DataColumn
                Get
                    ' parcel_id is the last column, at index 19, and must be non-null with at most
                    ' 100 characters.
                    Return Me.columnparcel_id
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps Count out of designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows. That includes rows marked Deleted but not yet
                    ' accepted, because the collection keeps those until AcceptChanges.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_SELDALIXGenerateTrnClientAvailableHoldingRow
                Get
                    ' The index is zero-based, and an index outside 0 to Count-1 makes Rows(index)
                    ' throw before the cast runs. The cast holds because NewRowFromBuilder makes
                    ' rows of this table the typed class.
                    Return CType(Me.Rows(index),sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_SELDALIXGenerateTrnClientAvailableHoldingRow(ByVal row As sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
                ' Rows.Add throws if the row already belongs to a table. It also enforces the
                ' AllowDBNull rules at this point, so a row from
                ' Newsp_SELDALIXGenerateTrnClientAvailableHoldingRow must be filled before it is
                ' passed here.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_SELDALIXGenerateTrnClientAvailableHoldingRow(ByVal client_code As String, ByVal branch As String, ByVal fund_id As String, ByVal dividend_instruction As String, ByVal payment_mode_code As String, ByVal portfolio_code As String, ByVal unit As Decimal, ByVal average_nav As Decimal, ByVal m_average_nav As Decimal, ByVal total_inv_unit As Decimal, ByVal total_inv_amount As Decimal, ByVal m_total_inv_amount As Decimal, ByVal fund_sub_acc As String, ByVal created_by As String, ByVal created_at As Date, ByVal created_ip As String, ByVal updated_by As String, ByVal updated_at As String, ByVal updated_ip As String, ByVal parcel_id As String) As sp_SELDALIXGenerateTrnClientAvailableHoldingRow
                ' NewRow returns the typed row through NewRowFromBuilder, which is why this cast
                ' succeeds.
                Dim rowsp_SELDALIXGenerateTrnClientAvailableHoldingRow As sp_SELDALIXGenerateTrnClientAvailableHoldingRow = CType(Me.NewRow,sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
                ' ItemArray assigns by position, so this array must follow the column order built
                ' in InitClass: unit lands at index 6 and parcel_id at index 19, the last of
                ' twenty. Reordering or adding a column there without changing this array moves
                ' later values into the wrong columns, which gives either a conversion error or a
                ' wrong value.
                Dim columnValuesArray() As Object = New Object() {client_code, branch, fund_id, dividend_instruction, payment_mode_code, portfolio_code, unit, average_nav, m_average_nav, total_inv_unit, total_inv_amount, m_total_inv_amount, fund_sub_acc, created_by, created_at, created_ip, updated_by, updated_at, updated_ip, parcel_id}
                ' Each value is converted to its column's type here, so a text value that is not a
                ' number fails for the Decimal columns. Over-long strings, such as a 16-character
                ' client_code against its limit of 15, are rejected by the time the row is added.
                rowsp_SELDALIXGenerateTrnClientAvailableHoldingRow.ItemArray = columnValuesArray
                ' After Add the row is in the Added state. The same object is returned, so callers
                ' can read it back or keep editing it.
                Me.Rows.Add(rowsp_SELDALIXGenerateTrnClientAvailableHoldingRow)
                Return rowsp_SELDALIXGenerateTrnClientAvailableHoldingRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates an empty instance through CreateInstance and copies the
                ' schema onto it.
                Dim cln As sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable = CType(MyBase.Clone,sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable)
                ' InitVars rebinds the clone's private column fields to the clone's own columns by
                ' name, so properties such as unitColumn on the copy return its columns and not
                ' the source table's.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone uses this to create a table of the same typed class. Returning a
                ' plain DataTable here would make the CType in Clone fail.
                Return New sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by exact column name. When a name has no match, the collection
                ' indexer returns Nothing, and the matching ...Column property then returns
                ' Nothing as well. Unlike InitClass, the order of these lines does not matter.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the same order as the array in the Add overload, which
                ' fills rows by position, so each column's place here is part of that contract.
                ' MappingType.Element writes each column as an XML child element when the DataSet
                ' is written as XML.
                Me.columnclient_code = New Global.System.Data.DataColumn("client_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnclient_code)
                Me.columnbranch = New Global.System.Data.DataColumn("branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbranch)
                Me.columnfund_id = New Global.System.Data.DataColumn("fund_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfund_id)
                Me.columndividend_instruction = New Global.System.Data.DataColumn("dividend_instruction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndividend_instruction)
                Me.columnpayment_mode_code = New Global.System.Data.DataColumn("payment_mode_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnpayment_mode_code)
                Me.columnportfolio_code = New Global.System.Data.DataColumn("portfolio_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnportfolio_code)
                ' unit and the five columns after it are Decimal, so values given for them must
                ' convert to Decimal.
                Me.columnunit = New Global.System.Data.DataColumn("unit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnunit)
                Me.columnaverage_nav = New Global.System.Data.DataColumn("average_nav", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnaverage_nav)
                Me.columnm_average_nav = New Global.System.Data.DataColumn("m_average_nav", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_average_nav)
                Me.columntotal_inv_unit = New Global.System.Data.DataColumn("total_inv_unit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columntotal_inv_unit)
                Me.columntotal_inv_amount = New Global.System.Data.DataColumn("total_inv_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columntotal_inv_amount)
                Me.columnm_total_inv_amount = New Global.System.Data.DataColumn("m_total_inv_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_total_inv_amount)
                Me.columnfund_sub_acc = New Global.System.Data.DataColumn("fund_sub_acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfund_sub_acc)
                Me.columncreated_by = New Global.System.Data.DataColumn("created_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncreated_by)
                ' created_at is the only Date column; every other audit column, updated_at
                ' included, is String.
                Me.columncreated_at = New Global.System.Data.DataColumn("created_at", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncreated_at)
                Me.columncreated_ip = New Global.System.Data.DataColumn("created_ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncreated_ip)
                Me.columnupdated_by = New Global.System.Data.DataColumn("updated_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnupdated_by)
                Me.columnupdated_at = New Global.System.Data.DataColumn("updated_at", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnupdated_at)
                Me.columnupdated_ip = New Global.System.Data.DataColumn("updated_ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnupdated_ip)
                Me.columnparcel_id = New Global.System.Data.DataColumn("parcel_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnparcel_id)
                ' AllowDBNull false is set on seven columns: client_code, fund_id, unit,
                ' total_inv_unit, total_inv_amount, m_total_inv_amount and parcel_id. Adding a row
                ' with DBNull in any of them throws NoNullAllowedException.
                Me.columnclient_code.AllowDBNull = false
                ' MaxLength counts characters, so a 16-character client_code goes past the limit
                ' of 15 and is rejected.
                Me.columnclient_code.MaxLength = 15
                Me.columnbranch.MaxLength = 50
                Me.columnfund_id.AllowDBNull = false
                Me.columnfund_id.MaxLength = 50
                ' Once a row belongs to the table, assigning a ReadOnly column through the row's
                ' indexer throws ReadOnlyException. The values set on a fresh, detached row in the
                ' Add overload are written before that point.
                Me.columndividend_instruction.ReadOnly = true
                Me.columndividend_instruction.MaxLength = 1
                Me.columnpayment_mode_code.ReadOnly = true
                Me.columnpayment_mode_code.MaxLength = 10
                Me.columnportfolio_code.ReadOnly = true
                Me.columnportfolio_code.MaxLength = 1
                Me.columnunit.AllowDBNull = false
                Me.columnaverage_nav.ReadOnly = true
                Me.columnm_average_nav.ReadOnly = true
                Me.columntotal_inv_unit.AllowDBNull = false
                Me.columntotal_inv_amount.AllowDBNull = false
                Me.columnm_total_inv_amount.AllowDBNull = false
                Me.columnfund_sub_acc.ReadOnly = true
                Me.columnfund_sub_acc.MaxLength = 1
                Me.columncreated_by.ReadOnly = true
                ' created_by and created_ip allow at most 2 characters, and fund_sub_acc,
                ' updated_by, updated_at and updated_ip at most 1. A three-character created_by
                ' value is therefore rejected.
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
                ' parcel_id is the only identifier-like column with a long limit, 100 characters,
                ' and it may not be null.
                Me.columnparcel_id.AllowDBNull = false
                Me.columnparcel_id.MaxLength = 100
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_SELDALIXGenerateTrnClientAvailableHoldingRow() As sp_SELDALIXGenerateTrnClientAvailableHoldingRow
                ' Returns a detached typed row that carries the table's schema. It is not in Rows
                ' until it is passed to the single-argument Add overload.
                Return CType(Me.NewRow,sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Overriding this makes NewRow, and rows the base creates while loading, instances
                ' of the typed class. That is what lets every CType to the row type in this class
                ' succeed.
                Return New sp_SELDALIXGenerateTrnClientAvailableHoldingRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the DataTable base, which uses it when it needs
                ' the row type, for example to build typed row arrays.
                Return GetType(sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so the DataTable's own RowChanged subscribers see
                ' the change before the typed event fires.
                MyBase.OnRowChanged(e)
                ' The ...Event field is the delegate that VB keeps behind the event. Testing it
                ' for Nothing skips building the event arguments when no handler is attached.
                If (Not (Me.sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangedEvent) Is Nothing) Then
                    ' e.Action, such as Add or Change, is passed through unchanged, and the cast
                    ' of e.Row holds because rows here are the typed class.
                    RaiseEvent sp_SELDALIXGenerateTrnClientAvailableHoldingRowChanged(Me, New sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientAvailableHoldingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowChanging fires before the change is applied, so a handler that throws here
                ' stops the change. As with the other handlers, the base runs first and the typed
                ' event follows only when someone listens.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_SELDALIXGenerateTrnClientAvailableHoldingRowChanging(Me, New sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientAvailableHoldingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowDeleted fires after the row is marked deleted. A handler that reads the row's
                ' current values gets DeletedRowInaccessibleException and must ask for the
                ' Original version instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeleted(Me, New sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientAvailableHoldingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowDeleting fires while the row can still be read normally, with the same
                ' pattern: base first, then the typed event if a handler is attached.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeleting(Me, New sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientAvailableHoldingRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_SELDALIXGenerateTrnClientAvailableHoldingRow(ByVal row As sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
                ' Rows.Remove takes the row out of the table at once, like Delete followed by
                ' AcceptChanges. No pending delete is left behind for a data adapter to send to
                ' the database.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
