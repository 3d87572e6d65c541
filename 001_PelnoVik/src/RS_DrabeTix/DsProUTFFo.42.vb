' Builds the schema for a typed DataTable nested inside a typed DataSet, and turns its generic row
' events into typed ones. InitClass first creates each column and adds it to the base Columns
' collection in a fixed order. It then applies the table rules: a primary-key unique constraint on
' qUTFTrnID, required columns, string length caps and read-only flags. Rows are created through
' NewRow and the NewRowFromBuilder override, so every row the table holds is the typed row class.
' The change and delete overrides run the base handling first and then raise the matching typed
' event.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization


Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class sp_GetUTFOrderByFundHouseNTradeDtDataTable
        Inherits TypedTableBase(Of sp_GetUTFOrderByFundHouseNTradeDtRow)
        
        ''' <summary>
        ''' Runs in two phases. First, every column is created, stored in its field and added to the
        ''' table. Then the same fields are used to set constraints and column properties. The
        ''' columns must be added before the constraint step, because a UniqueConstraint can only be
        ''' added to a table that already contains its column. The order of the Columns.Add calls
        ''' fixes each column's ordinal, and so the order of values in a row's ItemArray.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is built with the same pattern. The Nothing expression makes it a stored
            ' column rather than a computed one. MappingType.Element makes XML serialization write
            ' its value as a child element rather than an attribute.
            Me.columnqUTFTrnID = New DataColumn("qUTFTrnID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFTrnID)
            ' Only qUTFTrnID gets a uniqueness rule below, so several rows may share the same
            ' qUTFOrderID value.
            Me.columnqUTFOrderID = New DataColumn("qUTFOrderID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFOrderID)
            Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnqCampaignCode = New DataColumn("qCampaignCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCampaignCode)
            Me.columnqChargeCode = New DataColumn("qChargeCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqChargeCode)
            ' The DateTime columns hold full date-and-time values. The table itself does not strip
            ' the time part, so two values on the same calendar day compare equal only if their
            ' times also match.
            Me.columnTradeDate = New DataColumn("TradeDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnValueDate = New DataColumn("ValueDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnExpSettleDate = New DataColumn("ExpSettleDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpSettleDate)
            Me.columnSettleDate = New DataColumn("SettleDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnSettleMethod = New DataColumn("SettleMethod", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleMethod)
            Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccNo)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnReconKey = New DataColumn("ReconKey", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReconKey)
            Me.columnOrderCurr = New DataColumn("OrderCurr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderCurr)
            ' Amount and unit columns use Decimal, which stores base-10 values exactly. Rate and
            ' price columns such as OrderExRate use Double, where 0.1 + 0.2 gives
            ' 0.30000000000000004. Arithmetic that mixes the two kinds of column needs an explicit
            ' conversion.
            Me.columnOrderUnit = New DataColumn("OrderUnit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderUnit)
            Me.columnOrderProceed = New DataColumn("OrderProceed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderProceed)
            ' Double column. Values stored here are binary floating point, so an equality test
            ' against a decimal literal may fail after any calculation.
            Me.columnOrderExRate = New DataColumn("OrderExRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderExRate)
            Me.columnTranPrice = New DataColumn("TranPrice", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPrice)
            Me.columnTranUnit = New DataColumn("TranUnit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranUnit)
            Me.columnGrossProceed = New DataColumn("GrossProceed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossProceed)
            Me.columnTranCost = New DataColumn("TranCost", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranCost)
            Me.columnNetProceed = New DataColumn("NetProceed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetProceed)
            Me.columnNetInvAmt = New DataColumn("NetInvAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetInvAmt)
            ' UpfrontRate is a Double while UpfrontCharge, just below, is a Decimal. Computing one
            ' from the other means converting between the two types.
            Me.columnUpfrontRate = New DataColumn("UpfrontRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontRate)
            Me.columnUpfrontCharge = New DataColumn("UpfrontCharge", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontCharge)
            Me.columnCpgUpFrAmt = New DataColumn("CpgUpFrAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpgUpFrAmt)
            Me.columnUpfrontRebate = New DataColumn("UpfrontRebate", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontRebate)
            Me.columnBankCharges = New DataColumn("BankCharges", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankCharges)
            Me.columnGSTAmount = New DataColumn("GSTAmount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAmount)
            Me.columnBaseCommRate = New DataColumn("BaseCommRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommRate)
            Me.columnBaseCommAmt = New DataColumn("BaseCommAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommAmt)
            Me.columnCpgCommAmt = New DataColumn("CpgCommAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpgCommAmt)
            Me.columnCommAdj = New DataColumn("CommAdj", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommAdj)
            Me.columnSwitchFee = New DataColumn("SwitchFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwitchFee)
            Me.columnTransferFee = New DataColumn("TransferFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferFee)
            ' Another Double rate column sitting among Decimal amounts. Its value converts to
            ' Decimal only if it lies within Decimal's range.
            Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnFCNetProceed = New DataColumn("FCNetProceed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCNetProceed)
            Me.columnThirdPartyRefId = New DataColumn("ThirdPartyRefId", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThirdPartyRefId)
            Me.columnEPFTransactionCode = New DataColumn("EPFTransactionCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFTransactionCode)
            Me.columnReleaseControl = New DataColumn("ReleaseControl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReleaseControl)
            ' Boolean columns accept True or False. Because FullRedemption is made non-null later,
            ' a new row must have a value set explicitly before it is added to the table.
            Me.columnFullRedemption = New DataColumn("FullRedemption", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullRedemption)
            Me.columnRemarks = New DataColumn("Remarks", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnUploaded = New DataColumn("Uploaded", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploaded)
            Me.columnErrDesc = New DataColumn("ErrDesc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrDesc)
            Me.columnqBreachID = New DataColumn("qBreachID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBreachID)
            Me.columnqApprovalID = New DataColumn("qApprovalID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqApprovalID)
            ' ApprovedDate is declared like the other DateTime columns. Its constraint below makes
            ' it required, so every row added must carry some date here.
            Me.columnApprovedDate = New DataColumn("ApprovedDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedDate)
            Me.columnqUTFGroupID = New DataColumn("qUTFGroupID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFGroupID)
            Me.columnqOrderBreachID = New DataColumn("qOrderBreachID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqOrderBreachID)
            Me.columnExcludeCost = New DataColumn("ExcludeCost", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExcludeCost)
            Me.columnSettleGroup = New DataColumn("SettleGroup", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleGroup)
            ' The Int16 columns store values from -32768 to 32767. Storing a value outside that
            ' range fails during conversion, before the row is changed.
            Me.columnPRSContributeType = New DataColumn("PRSContributeType", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRSContributeType)
            Me.columnSwitchType = New DataColumn("SwitchType", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwitchType)
            ' Double column, spelled exactly as the column name is spelled. Any code that looks
            ' the column up by string must use this same spelling.
            Me.columnSwithcInPerc = New DataColumn("SwithcInPerc", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwithcInPerc)
            Me.columnRptSendStatus = New DataColumn("RptSendStatus", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRptSendStatus)
            Me.columnDealerKeyInDate = New DataColumn("DealerKeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInDate)
            Me.columnDealerKeyInBy = New DataColumn("DealerKeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealerKeyInBy)
            Me.columnCancelDate = New DataColumn("CancelDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelDate)
            Me.columnCancelBy = New DataColumn("CancelBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelBy)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnFundName = New DataColumn("FundName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnStockName = New DataColumn("StockName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            ' This column and several that follow are never given AllowDBNull = false. They can
            ' therefore hold DBNull, and code that reads them must check for null first.
            Me.columnCurrentHolding = New DataColumn("CurrentHolding", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentHolding)
            ' HolidayDate, CutOffTime and IntraSwitchPairHolidayDate receive no later settings.
            ' They are nullable, writable DateTime columns with no extra rules.
            Me.columnHolidayDate = New DataColumn("HolidayDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHolidayDate)
            ' The Int32 flag columns are typed integers rather than Boolean. The table does not
            ' limit which integer values they may hold.
            Me.columnInterSwitchFlag = New DataColumn("InterSwitchFlag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterSwitchFlag)
            Me.columnIntraSwitchPairCode = New DataColumn("IntraSwitchPairCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntraSwitchPairCode)
            Me.columnIntraSwitchPairName = New DataColumn("IntraSwitchPairName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntraSwitchPairName)
            Me.columnTrnDesc = New DataColumn("TrnDesc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrnDesc)
            Me.columnPRSFlag = New DataColumn("PRSFlag", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRSFlag)
            Me.columnEPFFlag = New DataColumn("EPFFlag", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFFlag)
            Me.columnStatusDesc = New DataColumn("StatusDesc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusDesc)
            Me.columnGroupingFlag = New DataColumn("GroupingFlag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupingFlag)
            Me.columnqGroupEmailID = New DataColumn("qGroupEmailID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqGroupEmailID)
            Me.columnGroupDate = New DataColumn("GroupDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupDate)
            Me.columnGroupBy = New DataColumn("GroupBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupBy)
            Me.columnMode = New DataColumn("Mode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMode)
            Me.columnAgentName = New DataColumn("AgentName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgentName)
            Me.columnSwitchTypeDesc = New DataColumn("SwitchTypeDesc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwitchTypeDesc)
            Me.columnqCompanyID = New DataColumn("qCompanyID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCompanyID)
            ' Added after qCompanyID, so its ordinal comes after every column added earlier.
            ' Moving an Add call changes the ordinals, and with them any ItemArray position that
            ' code relies on.
            Me.columnIntraSwitchPairHolidayDate = New DataColumn("IntraSwitchPairHolidayDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntraSwitchPairHolidayDate)
            Me.columnqUTFProcessGrpID = New DataColumn("qUTFProcessGrpID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFProcessGrpID)
            Me.columnOriginalUTFProcessGrpID = New DataColumn("OriginalUTFProcessGrpID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalUTFProcessGrpID)
            Me.columnPairUTFProcessGrpID = New DataColumn("PairUTFProcessGrpID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPairUTFProcessGrpID)
            Me.columnApplyCutOffFlag = New DataColumn("ApplyCutOffFlag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplyCutOffFlag)
            ' CutOffTime and CutOffDateTime are both DateTime columns. Only CutOffDateTime is made
            ' read-only below.
            Me.columnCutOffTime = New DataColumn("CutOffTime", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCutOffTime)
            Me.columnCutOffConfiguredFlag = New DataColumn("CutOffConfiguredFlag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCutOffConfiguredFlag)
            Me.columnCutOffDateTime = New DataColumn("CutOffDateTime", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCutOffDateTime)
            Me.columnAfterCutOffFlag = New DataColumn("AfterCutOffFlag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfterCutOffFlag)
            Me.columnDefaultSelectFlag = New DataColumn("DefaultSelectFlag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultSelectFlag)
            Me.columnCutOffStatusDesc = New DataColumn("CutOffStatusDesc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCutOffStatusDesc)
            ' Passing True as the third argument makes this constraint set the table's PrimaryKey
            ' to qUTFTrnID. Rows.Find can then look rows up by that value. Adding or editing a row
            ' so that its qUTFTrnID repeats an existing one raises ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqUTFTrnID}, true))
            ' Columns with AllowDBNull = false have no default value set, so a new row starts with
            ' DBNull in them. Adding the row before every such column is filled raises
            ' NoNullAllowedException.
            Me.columnqUTFTrnID.AllowDBNull = false
            ' Unique is already implied by the constraint added just above. Setting it again
            ' leaves one uniqueness rule on the column, not two.
            Me.columnqUTFTrnID.Unique = true
            ' MaxLength caps the string length. With a cap of 19, a 20-character value is rejected
            ' with an ArgumentException when it is assigned. A 19-character value is accepted.
            Me.columnqUTFTrnID.MaxLength = 19
            Me.columnqUTFOrderID.AllowDBNull = false
            Me.columnqUTFOrderID.MaxLength = 19
            Me.columnqTrnCode.AllowDBNull = false
            ' A two-character cap: "AB" fits, while "ABC" is rejected when assigned.
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqAgentCode.AllowDBNull = false
            Me.columnqAgentCode.MaxLength = 15
            Me.columnqCampaignCode.AllowDBNull = false
            Me.columnqCampaignCode.MaxLength = 15
            Me.columnqChargeCode.AllowDBNull = false
            Me.columnqChargeCode.MaxLength = 5
            Me.columnTradeDate.AllowDBNull = false
            Me.columnValueDate.AllowDBNull = false
            Me.columnExpSettleDate.AllowDBNull = false
            Me.columnSettleDate.AllowDBNull = false
            Me.columnSettleMethod.AllowDBNull = false
            Me.columnSettleMethod.MaxLength = 20
            Me.columnqBankAccNo.AllowDBNull = false
            Me.columnqBankAccNo.MaxLength = 20
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnReconKey.AllowDBNull = false
            Me.columnReconKey.MaxLength = 15
            Me.columnOrderCurr.AllowDBNull = false
            ' OrderCurr is capped at 3 characters. A 3-letter value fits exactly, and any longer
            ' string is rejected.
            Me.columnOrderCurr.MaxLength = 3
            Me.columnOrderUnit.AllowDBNull = false
            Me.columnOrderProceed.AllowDBNull = false
            Me.columnOrderExRate.AllowDBNull = false
            Me.columnTranPrice.AllowDBNull = false
            Me.columnTranUnit.AllowDBNull = false
            Me.columnGrossProceed.AllowDBNull = false
            Me.columnTranCost.AllowDBNull = false
            Me.columnNetProceed.AllowDBNull = false
            Me.columnNetInvAmt.AllowDBNull = false
            Me.columnUpfrontRate.AllowDBNull = false
            Me.columnUpfrontCharge.AllowDBNull = false
            Me.columnCpgUpFrAmt.AllowDBNull = false
            Me.columnUpfrontRebate.AllowDBNull = false
            Me.columnBankCharges.AllowDBNull = false
            Me.columnGSTAmount.AllowDBNull = false
            Me.columnBaseCommRate.AllowDBNull = false
            Me.columnBaseCommAmt.AllowDBNull = false
            Me.columnCpgCommAmt.AllowDBNull = false
            Me.columnCommAdj.AllowDBNull = false
            Me.columnSwitchFee.AllowDBNull = false
            Me.columnTransferFee.AllowDBNull = false
            Me.columnExchgRateSF.AllowDBNull = false
            Me.columnFCNetProceed.AllowDBNull = false
            Me.columnThirdPartyRefId.AllowDBNull = false
            ' String caps differ from column to column: 50 here, 10 and 2 for the next columns.
            ' Each cap is checked on its own column when a value is assigned.
            Me.columnThirdPartyRefId.MaxLength = 50
            Me.columnEPFTransactionCode.AllowDBNull = false
            Me.columnEPFTransactionCode.MaxLength = 10
            Me.columnReleaseControl.AllowDBNull = false
            Me.columnReleaseControl.MaxLength = 2
            Me.columnFullRedemption.AllowDBNull = false
            Me.columnRemarks.AllowDBNull = false
            ' 2147483647 is Int32.MaxValue, so Remarks and ErrDesc have no practical length limit.
            ' They are still required, so an empty string rather than DBNull is the smallest value
            ' they accept.
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnUploaded.AllowDBNull = false
            Me.columnUploaded.MaxLength = 2
            Me.columnErrDesc.AllowDBNull = false
            Me.columnErrDesc.MaxLength = 2147483647
            Me.columnqBreachID.AllowDBNull = false
            Me.columnqBreachID.MaxLength = 19
            Me.columnqApprovalID.AllowDBNull = false
            Me.columnqApprovalID.MaxLength = 19
            ' Like the other required dates, ApprovedDate must hold a real DateTime before the row
            ' is added. There is no null option for it.
            Me.columnApprovedDate.AllowDBNull = false
            Me.columnqUTFGroupID.AllowDBNull = false
            Me.columnqUTFGroupID.MaxLength = 20
            Me.columnqOrderBreachID.AllowDBNull = false
            Me.columnqOrderBreachID.MaxLength = 19
            Me.columnExcludeCost.AllowDBNull = false
            Me.columnSettleGroup.AllowDBNull = false
            Me.columnSettleGroup.MaxLength = 50
            ' PRSContributeType, SwitchType and SwithcInPerc are required numeric columns. They
            ' must each be assigned even when the value is zero.
            Me.columnPRSContributeType.AllowDBNull = false
            Me.columnSwitchType.AllowDBNull = false
            Me.columnSwithcInPerc.AllowDBNull = false
            Me.columnRptSendStatus.AllowDBNull = false
            Me.columnRptSendStatus.MaxLength = 2
            Me.columnDealerKeyInDate.AllowDBNull = false
            Me.columnDealerKeyInBy.AllowDBNull = false
            Me.columnDealerKeyInBy.MaxLength = 20
            Me.columnCancelDate.AllowDBNull = false
            Me.columnCancelBy.AllowDBNull = false
            Me.columnCancelBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnFundName.AllowDBNull = false
            ' FundName and StockName have the largest fixed caps in the table, 350 and 200
            ' characters, and both are required.
            Me.columnFundName.MaxLength = 350
            Me.columnStockName.AllowDBNull = false
            Me.columnStockName.MaxLength = 200
            ' Read-only columns reject edits made through the row with a ReadOnlyException. None
            ' of them is made required, so they may also be DBNull. Their values are expected to
            ' arrive with the loaded data rather than from edits.
            Me.columnCurrentHolding.ReadOnly = true
            Me.columnInterSwitchFlag.ReadOnly = true
            Me.columnIntraSwitchPairCode.ReadOnly = true
            Me.columnIntraSwitchPairCode.MaxLength = 50
            Me.columnIntraSwitchPairName.ReadOnly = true
            Me.columnIntraSwitchPairName.MaxLength = 200
            ' TrnDesc has a length cap but no non-null rule. It is one of the few writable columns
            ' that may be left as DBNull.
            Me.columnTrnDesc.MaxLength = 30
            Me.columnStatusDesc.ReadOnly = true
            Me.columnStatusDesc.MaxLength = 100
            Me.columnGroupingFlag.ReadOnly = true
            Me.columnqGroupEmailID.AllowDBNull = false
            Me.columnqGroupEmailID.MaxLength = 20
            Me.columnGroupDate.AllowDBNull = false
            Me.columnGroupBy.AllowDBNull = false
            Me.columnGroupBy.MaxLength = 50
            Me.columnMode.AllowDBNull = false
            Me.columnMode.MaxLength = 50
            ' AgentName may be null and is writable. Its only rule is the 150-character cap.
            Me.columnAgentName.MaxLength = 150
            Me.columnSwitchTypeDesc.ReadOnly = true
            Me.columnSwitchTypeDesc.MaxLength = 50
            Me.columnqCompanyID.AllowDBNull = false
            Me.columnqCompanyID.MaxLength = 5
            ' qUTFProcessGrpID is read-only and nullable, while OriginalUTFProcessGrpID is
            ' required and writable. PairUTFProcessGrpID, after it, is writable and nullable. All
            ' three share a 15-character cap.
            Me.columnqUTFProcessGrpID.ReadOnly = true
            Me.columnqUTFProcessGrpID.MaxLength = 15
            Me.columnOriginalUTFProcessGrpID.AllowDBNull = false
            Me.columnOriginalUTFProcessGrpID.MaxLength = 15
            Me.columnPairUTFProcessGrpID.MaxLength = 15
            Me.columnApplyCutOffFlag.ReadOnly = true
            Me.columnCutOffConfiguredFlag.ReadOnly = true
            Me.columnCutOffDateTime.ReadOnly = true
            Me.columnAfterCutOffFlag.ReadOnly = true
            ' This flag is set as read-only, as are the other cut-off columns around it. Only the
            ' string column among them also gets a length cap.
            Me.columnDefaultSelectFlag.ReadOnly = true
            Me.columnCutOffStatusDesc.ReadOnly = true
            ' CutOffStatusDesc is capped at 14 characters. It is the last rule applied, and the
            ' table schema is complete once this line runs.
            Me.columnCutOffStatusDesc.MaxLength = 14
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GetUTFOrderByFundHouseNTradeDtRow() As sp_GetUTFOrderByFundHouseNTradeDtRow
            ' NewRow goes through the NewRowFromBuilder override, so the cast always succeeds. The
            ' row returned is detached: every column holds DBNull and it is not yet in Rows. The
            ' caller must fill all required columns and then add the row, or the non-null rules
            ' reject it.
            Return CType(Me.NewRow,sp_GetUTFOrderByFundHouseNTradeDtRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base DataTable calls this whenever it creates a row, both for NewRow and when
            ' loading data. Every row the table holds is therefore this typed class, which the
            ' casts in the event overrides rely on.
            Return New sp_GetUTFOrderByFundHouseNTradeDtRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base which row class this table uses. The base uses that type when it
            ' builds row arrays, so the arrays it returns hold the typed row class.
            Return GetType(sp_GetUTFOrderByFundHouseNTradeDtRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first, so handlers of the standard RowChanged event fire before
            ' the typed event is raised. RaiseEvent does nothing when no handler is attached.
            MyBase.OnRowChanged(e)
            RaiseEvent sp_GetUTFOrderByFundHouseNTradeDtRowChanged(Me, New sp_GetUTFOrderByFundHouseNTradeDtRowChangeEvent(CType(e.Row,sp_GetUTFOrderByFundHouseNTradeDtRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' The Changing and Deleting events fire before the change is committed. An exception
            ' thrown by a handler of the typed event propagates out of the edit before the row is
            ' committed.
            MyBase.OnRowChanging(e)
            RaiseEvent sp_GetUTFOrderByFundHouseNTradeDtRowChanging(Me, New sp_GetUTFOrderByFundHouseNTradeDtRowChangeEvent(CType(e.Row,sp_GetUTFOrderByFundHouseNTradeDtRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' For a deleted row, e.Row is still the same typed row object. Its current values can
            ' no longer be read, and reading them raises DeletedRowInaccessibleException.
            RaiseEvent sp_GetUTFOrderByFundHouseNTradeDtRowDeleted(Me, New sp_GetUTFOrderByFundHouseNTradeDtRowChangeEvent(CType(e.Row,sp_GetUTFOrderByFundHouseNTradeDtRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised before the row is marked deleted, after the standard RowDeleting handlers
            ' have run through the base call.
            RaiseEvent sp_GetUTFOrderByFundHouseNTradeDtRowDeleting(Me, New sp_GetUTFOrderByFundHouseNTradeDtRowChangeEvent(CType(e.Row,sp_GetUTFOrderByFundHouseNTradeDtRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GetUTFOrderByFundHouseNTradeDtRow(ByVal row As sp_GetUTFOrderByFundHouseNTradeDtRow)
            ' Rows.Remove detaches the row outright instead of marking it Deleted. A later adapter
            ' update therefore sends no delete for it, unlike calling Delete on the row. Passing a
            ' row that does not belong to this table raises an ArgumentException.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
