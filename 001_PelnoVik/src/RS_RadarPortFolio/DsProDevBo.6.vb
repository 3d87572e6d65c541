' Extends a strongly typed DataSet table with row creation, cloning and column binding.
' AddspGenDerEventRow turns a fixed positional list of typed values into a new row and appends it
' to the table. Clone and CreateInstance let the base DataTable copy the schema into a new
' instance of this same table type. InitVars is the shared step that points each cached column
' field at the column of the same name. Clone runs InitVars on the copy, so the copy's typed
' fields refer to its own columns rather than to the source table's.
Namespace RS_RadarPortFolio
Partial Public Class DsProDevBo
    Inherits DataSet
    
    Partial Public Class spGenDerEventDataTable
        Inherits TypedTableBase(Of spGenDerEventRow)
        
        ''' <summary>
        ''' Builds and appends a row in one call. The parameters follow the table's column order
        ''' exactly: SelectRow fills position 0, StatusDesc position 1, and so on to MaxKODate in
        ''' the last position. Adding, removing or reordering a column therefore means changing this
        ''' parameter list and the array below together. Date, numeric and Boolean parameters cannot
        ''' carry Nothing in a useful way: a Date passed as Nothing arrives as Date.MinValue, so
        ''' this method cannot leave such a column as DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddspGenDerEventRow(ByVal SelectRow As Boolean, ByVal StatusDesc As String, ByVal ActualStatusDesc As String, ByVal StatusFlag As String, ByVal ActualStatusFlag As String, ByVal GrpType As String, ByVal qMasterID As String, ByVal qEventID As String, ByVal PeriodNo As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal InitialStartDate As Date, ByVal SettlementDate As Date, ByVal TradingDays As Integer, ByVal PurchaseDate As Date, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qProductType As String, ByVal LCD As Date, ByVal NCD As Date, ByVal MaturityDate As Date, ByVal AccruedInterestSC As Decimal, ByVal PurchaseYTM As Double, ByVal iMultiEvtFlag As Integer, ByVal qAgentCode As String, ByVal StockName As String, ByVal StockCurrency As String, ByVal StockDescription As String, ByVal qCountryID As String, ByVal qDerType As String, ByVal qCPCode As String, ByVal qIssuerCode As String, ByVal GuaranteedEndDate As Date, ByVal fIntRate As Double, ByVal fPriceMultiple As Double, ByVal DerDescription As String, ByVal vaOptType_PutCall As String, ByVal qUnderlyingCode As String, ByVal UnderlyingName As String, ByVal iContractMultiple As Integer, ByVal GearingRatio As Integer, ByVal UnderlyingCurrency As String, ByVal iContractRndOption As Integer, ByVal iContractRndDecimal As Integer, ByVal ExRateSCUC As Double, ByVal KOObservation As String, ByVal KIObservation As String, ByVal U_PriceDate As Date, ByVal U_Price As Double, ByVal FundName As String, ByVal ParcelID As String, ByVal DaysToMaturity As Integer, ByVal DaysToNCD As Integer, ByVal StrikePrice As Double, ByVal KOPrice As Double, ByVal KIPrice As Double, ByVal SpotPrice As Double, ByVal MasterPeriodNo As Integer, ByVal AccuDecu_LNBD As Integer,  _
                    ByVal AccuDecu_NBD As Integer, ByVal AccuDecu_GBD As Integer, ByVal UL_Unit As Double, ByVal UL_UnitRnd As Double, ByVal UL_MTMGL As Decimal, ByVal LstObsDate As Date, ByVal UnderlyingOthCode As String, ByVal AgentName As String, ByVal qCompanyID As String, ByVal EarliestKODate As Date, ByVal EarliestKOPeriodNo As Integer, ByVal SumAccuDecu_LNBD As Integer, ByVal SumAccuDecu_NBD As Integer, ByVal SumAccDecu_GBD As Integer, ByVal EarliestKOPrice As Double, ByVal EarliestPeriodKOPrice As Double, ByVal TotalBD As Integer, ByVal NoOfUnitToDate As Decimal, ByVal CostToDate As Decimal, ByVal FixingUnit As Decimal, ByVal FixingCost As Decimal, ByVal KnockOut As Integer, ByVal KnockOutStatus As String, ByVal KnockInStatus As String, ByVal RowNum As Long, ByVal Perc_ToKO As Double, ByVal Perc_ToKI As Double, ByVal Perc_ToStrike As Double, ByVal Perc_Perf As Double, ByVal MasterRow As Long, ByVal KIFractionalUnit As Decimal, ByVal KIResidualCash As Decimal, ByVal KIFractionalPrice As Double, ByVal CheckKIData As Integer, ByVal MaxKOPeriodNO As Integer, ByVal MaxKODate As String) As spGenDerEventRow
            ' NewRow creates a detached row that already has the table's schema and default
            ' values. It is not part of Rows until the Add call below, and CType throws if the
            ' table's rows are not of the typed row class.
            Dim rowspGenDerEventRow As spGenDerEventRow = CType(Me.NewRow,spGenDerEventRow)
            ' Array positions map onto column ordinals, not names. Swapping two arguments of the
            ' same type, such as StartDate and EndDate, compiles and runs but stores each value in
            ' the other's column.
            Dim columnValuesArray() As Object = New Object() {SelectRow, StatusDesc, ActualStatusDesc, StatusFlag, ActualStatusFlag, GrpType, qMasterID, qEventID, PeriodNo, StartDate, EndDate, InitialStartDate, SettlementDate, TradingDays, PurchaseDate, UnitFaceValue, CostSC, qFundCode, qStockCode, qProductType, LCD, NCD, MaturityDate, AccruedInterestSC, PurchaseYTM, iMultiEvtFlag, qAgentCode, StockName, StockCurrency, StockDescription, qCountryID, qDerType, qCPCode, qIssuerCode, GuaranteedEndDate, fIntRate, fPriceMultiple, DerDescription, vaOptType_PutCall, qUnderlyingCode, UnderlyingName, iContractMultiple, GearingRatio, UnderlyingCurrency, iContractRndOption, iContractRndDecimal, ExRateSCUC, KOObservation, KIObservation, U_PriceDate, U_Price, FundName, ParcelID, DaysToMaturity, DaysToNCD, StrikePrice, KOPrice, KIPrice, SpotPrice, MasterPeriodNo, AccuDecu_LNBD, AccuDecu_NBD, AccuDecu_GBD, UL_Unit, UL_UnitRnd, UL_MTMGL, LstObsDate, UnderlyingOthCode, AgentName, qCompanyID, EarliestKODate, EarliestKOPeriodNo, SumAccuDecu_LNBD, SumAccuDecu_NBD, SumAccDecu_GBD, EarliestKOPrice, EarliestPeriodKOPrice, TotalBD, NoOfUnitToDate, CostToDate, FixingUnit, FixingCost, KnockOut, KnockOutStatus, KnockInStatus, RowNum, Perc_ToKO, Perc_ToKI, Perc_ToStrike, Perc_Perf, MasterRow, KIFractionalUnit, KIResidualCash, KIFractionalPrice, CheckKIData, MaxKOPeriodNO, MaxKODate}
            ' ItemArray converts each element to its column's type, and an element left as Nothing
            ' keeps that column's default. An array longer than the column count, or a value that
            ' cannot be converted, throws before the row is added.
            rowspGenDerEventRow.ItemArray = columnValuesArray
            ' Adding attaches the row with RowState Added and checks any constraints the table
            ' has, such as non-null or unique columns. A violation throws, and the row stays out
            ' of Rows.
            Me.Rows.Add(rowspGenDerEventRow)
            ' The row is returned so callers can set further fields or keep a typed reference
            ' without searching Rows.
            Return rowspGenDerEventRow
        End Function
        
        ''' <summary>
        ''' Copies structure only, not data, so the clone starts with no rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone creates the new instance through CreateInstance and copies the columns
            ' and constraints into it. As a result the object is this table type, and the cast
            ' holds.
            Dim cln As spGenDerEventDataTable = CType(MyBase.Clone,spGenDerEventDataTable)
            ' The copy's column fields start unset because copying the schema does not touch them.
            ' Without this call, every typed accessor on the clone would dereference Nothing.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this factory whenever it needs a blank table of the same type, as
        ''' in Clone. Returning a plain DataTable here would make the cast in Clone fail.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New spGenDerEventDataTable()
        End Function
        
        ''' <summary>
        ''' Caches each DataColumn in a field so typed row members can reach their columns without a
        ''' name lookup on every access. The lookups are independent of each other, so their order
        ''' does not matter. Each one must run after the columns exist in Columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Looking up Columns by name returns Nothing when no column has that name. A name that
            ' drifts from the schema therefore leaves its field Nothing without any error, and the
            ' failure appears only later, when that field is used.
            Me.columnSelectRow = MyBase.Columns("SelectRow")
            Me.columnStatusDesc = MyBase.Columns("StatusDesc")
            Me.columnActualStatusDesc = MyBase.Columns("ActualStatusDesc")
            Me.columnStatusFlag = MyBase.Columns("StatusFlag")
            Me.columnActualStatusFlag = MyBase.Columns("ActualStatusFlag")
            Me.columnGrpType = MyBase.Columns("GrpType")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqEventID = MyBase.Columns("qEventID")
            Me.columnPeriodNo = MyBase.Columns("PeriodNo")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEndDate = MyBase.Columns("EndDate")
            Me.columnInitialStartDate = MyBase.Columns("InitialStartDate")
            Me.columnSettlementDate = MyBase.Columns("SettlementDate")
            Me.columnTradingDays = MyBase.Columns("TradingDays")
            Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnCostSC = MyBase.Columns("CostSC")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnLCD = MyBase.Columns("LCD")
            Me.columnNCD = MyBase.Columns("NCD")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnAccruedInterestSC = MyBase.Columns("AccruedInterestSC")
            Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
            Me.columniMultiEvtFlag = MyBase.Columns("iMultiEvtFlag")
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnStockDescription = MyBase.Columns("StockDescription")
            Me.columnqCountryID = MyBase.Columns("qCountryID")
            Me.columnqDerType = MyBase.Columns("qDerType")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
            Me.columnGuaranteedEndDate = MyBase.Columns("GuaranteedEndDate")
            Me.columnfIntRate = MyBase.Columns("fIntRate")
            Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
            Me.columnDerDescription = MyBase.Columns("DerDescription")
            Me.columnvaOptType_PutCall = MyBase.Columns("vaOptType_PutCall")
            Me.columnqUnderlyingCode = MyBase.Columns("qUnderlyingCode")
            Me.columnUnderlyingName = MyBase.Columns("UnderlyingName")
            Me.columniContractMultiple = MyBase.Columns("iContractMultiple")
            Me.columnGearingRatio = MyBase.Columns("GearingRatio")
            Me.columnUnderlyingCurrency = MyBase.Columns("UnderlyingCurrency")
            Me.columniContractRndOption = MyBase.Columns("iContractRndOption")
            Me.columniContractRndDecimal = MyBase.Columns("iContractRndDecimal")
            Me.columnExRateSCUC = MyBase.Columns("ExRateSCUC")
            Me.columnKOObservation = MyBase.Columns("KOObservation")
            Me.columnKIObservation = MyBase.Columns("KIObservation")
            Me.columnU_PriceDate = MyBase.Columns("U_PriceDate")
            Me.columnU_Price = MyBase.Columns("U_Price")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnParcelID = MyBase.Columns("ParcelID")
            Me.columnDaysToMaturity = MyBase.Columns("DaysToMaturity")
            Me.columnDaysToNCD = MyBase.Columns("DaysToNCD")
            Me.columnStrikePrice = MyBase.Columns("StrikePrice")
            Me.columnKOPrice = MyBase.Columns("KOPrice")
            Me.columnKIPrice = MyBase.Columns("KIPrice")
            Me.columnSpotPrice = MyBase.Columns("SpotPrice")
            Me.columnMasterPeriodNo = MyBase.Columns("MasterPeriodNo")
            Me.columnAccuDecu_LNBD = MyBase.Columns("AccuDecu_LNBD")
            Me.columnAccuDecu_NBD = MyBase.Columns("AccuDecu_NBD")
            Me.columnAccuDecu_GBD = MyBase.Columns("AccuDecu_GBD")
            Me.columnUL_Unit = MyBase.Columns("UL_Unit")
            Me.columnUL_UnitRnd = MyBase.Columns("UL_UnitRnd")
            Me.columnUL_MTMGL = MyBase.Columns("UL_MTMGL")
            Me.columnLstObsDate = MyBase.Columns("LstObsDate")
            Me.columnUnderlyingOthCode = MyBase.Columns("UnderlyingOthCode")
            Me.columnAgentName = MyBase.Columns("AgentName")
            Me.columnqCompanyID = MyBase.Columns("qCompanyID")
            Me.columnEarliestKODate = MyBase.Columns("EarliestKODate")
            Me.columnEarliestKOPeriodNo = MyBase.Columns("EarliestKOPeriodNo")
            Me.columnSumAccuDecu_LNBD = MyBase.Columns("SumAccuDecu_LNBD")
            Me.columnSumAccuDecu_NBD = MyBase.Columns("SumAccuDecu_NBD")
            Me.columnSumAccDecu_GBD = MyBase.Columns("SumAccDecu_GBD")
            Me.columnEarliestKOPrice = MyBase.Columns("EarliestKOPrice")
            Me.columnEarliestPeriodKOPrice = MyBase.Columns("EarliestPeriodKOPrice")
            Me.columnTotalBD = MyBase.Columns("TotalBD")
            Me.columnNoOfUnitToDate = MyBase.Columns("NoOfUnitToDate")
            Me.columnCostToDate = MyBase.Columns("CostToDate")
            Me.columnFixingUnit = MyBase.Columns("FixingUnit")
            Me.columnFixingCost = MyBase.Columns("FixingCost")
            Me.columnKnockOut = MyBase.Columns("KnockOut")
            Me.columnKnockOutStatus = MyBase.Columns("KnockOutStatus")
            Me.columnKnockInStatus = MyBase.Columns("KnockInStatus")
            Me.columnRowNum = MyBase.Columns("RowNum")
            Me.columnPerc_ToKO = MyBase.Columns("Perc_ToKO")
            Me.columnPerc_ToKI = MyBase.Columns("Perc_ToKI")
            Me.columnPerc_ToStrike = MyBase.Columns("Perc_ToStrike")
            Me.columnPerc_Perf = MyBase.Columns("Perc_Perf")
            Me.columnMasterRow = MyBase.Columns("MasterRow")
            Me.columnKIFractionalUnit = MyBase.Columns("KIFractionalUnit")
            Me.columnKIResidualCash = MyBase.Columns("KIResidualCash")
            Me.columnKIFractionalPrice = MyBase.Columns("KIFractionalPrice")
            Me.columnCheckKIData = MyBase.Columns("CheckKIData")
            Me.columnMaxKOPeriodNO = MyBase.Columns("MaxKOPeriodNO")
            ' Each string must match the column name as stored, including its exact spelling, such
            ' as MaxKOPeriodNO and SumAccDecu_GBD above. Renaming a column means changing the
            ' field, this string and the matching parameter of AddspGenDerEventRow together.
            Me.columnMaxKODate = MyBase.Columns("MaxKODate")
        End Sub
        
    End Class
    
End Class
End Namespace
