' Presents one table of the DsProUTFFo DataSet as typed order-detail rows. Each column property
' hands out the DataColumn object kept in a matching private field, so callers can read and write
' row values, build filters and bind controls by column object instead of by name string. Count,
' the default Item indexer and Addsp_UTFGetOrderDetailsRow all work through the table's Rows
' collection, and Item casts each DataRow to sp_UTFGetOrderDetailsRow. Four row events let
' subscribers attach typed handlers for changing, changed, deleting and deleted notifications.
' Because the table derives from TypedTableBase(Of sp_UTFGetOrderDetailsRow), it can also be
' enumerated as typed rows, for example with LINQ. The column fields must be assigned before these
' properties are read, since until then each getter yields Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class sp_UTFGetOrderDetailsDataTable
            Inherits TypedTableBase(Of sp_UTFGetOrderDetailsRow)
            
            ''' <summary>
            ''' Every column property below has the same shape: a read-only getter that returns the
            ''' DataColumn held in a private field. Repeated calls therefore return the identical
            ''' object, so it can be cached, compared by reference or used as a row indexer key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    ' If the field has not been assigned yet, this returns Nothing, and a later
                    ' row(table.qFundCodeColumn) throws ArgumentNullException instead of falling
                    ' back to a lookup by name.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' With Just My Code enabled, DebuggerNonUserCode makes the debugger step over this
            ''' getter rather than into it, so stepping through caller code skips these one-line
            ''' returns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    ' ReadOnly only stops the field from being replaced. DataColumn is a reference
                    ' type, so changing ColumnName, AllowDBNull or DefaultValue on the object
                    ' returned here changes the table for every caller.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    ' Passing the DataColumn object to a DataRow indexer avoids the
                    ' case-insensitive name search that a string key needs. It also keeps working
                    ' if ColumnName is renamed later.
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCampaignCodeColumn() As DataColumn
                Get
                    ' Select, DataView.RowFilter and Compute parse their expressions by column
                    ' name. Building those strings from qCampaignCodeColumn.ColumnName keeps them
                    ' in step with the real name, where a hard-coded literal would not.
                    Return Me.columnqCampaignCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qChargeCodeColumn() As DataColumn
                Get
                    ' When a row has no value in this column, row(qChargeCodeColumn) gives
                    ' DBNull.Value. Under Option Strict Off, assigning that directly to a String
                    ' or numeric variable compiles, but it throws InvalidCastException at run
                    ' time.
                    Return Me.columnqChargeCode
                End Get
            End Property
            
            ''' <summary>
            ''' In a filter expression, a date literal compared against this or the other date
            ''' columns must be wrapped in # signs. Rows with no date are matched with "Is Null"
            ''' rather than an equality test.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As DataColumn
                Get
                    ' The column's ColumnName also serves as a DataView sort key. For example,
                    ' Sort = ValueDateColumn.ColumnName & " DESC" orders rows from the latest
                    ' value to the earliest.
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpSettleDateColumn() As DataColumn
                Get
                    Return Me.columnExpSettleDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            ''' <summary>
            ''' Data binding goes through the ColumnName of the object returned here, not through
            ''' the name SettleMethodColumn. A grid column's DataPropertyName must therefore match
            ''' ColumnName.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleMethodColumn() As DataColumn
                Get
                    Return Me.columnSettleMethod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    ' Values can also be read by ordinal with row(n). Using this object instead
                    ' avoids depending on Ordinal, which shifts when a column earlier in the
                    ' collection is removed.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReconKeyColumn() As DataColumn
                Get
                    ' The getter does not decide uniqueness; the column's Unique setting and the
                    ' table's constraints do. With Unique = True and constraints enforced, adding
                    ' or assigning a duplicate value throws ConstraintException.
                    Return Me.columnReconKey
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderCurrColumn() As DataColumn
                Get
                    ' The returned column still points back to this table through its Table
                    ' property. Using it as a key on a row from a different table throws
                    ' ArgumentException instead of reading a same-named column there.
                    Return Me.columnOrderCurr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderUnitColumn() As DataColumn
                Get
                    ' Aggregates work by name. For example, Compute("Sum(" &
                    ' OrderUnitColumn.ColumnName & ")", "") over rows holding 10, 20 and DBNull
                    ' gives 30, because null values are left out of the sum.
                    Return Me.columnOrderUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderProceedColumn() As DataColumn
                Get
                    Return Me.columnOrderProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OrderExRateColumn() As DataColumn
                Get
                    Return Me.columnOrderExRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranUnitColumn() As DataColumn
                Get
                    Return Me.columnTranUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossProceedColumn() As DataColumn
                Get
                    ' Writing row(GrossProceedColumn) = x changes only the in-memory row. An
                    ' Unchanged row becomes Modified, and an Added row stays Added, until
                    ' AcceptChanges or an adapter update runs.
                    Return Me.columnGrossProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranCostColumn() As DataColumn
                Get
                    ' After an edit, the original and current values are kept separately.
                    ' row(TranCostColumn, DataRowVersion.Original) returns the value from the last
                    ' AcceptChanges, but a row in Added state has no Original version, so that
                    ' read throws VersionNotFoundException.
                    Return Me.columnTranCost
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetProceedColumn() As DataColumn
                Get
                    ' row.IsNull(NetProceedColumn) checks for DBNull without any conversion. It is
                    ' the test to make before turning the value into a typed variable under Option
                    ' Strict Off.
                    Return Me.columnNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetInvAmtColumn() As DataColumn
                Get
                    Return Me.columnNetInvAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRateColumn() As DataColumn
                Get
                    Return Me.columnUpfrontRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontChargeColumn() As DataColumn
                Get
                    Return Me.columnUpfrontCharge
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgUpFrAmtColumn() As DataColumn
                Get
                    Return Me.columnCpgUpFrAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRebateColumn() As DataColumn
                Get
                    ' For values that come from other columns, a new DataColumn with an Expression
                    ' naming this column's ColumnName is recalculated whenever the referenced
                    ' value changes. This column itself is handed out unchanged.
                    Return Me.columnUpfrontRebate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankChargesColumn() As DataColumn
                Get
                    Return Me.columnBankCharges
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTAmountColumn() As DataColumn
                Get
                    Return Me.columnGSTAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommRateColumn() As DataColumn
                Get
                    Return Me.columnBaseCommRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommAmtColumn() As DataColumn
                Get
                    Return Me.columnBaseCommAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgCommAmtColumn() As DataColumn
                Get
                    Return Me.columnCpgCommAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommAdjColumn() As DataColumn
                Get
                    Return Me.columnCommAdj
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwitchFeeColumn() As DataColumn
                Get
                    ' The getter returns the column whether or not any row holds a value in it. On
                    ' an empty table the object is still valid for building filters, sorts and
                    ' bindings.
                    Return Me.columnSwitchFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TransferFeeColumn() As DataColumn
                Get
                    Return Me.columnTransferFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As DataColumn
                Get
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCNetProceedColumn() As DataColumn
                Get
                    Return Me.columnFCNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ThirdPartyRefIdColumn() As DataColumn
                Get
                    ' If the column's AllowDBNull is False, adding a row that leaves it as DBNull
                    ' throws NoNullAllowedException. The check happens when the row enters the
                    ' table, not when this property is read.
                    Return Me.columnThirdPartyRefId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EPFTransactionCodeColumn() As DataColumn
                Get
                    Return Me.columnEPFTransactionCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReleaseControlColumn() As DataColumn
                Get
                    Return Me.columnReleaseControl
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FullRedemptionColumn() As DataColumn
                Get
                    Return Me.columnFullRedemption
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As DataColumn
                Get
                    ' When MaxLength is set to a positive limit on a string column, assigning a
                    ' longer value throws ArgumentException. The default of -1 means there is no
                    ' limit.
                    Return Me.columnRemarks
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedColumn() As DataColumn
                Get
                    ' A row created from this table starts with the column's DefaultValue, which
                    ' is DBNull unless a default has been set on the returned column.
                    Return Me.columnUploaded
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ErrDescColumn() As DataColumn
                Get
                    Return Me.columnErrDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBreachIDColumn() As DataColumn
                Get
                    Return Me.columnqBreachID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qApprovalIDColumn() As DataColumn
                Get
                    Return Me.columnqApprovalID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ApprovedDateColumn() As DataColumn
                Get
                    Return Me.columnApprovedDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFGroupIDColumn() As DataColumn
                Get
                    ' Setting the returned column's ReadOnly to True makes later assignments to
                    ' that value on a row already in the table throw ReadOnlyException. Reading
                    ' the value still works.
                    Return Me.columnqUTFGroupID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qOrderBreachIDColumn() As DataColumn
                Get
                    Return Me.columnqOrderBreachID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExcludeCostColumn() As DataColumn
                Get
                    Return Me.columnExcludeCost
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleGroupColumn() As DataColumn
                Get
                    Return Me.columnSettleGroup
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PRSContributeTypeColumn() As DataColumn
                Get
                    Return Me.columnPRSContributeType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwitchTypeColumn() As DataColumn
                Get
                    Return Me.columnSwitchType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwithcInPercColumn() As DataColumn
                Get
                    Return Me.columnSwithcInPerc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptSendStatusColumn() As DataColumn
                Get
                    Return Me.columnRptSendStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInDateColumn() As DataColumn
                Get
                    Return Me.columnDealerKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInByColumn() As DataColumn
                Get
                    Return Me.columnDealerKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CancelDateColumn() As DataColumn
                Get
                    Return Me.columnCancelDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CancelByColumn() As DataColumn
                Get
                    Return Me.columnCancelBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundPrefixMapColumn() As DataColumn
                Get
                    ' Grid headers show Caption, and Caption returns ColumnName until a caption is
                    ' set. Setting Caption on this object changes only the display text, not the
                    ' name used in expressions.
                    Return Me.columnFundPrefixMap
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps Count out of designer property grids, but code can still call
            ''' it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges removes them.
                    ' For example, with 5 rows, calling Delete on one still leaves Count at 5, and
                    ' it drops to 4 only after AcceptChanges.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default lets callers write table(i) as well as table.Item(i). The index refers to
            ''' the same positions that Count counts, so valid values run from 0 to Count - 1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UTFGetOrderDetailsRow
                Get
                    ' With Count = 3, table(2) returns the last row, while table(3) or table(-1)
                    ' throws IndexOutOfRangeException from the Rows collection. A row in Deleted
                    ' state is still returned, but reading its current values throws
                    ' DeletedRowInaccessibleException.
                    Return CType(Me.Rows(index),sp_UTFGetOrderDetailsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four events share one handler type, so a single method with that signature can
            ''' be attached to any of them with AddHandler or Handles.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetOrderDetailsRowChanging As sp_UTFGetOrderDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' Declaring the event only creates the handler list. In Visual Basic, a RaiseEvent for
            ''' it does nothing when no handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetOrderDetailsRowChanged As sp_UTFGetOrderDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' Handlers are called in the order they were attached. An exception thrown inside a
            ''' handler propagates to whatever code raised the event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetOrderDetailsRowDeleting As sp_UTFGetOrderDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' Detaching with RemoveHandler requires the same delegate target that was attached.
            ''' Otherwise the handler keeps the subscriber alive as long as this table is
            ''' referenced.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetOrderDetailsRowDeleted As sp_UTFGetOrderDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' Overloads marks this as an overload by name alongside other members called
            ''' Addsp_UTFGetOrderDetailsRow. This version takes a row that already exists, typically
            ''' one created by this table so that it has the table's schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_UTFGetOrderDetailsRow(ByVal row As sp_UTFGetOrderDetailsRow)
                ' Rows.Add throws ArgumentNullException for Nothing, and ArgumentException if the
                ' row belongs to another table or is already in this one. On success the row's
                ' state becomes Added, and unique or primary-key violations raise
                ' ConstraintException when constraints are enforced.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
