' Builds, copies and rebinds a strongly typed table nested in the DsProDevBo data set, where each
' row holds one spGenDerEvent record. AddspGenDerEventRow turns a long positional parameter list
' into a detached row, fills it through ItemArray and appends it, so the column order is the
' contract between that array and the table's schema. Clone and CreateInstance work with the base
' DataTable copy logic so a copy comes back as this typed class, and InitVars then points the
' typed column fields at that table's own columns by name. A column that is added, removed,
' reordered or renamed has to be changed in the parameter list, the value array and the lookups
' together.
Imports System.Xml.Serialization

Namespace RS_RadarDerivative
    
    Partial Public Class DsProDevBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spGenDerEventDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGenDerEventRow)
            
            ''' <summary>
            ''' Creates one row from the arguments and appends it to this table, returning the
            ''' attached row. Values are matched to columns purely by position: SelectRow lands in
            ''' the first column, StatusDesc in the second, and so on down to MaxKODate in the last.
            ''' Swapping two arguments of the same type, such as StartDate and EndDate, compiles and
            ''' runs but silently stores each date in the other's column. The value-type parameters
            ''' cannot carry DBNull, so a caller that needs a null in one of those columns has to
            ''' set it on the returned row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddspGenDerEventRow( _
                        ByVal SelectRow As Boolean,  _
                        ByVal StatusDesc As String,  _
                        ByVal ActualStatusDesc As String,  _
                        ByVal StatusFlag As String,  _
                        ByVal ActualStatusFlag As String,  _
                        ByVal GrpType As String,  _
                        ByVal qMasterID As String,  _
                        ByVal qEventID As String,  _
                        ByVal PeriodNo As Integer,  _
                        ByVal StartDate As Date,  _
                        ByVal EndDate As Date,  _
                        ByVal InitialStartDate As Date,  _
                        ByVal SettlementDate As Date,  _
                        ByVal TradingDays As Integer,  _
                        ByVal PurchaseDate As Date,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal CostSC As Decimal,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal qProductType As String,  _
                        ByVal LCD As Date,  _
                        ByVal NCD As Date,  _
                        ByVal MaturityDate As Date,  _
                        ByVal AccruedInterestSC As Decimal,  _
                        ByVal PurchaseYTM As Double,  _
                        ByVal iMultiEvtFlag As Integer,  _
                        ByVal qAgentCode As String,  _
                        ByVal StockName As String,  _
                        ByVal StockCurrency As String,  _
                        ByVal StockDescription As String,  _
                        ByVal qCountryID As String,  _
                        ByVal qDerType As String,  _
                        ByVal qCPCode As String,  _
                        ByVal qIssuerCode As String,  _
                        ByVal GuaranteedEndDate As Date,  _
                        ByVal fIntRate As Double,  _
                        ByVal fPriceMultiple As Double,  _
                        ByVal DerDescription As String,  _
                        ByVal vaOptType_PutCall As String,  _
                        ByVal qUnderlyingCode As String,  _
                        ByVal UnderlyingName As String,  _
                        ByVal iContractMultiple As Integer,  _
                        ByVal GearingRatio As Integer,  _
                        ByVal UnderlyingCurrency As String,  _
                        ByVal iContractRndOption As Integer,  _
                        ByVal iContractRndDecimal As Integer,  _
                        ByVal ExRateSCUC As Double,  _
                        ByVal KOObservation As String,  _
                        ByVal KIObservation As String,  _
                        ByVal U_PriceDate As Date,  _
                        ByVal U_Price As Double,  _
                        ByVal FundName As String,  _
                        ByVal ParcelID As String,  _
                        ByVal DaysToMaturity As Integer,  _
                        ByVal DaysToNCD As Integer,  _
                        ByVal StrikePrice As Double,  _
                        ByVal KOPrice As Double,  _
                        ByVal KIPrice As Double,  _
                        ByVal SpotPrice As Double,  _
                        ByVal MasterPeriodNo As Integer,  _
                        ByVal AccuDecu_LNBD As Integer,  _
                        ByVal AccuDecu_NBD As Integer,  _
                        ByVal AccuDecu_GBD As Integer,  _
                        ByVal UL_Unit As Double,  _
                        ByVal UL_UnitRnd As Double,  _
                        ByVal UL_MTMGL As Decimal,  _
                        ByVal LstObsDate As Date,  _
                        ByVal UnderlyingOthCode As String,  _
                        ByVal AgentName As String,  _
                        ByVal qCompanyID As String,  _
                        ByVal EarliestKODate As Date,  _
                        ByVal EarliestKOPeriodNo As Integer,  _
                        ByVal SumAccuDecu_LNBD As Integer,  _
                        ByVal SumAccuDecu_NBD As Integer,  _
                        ByVal SumAccDecu_GBD As Integer,  _
                        ByVal EarliestKOPrice As Double,  _
                        ByVal EarliestPeriodKOPrice As Double,  _
                        ByVal TotalBD As Integer,  _
                        ByVal NoOfUnitToDate As Decimal,  _
                        ByVal CostToDate As Decimal,  _
                        ByVal FixingUnit As Decimal,  _
                        ByVal FixingCost As Decimal,  _
                        ByVal KnockOut As Integer,  _
                        ByVal KnockOutStatus As String,  _
                        ByVal KnockInStatus As String,  _
                        ByVal RowNum As Long,  _
                        ByVal Perc_ToKO As Double,  _
                        ByVal Perc_ToKI As Double,  _
                        ByVal Perc_ToStrike As Double,  _
                        ByVal Perc_Perf As Double,  _
                        ByVal MasterRow As Long,  _
                        ByVal KIFractionalUnit As Decimal,  _
                        ByVal KIResidualCash As Decimal,  _
                        ByVal KIFractionalPrice As Double,  _
                        ByVal CheckKIData As Integer,  _
                        ByVal MaxKOPeriodNO As Integer,  _
                        ByVal MaxKODate As String) As spGenDerEventRow
                ' NewRow gives a row with this table's schema that is not yet part of Rows. The
                ' cast only succeeds because this table produces rows of its typed row class.
                Dim rowspGenDerEventRow As spGenDerEventRow = CType(Me.NewRow,spGenDerEventRow)
                ' The array order must match the table's column order exactly. Dates, decimals,
                ' doubles and integers are boxed here and converted to each column's DataType when
                ' assigned. MaxKODate is passed as a String, so its column has to accept a string
                ' value.
                Dim columnValuesArray() As Object = New Object() {SelectRow, StatusDesc, ActualStatusDesc, StatusFlag, ActualStatusFlag, GrpType, qMasterID, qEventID, PeriodNo, StartDate, EndDate, InitialStartDate, SettlementDate, TradingDays, PurchaseDate, UnitFaceValue, CostSC, qFundCode, qStockCode, qProductType, LCD, NCD, MaturityDate, AccruedInterestSC, PurchaseYTM, iMultiEvtFlag, qAgentCode, StockName, StockCurrency, StockDescription, qCountryID, qDerType, qCPCode, qIssuerCode, GuaranteedEndDate, fIntRate, fPriceMultiple, DerDescription, vaOptType_PutCall, qUnderlyingCode, UnderlyingName, iContractMultiple, GearingRatio, UnderlyingCurrency, iContractRndOption, iContractRndDecimal, ExRateSCUC, KOObservation, KIObservation, U_PriceDate, U_Price, FundName, ParcelID, DaysToMaturity, DaysToNCD, StrikePrice, KOPrice, KIPrice, SpotPrice, MasterPeriodNo, AccuDecu_LNBD, AccuDecu_NBD, AccuDecu_GBD, UL_Unit, UL_UnitRnd, UL_MTMGL, LstObsDate, UnderlyingOthCode, AgentName, qCompanyID, EarliestKODate, EarliestKOPeriodNo, SumAccuDecu_LNBD, SumAccuDecu_NBD, SumAccDecu_GBD, EarliestKOPrice, EarliestPeriodKOPrice, TotalBD, NoOfUnitToDate, CostToDate, FixingUnit, FixingCost, KnockOut, KnockOutStatus, KnockInStatus, RowNum, Perc_ToKO, Perc_ToKI, Perc_ToStrike, Perc_Perf, MasterRow, KIFractionalUnit, KIResidualCash, KIFractionalPrice, CheckKIData, MaxKOPeriodNO, MaxKODate}
                ' The ItemArray setter raises an ArgumentException if the array is longer than the
                ' column collection. It throws if a value cannot be converted to its column's
                ' type. A Nothing entry, such as a string argument passed as Nothing, leaves that
                ' column at its default value instead of writing to it.
                rowspGenDerEventRow.ItemArray = columnValuesArray
                ' Adding attaches the row with state Added and enforces any constraints the table
                ' defines. If Add throws, for example on a duplicate key, the row stays detached
                ' and the table is unchanged.
                Me.Rows.Add(rowspGenDerEventRow)
                ' The row is returned so callers can set nulls or further values on it without
                ' looking it up again.
                Return rowspGenDerEventRow
            End Function
            
            ''' <summary>
            ''' Copies the table's structure, not its rows, through the base DataTable clone. That
            ''' clone obtains its new instance from CreateInstance, which is why the cast to the
            ''' typed table holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The cast fails at run time if CreateInstance ever returns a plain DataTable or
                ' another type.
                Dim cln As spGenDerEventDataTable = CType(MyBase.Clone,spGenDerEventDataTable)
                ' Rebinding is needed because the base clone copies columns into new DataColumn
                ' objects. Without it, the clone's typed column fields would not refer to the
                ' clone's own columns, and typed row accessors would read the wrong columns or
                ' fail.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a fresh empty table of the same
            ''' class, as in Clone above. Returning the derived type keeps copies typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spGenDerEventDataTable()
            End Function
            
            ''' <summary>
            ''' Caches each column of the current column collection in its typed field, looking it
            ''' up by name. Call it after the column set has been built or replaced, as Clone does.
            ''' A name that is not present yields Nothing from the lookup rather than an exception,
            ''' so a renamed column shows up later as a null field where it is used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Name lookups in the column collection ignore case unless two columns differ only
                ' by case. A lookup string that differs only in case from a column name still
                ' binds.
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
                ' The lookups follow the same sequence as the value array in AddspGenDerEventRow.
                ' Keeping them aligned makes it easier to see when a column has been dropped from
                ' one place but not the other.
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
                ' Each field is assigned on its own, so a missing name here affects only this
                ' field. The remaining fields still bind to their columns.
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
                ' RowNum is bound like any other column. Nothing in this lookup checks a column's
                ' DataType against the Long passed for it in AddspGenDerEventRow.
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
                ' This is the last column in both the lookups and the value array. A column
                ' appended to the schema needs a matching entry at the end of each.
                Me.columnMaxKODate = MyBase.Columns("MaxKODate")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
