Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RenvaNor
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_UTFGetOrderDetailsDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_UTFGetOrderDetailsRow)
            
            ''' <summary>
            ''' Each column property returns the field InitVars set, not a fresh lookup. It is
            ''' Nothing before InitVars has run, or when the name InitVars looked up is absent, so a
            ''' failure shows up where the column is used rather than here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    ' The reference returned is the very DataColumn held in this table's Columns,
                    ' not a copy, so setting properties on it such as AllowDBNull, DefaultValue or
                    ' Expression changes the table's schema for every row.
                    Return Me.columnCpgCommAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommAdjColumn() As Global.System.Data.DataColumn
                Get
                    ' Use this reference to index a row, as in row(table.CommAdjColumn); that
                    ' reads the column directly, while row("CommAdj") looks the name up again on
                    ' every call.
                    Return Me.columnCommAdj
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwitchFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' If InitVars found no column named SwitchFee, this returns Nothing, and
                    ' indexing a row with it then throws, because a DataRow cannot be indexed by a
                    ' null column.
                    Return Me.columnSwitchFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TransferFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' Select, Compute and DataView.RowFilter refer to this column by its name
                    ' text, not through this field, so they keep working even when this field is
                    ' Nothing.
                    Return Me.columnTransferFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As Global.System.Data.DataColumn
                Get
                    ' The full Add overload passes a Double for this column, and ItemArray
                    ' converts it to the column's DataType; if that type cannot hold the value,
                    ' the assignment throws and no row is added.
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    ' FCNetProceed is at index 39 of the array the full Add overload builds, so it
                    ' must be the 40th column in Columns for that overload to store the value
                    ' here.
                    Return Me.columnFCNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ThirdPartyRefIdColumn() As Global.System.Data.DataColumn
                Get
                    ' A Nothing String passed to the full Add overload counts as no value in
                    ' ItemArray, so the column keeps its NewRow default (DBNull unless a
                    ' DefaultValue is set) instead of storing an empty string.
                    Return Me.columnThirdPartyRefId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EPFTransactionCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEPFTransactionCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReleaseControlColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReleaseControl
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FullRedemptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFullRedemption
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    ' An empty Remarks can be stored in two ways: DBNull when Nothing was passed
                    ' to the full Add overload, or an empty string when "" was passed, so a test
                    ' for no remarks has to check for both.
                    Return Me.columnRemarks
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUploaded
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ErrDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnErrDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBreachIDColumn() As Global.System.Data.DataColumn
                Get
                    ' qBreachID and qOrderBreachID take Strings at indexes 47 and 51 of Add's
                    ' array; passing them in swapped order puts each ID in the other's column with
                    ' no error.
                    Return Me.columnqBreachID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qApprovalIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqApprovalID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ApprovedDateColumn() As Global.System.Data.DataColumn
                Get
                    ' A row built by the full Add overload with no approval holds
                    ' DateTime.MinValue here, while one built through NewRow can hold DBNull, so
                    ' code reading this column should handle both when rows may come from either
                    ' path.
                    Return Me.columnApprovedDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFGroupIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUTFGroupID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qOrderBreachIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqOrderBreachID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExcludeCostColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExcludeCost
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleGroupColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleGroup
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PRSContributeTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPRSContributeType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwitchTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSwitchType
                End Get
            End Property
            
            ''' <summary>
            ''' The property, the field and the name string in InitVars all use this spelling.
            ''' Change them together or the lookup in InitVars returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwithcInPercColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSwithcInPerc
                End Get
            End Property
            
            ''' <summary>
            ''' After InitVars, RptSendStatusColumn Is Columns("RptSendStatus") is True; if it is
            ''' False, the cached field is stale and InitVars needs to run again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptSendStatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRptSendStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CancelDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCancelDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CancelByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCancelBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundPrefixMapColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundPrefixMap
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    ' StockName is the last value Add fills, at index 66. Columns must hold at
                    ' least 67 columns, or the ItemArray assignment throws ArgumentException
                    ' because the array is longer than the row.
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count includes rows marked Deleted until AcceptChanges removes them. Example: 5
            ''' loaded rows with 2 deleted and not yet accepted still give 5.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' An empty table returns 0, so For i = 0 To Count - 1 runs no times; that loop
                    ' walks rows through Item, including Deleted ones, so check RowState before
                    ' reading values.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The index is a position in Rows, from 0 to Count - 1, and an index outside that
            ''' range throws IndexOutOfRangeException. A row returned here may be in the Deleted
            ''' state, and reading its current values then throws DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UTFGetOrderDetailsRow
                Get
                    ' CType only casts and does not convert: if the row at that position is of
                    ' another DataRow type, this throws InvalidCastException.
                    Return CType(Me.Rows(index), sp_UTFGetOrderDetailsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four events use the sp_UTFGetOrderDetailsRowChangeEventHandler delegate instead
            ''' of a parameter list, so a single handler method with that signature can be attached
            ''' to any of them with AddHandler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetOrderDetailsRowChanging As sp_UTFGetOrderDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' These are separate declarations from the base DataTable events such as RowChanged
            ''' and RowDeleting; a handler attached here is not attached to those, and they fire on
            ''' their own.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetOrderDetailsRowChanged As sp_UTFGetOrderDetailsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetOrderDetailsRowDeleting As sp_UTFGetOrderDetailsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetOrderDetailsRowDeleted As sp_UTFGetOrderDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not be added yet. A row that
            ''' already belongs to this or another table throws ArgumentException. Adding runs the
            ''' table's constraints, so a key clash throws ConstraintException and leaves the table
            ''' unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_UTFGetOrderDetailsRow(ByVal row As sp_UTFGetOrderDetailsRow)
                ' A Nothing row throws ArgumentNullException. After a successful add the row's
                ' RowState is Added until AcceptChanges; RejectChanges on the table removes it
                ' again.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row and adds it in one call. The Date, Decimal, Double, Short and Boolean
            ''' parameters are value types, so every such column always gets a value: Nothing passed
            ''' for a Date stores 1/1/0001 and for a Decimal stores 0, never DBNull. To leave a
            ''' column such as CancelDate or ApprovedDate empty, use NewRow, set only the wanted
            ''' fields, then add the row with the other overload.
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
                ' NewRow gives a detached row holding column defaults. It is not in Rows until the
                ' Add below.
                Dim rowsp_UTFGetOrderDetailsRow As sp_UTFGetOrderDetailsRow = CType(Me.NewRow,sp_UTFGetOrderDetailsRow)
                ' ItemArray fills columns by position, so this array must list values in the order
                ' the columns sit in Columns. Swapping two parameters of the same type, such as
                ' TradeDate and ValueDate or UpfrontCharge and UpfrontRebate, still compiles and
                ' runs but stores each value in the other's column.
                Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qUTFOrderID, qTrnCode, qFundCode, qStockCode, qAgentCode, qCampaignCode, qChargeCode, TradeDate, ValueDate, ExpSettleDate, SettleDate, SettleMethod, qBankAccNo, qCPCode, ReconKey, OrderCurr, OrderUnit, OrderProceed, OrderExRate, TranPrice, TranUnit, GrossProceed, TranCost, NetProceed, NetInvAmt, UpfrontRate, UpfrontCharge, CpgUpFrAmt, UpfrontRebate, BankCharges, GSTAmount, BaseCommRate, BaseCommAmt, CpgCommAmt, CommAdj, SwitchFee, TransferFee, ExchgRateSF, FCNetProceed, ThirdPartyRefId, EPFTransactionCode, ReleaseControl, FullRedemption, Remarks, Uploaded, ErrDesc, qBreachID, qApprovalID, ApprovedDate, qUTFGroupID, qOrderBreachID, ExcludeCost, SettleGroup, PRSContributeType, SwitchType, SwithcInPerc, RptSendStatus, DealerKeyInDate, DealerKeyInBy, CancelDate, CancelBy, KeyInDate, KeyInBy, FundName, FundPrefixMap, StockName}
                ' If a value cannot be converted to its column's type, this throws and nothing is
                ' added to the table.
                rowsp_UTFGetOrderDetailsRow.ItemArray = columnValuesArray
                ' Constraint checks run here. If one fails, the row stays detached and the method
                ' returns nothing.
                Me.Rows.Add(rowsp_UTFGetOrderDetailsRow)
                ' The caller gets the same row object that is now in Rows, so later assignments
                ' through it change the table, and while its RowState is Added it stays Added
                ' instead of becoming Modified.
                Return rowsp_UTFGetOrderDetailsRow
            End Function
            
            ''' <summary>
            ''' Both key values must match. With rows keyed ("T1","O1") and ("T1","O2"),
            ''' FindByqUTFTrnIDqUTFOrderID("T1","O2") returns the second row, while ("T2","O1")
            ''' returns Nothing because a match on one key column alone is not enough.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqUTFTrnIDqUTFOrderID(ByVal qUTFTrnID As String, ByVal qUTFOrderID As String) As sp_UTFGetOrderDetailsRow
                ' Rows.Find matches the array values by position against the table's primary key
                ' columns, so the key must be exactly these two columns in this order. Without a
                ' primary key it throws MissingPrimaryKeyException. When no row matches it returns
                ' Nothing, and string matching follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qUTFTrnID, qUTFOrderID}),sp_UTFGetOrderDetailsRow)
            End Function
            
            ''' <summary>
            ''' Clone is declared to return DataTable, so callers cast the result to
            ''' sp_UTFGetOrderDetailsDataTable to reach its typed members; that cast succeeds
            ''' because CreateInstance builds this type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone builds the new table through CreateInstance and copies the schema
                ' but no rows. The cast holds only while CreateInstance returns this type.
                Dim cln As sp_UTFGetOrderDetailsDataTable = CType(MyBase.Clone,sp_UTFGetOrderDetailsDataTable)
                ' This points the clone's cached column fields at columns in its own Columns
                ' collection, so its typed column properties refer to the columns its rows
                ' actually use.
                cln.InitVars
                ' The clone has the schema, including the primary key that
                ' FindByqUTFTrnIDqUTFOrderID relies on, but no rows and no DataSet, so it can be
                ' filled and searched on its own.
                Return cln
            End Function
            
            ''' <summary>
            ''' Each call returns a new, empty instance. MyBase.Clone copies the columns into it
            ''' only after this returns, which is why Clone runs InitVars on the result instead of
            ''' relying on whatever the fields held when the instance was built.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' DataTable.Clone and Copy call this to make the new table. Returning a plain
                ' DataTable here would make the cast in Clone throw InvalidCastException.
                Return New sp_UTFGetOrderDetailsDataTable()
            End Function
            
            ''' <summary>
            ''' Because InitVars is Friend, code in this assembly can run it again. Each call only
            ''' reassigns the cached fields, so a rerun after columns are added or replaced
            ''' refreshes every reference. It must run after the columns are already in Columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns(name) returns Nothing for a name that is not present instead of
                ' throwing. A renamed or missing column therefore surfaces only later, when its
                ' property is used. Each string here must match the name the column was created
                ' with.
                Me.columnqUTFTrnID = MyBase.Columns("qUTFTrnID")
                ' qUTFOrderID is the second key column FindByqUTFTrnIDqUTFOrderID matches on. If
                ' this lookup yields Nothing, only the typed property fails: Rows.Find works
                ' through the table's PrimaryKey, not through these fields.
                Me.columnqUTFOrderID = MyBase.Columns("qUTFOrderID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqCampaignCode = MyBase.Columns("qCampaignCode")
                Me.columnqChargeCode = MyBase.Columns("qChargeCode")
                ' Columns(name) tries an exact match first and then a case-insensitive one, so a
                ' column created as "tradedate" is still found here; if there is no exact match
                ' and two columns differ from the name only in case, the lookup throws instead.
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
                ' Renaming a column through ColumnName does not change this field, which still
                ' points at the same column object, so the property keeps working; the next
                ' InitVars call, though, looks for the old name and sets the field to Nothing.
                Me.columnCpgCommAmt = MyBase.Columns("CpgCommAmt")
                Me.columnCommAdj = MyBase.Columns("CommAdj")
                Me.columnSwitchFee = MyBase.Columns("SwitchFee")
                Me.columnTransferFee = MyBase.Columns("TransferFee")
                Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
                Me.columnFCNetProceed = MyBase.Columns("FCNetProceed")
                Me.columnThirdPartyRefId = MyBase.Columns("ThirdPartyRefId")
                Me.columnEPFTransactionCode = MyBase.Columns("EPFTransactionCode")
                Me.columnReleaseControl = MyBase.Columns("ReleaseControl")
                ' Only the name is checked here, not the DataType, so a column named
                ' FullRedemption of any type is accepted even though the full Add overload passes
                ' a Boolean for it.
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
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnFundPrefixMap = MyBase.Columns("FundPrefixMap")
                ' These lookups go by name, so their order here does not matter and reordering
                ' Columns leaves them correct; the full Add overload, by contrast, depends on
                ' column position and stores values in the wrong columns after such a reorder.
                Me.columnStockName = MyBase.Columns("StockName")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
