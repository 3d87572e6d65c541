' Defines part of a strongly typed ADO.NET DataSet, DsProUTFFo, with two nested typed tables. For
' spUTFFoListingDataTable, the code builds the column schema: types, non-null rules, length limits
' and a two-column primary key. It also creates rows of the typed row class, forwards each base
' row event to a matching typed event, and supplies an XML schema for serialization that registers
' the dataset schema in a shared schema set. For aaUTFRSPOrderHstDataTable, it declares the column
' fields, the constructors for fresh, copied and deserialized tables, the column accessors and the
' typed row events. The accessors return fields that are set during construction, so construction
' must finish before any column is used.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spUTFFoListingDataTable
            Inherits Global.System.Data.TypedTableBase(Of spUTFFoListingRow)
            
            ''' <summary>
            ''' Creates every column of the listing table in a fixed order and adds it to the base
            ''' column collection, then applies the key, null and length rules. The order of
            ''' Columns.Add fixes each column's ordinal, so positional access and XML element order
            ''' depend on it. Every column uses MappingType.Element, so each value is written as a
            ''' child element when the table is serialized to XML. A new row must supply every
            ''' column marked non-null before it can be added, or the add fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The two identifier columns are strings, not numbers, and the MaxLength of 19 set
                ' further down limits the text they can hold.
                Me.columnqUTFTrnID = New Global.System.Data.DataColumn("qUTFTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFTrnID)
                Me.columnqUTFOrderID = New Global.System.Data.DataColumn("qUTFOrderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFOrderID)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnqCampaignCode = New Global.System.Data.DataColumn("qCampaignCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCampaignCode)
                Me.columnqChargeCode = New Global.System.Data.DataColumn("qChargeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqChargeCode)
                ' Date columns hold a full DateTime and nothing here strips the time part, so
                ' comparisons on these columns include the time of day.
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnExpSettleDate = New Global.System.Data.DataColumn("ExpSettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpSettleDate)
                Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnSettleMethod = New Global.System.Data.DataColumn("SettleMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleMethod)
                Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnReconKey = New Global.System.Data.DataColumn("ReconKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReconKey)
                ' Amount and unit columns use Decimal for exact base-ten arithmetic. Price, rate,
                ' exchange and percentage columns such as TranPrice, UpfrontRate and ExchgRateSF
                ' use Double, so combining the two kinds in Visual Basic needs an explicit
                ' conversion, and a Double such as 0.1 is stored only approximately.
                Me.columnOrderUnit = New Global.System.Data.DataColumn("OrderUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderUnit)
                Me.columnOrderProceed = New Global.System.Data.DataColumn("OrderProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderProceed)
                Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnTranUnit = New Global.System.Data.DataColumn("TranUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranUnit)
                Me.columnGrossProceed = New Global.System.Data.DataColumn("GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGrossProceed)
                Me.columnTranCost = New Global.System.Data.DataColumn("TranCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranCost)
                Me.columnNetProceed = New Global.System.Data.DataColumn("NetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetProceed)
                Me.columnNetInvAmt = New Global.System.Data.DataColumn("NetInvAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetInvAmt)
                Me.columnUpfrontRate = New Global.System.Data.DataColumn("UpfrontRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontRate)
                Me.columnUpfrontCharge = New Global.System.Data.DataColumn("UpfrontCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontCharge)
                Me.columnCpgUpFrAmt = New Global.System.Data.DataColumn("CpgUpFrAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgUpFrAmt)
                Me.columnUpfrontRebate = New Global.System.Data.DataColumn("UpfrontRebate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUpfrontRebate)
                Me.columnBankCharges = New Global.System.Data.DataColumn("BankCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankCharges)
                Me.columnGSTAmount = New Global.System.Data.DataColumn("GSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTAmount)
                Me.columnBaseCommRate = New Global.System.Data.DataColumn("BaseCommRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommRate)
                Me.columnBaseCommAmt = New Global.System.Data.DataColumn("BaseCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommAmt)
                Me.columnCpgCommAmt = New Global.System.Data.DataColumn("CpgCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgCommAmt)
                Me.columnCommAdj = New Global.System.Data.DataColumn("CommAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommAdj)
                Me.columnSwitchFee = New Global.System.Data.DataColumn("SwitchFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwitchFee)
                Me.columnTransferFee = New Global.System.Data.DataColumn("TransferFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransferFee)
                Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnThirdPartyRefId = New Global.System.Data.DataColumn("ThirdPartyRefId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnThirdPartyRefId)
                Me.columnEPFTransactionCode = New Global.System.Data.DataColumn("EPFTransactionCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFTransactionCode)
                Me.columnReleaseControl = New Global.System.Data.DataColumn("ReleaseControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReleaseControl)
                ' FullRedemption and ExcludeCost are Boolean and cannot be left null, so a new row
                ' must set them to True or False explicitly.
                Me.columnFullRedemption = New Global.System.Data.DataColumn("FullRedemption", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFullRedemption)
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploaded)
                Me.columnErrDesc = New Global.System.Data.DataColumn("ErrDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrDesc)
                Me.columnqBreachID = New Global.System.Data.DataColumn("qBreachID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBreachID)
                Me.columnqApprovalID = New Global.System.Data.DataColumn("qApprovalID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqApprovalID)
                Me.columnApprovedDate = New Global.System.Data.DataColumn("ApprovedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnApprovedDate)
                Me.columnqUTFGroupID = New Global.System.Data.DataColumn("qUTFGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFGroupID)
                Me.columnqOrderBreachID = New Global.System.Data.DataColumn("qOrderBreachID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqOrderBreachID)
                Me.columnExcludeCost = New Global.System.Data.DataColumn("ExcludeCost", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExcludeCost)
                Me.columnSettleGroup = New Global.System.Data.DataColumn("SettleGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGroup)
                ' PRSContributeType and SwitchType are Short, so values outside -32768 to 32767
                ' cannot be stored, and no list of allowed values is enforced here.
                Me.columnPRSContributeType = New Global.System.Data.DataColumn("PRSContributeType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPRSContributeType)
                Me.columnSwitchType = New Global.System.Data.DataColumn("SwitchType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwitchType)
                Me.columnSwithcInPerc = New Global.System.Data.DataColumn("SwithcInPerc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSwithcInPerc)
                Me.columnRptSendStatus = New Global.System.Data.DataColumn("RptSendStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptSendStatus)
                Me.columnDealerKeyInDate = New Global.System.Data.DataColumn("DealerKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInDate)
                Me.columnDealerKeyInBy = New Global.System.Data.DataColumn("DealerKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInBy)
                Me.columnCancelDate = New Global.System.Data.DataColumn("CancelDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelDate)
                Me.columnCancelBy = New Global.System.Data.DataColumn("CancelBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnTrnDesc = New Global.System.Data.DataColumn("TrnDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDesc)
                Me.columnAccType = New Global.System.Data.DataColumn("AccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccType)
                Me.columnTrnType = New Global.System.Data.DataColumn("TrnType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnType)
                Me.columnTrnGroup = New Global.System.Data.DataColumn("TrnGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnGroup)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnCPName = New Global.System.Data.DataColumn("CPName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPName)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                ' Registers a unique constraint named Constraint1 over the pair qUTFTrnID and
                ' qUTFOrderID, and the final True makes it the table's primary key. Uniqueness
                ' applies to the pair: rows A/1 and A/2 can coexist, but adding a second A/1
                ' raises a ConstraintException. With this key in place, Rows.Find takes both
                ' values in this column order.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqUTFTrnID, Me.columnqUTFOrderID}, true))
                ' Every column from here down to TrnDesc is non-null, so assigning DBNull or
                ' adding a row that leaves one unset raises NoNullAllowedException. MaxLength on a
                ' string column rejects longer text: a 19-character qUTFTrnID is accepted, while
                ' 20 characters fail.
                Me.columnqUTFTrnID.AllowDBNull = false
                Me.columnqUTFTrnID.MaxLength = 19
                Me.columnqUTFOrderID.AllowDBNull = false
                Me.columnqUTFOrderID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                ' qTrnCode, ReleaseControl, Uploaded and RptSendStatus are all capped at two
                ' characters, so they can carry only short codes.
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
                Me.columnOrderUnit.AllowDBNull = false
                Me.columnOrderProceed.AllowDBNull = false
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
                Me.columnThirdPartyRefId.AllowDBNull = false
                Me.columnThirdPartyRefId.MaxLength = 50
                Me.columnEPFTransactionCode.AllowDBNull = false
                Me.columnEPFTransactionCode.MaxLength = 10
                Me.columnReleaseControl.AllowDBNull = false
                Me.columnReleaseControl.MaxLength = 2
                Me.columnFullRedemption.AllowDBNull = false
                Me.columnRemarks.AllowDBNull = false
                ' A MaxLength of Int32.MaxValue, used for Remarks and ErrDesc, places no practical
                ' cap on the length of the text.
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
                Me.columnTrnDesc.AllowDBNull = false
                Me.columnTrnDesc.MaxLength = 30
                ' AccType, TrnType, TrnGroup and Status are read-only and are not marked non-null,
                ' so they may hold DBNull. Once a row belongs to the table, writing to these
                ' columns raises ReadOnlyException. A detached row from NewspUTFFoListingRow can
                ' still be given values before it is added.
                Me.columnAccType.ReadOnly = true
                Me.columnAccType.MaxLength = 4
                Me.columnTrnType.ReadOnly = true
                Me.columnTrnType.MaxLength = 8
                Me.columnTrnGroup.ReadOnly = true
                Me.columnTrnGroup.MaxLength = 12
                Me.columnStatus.ReadOnly = true
                Me.columnStatus.MaxLength = 100
                ' The descriptive text columns at the end have the largest fixed limits, at 150,
                ' 200 and 500 characters, while StockCurrency is held to three.
                Me.columnCPName.AllowDBNull = false
                Me.columnCPName.MaxLength = 150
                Me.columnStockName.AllowDBNull = false
                Me.columnStockName.MaxLength = 200
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnStockCurrency.AllowDBNull = false
                Me.columnStockCurrency.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' Returns a detached row of the typed class with the column defaults applied. The row
            ''' is not in the table until it is added with Rows.Add, and only then are the key and
            ''' non-null rules checked. The cast succeeds because NewRow creates the row through
            ''' NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspUTFFoListingRow() As spUTFFoListingRow
                Return CType(Me.NewRow,spUTFFoListingRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this to create each row object. Returning the typed row here is
            ''' what lets the casts in NewspUTFFoListingRow and in the row event overrides succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spUTFFoListingRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row class to the base table, so that arrays of rows it creates are of
            ''' the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spUTFFoListingRow)
            End Function
            
            ''' <summary>
            ''' Runs the base handler first, so the untyped RowChanged event and the table's own
            ''' bookkeeping happen before typed subscribers see the row. The row is cast to
            ''' spUTFFoListingRow, which holds because rows are created by NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' spUTFFoListingRowChangedEvent is the hidden field Visual Basic creates behind
                ' the event. Testing it for Nothing shows whether any handler is attached, so the
                ' typed argument object is built only when someone is listening.
                If (Not (Me.spUTFFoListingRowChangedEvent) Is Nothing) Then
                    RaiseEvent spUTFFoListingRowChanged(Me, New spUTFFoListingRowChangeEvent(CType(e.Row,spUTFFoListingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Follows the same pattern before a change is committed. Because the base call comes
            ''' first, a handler that throws from the untyped RowChanging event stops the typed
            ''' event from being raised.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spUTFFoListingRowChangingEvent) Is Nothing) Then
                    RaiseEvent spUTFFoListingRowChanging(Me, New spUTFFoListingRowChangeEvent(CType(e.Row,spUTFFoListingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a deletion. The row passed is in the Deleted state, so its current
            ''' values cannot be read through it, only its original version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spUTFFoListingRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spUTFFoListingRowDeleted(Me, New spUTFFoListingRowChangeEvent(CType(e.Row,spUTFFoListingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a row is deleted, while its values are still readable. The base call
            ''' runs first, as in the other overrides.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spUTFFoListingRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spUTFFoListingRowDeleting(Me, New spUTFFoListingRowChangeEvent(CType(e.Row,spUTFFoListingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright and leaves it detached. Unlike calling
            ''' Delete on the row, this leaves no pending deletion for a later update to send to the
            ''' database.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespUTFFoListingRow(ByVal row As spUTFFoListingRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for the table when XmlSerializer asks an
            ''' XmlSchemaProvider method for it. The returned complex type describes open content.
            ''' The dataset's own schema is added to the shared set xs unless the comparison below
            ''' finds a matching copy, so calling this for several tables of one dataset does not
            ''' keep registering the same schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is built only to read its Namespace and its serialized
                ' schema.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' processed laxly.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' the format DataSet serialization uses for row data.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Two fixed attributes tie the type to the dataset's namespace and to the table
                ' type name, so the schema records which table class the content belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value is read from the freshly built dataset, so it reflects the
                ' namespace DsProUTFFo starts with, not a namespace a caller may have changed on
                ' another instance.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spUTFFoListingDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable returns the dataset's whole schema. The check below
                ' compares it with any schema already registered under the same target namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs holds nothing for this namespace, the comparison is skipped and the
                ' schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1. Each candidate is written
                        ' into s2, which is truncated first so that bytes from an earlier
                        ' candidate cannot remain.
                        dsSchema.Write(s1)
                        ' Walks every schema xs holds for the target namespace and returns at the
                        ' first one that passes the checks below.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first as a cheap filter, so a 900-byte
                            ' candidate against a 1,000-byte s1 is passed over without reading
                            ' either stream.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step while their bytes agree. The loop
                                ' stops at the end of s1 or after reading a differing pair, and
                                ' since the lengths are equal, reaching the end of s1 means s2 was
                                ' read through as well.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 was read to its end, so this candidate is treated as already
                                ' present and the type is returned without adding the schema
                                ' again. The Finally block still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on both the early return and the normal exit, so the memory streams
                        ' are closed on every path out of the Try block.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate passed the checks. In the
                ' second case, the set can end up holding more than one schema for the same target
                ' namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaUTFRSPOrderHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaUTFRSPOrderHstRow)
            
            ''' <summary>
            ''' Each field holds one DataColumn of the history table. The public Column properties
            ''' return these fields, so callers can index rows by column object instead of looking
            ''' up names.
            ''' </summary>
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            Private columnCapTrnID As Global.System.Data.DataColumn
            
            Private columnUTFTrnID As Global.System.Data.DataColumn
            
            Private columnqFundPortfolioCode As Global.System.Data.DataColumn
            
            Private columnqUTFStockCode As Global.System.Data.DataColumn
            
            Private columnRSPID As Global.System.Data.DataColumn
            
            Private columnIMNo As Global.System.Data.DataColumn
            
            Private columnRegPayAmt As Global.System.Data.DataColumn
            
            Private columnPayCurr As Global.System.Data.DataColumn
            
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnSwiftCode As Global.System.Data.DataColumn
            
            Private columnRSPDate As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnRemarks As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty history table named aaUTFRSPOrderHst. InitClass runs between
            ''' BeginInit and EndInit, so the table is in initialization mode while its columns are
            ''' set up and leaves it when EndInit is called.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaUTFRSPOrderHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Creates an empty table that takes its settings from another table, and is available
            ''' only within the assembly. table must belong to a DataSet, because table.DataSet is
            ''' read without a check, and a table with none raises NullReferenceException.
            ''' CaseSensitive, Locale and Namespace are copied only where the source differs from
            ''' its DataSet, so matching values stay inherited from whatever dataset later owns this
            ''' table. Locales are compared by their ToString names. Prefix and MinimumCapacity are
            ''' always copied, and no columns or rows are copied here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Rebuilds the table from serialized data. The base constructor restores its contents
            ''' first, so InitVars works on the restored table, and InitClass is not called on this
            ''' path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the stored column object without any lookup, like the other accessors, so it
            ''' gives back whatever the field was set to during construction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCapTrnID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUTFTrnID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundPortfolioCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundPortfolioCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUTFStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' These are the typed counterparts of the base RowChanging, RowChanged, RowDeleting
            ''' and RowDeleted events. They are declared with the
            ''' aaUTFRSPOrderHstRowChangeEventHandler delegate rather than the general
            ''' DataRowChangeEventHandler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFRSPOrderHstRowChanging As aaUTFRSPOrderHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFRSPOrderHstRowChanged As aaUTFRSPOrderHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFRSPOrderHstRowDeleting As aaUTFRSPOrderHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaUTFRSPOrderHstRowDeleted As aaUTFRSPOrderHstRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
