' Holds month-end fee accrual history rows, one per end-of-month date and fund code, in a strongly
' typed DataTable. InitClass builds the 31 columns in a fixed order, marks every one of them
' non-null, sets the string length limits and makes (EOMDate, qFundCode) the primary key. InitVars
' copies the column objects from an existing table into the column fields by name, and Clone
' relies on it so a copy's fields point at the copy's own columns. Rows are created through
' NewRow, filled by position or property and attached with Rows.Add. Lookups go through Rows.Find
' on the two-column key, and each base row event is passed on as a typed event carrying the row
' and its action.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class LorvoVexFeeAccrualEOMHstDataTable
            Inherits TypedTableBase(Of LorvoVexFeeAccrualEOMHstRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging before a proposed add or edit is applied. Handlers get the
            ''' typed row and the DataRowAction, so they can inspect the new values before the
            ''' change takes effect.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualEOMHstRowChanging As LorvoVexFeeAccrualEOMHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged once an add, edit, commit or rollback has been applied to a
            ''' row of this table.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualEOMHstRowChanged As LorvoVexFeeAccrualEOMHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row still holds its current values, before it is
            ''' marked deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualEOMHstRowDeleting As LorvoVexFeeAccrualEOMHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row is marked deleted, so handlers can read its
            ''' values only through DataRowVersion.Original.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualEOMHstRowDeleted As LorvoVexFeeAccrualEOMHstRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexFeeAccrualEOMHstRow(ByVal row As LorvoVexFeeAccrualEOMHstRow)
                ' The row must come from this table's NewRow and must not be attached yet. A row
                ' already in a table raises ArgumentException, a null in any column raises
                ' NoNullAllowedException, and a repeated (EOMDate, qFundCode) pair raises
                ' ConstraintException.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexFeeAccrualEOMHstRow( _
                        ByVal EOMDate As Date,  _
                        ByVal qFundCode As String,  _
                        ByVal FundCurrency As String,  _
                        ByVal DollarDay As Decimal,  _
                        ByVal MngFeeRate As Double,  _
                        ByVal MngFeeTaxRate As Double,  _
                        ByVal MngFee As Decimal,  _
                        ByVal MngFeeTax As Decimal,  _
                        ByVal TrusteeFeeRate As Double,  _
                        ByVal TrusteeFeeTaxRate As Double,  _
                        ByVal TrusteeFee As Decimal,  _
                        ByVal TrusteeFeeTax As Decimal,  _
                        ByVal PerfFeeRate As Double,  _
                        ByVal PerfFeeTaxRate As Double,  _
                        ByVal PerfFee As Decimal,  _
                        ByVal PerfFeeTax As Decimal,  _
                        ByVal PerfFeeTotalProfit As Decimal,  _
                        ByVal PerfFeeHWM As Decimal,  _
                        ByVal PerfFeeCapMov As Decimal,  _
                        ByVal PerfFeeLstPostDate As Date,  _
                        ByVal PerfFeeHWMDate As Date,  _
                        ByVal MngFeePayDate As Date,  _
                        ByVal TrusteeFeePayDate As Date,  _
                        ByVal PerfFeePayDate As Date,  _
                        ByVal CalcDate As Date,  _
                        ByVal WDLDate As Date,  _
                        ByVal WDLType As String,  _
                        ByVal PartialWDLAmt As Decimal,  _
                        ByVal qAgentCode As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As LorvoVexFeeAccrualEOMHstRow
                ' The new row is detached at this point. Until Rows.Add below it is not visible to
                ' Find, to enumeration or to the row events.
                Dim rowLorvoVexFeeAccrualEOMHstRow As LorvoVexFeeAccrualEOMHstRow = CType(Me.NewRow,LorvoVexFeeAccrualEOMHstRow)
                ' ItemArray assigns values by position, so element n lands in the column added nth
                ' in InitClass. For example, MngFeeRate is element 4 and fills the fifth column,
                ' MngFeeRate. Neighbouring parameters of the same type, such as MngFee and
                ' MngFeeTax, would be stored in the wrong columns without any error if the two
                ' orders ever drifted apart.
                Dim columnValuesArray() As Object = New Object() {EOMDate, qFundCode, FundCurrency, DollarDay, MngFeeRate, MngFeeTaxRate, MngFee, MngFeeTax, TrusteeFeeRate, TrusteeFeeTaxRate, TrusteeFee, TrusteeFeeTax, PerfFeeRate, PerfFeeTaxRate, PerfFee, PerfFeeTax, PerfFeeTotalProfit, PerfFeeHWM, PerfFeeCapMov, PerfFeeLstPostDate, PerfFeeHWMDate, MngFeePayDate, TrusteeFeePayDate, PerfFeePayDate, CalcDate, WDLDate, WDLType, PartialWDLAmt, qAgentCode, KeyInDate, KeyInBy}
                ' Each value is converted to its column's type here. A string longer than its
                ' column's MaxLength is rejected during this assignment, for example a
                ' four-character FundCurrency against the limit of 3, so the row is never added.
                rowLorvoVexFeeAccrualEOMHstRow.ItemArray = columnValuesArray
                ' The primary key check runs here. A second row for the same end-of-month date and
                ' fund code throws ConstraintException, and the table is left unchanged.
                Me.Rows.Add(rowLorvoVexFeeAccrualEOMHstRow)
                ' Returns the same instance that now sits in the table, so later property sets on
                ' it change the stored row and raise the row events.
                Return rowLorvoVexFeeAccrualEOMHstRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByEOMDateqFundCode(ByVal EOMDate As Date, ByVal qFundCode As String) As LorvoVexFeeAccrualEOMHstRow
                ' Rows.Find searches the primary key set up by the constraint in InitClass, so the
                ' key array must list EOMDate first and qFundCode second. When no row matches,
                ' Find returns Nothing and the CType passes Nothing through. String matching
                ' follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {EOMDate, qFundCode}),LorvoVexFeeAccrualEOMHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema and constraints but no rows. It builds the copy
                ' through CreateInstance, which is why the cast to this typed class succeeds.
                Dim cln As LorvoVexFeeAccrualEOMHstDataTable = CType(MyBase.Clone,LorvoVexFeeAccrualEOMHstDataTable)
                ' Without this call the copy's column fields would not point at the copy's own
                ' DataColumn objects. InitVars finds them by name on the clone.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Base operations that need a fresh table of the same kind, such as Clone and
                ' Copy, come through here, so they produce this typed class rather than a plain
                ' DataTable.
                Return New LorvoVexFeeAccrualEOMHstDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name, and DataColumnCollection returns Nothing for a
                ' name it does not hold. A column renamed in InitClass but not here would leave
                ' its field Nothing, and code that uses that field would then fail.
                Me.columnEOMDate = MyBase.Columns("EOMDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnDollarDay = MyBase.Columns("DollarDay")
                Me.columnMngFeeRate = MyBase.Columns("MngFeeRate")
                Me.columnMngFeeTaxRate = MyBase.Columns("MngFeeTaxRate")
                Me.columnMngFee = MyBase.Columns("MngFee")
                Me.columnMngFeeTax = MyBase.Columns("MngFeeTax")
                Me.columnTrusteeFeeRate = MyBase.Columns("TrusteeFeeRate")
                Me.columnTrusteeFeeTaxRate = MyBase.Columns("TrusteeFeeTaxRate")
                Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
                Me.columnTrusteeFeeTax = MyBase.Columns("TrusteeFeeTax")
                Me.columnPerfFeeRate = MyBase.Columns("PerfFeeRate")
                Me.columnPerfFeeTaxRate = MyBase.Columns("PerfFeeTaxRate")
                Me.columnPerfFee = MyBase.Columns("PerfFee")
                Me.columnPerfFeeTax = MyBase.Columns("PerfFeeTax")
                Me.columnPerfFeeTotalProfit = MyBase.Columns("PerfFeeTotalProfit")
                Me.columnPerfFeeHWM = MyBase.Columns("PerfFeeHWM")
                Me.columnPerfFeeCapMov = MyBase.Columns("PerfFeeCapMov")
                Me.columnPerfFeeLstPostDate = MyBase.Columns("PerfFeeLstPostDate")
                Me.columnPerfFeeHWMDate = MyBase.Columns("PerfFeeHWMDate")
                Me.columnMngFeePayDate = MyBase.Columns("MngFeePayDate")
                Me.columnTrusteeFeePayDate = MyBase.Columns("TrusteeFeePayDate")
                Me.columnPerfFeePayDate = MyBase.Columns("PerfFeePayDate")
                Me.columnCalcDate = MyBase.Columns("CalcDate")
                Me.columnWDLDate = MyBase.Columns("WDLDate")
                Me.columnWDLType = MyBase.Columns("WDLType")
                Me.columnPartialWDLAmt = MyBase.Columns("PartialWDLAmt")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Add calls fixes each column's ordinal. The value array in
                ' AddLorvoVexFeeAccrualEOMHstRow and any ItemArray read elsewhere rely on that order.
                Me.columnEOMDate = New DataColumn("EOMDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEOMDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnDollarDay = New DataColumn("DollarDay", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDollarDay)
                Me.columnMngFeeRate = New DataColumn("MngFeeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFeeRate)
                Me.columnMngFeeTaxRate = New DataColumn("MngFeeTaxRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFeeTaxRate)
                Me.columnMngFee = New DataColumn("MngFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFee)
                Me.columnMngFeeTax = New DataColumn("MngFeeTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFeeTax)
                Me.columnTrusteeFeeRate = New DataColumn("TrusteeFeeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFeeRate)
                Me.columnTrusteeFeeTaxRate = New DataColumn("TrusteeFeeTaxRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFeeTaxRate)
                Me.columnTrusteeFee = New DataColumn("TrusteeFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFee)
                Me.columnTrusteeFeeTax = New DataColumn("TrusteeFeeTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFeeTax)
                Me.columnPerfFeeRate = New DataColumn("PerfFeeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeRate)
                Me.columnPerfFeeTaxRate = New DataColumn("PerfFeeTaxRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeTaxRate)
                Me.columnPerfFee = New DataColumn("PerfFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFee)
                Me.columnPerfFeeTax = New DataColumn("PerfFeeTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeTax)
                Me.columnPerfFeeTotalProfit = New DataColumn("PerfFeeTotalProfit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeTotalProfit)
                Me.columnPerfFeeHWM = New DataColumn("PerfFeeHWM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeHWM)
                Me.columnPerfFeeCapMov = New DataColumn("PerfFeeCapMov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeCapMov)
                Me.columnPerfFeeLstPostDate = New DataColumn("PerfFeeLstPostDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeLstPostDate)
                Me.columnPerfFeeHWMDate = New DataColumn("PerfFeeHWMDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeHWMDate)
                Me.columnMngFeePayDate = New DataColumn("MngFeePayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFeePayDate)
                Me.columnTrusteeFeePayDate = New DataColumn("TrusteeFeePayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFeePayDate)
                Me.columnPerfFeePayDate = New DataColumn("PerfFeePayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeePayDate)
                Me.columnCalcDate = New DataColumn("CalcDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCalcDate)
                Me.columnWDLDate = New DataColumn("WDLDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWDLDate)
                Me.columnWDLType = New DataColumn("WDLType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWDLType)
                Me.columnPartialWDLAmt = New DataColumn("PartialWDLAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPartialWDLAmt)
                Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The last argument makes this unique constraint the table's primary key, which is
                ' what FindByEOMDateqFundCode searches. Only the pair has to be unique: two funds
                ' can share the same EOMDate, and one fund can appear once for each EOMDate.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnEOMDate, Me.columnqFundCode}, true))
                ' AllowDBNull is set to false for every one of the 31 columns, so a row must have
                ' a value in each column before Rows.Add accepts it.
                Me.columnEOMDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' Fund codes are limited to 15 characters, and a longer string is rejected when it
                ' is assigned to the column.
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundCurrency.AllowDBNull = false
                ' FundCurrency holds at most 3 characters.
                Me.columnFundCurrency.MaxLength = 3
                Me.columnDollarDay.AllowDBNull = false
                Me.columnMngFeeRate.AllowDBNull = false
                Me.columnMngFeeTaxRate.AllowDBNull = false
                Me.columnMngFee.AllowDBNull = false
                Me.columnMngFeeTax.AllowDBNull = false
                Me.columnTrusteeFeeRate.AllowDBNull = false
                Me.columnTrusteeFeeTaxRate.AllowDBNull = false
                Me.columnTrusteeFee.AllowDBNull = false
                Me.columnTrusteeFeeTax.AllowDBNull = false
                Me.columnPerfFeeRate.AllowDBNull = false
                Me.columnPerfFeeTaxRate.AllowDBNull = false
                Me.columnPerfFee.AllowDBNull = false
                Me.columnPerfFeeTax.AllowDBNull = false
                Me.columnPerfFeeTotalProfit.AllowDBNull = false
                Me.columnPerfFeeHWM.AllowDBNull = false
                Me.columnPerfFeeCapMov.AllowDBNull = false
                Me.columnPerfFeeLstPostDate.AllowDBNull = false
                Me.columnPerfFeeHWMDate.AllowDBNull = false
                Me.columnMngFeePayDate.AllowDBNull = false
                Me.columnTrusteeFeePayDate.AllowDBNull = false
                Me.columnPerfFeePayDate.AllowDBNull = false
                Me.columnCalcDate.AllowDBNull = false
                Me.columnWDLDate.AllowDBNull = false
                Me.columnWDLType.AllowDBNull = false
                ' WDLType holds at most 2 characters.
                Me.columnWDLType.MaxLength = 2
                Me.columnPartialWDLAmt.AllowDBNull = false
                Me.columnqAgentCode.AllowDBNull = false
                ' Agent codes share the 15-character limit used for fund codes.
                Me.columnqAgentCode.MaxLength = 15
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy allows up to 50 characters, the widest text column in the table.
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexFeeAccrualEOMHstRow() As LorvoVexFeeAccrualEOMHstRow
                ' Returns a detached row with no values set in the non-null columns. The caller
                ' must fill every column before passing the row to the single-argument
                ' AddLorvoVexFeeAccrualEOMHstRow, or Rows.Add rejects it.
                Return CType(Me.NewRow,LorvoVexFeeAccrualEOMHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow comes through here, which is why the CType in NewLorvoVexFeeAccrualEOMHstRow
                ' and in the Add overload always succeeds.
                Return New LorvoVexFeeAccrualEOMHstRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base DataTable uses this type when it builds row arrays, for example the
                ' results of Select, so those arrays hold LorvoVexFeeAccrualEOMHstRow elements.
                Return GetType(LorvoVexFeeAccrualEOMHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so handlers attached to the untyped RowChanged event
                ' run before the typed event below.
                MyBase.OnRowChanged(e)
                ' The check reads the hidden backing field of the event. It only skips building
                ' the event arguments when nobody has subscribed, because RaiseEvent already does
                ' nothing without handlers.
                If (Not (Me.LorvoVexFeeAccrualEOMHstRowChangedEvent) Is Nothing) Then
                    ' The CType cannot fail, because every row in this table is created through
                    ' NewRowFromBuilder. e.Action tells handlers whether the row was added,
                    ' changed, committed or rolled back.
                    RaiseEvent LorvoVexFeeAccrualEOMHstRowChanged(Me, New LorvoVexFeeAccrualEOMHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' This runs before the proposed values are applied. An exception thrown by a
                ' handler of either event propagates out of the assignment or Add that caused it.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexFeeAccrualEOMHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualEOMHstRowChanging(Me, New LorvoVexFeeAccrualEOMHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time this runs the row's RowState is Deleted, or Detached if it had only
                ' been added and never accepted. Reading its current values then throws, so
                ' handlers must ask for DataRowVersion.Original.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexFeeAccrualEOMHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualEOMHstRowDeleted(Me, New LorvoVexFeeAccrualEOMHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before the row is marked deleted, so its current values can still be read
                ' here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexFeeAccrualEOMHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualEOMHstRowDeleting(Me, New LorvoVexFeeAccrualEOMHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexFeeAccrualEOMHstRow(ByVal row As LorvoVexFeeAccrualEOMHstRow)
                ' Rows.Remove detaches the row at once, which differs from calling Delete on the
                ' row. A removed row is gone from the table with no Deleted state, so a later
                ' adapter update has no delete to send for it. A row that is not in this table
                ' raises ArgumentException.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
