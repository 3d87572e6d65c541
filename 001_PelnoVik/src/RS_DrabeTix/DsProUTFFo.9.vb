' Defines typed in-memory tables for a dataset. One table's column layout, nullability, string
' lengths and composite primary key are built in one pass, and its typed row factory and row
' events sit on top of the base DataTable machinery. An XML schema provider lets the table
' describe itself while registering the whole dataset schema only once per schema set. A second
' table shows its constructors, its row count and indexer, and its typed change events. Column
' fields must be filled by InitClass before any typed row accessor can use them.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class UTFEntryViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of UTFEntryViewRow)
            
            ''' <summary>
            ''' Builds the full schema of UTFEntryViewDataTable in a fixed order: it creates every
            ''' column, then the composite key over two of them, then per-column null and length
            ''' rules. The key must come after the columns because a UniqueConstraint can only refer
            ''' to columns already in this table's Columns collection. None of the columns gets a
            ''' DefaultValue, so each one starts as DBNull in a new row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is built with no expression (Nothing) and MappingType.Element, so it
                ' holds stored data rather than a computed value, and it is written as a child
                ' element when the table is serialized to XML.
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
                ' Date columns come from here on; all of them are later marked non-nullable, so a
                ' row needs a real date in each before it can be added.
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
                ' Unit and money amounts use Decimal, which keeps exact base-10 values; a proceed
                ' of 1000.10 is stored as exactly 1000.10.
                Me.columnOrderUnit = New Global.System.Data.DataColumn("OrderUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderUnit)
                Me.columnOrderProceed = New Global.System.Data.DataColumn("OrderProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrderProceed)
                ' Prices and rates such as TranPrice, UpfrontRate, BaseCommRate and ExchgRateSF
                ' use Double, unlike the Decimal amounts. A value like 0.1 is therefore held only
                ' approximately, and arithmetic that mixes these with Decimal columns needs an
                ' explicit conversion.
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
                ' FullRedemption and ExcludeCost are the only Boolean columns; both are later made
                ' non-nullable, so each row must set them to True or False explicitly.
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
                Me.columnOriAccountCode = New Global.System.Data.DataColumn("OriAccountCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOriAccountCode)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnNetInvAmt = New Global.System.Data.DataColumn("NetInvAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetInvAmt)
                Me.columnSettleGroup = New Global.System.Data.DataColumn("SettleGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGroup)
                ' PRSContributeType is a Short, so it accepts only values from -32768 to 32767;
                ' assigning a larger number fails with a conversion error.
                Me.columnPRSContributeType = New Global.System.Data.DataColumn("PRSContributeType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPRSContributeType)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                ' The True argument makes this constraint the table's primary key. No two rows may
                ' share the same (qUTFTrnID, qUTFOrderID) pair: adding ("A","1") twice throws a
                ' ConstraintException, while ("A","1") and ("A","2") can coexist. The table's Find
                ' by key relies on this pair.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqUTFTrnID, Me.columnqUTFOrderID}, true))
                ' From here, AllowDBNull = false makes adding a row with DBNull in that column
                ' throw NoNullAllowedException. Since no defaults exist, every such column must be
                ' assigned before Rows.Add. MaxLength makes a longer string fail on assignment;
                ' for example, a 20-character value in the 19-length qUTFTrnID is rejected.
                Me.columnqUTFTrnID.AllowDBNull = false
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
                Me.columnOrderUnit.AllowDBNull = false
                Me.columnOrderProceed.AllowDBNull = false
                Me.columnTranPrice.AllowDBNull = false
                Me.columnTranUnit.AllowDBNull = false
                Me.columnGrossProceed.AllowDBNull = false
                Me.columnTranCost.AllowDBNull = false
                Me.columnNetProceed.AllowDBNull = false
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
                ' 2147483647 is Int32.MaxValue, so Remarks and ErrDesc have no practical length
                ' limit, but they still cannot be null.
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
                Me.columnDealerKeyInDate.AllowDBNull = false
                Me.columnDealerKeyInBy.AllowDBNull = false
                Me.columnDealerKeyInBy.MaxLength = 20
                Me.columnCancelDate.AllowDBNull = false
                Me.columnCancelBy.AllowDBNull = false
                Me.columnCancelBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' OriAccountCode, FundName and StockName are the only columns never marked
                ' non-nullable, so they may stay DBNull. Code reading them should check for null
                ' first.
                Me.columnOriAccountCode.MaxLength = 20
                ' FundName allows up to 350 characters, far more than the 15-character qFundCode
                ' it sits beside.
                Me.columnFundName.MaxLength = 350
                Me.columnNetInvAmt.AllowDBNull = false
                Me.columnSettleGroup.AllowDBNull = false
                Me.columnSettleGroup.MaxLength = 50
                Me.columnPRSContributeType.AllowDBNull = false
                ' StockName is limited to 200 characters; the qStockCode column is limited to 50.
                Me.columnStockName.MaxLength = 200
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema. It gets a row of this table's row
            ''' type because NewRow goes through NewRowFromBuilder. The row belongs to no collection
            ''' until it is added to Rows, and adding it enforces the key and non-null rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewUTFEntryViewRow() As UTFEntryViewRow
                Return CType(Me.NewRow,UTFEntryViewRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this for every row it creates, including rows made by NewRow and
            ''' rows loaded from data, so every row in this table is a UTFEntryViewRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New UTFEntryViewRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use, for example when it builds arrays of
            ''' rows; it must match the type made by NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(UTFEntryViewRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first so the standard RowChanged handlers see the change
                ' before the typed handlers do.
                MyBase.OnRowChanged(e)
                ' The check reads the event's hidden backing delegate, so the typed event-args
                ' object is only allocated when something is subscribed. RaiseEvent alone would
                ' already do nothing when there are no handlers.
                If (Not (Me.UTFEntryViewRowChangedEvent) Is Nothing) Then
                    RaiseEvent UTFEntryViewRowChanged(Me, New UTFEntryViewRowChangeEvent(CType(e.Row,UTFEntryViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The Changing event fires before the change is committed. A handler that throws
                ' here cancels the change, so the base handling runs first and the typed event
                ' second, in the same order as OnRowChanged.
                MyBase.OnRowChanging(e)
                If (Not (Me.UTFEntryViewRowChangingEvent) Is Nothing) Then
                    RaiseEvent UTFEntryViewRowChanging(Me, New UTFEntryViewRowChangeEvent(CType(e.Row,UTFEntryViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleted fires after the row has moved to the Deleted state. Its column values
                ' can then be read only through the Original version, not the Current one.
                MyBase.OnRowDeleted(e)
                If (Not (Me.UTFEntryViewRowDeletedEvent) Is Nothing) Then
                    RaiseEvent UTFEntryViewRowDeleted(Me, New UTFEntryViewRowChangeEvent(CType(e.Row,UTFEntryViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting fires while the row still holds its current values, so this is the last
                ' point where handlers can read them normally.
                MyBase.OnRowDeleting(e)
                If (Not (Me.UTFEntryViewRowDeletingEvent) Is Nothing) Then
                    RaiseEvent UTFEntryViewRowDeleting(Me, New UTFEntryViewRowChangeEvent(CType(e.Row,UTFEntryViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection immediately, rather than marking it
            ''' Deleted as row.Delete would. No pending delete is left for a later database update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveUTFEntryViewRow(ByVal row As UTFEntryViewRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type that stands for this table when it is serialized on
                ' its own. The type describes the content loosely as any schema content plus a
                ' DiffGram. Attributes on the type name the table type and its dataset namespace,
                ' and the dataset's full schema is added to xs at most once.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A whole dataset instance is created only to read its Namespace and its
                ' serializable schema. Its schema describes every table in the dataset, not just
                ' this one.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                ' The first wildcard allows zero to unbounded elements from the XML Schema
                ' namespace, which is where an inline schema sits ahead of the data. Lax
                ' processing validates them only when a matching declaration is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard must occur at least once and takes elements in the DiffGram
                ' namespace, the format ADO.NET uses to write row data together with its change
                ' state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attribute values record which dataset namespace and which table type this
                ' schema type belongs to, so a reader can map the XML back to this table.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "UTFEntryViewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This is the schema that will be added to xs unless an identical one is already
                ' there.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already has schemas for this target namespace, each one is compared to
                ' dsSchema by its serialized bytes. The method returns early only on a match, so
                ' the same schema is not added twice when several tables register it.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is written to s1 once, and each candidate is written in turn
                        ' into the reused buffer s2.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 so bytes from the previous candidate do not
                            ' remain and distort the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter; candidates of a different size
                            ' are skipped without a byte-by-byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams together and stops at the end of
                                ' s1 or at the first pair of bytes that differ. The empty body is
                                ' intentional, because all the work happens in the ReadByte calls
                                ' inside the condition.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match, and the method
                                ' returns without adding dsSchema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every path, including
                        ' the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for this namespace, or when none of the candidates
                ' passed the comparison. In the second case xs ends up holding more than one
                ' schema for the same namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_CheckUTFFOPosDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_CheckUTFFOPosRow)
            
            ''' <summary>
            ''' Creates an empty, standalone table named sp_CheckUTFFOPos. InitClass runs between
            ''' BeginInit and EndInit, so validation of constraints and computed columns is held
            ''' back until the whole schema exists.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_CheckUTFFOPos"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Creates this table from another table's settings, but not from its columns or
                ' rows. The source table must belong to a DataSet, because table.DataSet is read
                ' directly and would be Nothing otherwise.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its dataset's value. Otherwise this table is left to take the value from
                ' whatever dataset it joins. Locales are compared by their culture names through
                ' ToString.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no dataset-level value to inherit, so they are
                ' always copied.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds columns, constraints and rows from the serialized
                ' data. InitVars then runs against that rebuilt schema instead of InitClass, so no
                ' columns are added a second time.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
            ''' accepted, so it can be larger than the number of live rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the row at a zero-based position in Rows as its typed row class. An index
            ''' outside 0 to Count - 1 throws, because Rows(index) does the bounds check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_CheckUTFFOPosRow
                Get
                    Return CType(Me.Rows(index),sp_CheckUTFFOPosRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging for this table, raised before a change to a row is
            ''' committed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckUTFFOPosRowChanging As sp_CheckUTFFOPosRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowChanged, raised after a change to a row has been applied.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckUTFFOPosRowChanged As sp_CheckUTFFOPosRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
