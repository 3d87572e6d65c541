' Gives typed access to the rows and columns of a DataTable of order details that sits inside the
' DsProUTFFo dataset. Each column property hands back a DataColumn reference cached in a field,
' and InitVars fills those fields by looking each column up by name. InitVars therefore has to run
' whenever the table gets a new set of column objects, which is why Clone calls it. Rows go in
' either as ready-made row objects or as sixty-seven values passed in column order. A single row
' comes back through its two-part key with FindByqUTFTrnIDqUTFOrderID, and CreateInstance makes
' the base DataTable copying code produce this typed table instead of a plain one.
Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_UTFGetOrderDetailsDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_UTFGetOrderDetailsRow)
            
            ''' <summary>
            ''' Like every column property here, this only returns the field that InitVars sets, so
            ''' it gives Nothing on an instance whose InitVars has not run. Add fills this column
            ''' from its 35th value (ItemArray index 34), passed as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgCommAmt
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 36th value, ItemArray index 35, passed as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommAdjColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCommAdj
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 37th value, index 36, passed as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwitchFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSwitchFee
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 38th value, index 37, passed as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TransferFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTransferFee
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 39th value, index 38. Like OrderExRate, UpfrontRate
            ''' and BaseCommRate, it is passed as a Double rather than a Decimal, so a value such as
            ''' 0.1 may not be held exactly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 40th value, index 39, passed as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFCNetProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 41st value, index 40, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ThirdPartyRefIdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnThirdPartyRefId
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 42nd value, index 41, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EPFTransactionCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEPFTransactionCode
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 43rd value, index 42, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReleaseControlColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReleaseControl
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 44th value, index 43. The parameter is a Boolean, so
            ''' a caller passing Nothing stores False rather than DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FullRedemptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFullRedemption
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 45th value, index 44, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 46th value, index 45, passed as a String and not as a
            ''' Boolean.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUploaded
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 47th value, index 46, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ErrDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnErrDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 48th value, index 47, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBreachIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBreachID
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 49th value, index 48, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qApprovalIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqApprovalID
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 50th value, index 49. Date is a value type, so Add
            ''' always writes a date here, and Nothing becomes the default Date value rather than
            ''' DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ApprovedDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnApprovedDate
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 51st value, index 50, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFGroupIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUTFGroupID
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 52nd value, index 51, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qOrderBreachIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqOrderBreachID
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 53rd value, index 52, passed as a Boolean.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExcludeCostColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExcludeCost
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 54th value, index 53, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleGroupColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleGroup
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 55th value, index 54, passed as a Short.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PRSContributeTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPRSContributeType
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 56th value, index 55, passed as a Short.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwitchTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSwitchType
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 57th value, index 56, passed as a Double. The column
            ''' name spelled this way must also match the string InitVars looks up, or the field
            ''' stays Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwithcInPercColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSwithcInPerc
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 58th value, index 57, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptSendStatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRptSendStatus
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 59th value, index 58, passed as a Date, so it cannot
            ''' be left empty through Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 60th value, index 59, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 61st value, index 60, passed as a Date. To keep it
            ''' empty, set it to DBNull on the returned row after Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CancelDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCancelDate
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 62nd value, index 61, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CancelByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCancelBy
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 63rd value, index 62, passed as a Date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 64th value, index 63, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 65th value, index 64, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 66th value, index 65, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundPrefixMapColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundPrefixMap
                End Get
            End Property
            
            ''' <summary>
            ''' Add fills this column from its 67th and last value, index 66, so a new trailing
            ''' column would go after this one in both Add's parameters and its value array.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps this out of property grids and binding designers. It mirrors
            ''' Rows.Count, which still counts rows marked Deleted until their changes are accepted.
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
            ''' The index is zero-based. A value outside 0 to Count - 1 makes the Rows collection
            ''' throw rather than return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UTFGetOrderDetailsRow
                Get
                    Return CType(Me.Rows(index),sp_UTFGetOrderDetailsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The row should come from this table's NewRow and must not already belong to a table.
            ''' Rows.Add enforces the table's constraints, so duplicate key values throw and the row
            ''' is not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_UTFGetOrderDetailsRow(ByVal row As sp_UTFGetOrderDetailsRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from one argument per column and attaches it in a single call. Each
            ''' value lands by position, not by name, so the parameter order must stay aligned with
            ''' the table's column order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_UTFGetOrderDetailsRow( _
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
                        ByVal FundPrefixMap As String,  _
                        ByVal StockName As String) As sp_UTFGetOrderDetailsRow
                ' NewRow gives a detached row that already has this table's columns and their
                ' defaults. It does not count in Rows until the Add below.
                Dim rowsp_UTFGetOrderDetailsRow As sp_UTFGetOrderDetailsRow = CType(Me.NewRow,sp_UTFGetOrderDetailsRow)
                ' The array order is the column order: for example, CpgCommAmt is the 35th entry,
                ' so it lands in column ordinal 34. Swapping two same-typed arguments here would
                ' silently store each value in the other's column, with no error raised.
                Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qUTFOrderID, qTrnCode, qFundCode, qStockCode, qAgentCode, qCampaignCode, qChargeCode, TradeDate, ValueDate, ExpSettleDate, SettleDate, SettleMethod, qBankAccNo, qCPCode, ReconKey, OrderCurr, OrderUnit, OrderProceed, OrderExRate, TranPrice, TranUnit, GrossProceed, TranCost, NetProceed, NetInvAmt, UpfrontRate, UpfrontCharge, CpgUpFrAmt, UpfrontRebate, BankCharges, GSTAmount, BaseCommRate, BaseCommAmt, CpgCommAmt, CommAdj, SwitchFee, TransferFee, ExchgRateSF, FCNetProceed, ThirdPartyRefId, EPFTransactionCode, ReleaseControl, FullRedemption, Remarks, Uploaded, ErrDesc, qBreachID, qApprovalID, ApprovedDate, qUTFGroupID, qOrderBreachID, ExcludeCost, SettleGroup, PRSContributeType, SwitchType, SwithcInPerc, RptSendStatus, DealerKeyInDate, DealerKeyInBy, CancelDate, CancelBy, KeyInDate, KeyInBy, FundName, FundPrefixMap, StockName}
                ' Assigning ItemArray writes every value at once and converts each to its column's
                ' type. A value that cannot be converted, or an array longer than the column list,
                ' raises an exception before the row joins the table.
                rowsp_UTFGetOrderDetailsRow.ItemArray = columnValuesArray
                ' Adding after the values are set means constraints such as key uniqueness are
                ' checked against the caller's values, not the defaults NewRow supplied.
                Me.Rows.Add(rowsp_UTFGetOrderDetailsRow)
                ' Returns the now-attached row so the caller can adjust fields that Add's
                ' value-type parameters cannot leave empty.
                Return rowsp_UTFGetOrderDetailsRow
            End Function
            
            ''' <summary>
            ''' Looks up one row by its two key values, given in the order qUTFTrnID then
            ''' qUTFOrderID, which must match the order of the table's PrimaryKey columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqUTFTrnIDqUTFOrderID(ByVal qUTFTrnID As String, ByVal qUTFOrderID As String) As sp_UTFGetOrderDetailsRow
                ' Rows.Find throws MissingPrimaryKeyException if the table has no primary key.
                ' When no row matches it returns Nothing, and the CType passes that Nothing
                ' straight back to the caller.
                Return CType(Me.Rows.Find(New Object() {qUTFTrnID, qUTFOrderID}),sp_UTFGetOrderDetailsRow)
            End Function
            
            ''' <summary>
            ''' Copies the structure without the rows and hands back a table whose typed column
            ''' properties work on the copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds its own column objects for the new table via
                ' CreateInstance, so the cached column fields on the copy do not yet point at
                ' those columns.
                Dim cln As sp_UTFGetOrderDetailsDataTable = CType(MyBase.Clone,sp_UTFGetOrderDetailsDataTable)
                ' Rebinds the clone's fields by column name. Skipping this leaves the clone's
                ' column properties not referring to its own columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a fresh empty table, as in Clone, so
            ''' the result stays this typed class and the cast in Clone succeeds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_UTFGetOrderDetailsDataTable()
            End Function
            
            ''' <summary>
            ''' Points each cached column field at the column of the same name in the table's
            ''' current Columns collection. A name that is absent yields Nothing for that field
            ''' rather than an error, so a renamed column shows up only later, when its property is
            ''' used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The first two lookups are the key columns whose values
                ' FindByqUTFTrnIDqUTFOrderID passes, in the same order.
                Me.columnqUTFTrnID = MyBase.Columns("qUTFTrnID")
                Me.columnqUTFOrderID = MyBase.Columns("qUTFOrderID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqCampaignCode = MyBase.Columns("qCampaignCode")
                Me.columnqChargeCode = MyBase.Columns("qChargeCode")
                ' The Date columns start here: TradeDate, ValueDate, ExpSettleDate and SettleDate,
                ' which Add takes as value-type Date parameters.
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnExpSettleDate = MyBase.Columns("ExpSettleDate")
                Me.columnSettleDate = MyBase.Columns("SettleDate")
                Me.columnSettleMethod = MyBase.Columns("SettleMethod")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnReconKey = MyBase.Columns("ReconKey")
                Me.columnOrderCurr = MyBase.Columns("OrderCurr")
                ' The numeric block from OrderUnit through FCNetProceed mixes Decimal amounts and
                ' Double rates, following Add's parameter types.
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
                ' From here to ReleaseControl the columns are String values in Add.
                Me.columnThirdPartyRefId = MyBase.Columns("ThirdPartyRefId")
                Me.columnEPFTransactionCode = MyBase.Columns("EPFTransactionCode")
                Me.columnReleaseControl = MyBase.Columns("ReleaseControl")
                ' FullRedemption and, further down, ExcludeCost are the two columns Add takes as
                ' Boolean.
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
                ' PRSContributeType and SwitchType are the columns Add takes as Short.
                Me.columnPRSContributeType = MyBase.Columns("PRSContributeType")
                Me.columnSwitchType = MyBase.Columns("SwitchType")
                Me.columnSwithcInPerc = MyBase.Columns("SwithcInPerc")
                Me.columnRptSendStatus = MyBase.Columns("RptSendStatus")
                ' The audit-style pairs follow, each a Date column followed by a String column:
                ' DealerKeyInDate with DealerKeyInBy, CancelDate with CancelBy, and KeyInDate with
                ' KeyInBy.
                Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
                Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
                Me.columnCancelDate = MyBase.Columns("CancelDate")
                Me.columnCancelBy = MyBase.Columns("CancelBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                ' The last three lookups are the descriptive String columns that close Add's value
                ' array.
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnFundPrefixMap = MyBase.Columns("FundPrefixMap")
                ' StockName is the last of the sixty-seven lookups, matching the last entry of
                ' Add's array. A column added to the table needs a matching lookup here, or its
                ' property returns Nothing.
                Me.columnStockName = MyBase.Columns("StockName")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
