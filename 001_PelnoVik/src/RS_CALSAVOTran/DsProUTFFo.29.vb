' Holds trade and approval data in a strongly typed in-memory DataTable nested inside a DataSet.
' The table has 67 columns, none of which accepts DBNull, and a composite primary key made of
' qUTFTrnID and qUTFOrderID. InitClass builds the schema once: it adds the columns in a fixed
' order, declares the key, and sets nullability and string length limits. InitVars points the
' typed column fields at columns that already exist, matching them by name, and Clone relies on
' it. The long Add overload fills a row from a positional array in the same column order as
' InitClass, so the two must change together.
Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class pGetFoUTFTranApprovalByTradeDateDataTable
            Inherits TypedTableBase(Of pGetFoUTFTranApprovalByTradeDateRow)
            
            ''' <summary>
            ''' Adds a row that already exists, typically one from
            ''' NewpGetFoUTFTranApprovalByTradeDateRow whose fields were set one at a time. Rows.Add
            ''' checks the row against the schema at this point. It fails if any column still holds
            ''' DBNull, if the qUTFTrnID and qUTFOrderID pair already exists in the table, or if the
            ''' row belongs to another table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpGetFoUTFTranApprovalByTradeDateRow(ByVal row As pGetFoUTFTranApprovalByTradeDateRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from 67 values and adds it in one call. The arguments are packed into
            ''' an array whose positions must match the order in which InitClass added the columns.
            ''' Position 0 lands in qUTFTrnID, position 8 in TradeDate and position 66 in StockName.
            ''' Swapping two arguments of the same type, such as TradeDate and ValueDate, is not
            ''' detected. A value that cannot convert to its column's type makes the call fail
            ''' before the row is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpGetFoUTFTranApprovalByTradeDateRow(ByVal qUTFTrnID As String, ByVal qUTFOrderID As String, ByVal qTrnCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qAgentCode As String, ByVal qCampaignCode As String, ByVal qChargeCode As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal ExpSettleDate As Date, ByVal SettleDate As Date, ByVal SettleMethod As String, ByVal qBankAccNo As String, ByVal qCPCode As String, ByVal ReconKey As String, ByVal OrderCurr As String, ByVal OrderUnit As Decimal, ByVal OrderProceed As Decimal, ByVal OrderExRate As Double, ByVal TranPrice As Double, ByVal TranUnit As Decimal, ByVal GrossProceed As Decimal, ByVal TranCost As Decimal, ByVal NetProceed As Decimal, ByVal NetInvAmt As Decimal, ByVal UpfrontRate As Double, ByVal UpfrontCharge As Decimal, ByVal CpgUpFrAmt As Decimal, ByVal UpfrontRebate As Decimal, ByVal BankCharges As Decimal, ByVal GSTAmount As Decimal, ByVal BaseCommRate As Double, ByVal BaseCommAmt As Decimal, ByVal CpgCommAmt As Decimal, ByVal CommAdj As Decimal, ByVal SwitchFee As Decimal, ByVal TransferFee As Decimal, ByVal ExchgRateSF As Double, ByVal FCNetProceed As Decimal, ByVal ThirdPartyRefId As String, ByVal EPFTransactionCode As String, ByVal ReleaseControl As String, ByVal FullRedemption As Boolean, ByVal Remarks As String, ByVal Uploaded As String, ByVal ErrDesc As String, ByVal qBreachID As String, ByVal qApprovalID As String, ByVal ApprovedDate As Date, ByVal qUTFGroupID As String, ByVal qOrderBreachID As String, ByVal ExcludeCost As Boolean, ByVal SettleGroup As String, ByVal PRSContributeType As Short, ByVal SwitchType As Short, ByVal SwithcInPerc As Double, ByVal RptSendStatus As String, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal CancelDate As Date, ByVal CancelBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal qCompanyID As String, ByVal FundName As String, ByVal StockName As String) As pGetFoUTFTranApprovalByTradeDateRow
                ' NewRow returns a detached row of the typed class, because the table creates its
                ' rows through NewRowFromBuilder. The row has the table's columns but is not yet
                ' in Rows.
                Dim rowpGetFoUTFTranApprovalByTradeDateRow As pGetFoUTFTranApprovalByTradeDateRow = CType(Me.NewRow,pGetFoUTFTranApprovalByTradeDateRow)
                Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qUTFOrderID, qTrnCode, qFundCode, qStockCode, qAgentCode, qCampaignCode, qChargeCode, TradeDate, ValueDate, ExpSettleDate, SettleDate, SettleMethod, qBankAccNo, qCPCode, ReconKey, OrderCurr, OrderUnit, OrderProceed, OrderExRate, TranPrice, TranUnit, GrossProceed, TranCost, NetProceed, NetInvAmt, UpfrontRate, UpfrontCharge, CpgUpFrAmt, UpfrontRebate, BankCharges, GSTAmount, BaseCommRate, BaseCommAmt, CpgCommAmt, CommAdj, SwitchFee, TransferFee, ExchgRateSF, FCNetProceed, ThirdPartyRefId, EPFTransactionCode, ReleaseControl, FullRedemption, Remarks, Uploaded, ErrDesc, qBreachID, qApprovalID, ApprovedDate, qUTFGroupID, qOrderBreachID, ExcludeCost, SettleGroup, PRSContributeType, SwitchType, SwithcInPerc, RptSendStatus, DealerKeyInDate, DealerKeyInBy, CancelDate, CancelBy, KeyInDate, KeyInBy, qCompanyID, FundName, StockName}
                ' Setting ItemArray assigns every column at once, in ordinal order, rather than
                ' through 67 separate property sets.
                rowpGetFoUTFTranApprovalByTradeDateRow.ItemArray = columnValuesArray
                ' The unique key and the non-null rules are checked here, so a row that breaks
                ' either throws and stays out of the table. A string longer than its column's
                ' MaxLength is rejected rather than truncated, for example three characters for
                ' qTrnCode.
                Me.Rows.Add(rowpGetFoUTFTranApprovalByTradeDateRow)
                ' The returned row is the live row in the table, so later edits to its fields
                ' raise the table's change events and are checked against its constraints.
                Return rowpGetFoUTFTranApprovalByTradeDateRow
            End Function
            
            ''' <summary>
            ''' Looks up one row by the composite primary key declared in InitClass. The values must
            ''' be passed in key order, transaction ID first and then order ID; swapping them
            ''' searches for a different key. Returns Nothing when no row matches, and CType passes
            ''' Nothing through unchanged, so callers must test the result before using it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqUTFTrnIDqUTFOrderID(ByVal qUTFTrnID As String, ByVal qUTFOrderID As String) As pGetFoUTFTranApprovalByTradeDateRow
                ' Rows.Find requires the table to have a primary key. InitClass sets that key
                ' through the unique constraint, so lookups depend on the schema having been
                ' built.
                Return CType(Me.Rows.Find(New Object() {qUTFTrnID, qUTFOrderID}),pGetFoUTFTranApprovalByTradeDateRow)
            End Function
            
            ''' <summary>
            ''' Copies the schema, not the rows, into a new table of this class. MyBase.Clone gets
            ''' the empty instance through CreateInstance, which is why the CType to this class
            ''' succeeds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pGetFoUTFTranApprovalByTradeDateDataTable = CType(MyBase.Clone,pGetFoUTFTranApprovalByTradeDateDataTable)
                ' InitVars binds the clone's typed column fields, by name, to the columns the
                ' clone actually holds.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this factory when it needs a new, empty table of the same
            ''' runtime type, as it does inside Clone.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning this exact class is what allows Clone to cast the result of
                ' MyBase.Clone back to the typed table.
                Return New pGetFoUTFTranApprovalByTradeDateDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each typed column field to the existing column of the same name, without
            ''' creating or changing any column, so it suits a table whose columns are already in
            ''' place, as in Clone. If a name no longer matches a column, the DataColumnCollection
            ''' indexer returns Nothing and the field stays Nothing without any error. The names
            ''' here must therefore stay in step with InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqUTFTrnID = MyBase.Columns("qUTFTrnID")
                Me.columnqUTFOrderID = MyBase.Columns("qUTFOrderID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqCampaignCode = MyBase.Columns("qCampaignCode")
                Me.columnqChargeCode = MyBase.Columns("qChargeCode")
                ' Order does not matter in this method, since each field is matched by name rather
                ' than by position.
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnExpSettleDate = MyBase.Columns("ExpSettleDate")
                Me.columnSettleDate = MyBase.Columns("SettleDate")
                Me.columnSettleMethod = MyBase.Columns("SettleMethod")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnReconKey = MyBase.Columns("ReconKey")
                Me.columnOrderCurr = MyBase.Columns("OrderCurr")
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
                Me.columnSwithcInPerc = MyBase.Columns("SwithcInPerc")
                Me.columnRptSendStatus = MyBase.Columns("RptSendStatus")
                Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
                Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
                Me.columnCancelDate = MyBase.Columns("CancelDate")
                Me.columnCancelBy = MyBase.Columns("CancelBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnqCompanyID = MyBase.Columns("qCompanyID")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnStockName = MyBase.Columns("StockName")
            End Sub
            
            ''' <summary>
            ''' Builds the schema from scratch. It first creates and adds each column with its .NET
            ''' type, then declares the primary key, then sets nullability and length limits. The
            ''' constraint names two columns, so those columns must already be in the table when it
            ''' is added, and the steps cannot be reordered. The order of the Columns.Add calls
            ''' fixes each column's ordinal, and the positional array in the long Add overload
            ''' depends on it. Passing Nothing as the expression makes each column an ordinary
            ''' stored column, and MappingType.Element writes it as an XML element when the DataSet
            ''' is serialized.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' qUTFTrnID and qUTFOrderID are added first, at ordinals 0 and 1, and later form
                ' the composite key.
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
                ' TradeDate, ValueDate, ExpSettleDate and SettleDate are Date columns. In Visual
                ' Basic, passing Nothing for a Date parameter yields the default date 1/1/0001
                ' rather than DBNull, so these columns always receive a value through the long Add
                ' overload.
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
                ' Units and amounts such as OrderUnit and OrderProceed are Decimal and exact,
                ' while rates and prices such as OrderExRate and TranPrice are Double. Storing a
                ' Double product back into a Decimal column needs an explicit conversion under
                ' Option Strict On.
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
                ' FullRedemption and ExcludeCost are the only Boolean columns, and since neither
                ' accepts DBNull, every row must carry True or False for both.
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
                ' PRSContributeType and SwitchType are Short, with a range of -32768 to 32767. An
                ' Integer argument outside that range overflows when it is converted to the Short
                ' parameters of the long Add overload.
                Me.columnPRSContributeType = New DataColumn("PRSContributeType", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPRSContributeType)
                Me.columnSwitchType = New DataColumn("SwitchType", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwitchType)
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
                ' The final True makes this constraint the table's primary key. qUTFTrnID and
                ' qUTFOrderID must be unique together, while either one alone may repeat. For
                ' example, rows keyed ("T1","O1") and ("T1","O2") can coexist, but a second
                ' ("T1","O1") is rejected with a ConstraintException. This key also backs
                ' FindByqUTFTrnIDqUTFOrderID.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqUTFTrnID, Me.columnqUTFOrderID}, true))
                ' From here on, every one of the 67 columns is marked AllowDBNull false. A row is
                ' accepted only when each column holds a real value, including CancelDate and
                ' ApprovedDate.
                Me.columnqUTFTrnID.AllowDBNull = false
                ' MaxLength counts characters and applies only to String columns, so a
                ' 20-character value in this 19-character column is rejected.
                Me.columnqUTFTrnID.MaxLength = 19
                Me.columnqUTFOrderID.AllowDBNull = false
                Me.columnqUTFOrderID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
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
                ' OrderCurr accepts at most three characters, so a four-character value is
                ' rejected.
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
                ' Integer.MaxValue, 2147483647, removes any practical length limit on Remarks and,
                ' a few lines later, on ErrDesc, unlike the bounded string columns.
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
                ' FundName (350) and StockName (200) have the largest finite limits in the table.
                ' A longer name coming from the data source fails when the row is filled or added.
                Me.columnStockName.MaxLength = 200
            End Sub
            
            ''' <summary>
            ''' Returns a blank, detached row of the typed class without adding it to the table.
            ''' Each column holds DBNull until it is assigned, and no column accepts DBNull. All 67
            ''' fields must therefore be set before the row is passed to
            ''' AddpGetFoUTFTranApprovalByTradeDateRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpGetFoUTFTranApprovalByTradeDateRow() As pGetFoUTFTranApprovalByTradeDateRow
                Return CType(Me.NewRow,pGetFoUTFTranApprovalByTradeDateRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it creates a row internally, including from
            ''' NewRow, so every row in this table is of the typed class. That is why the CType
            ''' calls in the add, find and event methods succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pGetFoUTFTranApprovalByTradeDateRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it wherever it needs the
            ''' row type, such as when it builds arrays of rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pGetFoUTFTranApprovalByTradeDateRow)
            End Function
            
            ''' <summary>
            ''' Calls the base method first, which raises the untyped RowChanged event, and then
            ''' raises the typed event with the same row and action. Subscribers to the untyped
            ''' event therefore run before typed subscribers. The cast of e.Row succeeds because
            ''' NewRowFromBuilder creates every row of this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent pGetFoUTFTranApprovalByTradeDateRowChanged(Me, New pGetFoUTFTranApprovalByTradeDateRowChangeEvent(CType(e.Row,pGetFoUTFTranApprovalByTradeDateRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed. As with DataTable.RowChanging, an exception
            ''' thrown by a handler stops the change. The base event is raised first, so an untyped
            ''' handler can stop a change before any typed handler sees it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pGetFoUTFTranApprovalByTradeDateRowChanging(Me, New pGetFoUTFTranApprovalByTradeDateRowChangeEvent(CType(e.Row,pGetFoUTFTranApprovalByTradeDateRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs after a row has been deleted. If the row existed before the last AcceptChanges,
            ''' it is now in the Deleted state. Reading its current values then throws
            ''' DeletedRowInaccessibleException, so handlers must read DataRowVersion.Original
            ''' instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The typed event carries the same row and action as the base event, so typed
                ' handlers are subject to the same rules on reading deleted values.
                RaiseEvent pGetFoUTFTranApprovalByTradeDateRowDeleted(Me, New pGetFoUTFTranApprovalByTradeDateRowChangeEvent(CType(e.Row,pGetFoUTFTranApprovalByTradeDateRow), e.Action))
            End Sub
            
        End Class
        
    End Class
    
End Namespace
