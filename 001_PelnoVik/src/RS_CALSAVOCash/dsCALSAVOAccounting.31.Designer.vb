Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCash
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexFeeAccrualEOMHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexFeeAccrualEOMHstRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexFeeAccrualEOMHstRowChanging As LorvoVexFeeAccrualEOMHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexFeeAccrualEOMHstRowChanged As LorvoVexFeeAccrualEOMHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexFeeAccrualEOMHstRowDeleting As LorvoVexFeeAccrualEOMHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexFeeAccrualEOMHstRowDeleted As LorvoVexFeeAccrualEOMHstRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexFeeAccrualEOMHstRow(ByVal row As LorvoVexFeeAccrualEOMHstRow)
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
            Dim rowLorvoVexFeeAccrualEOMHstRow As LorvoVexFeeAccrualEOMHstRow = CType(Me.NewRow,LorvoVexFeeAccrualEOMHstRow)
            Dim columnValuesArray() As Object = New Object() {EOMDate, qFundCode, FundCurrency, DollarDay, MngFeeRate, MngFeeTaxRate, MngFee, MngFeeTax, TrusteeFeeRate, TrusteeFeeTaxRate, TrusteeFee, TrusteeFeeTax, PerfFeeRate, PerfFeeTaxRate, PerfFee, PerfFeeTax, PerfFeeTotalProfit, PerfFeeHWM, PerfFeeCapMov, PerfFeeLstPostDate, PerfFeeHWMDate, MngFeePayDate, TrusteeFeePayDate, PerfFeePayDate, CalcDate, WDLDate, WDLType, PartialWDLAmt, qAgentCode, KeyInDate, KeyInBy}
            rowLorvoVexFeeAccrualEOMHstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLorvoVexFeeAccrualEOMHstRow)
            Return rowLorvoVexFeeAccrualEOMHstRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByEOMDateqFundCode(ByVal EOMDate As Date, ByVal qFundCode As String) As LorvoVexFeeAccrualEOMHstRow
            Return CType(Me.Rows.Find(New Object() {EOMDate, qFundCode}),LorvoVexFeeAccrualEOMHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LorvoVexFeeAccrualEOMHstDataTable = CType(MyBase.Clone,LorvoVexFeeAccrualEOMHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LorvoVexFeeAccrualEOMHstDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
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
            Me.columnEOMDate = New Global.System.Data.DataColumn("EOMDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEOMDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnDollarDay = New Global.System.Data.DataColumn("DollarDay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDollarDay)
            Me.columnMngFeeRate = New Global.System.Data.DataColumn("MngFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeRate)
            Me.columnMngFeeTaxRate = New Global.System.Data.DataColumn("MngFeeTaxRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeTaxRate)
            Me.columnMngFee = New Global.System.Data.DataColumn("MngFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFee)
            Me.columnMngFeeTax = New Global.System.Data.DataColumn("MngFeeTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeTax)
            Me.columnTrusteeFeeRate = New Global.System.Data.DataColumn("TrusteeFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeRate)
            Me.columnTrusteeFeeTaxRate = New Global.System.Data.DataColumn("TrusteeFeeTaxRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeTaxRate)
            Me.columnTrusteeFee = New Global.System.Data.DataColumn("TrusteeFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFee)
            Me.columnTrusteeFeeTax = New Global.System.Data.DataColumn("TrusteeFeeTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeTax)
            Me.columnPerfFeeRate = New Global.System.Data.DataColumn("PerfFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeRate)
            Me.columnPerfFeeTaxRate = New Global.System.Data.DataColumn("PerfFeeTaxRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeTaxRate)
            Me.columnPerfFee = New Global.System.Data.DataColumn("PerfFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFee)
            Me.columnPerfFeeTax = New Global.System.Data.DataColumn("PerfFeeTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeTax)
            Me.columnPerfFeeTotalProfit = New Global.System.Data.DataColumn("PerfFeeTotalProfit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeTotalProfit)
            Me.columnPerfFeeHWM = New Global.System.Data.DataColumn("PerfFeeHWM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeHWM)
            Me.columnPerfFeeCapMov = New Global.System.Data.DataColumn("PerfFeeCapMov", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeCapMov)
            Me.columnPerfFeeLstPostDate = New Global.System.Data.DataColumn("PerfFeeLstPostDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeLstPostDate)
            Me.columnPerfFeeHWMDate = New Global.System.Data.DataColumn("PerfFeeHWMDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeeHWMDate)
            Me.columnMngFeePayDate = New Global.System.Data.DataColumn("MngFeePayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeePayDate)
            Me.columnTrusteeFeePayDate = New Global.System.Data.DataColumn("TrusteeFeePayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeePayDate)
            Me.columnPerfFeePayDate = New Global.System.Data.DataColumn("PerfFeePayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfFeePayDate)
            Me.columnCalcDate = New Global.System.Data.DataColumn("CalcDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcDate)
            Me.columnWDLDate = New Global.System.Data.DataColumn("WDLDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWDLDate)
            Me.columnWDLType = New Global.System.Data.DataColumn("WDLType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWDLType)
            Me.columnPartialWDLAmt = New Global.System.Data.DataColumn("PartialWDLAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartialWDLAmt)
            Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEOMDate, Me.columnqFundCode}, true))
            Me.columnEOMDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundCurrency.AllowDBNull = false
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
            Me.columnWDLType.MaxLength = 2
            Me.columnPartialWDLAmt.AllowDBNull = false
            Me.columnqAgentCode.AllowDBNull = false
            Me.columnqAgentCode.MaxLength = 15
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexFeeAccrualEOMHstRow() As LorvoVexFeeAccrualEOMHstRow
            Return CType(Me.NewRow,LorvoVexFeeAccrualEOMHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LorvoVexFeeAccrualEOMHstRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LorvoVexFeeAccrualEOMHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LorvoVexFeeAccrualEOMHstRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualEOMHstRowChanged(Me, New LorvoVexFeeAccrualEOMHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexFeeAccrualEOMHstRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualEOMHstRowChanging(Me, New LorvoVexFeeAccrualEOMHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexFeeAccrualEOMHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualEOMHstRowDeleted(Me, New LorvoVexFeeAccrualEOMHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexFeeAccrualEOMHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualEOMHstRowDeleting(Me, New LorvoVexFeeAccrualEOMHstRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualEOMHstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexFeeAccrualEOMHstRow(ByVal row As LorvoVexFeeAccrualEOMHstRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
