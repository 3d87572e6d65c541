' Holds the typed column accessors and row-handling members of UTFEntryViewDataTable, a DataTable
' nested in the DsProUTFFo DataSet whose rows are UTFEntryViewRow. InitVars fills each column
' field by looking the column up by name in the base Columns collection, and the column
' properties, Count, the default Item indexer and the lookup helper all read through those fields
' or the base Rows collection. Rows enter either as ready-made UTFEntryViewRow objects or through
' the 61-argument overload, which builds a detached row, fills it by position and only then adds
' it. Clone relies on CreateInstance to produce the right table type and calls InitVars afterwards
' so the copy's fields point at its own columns. Option Strict Off lets the casts and implicit
' conversions here compile without explicit narrowing, while Option Explicit On still requires
' every variable to be declared.
Option Strict Off
Option Explicit On

Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UTFEntryViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of UTFEntryViewRow)
        
        ''' <summary>
        ''' Each column property in this class returns the field that InitVars assigns, so it yields
        ''' Nothing until InitVars has run, and also when InitVars found no column by that name.
        ''' Values for this column reach the long AddUTFEntryViewRow overload as Decimal, so a
        ''' caller passing Nothing stores 0 rather than a database null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTAmount
            End Get
        End Property
        
        ''' <summary>
        ''' The long AddUTFEntryViewRow overload takes this rate as Double while the neighbouring
        ''' amounts are Decimal, so the column must accept a Double in the ItemArray assignment or
        ''' that assignment throws before the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseCommRate
            End Get
        End Property
        
        ''' <summary>
        ''' Callers that need the column object itself, for example to test IsNull on a row or to
        ''' build a sort or filter expression, should use this property rather than looking the
        ''' column up by name each time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseCommAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgCommAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpgCommAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CommAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommAdj
            End Get
        End Property
        
        ''' <summary>
        ''' The fee and commission columns around here are all Decimal parameters in the long
        ''' AddUTFEntryViewRow overload; Decimal keeps exact base-ten amounts, so 0.1 plus 0.2 stays
        ''' exactly 0.3 instead of drifting as a Double would.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SwitchFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSwitchFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransferFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferFee
            End Get
        End Property
        
        ''' <summary>
        ''' ExchgRateSF is passed as Double, like TranPrice, UpfrontRate and BaseCommRate, so its
        ''' stored value is a binary floating-point approximation; a rate such as 4.2 may not
        ''' compare exactly equal after round trips.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateSFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchgRateSF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ThirdPartyRefIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThirdPartyRefId
            End Get
        End Property
        
        ''' <summary>
        ''' The string columns in this stretch arrive as String parameters in the long overload, and
        ''' a string cannot carry a type-level default, so whatever the caller passes, including
        ''' Nothing, goes into the ItemArray slot unchanged.
        ''' </summary>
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
        
        ''' <summary>
        ''' FullRedemption is a Boolean parameter in the long overload, so passing Nothing there
        ''' stores False; the row cannot be left null for this column through that overload.
        ''' </summary>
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
        
        ''' <summary>
        ''' qBreachID, qApprovalID, qUTFGroupID and qOrderBreachID are stored as strings, so any
        ''' ordering or comparison on them is textual: "10" sorts before "9".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBreachIDColumn() As Global.System.Data.DataColumn
            Get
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
        
        ''' <summary>
        ''' ApprovedDate is a Date parameter in the long overload; in Visual Basic, passing Nothing
        ''' to a Date gives Date.MinValue (midnight on 1 January of year 1), which is then stored
        ''' instead of a null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApprovedDateColumn() As Global.System.Data.DataColumn
            Get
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
        
        ''' <summary>
        ''' ExcludeCost, like FullRedemption, comes in as a Boolean, so the long overload always
        ''' writes True or False into this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExcludeCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExcludeCost
            End Get
        End Property
        
        ''' <summary>
        ''' The DealerKeyInDate, CancelDate and KeyInDate columns face the same Date rule as
        ''' ApprovedDate: a row added through the long overload with no cancellation still gets
        ''' Date.MinValue in CancelDate unless the caller sets the column to null on the row
        ''' afterwards.
        ''' </summary>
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
        Public ReadOnly Property OriAccountCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriAccountCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        ''' <summary>
        ''' NetInvAmt is the only Decimal among the trailing columns; its position in the ItemArray
        ''' (58th of 61) must match the column order that InitVars and the table's schema use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetInvAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetInvAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleGroup
            End Get
        End Property
        
        ''' <summary>
        ''' PRSContributeType is typed Short in the long overload, so values outside −32768 to 32767
        ''' cannot be passed in; a wider value from an Integer variable fails in the implicit
        ''' narrowing that Option Strict Off allows at the call site.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRSContributeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRSContributeType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        ''' <summary>
        ''' Count simply reports the base Rows.Count, so it includes rows marked Deleted but not yet
        ''' accepted; Browsable(false) only keeps it out of designer property grids.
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
        ''' The default indexer lets code write table(i) and get a UTFEntryViewRow; an index below
        ''' zero or at or beyond Count makes Rows(index) throw before the cast is reached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As UTFEntryViewRow
            Get
                Return CType(Me.Rows(index),UTFEntryViewRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four row events below share one delegate type, so a single handler method with that
        ''' signature can be attached to any of them and receives the row already typed as
        ''' UTFEntryViewRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event UTFEntryViewRowChanging As UTFEntryViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event UTFEntryViewRowChanged As UTFEntryViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event UTFEntryViewRowDeleting As UTFEntryViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event UTFEntryViewRowDeleted As UTFEntryViewRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row the caller built earlier, typically from this table's NewRow; a row belonging
        ''' to another table, or one already in this one, makes Rows.Add throw, and so does a
        ''' primary-key value already present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddUTFEntryViewRow(ByVal row As UTFEntryViewRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call. Every argument is a value, so Date, Decimal, Double,
        ''' Boolean and Short columns can never be set to null here; callers wanting nulls must use
        ''' NewRow, set fields individually and call the single-row overload instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddUTFEntryViewRow( _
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
                    ByVal DealerKeyInDate As Date,  _
                    ByVal DealerKeyInBy As String,  _
                    ByVal CancelDate As Date,  _
                    ByVal CancelBy As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal OriAccountCode As String,  _
                    ByVal FundName As String,  _
                    ByVal NetInvAmt As Decimal,  _
                    ByVal SettleGroup As String,  _
                    ByVal PRSContributeType As Short,  _
                    ByVal StockName As String) As UTFEntryViewRow
            ' NewRow gives a detached row that already carries this table's columns and their
            ' defaults, and the cast succeeds because the table creates UTFEntryViewRow instances;
            ' nothing is in Rows yet.
            Dim rowUTFEntryViewRow As UTFEntryViewRow = CType(Me.NewRow,UTFEntryViewRow)
            ' The array order is the contract with the schema: the 61 values here follow the same
            ' sequence as the 61 assignments in InitVars, so inserting or reordering a column
            ' means changing this list, the parameter list and InitVars together.
            Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qUTFOrderID, qTrnCode, qFundCode, qStockCode, qAgentCode, qCampaignCode, qChargeCode, TradeDate, ValueDate, ExpSettleDate, SettleDate, SettleMethod, qBankAccNo, qCPCode, ReconKey, OrderUnit, OrderProceed, TranPrice, TranUnit, GrossProceed, TranCost, NetProceed, UpfrontRate, UpfrontCharge, CpgUpFrAmt, UpfrontRebate, BankCharges, GSTAmount, BaseCommRate, BaseCommAmt, CpgCommAmt, CommAdj, SwitchFee, TransferFee, ExchgRateSF, ThirdPartyRefId, EPFTransactionCode, ReleaseControl, FullRedemption, Remarks, Uploaded, ErrDesc, qBreachID, qApprovalID, ApprovedDate, qUTFGroupID, qOrderBreachID, ExcludeCost, DealerKeyInDate, DealerKeyInBy, CancelDate, CancelBy, KeyInDate, KeyInBy, OriAccountCode, FundName, NetInvAmt, SettleGroup, PRSContributeType, StockName}
            ' Assigning ItemArray converts each value to its column's type by position; a
            ' conversion failure throws here while the row is still detached, so the table is left
            ' unchanged when that happens.
            rowUTFEntryViewRow.ItemArray = columnValuesArray
            ' Adding only after the values are in place means constraint checks, such as a
            ' duplicate primary key, see the finished row, and a failure here also leaves the
            ' table without the new row.
            Me.Rows.Add(rowUTFEntryViewRow)
            Return rowUTFEntryViewRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by its two-part key. Rows.Find needs a primary key on exactly two columns
        ''' and matches the values in key order, so Find("T1", "O1") returns the row whose key holds
        ''' T1 then O1, while Find("O1", "T1") would not match it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqUTFTrnIDqUTFOrderID(ByVal qUTFTrnID As String, ByVal qUTFOrderID As String) As UTFEntryViewRow
            ' Find returns Nothing when no row matches, which the cast passes through unchanged,
            ' so callers must test for Nothing; a table with no primary key makes Find throw
            ' instead.
            Return CType(Me.Rows.Find(New Object() {qUTFTrnID, qUTFOrderID}),UTFEntryViewRow)
        End Function
        
        ''' <summary>
        ''' Copies the table's structure through the base Clone, which builds the new object via
        ''' CreateInstance; rows are not copied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast holds because CreateInstance returns a UTFEntryViewDataTable; without that
            ' override the base would build a plain DataTable and this cast would fail.
            Dim cln As UTFEntryViewDataTable = CType(MyBase.Clone,UTFEntryViewDataTable)
            ' InitVars re-reads every column field from the clone's own Columns collection, so the
            ' column properties on the copy return the copy's columns and never the originals'.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a fresh table of the same kind, as in
        ''' Clone above, so it must return this derived type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UTFEntryViewDataTable()
        End Function
        
        ''' <summary>
        ''' Caches each DataColumn in a field by name lookup. Friend scope lets other code in the
        ''' same assembly rebind the fields, which it has to do after the column set is rebuilt or
        ''' replaced, since the properties return only these cached references.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns(name) returns Nothing for a name that is not present rather than throwing,
            ' so a renamed or missing column leaves its field Nothing and the fault only appears
            ' when that column property is used.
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
            Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
            Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
            Me.columnCancelDate = MyBase.Columns("CancelDate")
            Me.columnCancelBy = MyBase.Columns("CancelBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnOriAccountCode = MyBase.Columns("OriAccountCode")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnNetInvAmt = MyBase.Columns("NetInvAmt")
            Me.columnSettleGroup = MyBase.Columns("SettleGroup")
            Me.columnPRSContributeType = MyBase.Columns("PRSContributeType")
            ' StockName is the last of the 61 lookups, matching the last entry in the
            ' AddUTFEntryViewRow array; keeping these two lists in step is what keeps the
            ' positional fill and the named accessors pointing at the same columns.
            Me.columnStockName = MyBase.Columns("StockName")
        End Sub
        
    End Class
    
End Class
End Namespace
