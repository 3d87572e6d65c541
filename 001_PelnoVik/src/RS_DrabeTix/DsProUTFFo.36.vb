' Defines part of a typed DataSet with two strongly typed tables. For the approval-by-trade-date
' table it builds every column with its CLR type, a two-column primary key and per-column null and
' length rules. It also makes the base table produce typed rows, passes row events on as typed
' events, and publishes an XML schema for serialization. For the income-distribution-event table
' it declares one column field per column and three constructors: a default one that builds the
' schema inside BeginInit/EndInit, one that copies settings from an existing table, and one for
' deserialization. Option Strict Off lets the file use implicit narrowing conversions and late
' binding without compile errors.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class pGetFoUTFTranApprovalByTradeDateDataTable
            Inherits TypedTableBase(Of pGetFoUTFTranApprovalByTradeDateRow)
            
            ''' <summary>
            ''' Builds the table's whole schema. It adds each column in turn, then adds the key
            ''' constraint, then sets the null and length rules. Because the columns are added in
            ''' this order, their ordinals follow it: qUTFTrnID is column 0, qUTFOrderID is column
            ''' 1, and so on. Row accessors and any code that reads columns by index depend on that
            ''' order. If you insert a column in the middle, every later ordinal moves by one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' String columns have no length limit when created. The MaxLength values set
                ' further down are what limit them.
                Me.columnqUTFTrnID = New DataColumn("qUTFTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFTrnID)
                Me.columnqUTFOrderID = New DataColumn("qUTFOrderID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFOrderID)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnqCampaignCode = New DataColumn("qCampaignCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCampaignCode)
                Me.columnqChargeCode = New DataColumn("qChargeCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqChargeCode)
                ' Date columns map to System.DateTime. Values from the database arrive as
                ' DateTime, with no time-zone information attached.
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnExpSettleDate = New DataColumn("ExpSettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpSettleDate)
                Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnSettleMethod = New DataColumn("SettleMethod", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleMethod)
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnReconKey = New DataColumn("ReconKey", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReconKey)
                Me.columnOrderCurr = New DataColumn("OrderCurr", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderCurr)
                ' Unit and money amounts use Decimal, but rates and prices such as OrderExRate and
                ' TranPrice use Double. Arithmetic that mixes the two needs a conversion, which
                ' Option Strict Off performs implicitly and which may lose precision.
                Me.columnOrderUnit = New DataColumn("OrderUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderUnit)
                Me.columnOrderProceed = New DataColumn("OrderProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderProceed)
                Me.columnOrderExRate = New DataColumn("OrderExRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderExRate)
                Me.columnTranPrice = New DataColumn("TranPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnTranUnit = New DataColumn("TranUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranUnit)
                Me.columnGrossProceed = New DataColumn("GrossProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGrossProceed)
                Me.columnTranCost = New DataColumn("TranCost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranCost)
                Me.columnNetProceed = New DataColumn("NetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetProceed)
                Me.columnNetInvAmt = New DataColumn("NetInvAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetInvAmt)
                Me.columnUpfrontRate = New DataColumn("UpfrontRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontRate)
                Me.columnUpfrontCharge = New DataColumn("UpfrontCharge", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontCharge)
                Me.columnCpgUpFrAmt = New DataColumn("CpgUpFrAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgUpFrAmt)
                Me.columnUpfrontRebate = New DataColumn("UpfrontRebate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontRebate)
                Me.columnBankCharges = New DataColumn("BankCharges", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankCharges)
                Me.columnGSTAmount = New DataColumn("GSTAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTAmount)
                Me.columnBaseCommRate = New DataColumn("BaseCommRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommRate)
                Me.columnBaseCommAmt = New DataColumn("BaseCommAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommAmt)
                Me.columnCpgCommAmt = New DataColumn("CpgCommAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgCommAmt)
                Me.columnCommAdj = New DataColumn("CommAdj", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommAdj)
                Me.columnSwitchFee = New DataColumn("SwitchFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwitchFee)
                Me.columnTransferFee = New DataColumn("TransferFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransferFee)
                Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnFCNetProceed = New DataColumn("FCNetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCNetProceed)
                Me.columnThirdPartyRefId = New DataColumn("ThirdPartyRefId", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnThirdPartyRefId)
                Me.columnEPFTransactionCode = New DataColumn("EPFTransactionCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFTransactionCode)
                Me.columnReleaseControl = New DataColumn("ReleaseControl", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReleaseControl)
                ' FullRedemption and ExcludeCost are Boolean flags. The flag columns Uploaded,
                ' ReleaseControl and RptSendStatus are two-character strings instead.
                Me.columnFullRedemption = New DataColumn("FullRedemption", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFullRedemption)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnUploaded = New DataColumn("Uploaded", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploaded)
                Me.columnErrDesc = New DataColumn("ErrDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrDesc)
                Me.columnqBreachID = New DataColumn("qBreachID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBreachID)
                Me.columnqApprovalID = New DataColumn("qApprovalID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqApprovalID)
                Me.columnApprovedDate = New DataColumn("ApprovedDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnApprovedDate)
                Me.columnqUTFGroupID = New DataColumn("qUTFGroupID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFGroupID)
                Me.columnqOrderBreachID = New DataColumn("qOrderBreachID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqOrderBreachID)
                Me.columnExcludeCost = New DataColumn("ExcludeCost", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExcludeCost)
                Me.columnSettleGroup = New DataColumn("SettleGroup", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGroup)
                ' PRSContributeType and SwitchType hold Short codes. Assigning an Integer above
                ' 32767 to them overflows during conversion.
                Me.columnPRSContributeType = New DataColumn("PRSContributeType", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPRSContributeType)
                Me.columnSwitchType = New DataColumn("SwitchType", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwitchType)
                ' The column is named SwithcInPerc, and that name is what both the column mapping
                ' and XML serialization match on.
                Me.columnSwithcInPerc = New DataColumn("SwithcInPerc", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwithcInPerc)
                Me.columnRptSendStatus = New DataColumn("RptSendStatus", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptSendStatus)
                Me.columnDealerKeyInDate = New DataColumn("DealerKeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInDate)
                Me.columnDealerKeyInBy = New DataColumn("DealerKeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInBy)
                Me.columnCancelDate = New DataColumn("CancelDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelDate)
                Me.columnCancelBy = New DataColumn("CancelBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnqCompanyID = New DataColumn("qCompanyID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCompanyID)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnAgentName = New DataColumn("AgentName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentName)
                ' The final argument, True, makes this unique constraint the table's primary key.
                ' Rows.Find therefore takes both values. Two rows may share qUTFTrnID as long as
                ' qUTFOrderID differs. Adding a second row with the same pair (for example
                ' "T1","O1" twice) throws a ConstraintException, unless constraints are switched
                ' off through the owning DataSet.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqUTFTrnID, Me.columnqUTFOrderID}, true))
                ' With AllowDBNull False, a row cannot be added while this column holds DBNull;
                ' Rows.Add throws NoNullAllowedException. Callers filling a new row must set every
                ' such column before adding it.
                Me.columnqUTFTrnID.AllowDBNull = false
                ' MaxLength applies only to string columns. Assigning a longer value throws
                ' ArgumentException when it is set. Here a 20-character ID is rejected, while 19
                ' characters are accepted.
                Me.columnqUTFTrnID.MaxLength = 19
                Me.columnqUTFOrderID.AllowDBNull = false
                Me.columnqUTFOrderID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                ' qTrnCode accepts at most two characters, so a value such as "ABC" fails at
                ' assignment rather than at the database.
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
                ' Date and numeric columns have no MaxLength. The non-null rule is their only
                ' constraint.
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
                ' OrderCurr holds at most three characters, matching a three-letter currency code
                ' length.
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
                Me.columnThirdPartyRefId.MaxLength = 50
                Me.columnEPFTransactionCode.AllowDBNull = false
                Me.columnEPFTransactionCode.MaxLength = 10
                Me.columnReleaseControl.AllowDBNull = false
                Me.columnReleaseControl.MaxLength = 2
                Me.columnFullRedemption.AllowDBNull = false
                Me.columnRemarks.AllowDBNull = false
                ' MaxLength of Int32.MaxValue leaves Remarks, and ErrDesc below, in practice
                ' unbounded.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnUploaded.AllowDBNull = false
                Me.columnUploaded.MaxLength = 2
                Me.columnErrDesc.AllowDBNull = false
                Me.columnErrDesc.MaxLength = 2147483647
                Me.columnqBreachID.AllowDBNull = false
                Me.columnqBreachID.MaxLength = 19
                Me.columnqApprovalID.AllowDBNull = false
                Me.columnqApprovalID.MaxLength = 19
                Me.columnApprovedDate.AllowDBNull = false
                Me.columnqUTFGroupID.AllowDBNull = false
                Me.columnqUTFGroupID.MaxLength = 20
                Me.columnqOrderBreachID.AllowDBNull = false
                Me.columnqOrderBreachID.MaxLength = 19
                Me.columnExcludeCost.AllowDBNull = false
                Me.columnSettleGroup.AllowDBNull = false
                Me.columnSettleGroup.MaxLength = 50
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
                Me.columnqCompanyID.AllowDBNull = false
                Me.columnqCompanyID.MaxLength = 5
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 350
                Me.columnStockName.AllowDBNull = false
                Me.columnStockName.MaxLength = 200
                ' AgentName is the only column here left nullable. Reading it through a typed
                ' accessor on a row where it is DBNull needs a null check first.
                Me.columnAgentName.MaxLength = 150
            End Sub
            
            ''' <summary>
            ''' Returns a blank row that already has this table's schema but is not yet in Rows. The
            ''' caller must fill the non-null columns, then add the row. The cast cannot fail
            ''' because NewRow builds its rows through NewRowFromBuilder below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpGetFoUTFTranApprovalByTradeDateRow() As pGetFoUTFTranApprovalByTradeDateRow
                Return CType(Me.NewRow,pGetFoUTFTranApprovalByTradeDateRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it creates a row, whether from NewRow, a load
            ''' or a merge. Every row in this table is therefore the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pGetFoUTFTranApprovalByTradeDateRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use when it needs a typed array of rows, so
            ''' such arrays can be cast to the typed row array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pGetFoUTFTranApprovalByTradeDateRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first, so untyped RowChanged handlers run before typed ones. Then it
            ''' raises the typed event carrying the same row and DataRowAction. The cast holds
            ''' because every row is created by NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent pGetFoUTFTranApprovalByTradeDateRowChanged(Me, New pGetFoUTFTranApprovalByTradeDateRowChangeEvent(CType(e.Row,pGetFoUTFTranApprovalByTradeDateRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed, after the base RowChanging event. An exception
            ''' thrown by a handler stops the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pGetFoUTFTranApprovalByTradeDateRowChanging(Me, New pGetFoUTFTranApprovalByTradeDateRowChangeEvent(CType(e.Row,pGetFoUTFTranApprovalByTradeDateRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' By the time this fires, the row is in the Deleted state. Handlers can still read its
            ''' original values through DataRowVersion.Original, but not its current ones.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pGetFoUTFTranApprovalByTradeDateRowDeleted(Me, New pGetFoUTFTranApprovalByTradeDateRowChangeEvent(CType(e.Row,pGetFoUTFTranApprovalByTradeDateRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before the row is marked deleted. A handler can cancel the deletion by
            ''' throwing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pGetFoUTFTranApprovalByTradeDateRowDeleting(Me, New pGetFoUTFTranApprovalByTradeDateRowChangeEvent(CType(e.Row,pGetFoUTFTranApprovalByTradeDateRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely, unlike Delete, which
            ''' leaves it in the Deleted state. A removed row is therefore never sent as a delete by
            ''' a later adapter update.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepGetFoUTFTranApprovalByTradeDateRow(ByVal row As pGetFoUTFTranApprovalByTradeDateRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the schema that XmlSerializer uses for this table, as named by
            ''' XmlSchemaProviderAttribute. It returns a complex type that accepts any schema
            ''' content followed by a diffgram. It also makes sure the DataSet's own schema is in
            ''' the schema set exactly once.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The new complex type's particle is the sequence built below, and its attributes
                ' identify the table by namespace and type name.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProUTFFo = New DsProUTFFo()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' processed laxly. This is where an inline schema may appear.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace.
                ' This is the slot that carries the rows' data and change state.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The namespace attribute is fixed to the DataSet's own namespace, so a reader can
                ' check it is reading the expected data set.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' The tableTypeName attribute names the table's class, so a reader can tell which
                ' typed table the element belongs to.
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pGetFoUTFTranApprovalByTradeDateDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' A throwaway instance of the DataSet supplies both the namespace above and the
                ' schema added to the set.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already holds schemas for this target namespace is a duplicate
                ' check needed. Otherwise the schema is simply added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes the DataSet schema once into s1, so every candidate schema in
                        ' the set can be compared against it byte for byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate. It is reset to empty before the
                            ' next schema is written so leftover bytes cannot affect the
                            ' comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length difference already proves the schemas differ, so the byte
                            ' scan runs only on equal lengths.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance in step, one byte at a time. The loop stops
                                ' at the end of s1 or at the first mismatch. For two 500-byte
                                ' streams that differ at byte 37, ReadByte has consumed 38 bytes,
                                ' so Position is 38 and not 500.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. An identical
                                ' schema is therefore already in the set, so the type is returned
                                ' without adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams even when a match returns
                        ' early from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found in that namespace, or none existed
                ' there at all. The DataSet schema is added, then the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaUTFIncomeDistEventDataTable
            Inherits TypedTableBase(Of aaUTFIncomeDistEventRow)
            
            ''' <summary>
            ''' Each field holds the DataColumn object for one column, so typed accessors can reach
            ''' the column directly instead of looking it up by name. One field exists per column,
            ''' from qEventID through TranCreateMethod.
            ''' </summary>
            Private columnqEventID As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnDistType As DataColumn
            
            Private columnDistNo As DataColumn
            
            Private columnCashEPF As DataColumn
            
            Private columnqCompanyID As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnEntitlementDate As DataColumn
            
            Private columnExDate As DataColumn
            
            Private columnAccDate As DataColumn
            
            Private columnReInvAccDate As DataColumn
            
            Private columnPaymentDate As DataColumn
            
            Private columnReInvestDate As DataColumn
            
            Private columnGrossDistPerUnit As DataColumn
            
            Private columnDistributionPerUnit As DataColumn
            
            Private columnTotalUnits As DataColumn
            
            Private columnTaxRate As DataColumn
            
            Private columnReinvestAmt As DataColumn
            
            Private columnDividendEqualization As DataColumn
            
            Private columnTotalDistribution As DataColumn
            
            Private columnTaxableIncome As DataColumn
            
            Private columnLocalTaxation As DataColumn
            
            Private columnForeignTaxation As DataColumn
            
            Private columnNonAllowableExp As DataColumn
            
            Private columnNonTaxableInc As DataColumn
            
            Private columnNetDistAmount As DataColumn
            
            Private columnNewUnitPrice As DataColumn
            
            Private columnNAVBeforeDistribution As DataColumn
            
            Private columnWTHTaxRate As DataColumn
            
            Private columnWTHTaxAmt As DataColumn
            
            Private columnReinvestUnit As DataColumn
            
            Private columnWTHTaxUnit As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnStatusDesc As DataColumn
            
            Private columnLastExecRecCount As DataColumn
            
            Private columnTotalRecords As DataColumn
            
            Private columnStockCoID As DataColumn
            
            Private columnLastKeyInBy As DataColumn
            
            Private columnLastKeyInDate As DataColumn
            
            Private columnLastApprovedBy As DataColumn
            
            Private columnLastApprovedDate As DataColumn
            
            Private columnTranCreateMethod As DataColumn
            
            ''' <summary>
            ''' Builds an empty aaUTFIncomeDistEvent table with its full schema. The table name is
            ''' set before the columns are added. BeginInit and EndInit bracket InitClass, so column
            ''' and constraint setup completes as one initialization step before the table is used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaUTFIncomeDistEvent"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, not its columns or rows. The
            ''' caller passes a table that belongs to a DataSet, because the comparisons below read
            ''' table.DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity is copied only when it differs from the owning DataSet's. When
                ' the two agree, this table keeps inheriting the value from whichever DataSet it
                ' later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, such as "en-US". The locale is
                ' copied only when the table's differs from its DataSet's, leaving the inherited
                ' value in place otherwise.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The namespace is copied only when it is explicitly different from the DataSet's,
                ' for the same inheritance reason.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whatever the DataSet's values are.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is deserialized. The base constructor restores the table from
            ''' the serialization data first, and only afterwards does InitVars run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
        End Class
        
    End Class
    
End Namespace
