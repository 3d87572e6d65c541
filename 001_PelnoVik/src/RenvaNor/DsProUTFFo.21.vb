' Gives typed, column-by-column access to a table of transaction listing rows held in a typed
' DataSet. The add methods either attach an existing row or build one from 70 positional values.
' Find looks rows up by the pair qUTFTrnID and qUTFOrderID. Clone relies on CreateInstance to
' produce the derived table type, then calls InitVars so the cached column fields point at the
' clone's own columns. Every column field is filled only by InitVars, so it must run whenever a
' table instance gains its columns.
Option Strict Off
Option Explicit On

Namespace RenvaNor
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spUTFFoListingDataTable
            Inherits Global.System.Data.TypedTableBase(Of spUTFFoListingRow)
            
            ''' <summary>
            ''' Returns the row at the given zero-based position as the typed row. An index outside
            ''' 0 to Rows.Count - 1 throws from the Rows collection. The cast assumes every row in
            ''' Rows is a spUTFFoListingRow, and a row of any other type makes CType throw
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spUTFFoListingRow
                Get
                    Return CType(Me.Rows(index),spUTFFoListingRow)
                End Get
            End Property
            
            
            
            
            
            ''' <summary>
            ''' Attaches a row that was built by the caller, usually after filling its fields on a
            ''' row from NewRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspUTFFoListingRow(ByVal row As spUTFFoListingRow)
                ' DataRowCollection.Add throws if the row already belongs to this or another
                ' table. It also throws if the row breaks a constraint, such as a duplicate key
                ' pair, in which case the row is not added.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call, then returns it so the caller can keep
            ''' a typed reference. Every column gets a value here. The Date, Decimal, Double, Short
            ''' and Boolean parameters are value types, so this overload cannot store DBNull in
            ''' those columns. A caller needing nulls must use NewRow and the other overload
            ''' instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspUTFFoListingRow( _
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
                        ByVal OrderUnit As Decimal,  _
                        ByVal OrderProceed As Decimal,  _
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
                        ByVal TrnDesc As String,  _
                        ByVal AccType As String,  _
                        ByVal TrnType As String,  _
                        ByVal TrnGroup As String,  _
                        ByVal Status As String,  _
                        ByVal CPName As String,  _
                        ByVal StockName As String,  _
                        ByVal Description As String,  _
                        ByVal StockCurrency As String) As spUTFFoListingRow
                ' NewRow creates a detached row that already has the table's schema. Nothing is
                ' checked against constraints until the row is added.
                Dim rowspUTFFoListingRow As spUTFFoListingRow = CType(Me.NewRow,spUTFFoListingRow)
                ' Values are matched to columns by position, not by name, so this array order must
                ' follow the table's column ordinals exactly. For example, TradeDate is the ninth
                ' element, so it lands in the column at ordinal 8. If a column is inserted or
                ' reordered in the schema, values shift into the wrong columns. If a value cannot
                ' be converted to its column's DataType, the assignment throws.
                Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qUTFOrderID, qTrnCode, qFundCode, qStockCode, qAgentCode, qCampaignCode, qChargeCode, TradeDate, ValueDate, ExpSettleDate, SettleDate, SettleMethod, qBankAccNo, qCPCode, ReconKey, OrderUnit, OrderProceed, TranPrice, TranUnit, GrossProceed, TranCost, NetProceed, NetInvAmt, UpfrontRate, UpfrontCharge, CpgUpFrAmt, UpfrontRebate, BankCharges, GSTAmount, BaseCommRate, BaseCommAmt, CpgCommAmt, CommAdj, SwitchFee, TransferFee, ExchgRateSF, ThirdPartyRefId, EPFTransactionCode, ReleaseControl, FullRedemption, Remarks, Uploaded, ErrDesc, qBreachID, qApprovalID, ApprovedDate, qUTFGroupID, qOrderBreachID, ExcludeCost, SettleGroup, PRSContributeType, SwitchType, SwithcInPerc, RptSendStatus, DealerKeyInDate, DealerKeyInBy, CancelDate, CancelBy, KeyInDate, KeyInBy, TrnDesc, AccType, TrnType, TrnGroup, Status, CPName, StockName, Description, StockCurrency}
                ' ItemArray writes all 70 values at once onto the still-detached row. Because the
                ' row is detached, a failure here leaves the table unchanged.
                rowspUTFFoListingRow.ItemArray = columnValuesArray
                ' The row is added only after it is fully populated, so constraint checks such as
                ' key uniqueness see the final values. A second row with the same qUTFTrnID and
                ' qUTFOrderID pair raises a ConstraintException when a primary key is defined on
                ' those columns.
                Me.Rows.Add(rowspUTFFoListingRow)
                ' The returned row is now attached to this table with RowState Added.
                Return rowspUTFFoListingRow
            End Function
            
            ''' <summary>
            ''' Looks a row up by its two-part key and returns Nothing when no row matches, because
            ''' CType of Nothing yields Nothing. Rows.Find needs a primary key of exactly two
            ''' columns, in the same order as this array. Otherwise it throws instead of returning
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqUTFTrnIDqUTFOrderID(ByVal qUTFTrnID As String, ByVal qUTFOrderID As String) As spUTFFoListingRow
                ' The key values are matched in array order: qUTFTrnID against the first key
                ' column, then qUTFOrderID against the second.
                Return CType(Me.Rows.Find(New Object() {qUTFTrnID, qUTFOrderID}),spUTFFoListingRow)
            End Function
            
            ''' <summary>
            ''' Produces an empty table with the same schema as this one but no rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the new table through CreateInstance and then copies the
                ' columns into it. That is why the cast to the derived type succeeds.
                Dim cln As spUTFFoListingDataTable = CType(MyBase.Clone,spUTFFoListingDataTable)
                ' The clone's column fields are not set when its columns are copied in. Without
                ' this call, the clone's typed column fields would be left unset.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable.Clone and Copy call this to create the new instance. Returning the derived
            ''' type, rather than a plain DataTable, keeps the typed members available on clones.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spUTFFoListingDataTable()
            End Function
            
            ''' <summary>
            ''' Caches each DataColumn in its field by looking the column up by name in the table's
            ''' column collection. The name lookup returns Nothing rather than throwing when no
            ''' column has that name. A renamed or missing column therefore leaves its field Nothing
            ''' without any error here, and the failure surfaces only where that field is later
            ''' used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each string must equal a column name in the table's schema as spelled there,
                ' including unusual spellings such as SwithcInPerc below. The order of these
                ' assignments does not matter, because each lookup is by name.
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
                Me.columnOrderUnit = MyBase.Columns("OrderUnit")
                Me.columnOrderProceed = MyBase.Columns("OrderProceed")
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
                Me.columnTrnDesc = MyBase.Columns("TrnDesc")
                Me.columnAccType = MyBase.Columns("AccType")
                Me.columnTrnType = MyBase.Columns("TrnType")
                Me.columnTrnGroup = MyBase.Columns("TrnGroup")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnCPName = MyBase.Columns("CPName")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
