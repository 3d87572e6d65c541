' Holds part of the typed DataTable nested in the DsProGenBo DataSet, whose twenty columns carry
' client, fund, unit, NAV, amount, audit and parcel values. InitClass builds the columns and their
' constraints, and InitVars binds the column fields to columns already in the table by name. The
' column properties expose those fields. The Add overloads, NewRow and NewRowFromBuilder produce
' rows of the typed row class. The four On... overrides pass each base DataTable row event on to
' the matching typed event. Clone depends on InitVars running after the schema copy, so the fields
' point at the copy's own columns.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable
            Inherits System.Data.TypedTableBase(Of sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
            
            ''' <summary>
            ''' Returns the field filled by InitClass or InitVars, so it is Nothing until one of
            ''' them has run on this instance. Use the returned DataColumn rather than the string
            ''' "payment_mode_code" to index rows, so a misspelt name fails at compile time instead
            ''' of at run time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property payment_mode_codeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnpayment_mode_code
                End Get
            End Property
            
            ''' <summary>
            ''' InitClass marks portfolio_code ReadOnly with MaxLength 1, so a one-character value
            ''' such as "A" is accepted, and "AB" is rejected with an exception when it is set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property portfolio_codeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnportfolio_code
                End Get
            End Property
            
            ''' <summary>
            ''' unit is a Decimal column that InitClass marks AllowDBNull false, so any row added to
            ''' the table must carry a value here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property unitColumn() As System.Data.DataColumn
                Get
                    Return Me.columnunit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property average_navColumn() As System.Data.DataColumn
                Get
                    Return Me.columnaverage_nav
                End Get
            End Property
            
            ''' <summary>
            ''' m_average_nav is Decimal and ReadOnly. Like the other ReadOnly columns, it can be
            ''' filled only while a row is still detached, for example through the ItemArray
            ''' assignment in the Add overload.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_average_navColumn() As System.Data.DataColumn
                Get
                    Return Me.columnm_average_nav
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property total_inv_unitColumn() As System.Data.DataColumn
                Get
                    Return Me.columntotal_inv_unit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property total_inv_amountColumn() As System.Data.DataColumn
                Get
                    Return Me.columntotal_inv_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property m_total_inv_amountColumn() As System.Data.DataColumn
                Get
                    Return Me.columnm_total_inv_amount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fund_sub_accColumn() As System.Data.DataColumn
                Get
                    Return Me.columnfund_sub_acc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_byColumn() As System.Data.DataColumn
                Get
                    Return Me.columncreated_by
                End Get
            End Property
            
            ''' <summary>
            ''' created_at is the one Date-typed column. The Add overload takes it as a Date, while
            ''' updated_at below is a String column with MaxLength 1.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_atColumn() As System.Data.DataColumn
                Get
                    Return Me.columncreated_at
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property created_ipColumn() As System.Data.DataColumn
                Get
                    Return Me.columncreated_ip
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_byColumn() As System.Data.DataColumn
                Get
                    Return Me.columnupdated_by
                End Get
            End Property
            
            ''' <summary>
            ''' updated_at is typed String, not Date, both here and in the Add overload's parameter
            ''' list, so callers must pass text of at most one character.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_atColumn() As System.Data.DataColumn
                Get
                    Return Me.columnupdated_at
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property updated_ipColumn() As System.Data.DataColumn
                Get
                    Return Me.columnupdated_ip
                End Get
            End Property
            
            ''' <summary>
            ''' parcel_id is the last column in both InitClass and the Add overload's value array.
            ''' It is non-nullable with MaxLength 100.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property parcel_idColumn() As System.Data.DataColumn
                Get
                    Return Me.columnparcel_id
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted that have not yet gone through
                    ' AcceptChanges, so this count can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_SELDALIXGenerateTrnClientAvailableHoldingRow
                Get
                    ' Casts the untyped DataRow to the typed row class. The cast holds because
                    ' NewRowFromBuilder creates every row of this table. An index outside 0 to
                    ' Count-1 throws from Rows.
                    Return CType(Me.Rows(index),sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below mirror the base DataTable row events. Each is raised
            ''' from its On... override after the base handler, and carries the row already cast to
            ''' the typed class together with the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_SELDALIXGenerateTrnClientAvailableHoldingRowChanging As sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_SELDALIXGenerateTrnClientAvailableHoldingRowChanged As sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeleting As sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeleted As sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_SELDALIXGenerateTrnClientAvailableHoldingRow(ByVal row As sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
                ' Attaches a row the caller built, usually with
                ' Newsp_SELDALIXGenerateTrnClientAvailableHoldingRow. A row that belongs to
                ' another table, or that is already in this one, is rejected by
                ' DataRowCollection.Add.
                Me.Rows.Add(row)
            End Sub
            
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
                ' Takes a detached typed row from NewRow, which routes through NewRowFromBuilder,
                ' so the cast cannot fail.
                Dim rowsp_SELDALIXGenerateTrnClientAvailableHoldingRow As sp_SELDALIXGenerateTrnClientAvailableHoldingRow = CType(Me.NewRow,sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
                ' The array order must match the order in which InitClass adds the columns,
                ' because ItemArray assigns values by position. Moving a parameter or a column
                ' without moving the other would write, for example, average_nav into unit.
                Dim columnValuesArray() As Object = New Object() {client_code, branch, fund_id, dividend_instruction, payment_mode_code, portfolio_code, unit, average_nav, m_average_nav, total_inv_unit, total_inv_amount, m_total_inv_amount, fund_sub_acc, created_by, created_at, created_ip, updated_by, updated_at, updated_ip, parcel_id}
                ' The values are set while the row is still detached, which is the only state in
                ' which the ReadOnly columns such as created_at and updated_by accept values.
                ' Length and type checks fire here, so a 16-character client_code throws before
                ' the row ever reaches the table.
                rowsp_SELDALIXGenerateTrnClientAvailableHoldingRow.ItemArray = columnValuesArray
                ' The row is added only after it is filled, so the non-null checks on client_code,
                ' fund_id, unit, total_inv_unit, total_inv_amount, m_total_inv_amount and
                ' parcel_id run against complete data. RowChanging and RowChanged fire here with
                ' the Add action.
                Me.Rows.Add(rowsp_SELDALIXGenerateTrnClientAvailableHoldingRow)
                ' Returns the row now attached to the table, so the caller can read back the
                ' values or change the non-ReadOnly columns.
                Return rowsp_SELDALIXGenerateTrnClientAvailableHoldingRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' MyBase.Clone creates the new table through CreateInstance and copies the schema,
                ' but not the rows, into it.
                Dim cln As sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable = CType(MyBase.Clone,sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable)
                ' Without this call, the column fields of the clone would stay Nothing, because
                ' they are not copied by the base Clone. Every column property on the clone would
                ' then return Nothing.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base DataTable calls this whenever it needs a fresh table of the same kind,
                ' as in Clone, so the copy is of this typed class rather than a plain DataTable.
                Return New sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name in a table whose schema already exists, such as a
                ' clone. A name that is absent leaves its field as Nothing rather than throwing.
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
                ' Each column is created and added in the same order as the Add overload's value
                ' array. MappingType.Element makes each one serialize as a child element in XML.
                Me.columnclient_code = New System.Data.DataColumn("client_code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnclient_code)
                Me.columnbranch = New System.Data.DataColumn("branch", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbranch)
                Me.columnfund_id = New System.Data.DataColumn("fund_id", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfund_id)
                Me.columndividend_instruction = New System.Data.DataColumn("dividend_instruction", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndividend_instruction)
                Me.columnpayment_mode_code = New System.Data.DataColumn("payment_mode_code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnpayment_mode_code)
                Me.columnportfolio_code = New System.Data.DataColumn("portfolio_code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnportfolio_code)
                Me.columnunit = New System.Data.DataColumn("unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnunit)
                Me.columnaverage_nav = New System.Data.DataColumn("average_nav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnaverage_nav)
                Me.columnm_average_nav = New System.Data.DataColumn("m_average_nav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_average_nav)
                Me.columntotal_inv_unit = New System.Data.DataColumn("total_inv_unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columntotal_inv_unit)
                Me.columntotal_inv_amount = New System.Data.DataColumn("total_inv_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columntotal_inv_amount)
                Me.columnm_total_inv_amount = New System.Data.DataColumn("m_total_inv_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_total_inv_amount)
                Me.columnfund_sub_acc = New System.Data.DataColumn("fund_sub_acc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfund_sub_acc)
                Me.columncreated_by = New System.Data.DataColumn("created_by", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncreated_by)
                Me.columncreated_at = New System.Data.DataColumn("created_at", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncreated_at)
                Me.columncreated_ip = New System.Data.DataColumn("created_ip", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncreated_ip)
                Me.columnupdated_by = New System.Data.DataColumn("updated_by", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnupdated_by)
                Me.columnupdated_at = New System.Data.DataColumn("updated_at", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnupdated_at)
                Me.columnupdated_ip = New System.Data.DataColumn("updated_ip", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnupdated_ip)
                Me.columnparcel_id = New System.Data.DataColumn("parcel_id", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnparcel_id)
                ' Constraints are applied after all columns exist. AllowDBNull false is checked
                ' when a row is added or ended, and MaxLength is checked whenever a string value
                ' is set.
                Me.columnclient_code.AllowDBNull = false
                Me.columnclient_code.MaxLength = 15
                Me.columnbranch.MaxLength = 50
                Me.columnfund_id.AllowDBNull = false
                Me.columnfund_id.MaxLength = 50
                ' Every column marked ReadOnly below can be written only while a row is detached.
                ' Once the row is in the table, any assignment to such a column throws, so these
                ' columns can be filled only through the Add overload or by setting values before
                ' calling Rows.Add.
                Me.columndividend_instruction.ReadOnly = true
                Me.columndividend_instruction.MaxLength = 1
                Me.columnpayment_mode_code.ReadOnly = true
                Me.columnpayment_mode_code.MaxLength = 10
                Me.columnportfolio_code.ReadOnly = true
                Me.columnportfolio_code.MaxLength = 1
                ' unit, total_inv_unit, total_inv_amount and m_total_inv_amount have no MaxLength,
                ' since it applies only to string columns. Only AllowDBNull governs them.
                Me.columnunit.AllowDBNull = false
                Me.columnaverage_nav.ReadOnly = true
                Me.columnm_average_nav.ReadOnly = true
                Me.columntotal_inv_unit.AllowDBNull = false
                Me.columntotal_inv_amount.AllowDBNull = false
                Me.columnm_total_inv_amount.AllowDBNull = false
                Me.columnfund_sub_acc.ReadOnly = true
                Me.columnfund_sub_acc.MaxLength = 1
                Me.columncreated_by.ReadOnly = true
                ' created_by and created_ip allow two characters, while updated_by, updated_at and
                ' updated_ip allow one. For example, a three-character created_by throws when it
                ' is set.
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
                ' parcel_id is the widest string column, at 100 characters, and must be present on
                ' every row.
                Me.columnparcel_id.AllowDBNull = false
                Me.columnparcel_id.MaxLength = 100
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_SELDALIXGenerateTrnClientAvailableHoldingRow() As sp_SELDALIXGenerateTrnClientAvailableHoldingRow
                ' Returns a detached row with every column at its default. The caller fills it,
                ' ReadOnly columns included, and then passes it to
                ' Addsp_SELDALIXGenerateTrnClientAvailableHoldingRow.
                Return CType(Me.NewRow,sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' NewRow calls this, and so does the loading of rows by a DataAdapter or from XML.
                ' That is why every row in the table is of the typed row class.
                Return New sp_SELDALIXGenerateTrnClientAvailableHoldingRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base DataTable which row class to expect, for example when it builds
                ' arrays of rows.
                Return GetType(sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so handlers of the base RowChanged event see the
                ' change before handlers of the typed event.
                MyBase.OnRowChanged(e)
                ' The hidden delegate field behind the event is checked before the typed
                ' event-args object is built, so nothing is allocated when no handler is attached.
                If (Not (Me.sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_SELDALIXGenerateTrnClientAvailableHoldingRowChanged(Me, New sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientAvailableHoldingRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' A typed Changing handler can throw to cancel the change, just as a base
                ' RowChanging handler can. Any exception it throws propagates to the code that set
                ' the value or added the row.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_SELDALIXGenerateTrnClientAvailableHoldingRowChanging(Me, New sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientAvailableHoldingRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised after a row is marked Deleted. At that point its current values can no
                ' longer be read through the typed properties, only its original version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeleted(Me, New sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientAvailableHoldingRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised before the row is marked Deleted, so handlers can still read its current
                ' values here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeleting(Me, New sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientAvailableHoldingRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_SELDALIXGenerateTrnClientAvailableHoldingRow(ByVal row As sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
                ' Rows.Remove detaches the row outright instead of marking it Deleted as
                ' row.Delete does. The table then keeps no record of the row for a later update to
                ' act on, and Count drops at once.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
