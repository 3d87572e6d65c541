Option Strict Off
Option Explicit On

Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
        
        Private columnclient_code As Global.System.Data.DataColumn
        
        Private columnbranch As Global.System.Data.DataColumn
        
        Private columnfund_id As Global.System.Data.DataColumn
        
        Private columndividend_instruction As Global.System.Data.DataColumn
        
        Private columnpayment_mode_code As Global.System.Data.DataColumn
        
        Private columnportfolio_code As Global.System.Data.DataColumn
        
        Private columnunit As Global.System.Data.DataColumn
        
        Private columnaverage_nav As Global.System.Data.DataColumn
        
        Private columnm_average_nav As Global.System.Data.DataColumn
        
        Private columntotal_inv_unit As Global.System.Data.DataColumn
        
        Private columntotal_inv_amount As Global.System.Data.DataColumn
        
        Private columnm_total_inv_amount As Global.System.Data.DataColumn
        
        Private columnfund_sub_acc As Global.System.Data.DataColumn
        
        Private columncreated_by As Global.System.Data.DataColumn
        
        Private columncreated_at As Global.System.Data.DataColumn
        
        Private columncreated_ip As Global.System.Data.DataColumn
        
        Private columnupdated_by As Global.System.Data.DataColumn
        
        Private columnupdated_at As Global.System.Data.DataColumn
        
        Private columnupdated_ip As Global.System.Data.DataColumn
        
        Private columnparcel_id As Global.System.Data.DataColumn
        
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
                Return Me.columnunit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property average_navColumn() As Global.System.Data.DataColumn
            Get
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
                Return Me.columnparcel_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_SELDALIXGenerateTrnClientAvailableHoldingRow
            Get
                Return CType(Me.Rows(index),sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_SELDALIXGenerateTrnClientAvailableHoldingRowChanging As sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_SELDALIXGenerateTrnClientAvailableHoldingRowChanged As sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeleting As sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeleted As sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_SELDALIXGenerateTrnClientAvailableHoldingRow(ByVal row As sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            Dim rowsp_SELDALIXGenerateTrnClientAvailableHoldingRow As sp_SELDALIXGenerateTrnClientAvailableHoldingRow = CType(Me.NewRow,sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
            Dim columnValuesArray() As Object = New Object() {client_code, branch, fund_id, dividend_instruction, payment_mode_code, portfolio_code, unit, average_nav, m_average_nav, total_inv_unit, total_inv_amount, m_total_inv_amount, fund_sub_acc, created_by, created_at, created_ip, updated_by, updated_at, updated_ip, parcel_id}
            rowsp_SELDALIXGenerateTrnClientAvailableHoldingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_SELDALIXGenerateTrnClientAvailableHoldingRow)
            Return rowsp_SELDALIXGenerateTrnClientAvailableHoldingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable = CType(MyBase.Clone,sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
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
            Me.columnclient_code.AllowDBNull = false
            Me.columnclient_code.MaxLength = 15
            Me.columnbranch.MaxLength = 50
            Me.columnfund_id.AllowDBNull = false
            Me.columnfund_id.MaxLength = 50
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_SELDALIXGenerateTrnClientAvailableHoldingRow() As sp_SELDALIXGenerateTrnClientAvailableHoldingRow
            Return CType(Me.NewRow,sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_SELDALIXGenerateTrnClientAvailableHoldingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_SELDALIXGenerateTrnClientAvailableHoldingRowChanged(Me, New sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientAvailableHoldingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_SELDALIXGenerateTrnClientAvailableHoldingRowChanging(Me, New sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientAvailableHoldingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeleted(Me, New sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientAvailableHoldingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_SELDALIXGenerateTrnClientAvailableHoldingRowDeleting(Me, New sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent(CType(e.Row,sp_SELDALIXGenerateTrnClientAvailableHoldingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_SELDALIXGenerateTrnClientAvailableHoldingRow(ByVal row As sp_SELDALIXGenerateTrnClientAvailableHoldingRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
