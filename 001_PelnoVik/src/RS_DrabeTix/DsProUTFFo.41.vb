' Holds the rows of one wide result set as a typed table nested inside a typed DataSet, so each
' record carries 94 columns of order, settlement, fee, approval and cut-off data. Rows are created
' either by adding a prepared row object or by passing all 94 values at once, and they can be
' looked up by a single key value. Every typed column field is bound by name in InitVars. InitVars
' must run whenever the table gains a fresh Columns collection, which is why Clone calls it on the
' copy it returns. Option Strict Off permits late binding and implicit narrowing conversions
' throughout.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class sp_GetUTFOrderByFundHouseNTradeDtDataTable
            Inherits TypedTableBase(Of sp_GetUTFOrderByFundHouseNTradeDtRow)
            
            ''' <summary>
            ''' The four row events share one delegate type, so a single handler method with that
            ''' signature can be attached to any or all of them.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetUTFOrderByFundHouseNTradeDtRowChanging As sp_GetUTFOrderByFundHouseNTradeDtRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetUTFOrderByFundHouseNTradeDtRowChanged As sp_GetUTFOrderByFundHouseNTradeDtRowChangeEventHandler
            
            ''' <summary>
            ''' The delete-related pair uses the same handler type as the change pair, so a handler
            ''' must not rely on the event's name to tell a deletion from an edit.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetUTFOrderByFundHouseNTradeDtRowDeleting As sp_GetUTFOrderByFundHouseNTradeDtRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetUTFOrderByFundHouseNTradeDtRowDeleted As sp_GetUTFOrderByFundHouseNTradeDtRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that the caller built and filled. The row must be detached and must come
            ''' from this table's NewRow, or DataRowCollection.Add throws. If the table has a
            ''' primary key, a duplicate key raises a ConstraintException at this point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetUTFOrderByFundHouseNTradeDtRow(ByVal row As sp_GetUTFOrderByFundHouseNTradeDtRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call from 94 positional values. Every parameter is a
            ''' value or string, so no Date, Decimal, Double, Short, Integer or Boolean column can
            ''' be left as DBNull through this overload. A caller who needs null columns should use
            ''' the row overload above and set the fields individually. The parameter order must
            ''' stay identical to the table's column order, because the values are copied by
            ''' position and not by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetUTFOrderByFundHouseNTradeDtRow( _
                        ByVal qUTFTrnID As String,  _
                        ByVal qUTFOrderID As String,  _
                        ByVal qTrnCode As String,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal qAgentCode As String,  _
                        ByVal qCampaignCode As String,  _
                        ByVal qChargeCode As String,  _
                        ByVal TradeDate As Date,  _
                        ByVal ValueDate As Date,  _
                        ByVal ExpSettleDate As Date,  _
                        ByVal SettleDate As Date,  _
                        ByVal SettleMethod As String,  _
                        ByVal qBankAccNo As String,  _
                        ByVal qCPCode As String,  _
                        ByVal ReconKey As String,  _
                        ByVal OrderCurr As String,  _
                        ByVal OrderUnit As Decimal,  _
                        ByVal OrderProceed As Decimal,  _
                        ByVal OrderExRate As Double,  _
                        ByVal TranPrice As Double,  _
                        ByVal TranUnit As Decimal,  _
                        ByVal GrossProceed As Decimal,  _
                        ByVal TranCost As Decimal,  _
                        ByVal NetProceed As Decimal,  _
                        ByVal NetInvAmt As Decimal,  _
                        ByVal UpfrontRate As Double,  _
                        ByVal UpfrontCharge As Decimal,  _
                        ByVal CpgUpFrAmt As Decimal,  _
                        ByVal UpfrontRebate As Decimal,  _
                        ByVal BankCharges As Decimal,  _
                        ByVal GSTAmount As Decimal,  _
                        ByVal BaseCommRate As Double,  _
                        ByVal BaseCommAmt As Decimal,  _
                        ByVal CpgCommAmt As Decimal,  _
                        ByVal CommAdj As Decimal,  _
                        ByVal SwitchFee As Decimal,  _
                        ByVal TransferFee As Decimal,  _
                        ByVal ExchgRateSF As Double,  _
                        ByVal FCNetProceed As Decimal,  _
                        ByVal ThirdPartyRefId As String,  _
                        ByVal EPFTransactionCode As String,  _
                        ByVal ReleaseControl As String,  _
                        ByVal FullRedemption As Boolean,  _
                        ByVal Remarks As String,  _
                        ByVal Uploaded As String,  _
                        ByVal ErrDesc As String,  _
                        ByVal qBreachID As String,  _
                        ByVal qApprovalID As String,  _
                        ByVal ApprovedDate As Date,  _
                        ByVal qUTFGroupID As String,  _
                        ByVal qOrderBreachID As String,  _
                        ByVal ExcludeCost As Boolean,  _
                        ByVal SettleGroup As String,  _
                        ByVal PRSContributeType As Short,  _
                        ByVal SwitchType As Short,  _
                        ByVal SwithcInPerc As Double,  _
                        ByVal RptSendStatus As String,  _
                        ByVal DealerKeyInDate As Date,  _
                        ByVal DealerKeyInBy As String,  _
                        ByVal CancelDate As Date,  _
                        ByVal CancelBy As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal FundName As String,  _
                        ByVal StockName As String,  _
                        ByVal CurrentHolding As Decimal,  _
                        ByVal HolidayDate As Date,  _
                        ByVal InterSwitchFlag As Integer,  _
                        ByVal IntraSwitchPairCode As String,  _
                        ByVal IntraSwitchPairName As String,  _
                        ByVal TrnDesc As String,  _
                        ByVal PRSFlag As Boolean,  _
                        ByVal EPFFlag As Boolean,  _
                        ByVal StatusDesc As String,  _
                        ByVal GroupingFlag As Integer,  _
                        ByVal qGroupEmailID As String,  _
                        ByVal GroupDate As Date,  _
                        ByVal GroupBy As String,  _
                        ByVal Mode As String,  _
                        ByVal AgentName As String,  _
                        ByVal SwitchTypeDesc As String,  _
                        ByVal qCompanyID As String,  _
                        ByVal IntraSwitchPairHolidayDate As Date,  _
                        ByVal qUTFProcessGrpID As String,  _
                        ByVal OriginalUTFProcessGrpID As String,  _
                        ByVal PairUTFProcessGrpID As String,  _
                        ByVal ApplyCutOffFlag As Integer,  _
                        ByVal CutOffTime As Date,  _
                        ByVal CutOffConfiguredFlag As Integer,  _
                        ByVal CutOffDateTime As Date,  _
                        ByVal AfterCutOffFlag As Integer,  _
                        ByVal DefaultSelectFlag As Integer,  _
                        ByVal CutOffStatusDesc As String) As sp_GetUTFOrderByFundHouseNTradeDtRow
                ' The new row is created detached from the table, so the assignment below happens
                ' before any key or constraint check runs.
                Dim rowsp_GetUTFOrderByFundHouseNTradeDtRow As sp_GetUTFOrderByFundHouseNTradeDtRow = CType(Me.NewRow,sp_GetUTFOrderByFundHouseNTradeDtRow)
                ' The array position decides the target column. For example, TradeDate is the
                ' ninth element, index 8, so it lands in the column at ordinal 8. That is correct
                ' only while the table's column order matches the order InitVars lists. If a
                ' column is inserted or reordered in the schema and not here, every later value
                ' shifts into the wrong column, or fails type conversion.
                Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qUTFOrderID, qTrnCode, qFundCode, qStockCode, qAgentCode, qCampaignCode, qChargeCode, TradeDate, ValueDate, ExpSettleDate, SettleDate, SettleMethod, qBankAccNo, qCPCode, ReconKey, OrderCurr, OrderUnit, OrderProceed, OrderExRate, TranPrice, TranUnit, GrossProceed, TranCost, NetProceed, NetInvAmt, UpfrontRate, UpfrontCharge, CpgUpFrAmt, UpfrontRebate, BankCharges, GSTAmount, BaseCommRate, BaseCommAmt, CpgCommAmt, CommAdj, SwitchFee, TransferFee, ExchgRateSF, FCNetProceed, ThirdPartyRefId, EPFTransactionCode, ReleaseControl, FullRedemption, Remarks, Uploaded, ErrDesc, qBreachID, qApprovalID, ApprovedDate, qUTFGroupID, qOrderBreachID, ExcludeCost, SettleGroup, PRSContributeType, SwitchType, SwithcInPerc, RptSendStatus, DealerKeyInDate, DealerKeyInBy, CancelDate, CancelBy, KeyInDate, KeyInBy, FundName, StockName, CurrentHolding, HolidayDate, InterSwitchFlag, IntraSwitchPairCode, IntraSwitchPairName, TrnDesc, PRSFlag, EPFFlag, StatusDesc, GroupingFlag, qGroupEmailID, GroupDate, GroupBy, Mode, AgentName, SwitchTypeDesc, qCompanyID, IntraSwitchPairHolidayDate, qUTFProcessGrpID, OriginalUTFProcessGrpID, PairUTFProcessGrpID, ApplyCutOffFlag, CutOffTime, CutOffConfiguredFlag, CutOffDateTime, AfterCutOffFlag, DefaultSelectFlag, CutOffStatusDesc}
                ' ItemArray converts each value to its column's DataType. A value that cannot be
                ' converted, or an array longer than the column count, throws here, and the row
                ' has not yet been added.
                rowsp_GetUTFOrderByFundHouseNTradeDtRow.ItemArray = columnValuesArray
                ' Adding the row is what triggers primary-key and other constraint checks. A row
                ' that fails them is not returned and does not stay in the table.
                Me.Rows.Add(rowsp_GetUTFOrderByFundHouseNTradeDtRow)
                ' The returned row is the same instance now held in Rows, so edits made through it
                ' change the table's contents directly.
                Return rowsp_GetUTFOrderByFundHouseNTradeDtRow
            End Function
            
            ''' <summary>
            ''' Looks up one row by its key value through DataRowCollection.Find. Find needs a
            ''' primary key on the table, and it throws MissingPrimaryKeyException when none is set.
            ''' Because exactly one value is passed, the key must consist of a single column, or
            ''' Find rejects the key array. When no row matches, Find returns Nothing and the CType
            ''' passes that Nothing straight through, so callers must test for it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqUTFTrnID(ByVal qUTFTrnID As String) As sp_GetUTFOrderByFundHouseNTradeDtRow
                Return CType(Me.Rows.Find(New Object() {qUTFTrnID}),sp_GetUTFOrderByFundHouseNTradeDtRow)
            End Function
            
            ''' <summary>
            ''' Returns a copy of the table's structure without its rows. The typed column fields of
            ''' the copy are rebound so that they point at the copy's own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone obtains its new object from CreateInstance below, which is why
                ' the downcast to this typed table succeeds. The columns it copies are new
                ' DataColumn objects belonging to the clone.
                Dim cln As sp_GetUTFOrderByFundHouseNTradeDtDataTable = CType(MyBase.Clone,sp_GetUTFOrderByFundHouseNTradeDtDataTable)
                ' Without this call the clone's typed column fields would not be bound to the
                ' clone's own Columns collection, so code that reads them through the clone would
                ' not see its columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Overriding this makes DataTable's Clone and Copy produce this typed class rather
            ''' than a plain DataTable. Removing it would make the CType in Clone throw an
            ''' InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GetUTFOrderByFundHouseNTradeDtDataTable()
            End Function
            
            ''' <summary>
            ''' Binds every typed column field to the column of the same name in the current Columns
            ''' collection. Call it only after the columns exist, for example after the schema is
            ''' built or after a base Clone. DataColumnCollection returns Nothing for a name it
            ''' cannot find, so a renamed or missing column leaves its field Nothing without any
            ''' error here. The mistake surfaces only later, when that field is used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The names here must match the column names exactly as the schema defines them,
                ' including odd spellings, because the lookup is by name and not by position.
                Me.columnqUTFTrnID = MyBase.Columns("qUTFTrnID")
                Me.columnqUTFOrderID = MyBase.Columns("qUTFOrderID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqCampaignCode = MyBase.Columns("qCampaignCode")
                Me.columnqChargeCode = MyBase.Columns("qChargeCode")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnExpSettleDate = MyBase.Columns("ExpSettleDate")
                Me.columnSettleDate = MyBase.Columns("SettleDate")
                Me.columnSettleMethod = MyBase.Columns("SettleMethod")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnReconKey = MyBase.Columns("ReconKey")
                Me.columnOrderCurr = MyBase.Columns("OrderCurr")
                ' OrderUnit is the eighteenth lookup. It matches index 17 of the value array in
                ' the positional Add overload, so this list and that array must change together.
                Me.columnOrderUnit = MyBase.Columns("OrderUnit")
                Me.columnOrderProceed = MyBase.Columns("OrderProceed")
                Me.columnOrderExRate = MyBase.Columns("OrderExRate")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
                Me.columnTranUnit = MyBase.Columns("TranUnit")
                Me.columnGrossProceed = MyBase.Columns("GrossProceed")
                Me.columnTranCost = MyBase.Columns("TranCost")
                Me.columnNetProceed = MyBase.Columns("NetProceed")
                Me.columnNetInvAmt = MyBase.Columns("NetInvAmt")
                Me.columnUpfrontRate = MyBase.Columns("UpfrontRate")
                Me.columnUpfrontCharge = MyBase.Columns("UpfrontCharge")
                Me.columnCpgUpFrAmt = MyBase.Columns("CpgUpFrAmt")
                Me.columnUpfrontRebate = MyBase.Columns("UpfrontRebate")
                Me.columnBankCharges = MyBase.Columns("BankCharges")
                Me.columnGSTAmount = MyBase.Columns("GSTAmount")
                Me.columnBaseCommRate = MyBase.Columns("BaseCommRate")
                Me.columnBaseCommAmt = MyBase.Columns("BaseCommAmt")
                Me.columnCpgCommAmt = MyBase.Columns("CpgCommAmt")
                Me.columnCommAdj = MyBase.Columns("CommAdj")
                Me.columnSwitchFee = MyBase.Columns("SwitchFee")
                Me.columnTransferFee = MyBase.Columns("TransferFee")
                Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
                Me.columnFCNetProceed = MyBase.Columns("FCNetProceed")
                Me.columnThirdPartyRefId = MyBase.Columns("ThirdPartyRefId")
                Me.columnEPFTransactionCode = MyBase.Columns("EPFTransactionCode")
                Me.columnReleaseControl = MyBase.Columns("ReleaseControl")
                Me.columnFullRedemption = MyBase.Columns("FullRedemption")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnUploaded = MyBase.Columns("Uploaded")
                Me.columnErrDesc = MyBase.Columns("ErrDesc")
                Me.columnqBreachID = MyBase.Columns("qBreachID")
                Me.columnqApprovalID = MyBase.Columns("qApprovalID")
                Me.columnApprovedDate = MyBase.Columns("ApprovedDate")
                Me.columnqUTFGroupID = MyBase.Columns("qUTFGroupID")
                Me.columnqOrderBreachID = MyBase.Columns("qOrderBreachID")
                Me.columnExcludeCost = MyBase.Columns("ExcludeCost")
                Me.columnSettleGroup = MyBase.Columns("SettleGroup")
                Me.columnPRSContributeType = MyBase.Columns("PRSContributeType")
                Me.columnSwitchType = MyBase.Columns("SwitchType")
                ' The lookup name is kept as written. Correcting its spelling here alone would
                ' leave the field Nothing, because the schema column keeps the original name.
                Me.columnSwithcInPerc = MyBase.Columns("SwithcInPerc")
                Me.columnRptSendStatus = MyBase.Columns("RptSendStatus")
                Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
                Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
                Me.columnCancelDate = MyBase.Columns("CancelDate")
                Me.columnCancelBy = MyBase.Columns("CancelBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnCurrentHolding = MyBase.Columns("CurrentHolding")
                Me.columnHolidayDate = MyBase.Columns("HolidayDate")
                Me.columnInterSwitchFlag = MyBase.Columns("InterSwitchFlag")
                Me.columnIntraSwitchPairCode = MyBase.Columns("IntraSwitchPairCode")
                Me.columnIntraSwitchPairName = MyBase.Columns("IntraSwitchPairName")
                Me.columnTrnDesc = MyBase.Columns("TrnDesc")
                Me.columnPRSFlag = MyBase.Columns("PRSFlag")
                Me.columnEPFFlag = MyBase.Columns("EPFFlag")
                Me.columnStatusDesc = MyBase.Columns("StatusDesc")
                Me.columnGroupingFlag = MyBase.Columns("GroupingFlag")
                Me.columnqGroupEmailID = MyBase.Columns("qGroupEmailID")
                Me.columnGroupDate = MyBase.Columns("GroupDate")
                Me.columnGroupBy = MyBase.Columns("GroupBy")
                Me.columnMode = MyBase.Columns("Mode")
                Me.columnAgentName = MyBase.Columns("AgentName")
                Me.columnSwitchTypeDesc = MyBase.Columns("SwitchTypeDesc")
                Me.columnqCompanyID = MyBase.Columns("qCompanyID")
                ' The fields from this point on cover the process-group and cut-off columns. They
                ' sit at the end of the column order, so new schema columns appended after them
                ' keep the earlier positions stable.
                Me.columnIntraSwitchPairHolidayDate = MyBase.Columns("IntraSwitchPairHolidayDate")
                Me.columnqUTFProcessGrpID = MyBase.Columns("qUTFProcessGrpID")
                Me.columnOriginalUTFProcessGrpID = MyBase.Columns("OriginalUTFProcessGrpID")
                Me.columnPairUTFProcessGrpID = MyBase.Columns("PairUTFProcessGrpID")
                Me.columnApplyCutOffFlag = MyBase.Columns("ApplyCutOffFlag")
                Me.columnCutOffTime = MyBase.Columns("CutOffTime")
                Me.columnCutOffConfiguredFlag = MyBase.Columns("CutOffConfiguredFlag")
                Me.columnCutOffDateTime = MyBase.Columns("CutOffDateTime")
                Me.columnAfterCutOffFlag = MyBase.Columns("AfterCutOffFlag")
                Me.columnDefaultSelectFlag = MyBase.Columns("DefaultSelectFlag")
                ' This is the ninety-fourth lookup, which matches the 94 parameters and the 94
                ' array entries of the positional Add overload. A column added to the schema needs
                ' a new field, a new line here and a new parameter in the same relative position.
                Me.columnCutOffStatusDesc = MyBase.Columns("CutOffStatusDesc")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
