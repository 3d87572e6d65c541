Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UTFEntryViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of UTFEntryViewRow)
        
        ''' <summary>
        ''' GSTAmount is filled from position 28 of the array built in AddUTFEntryViewRow. Its
        ''' parameter there is a Decimal, so rows made by that overload always get a number in this
        ''' column, never DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTAmountColumn() As Global.System.Data.DataColumn
            Get
                ' After InitVars runs, this returns the column named GSTAmount in this table's
                ' Columns collection. If no column has that name, it returns Nothing.
                Return Me.columnGSTAmount
            End Get
        End Property
        
        ''' <summary>
        ''' BaseCommRate, at position 29, is one of the four Double parameters, along with
        ''' TranPrice, UpfrontRate and ExchgRateSF. The amounts around it are Decimal, so rates and
        ''' money amounts reach the row as different numeric types.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommRateColumn() As Global.System.Data.DataColumn
            Get
                ' Like the other Column properties, this returns the cached field rather than
                ' searching Columns on each call. A rename that InitVars does not pick up shows
                ' here as Nothing.
                Return Me.columnBaseCommRate
            End Get
        End Property
        
        ''' <summary>
        ''' BaseCommAmt sits at position 30, right after BaseCommRate at 29. The overload takes the
        ''' rate and the amount as separate arguments and computes neither from the other, so
        ''' keeping them consistent is the caller's job.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseCommAmt
            End Get
        End Property
        
        ''' <summary>
        ''' CpgCommAmt is position 31 and is passed as a Decimal. It is stored exactly as given,
        ''' with no link to BaseCommAmt at 30.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgCommAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpgCommAmt
            End Get
        End Property
        
        ''' <summary>
        ''' CommAdj, at position 32, is a Decimal value type, so the 61-argument overload cannot
        ''' leave it DBNull. A row that needs it empty has to be built another way, such as filling
        ''' a NewRow and passing it to the single-row overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CommAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommAdj
            End Get
        End Property
        
        ''' <summary>
        ''' SwitchFee and TransferFee take consecutive positions 33 and 34, both Decimal. Swapping
        ''' the two arguments at a call site compiles without complaint and silently stores each fee
        ''' in the other's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SwitchFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSwitchFee
            End Get
        End Property
        
        ''' <summary>
        ''' TransferFee is position 34, the last Decimal before the Double ExchgRateSF at 35.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransferFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferFee
            End Get
        End Property
        
        ''' <summary>
        ''' ExchgRateSF is position 35 and a Double, the last of the four Double parameters. Values
        ''' such as 0.1 are held as binary fractions, unlike the Decimal amounts beside them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateSFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchgRateSF
            End Get
        End Property
        
        ''' <summary>
        ''' ThirdPartyRefId opens a run of three String positions, 36 to 38. Adjacent strings like
        ''' these are easy to pass in the wrong order, because the compiler cannot tell them apart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ThirdPartyRefIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThirdPartyRefId
            End Get
        End Property
        
        ''' <summary>
        ''' EPFTransactionCode is position 37, a String taken as given with no format check in the
        ''' shown code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EPFTransactionCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPFTransactionCode
            End Get
        End Property
        
        ''' <summary>
        ''' ReleaseControl is position 38 and a String, not a Boolean, even though it sits just
        ''' before the Boolean FullRedemption at 39.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReleaseControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReleaseControl
            End Get
        End Property
        
        ''' <summary>
        ''' FullRedemption is position 39 and a Boolean. The overload therefore always stores True
        ''' or False for it, and passing Nothing yields False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FullRedemptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullRedemption
            End Get
        End Property
        
        ''' <summary>
        ''' Remarks is position 40, a free String passed through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        ''' <summary>
        ''' Uploaded is position 41 and is taken as a String. That differs from the two Boolean
        ''' flags, FullRedemption at 39 and ExcludeCost at 48, so it is not limited to two values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UploadedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUploaded
            End Get
        End Property
        
        ''' <summary>
        ''' ErrDesc is position 42, a String stored as given, with no link to any other column in
        ''' the shown code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ErrDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrDesc
            End Get
        End Property
        
        ''' <summary>
        ''' qBreachID is position 43. It is the first of the qBreachID, qApprovalID, ApprovedDate
        ''' group that runs to position 45.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBreachIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBreachID
            End Get
        End Property
        
        ''' <summary>
        ''' qApprovalID and ApprovedDate are separate columns. AddUTFEntryViewRow takes ApprovedDate
        ''' as a Date, so it always writes a date even when qApprovalID is empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qApprovalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqApprovalID
            End Get
        End Property
        
        ''' <summary>
        ''' ApprovedDate is position 45 and a Date. Passing Nothing for it yields the minimum Date
        ''' value, not DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApprovedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApprovedDate
            End Get
        End Property
        
        ''' <summary>
        ''' qUTFGroupID is position 46, between ApprovedDate at 45 and qOrderBreachID at 47.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUTFGroupID
            End Get
        End Property
        
        ''' <summary>
        ''' qOrderBreachID sits beside qBreachID as a separate column, and AddUTFEntryViewRow fills
        ''' the two independently: qBreachID at index 43, qOrderBreachID at index 47.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qOrderBreachIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqOrderBreachID
            End Get
        End Property
        
        ''' <summary>
        ''' ExcludeCost is position 48, the second Boolean after FullRedemption at 39. The overload
        ''' always stores True or False here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExcludeCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExcludeCost
            End Get
        End Property
        
        ''' <summary>
        ''' DealerKeyInDate (position 49, a Date) pairs with DealerKeyInBy (position 50, a String).
        ''' The date is always supplied by the overload, while the String beside it can be passed as
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDealerKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' DealerKeyInBy is position 50, right after its date at 49.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDealerKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' CancelDate is a Date parameter in AddUTFEntryViewRow, so rows added through that
        ''' overload always carry a cancel date value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CancelDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancelDate
            End Get
        End Property
        
        ''' <summary>
        ''' CancelBy is position 52 and a String. Unlike CancelDate at 51, it can be passed as
        ''' Nothing, so the two columns need not agree.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CancelByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancelBy
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInDate is position 53 and a Date. Like DealerKeyInDate and CancelDate, the overload
        ''' always writes a date value into it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInBy is position 54, paired with KeyInDate at 53 in the same way as DealerKeyInBy
        ''' with DealerKeyInDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' OriAccountCode is position 55, a String stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OriAccountCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriAccountCode
            End Get
        End Property
        
        ''' <summary>
        ''' FundName (position 56) and StockName (position 60) come straight from the caller.
        ''' Nothing here derives them from qFundCode at 3 or qStockCode at 4, so they can disagree
        ''' with those codes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        ''' <summary>
        ''' NetInvAmt, at position 57, is a Decimal kept separate from NetProceed at 22. The
        ''' overload stores both as passed and relates neither to the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetInvAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetInvAmt
            End Get
        End Property
        
        ''' <summary>
        ''' SettleGroup is position 58, a String, separate from SettleMethod at 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleGroup
            End Get
        End Property
        
        ''' <summary>
        ''' PRSContributeType, at position 59, is the only Short parameter. A value outside -32768
        ''' to 32767 fails when the caller converts it to Short, before this method runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRSContributeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRSContributeType
            End Get
        End Property
        
        ''' <summary>
        ''' StockName is the last array entry, position 60. It is filled into the sixty-first
        ''' column, so any column added after it needs a new parameter and array entry at the end.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides Count from designer property grids. It still returns the same
        ''' value as Rows.Count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until changes are accepted, so this can
                ' be larger than the number of live entries.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default lets a caller write table(i) instead of table.Item(i) and get a UTFEntryViewRow
        ''' without casting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As UTFEntryViewRow
            Get
                ' An index outside 0 to Count - 1 throws from the Rows collection. A Deleted row
                ' is still returned at its index.
                Return CType(Me.Rows(index),UTFEntryViewRow)
            End Get
        End Property
        
        ''' <summary>
        ''' All four events use UTFEntryViewRowChangeEventHandler as their type, so one handler
        ''' method can be attached to any of them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event UTFEntryViewRowChanging As UTFEntryViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event UTFEntryViewRowChanged As UTFEntryViewRowChangeEventHandler
        
        ''' <summary>
        ''' The Deleting and Deleted events are declared apart from Changing and Changed, so
        ''' handlers for one pair do not receive the other pair's notifications.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event UTFEntryViewRowDeleting As UTFEntryViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event UTFEntryViewRowDeleted As UTFEntryViewRowChangeEventHandler
        
        ''' <summary>
        ''' Unlike the 61-argument overload, this one returns nothing, because the caller already
        ''' holds the row. It is the way to add a row whose columns were set individually, including
        ''' ones left DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddUTFEntryViewRow(ByVal row As UTFEntryViewRow)
            ' The row must come from this table's NewRow and must not already be in a table. A row
            ' from another table, or one already added, throws and the collection is unchanged.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Each Date, Decimal, Double, Boolean and Short parameter is a value type. Passing Nothing
        ''' for one of them yields its default, such as 0, False or the minimum Date, never DBNull.
        ''' Only the String parameters can carry Nothing into the array.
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
            ' NewRow gives a detached row that holds the columns' default values and belongs to
            ' this table. The cast holds only while this table builds its rows as UTFEntryViewRow.
            Dim rowUTFEntryViewRow As UTFEntryViewRow = CType(Me.NewRow,UTFEntryViewRow)
            ' The values are assigned by position, not by name. Index 0 goes to the table's first
            ' column and index 60 to its sixty-first, so this array holds 61 values in the same
            ' order as the columns: qUTFTrnID at 0, qUTFOrderID at 1, StockName at 60. Adding,
            ' removing or reordering a column means changing this array, the parameter list and
            ' InitVars together; otherwise values land silently in the wrong columns or fail
            ' conversion.
            Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qUTFOrderID, qTrnCode, qFundCode, qStockCode, qAgentCode, qCampaignCode, qChargeCode, TradeDate, ValueDate, ExpSettleDate, SettleDate, SettleMethod, qBankAccNo, qCPCode, ReconKey, OrderUnit, OrderProceed, TranPrice, TranUnit, GrossProceed, TranCost, NetProceed, UpfrontRate, UpfrontCharge, CpgUpFrAmt, UpfrontRebate, BankCharges, GSTAmount, BaseCommRate, BaseCommAmt, CpgCommAmt, CommAdj, SwitchFee, TransferFee, ExchgRateSF, ThirdPartyRefId, EPFTransactionCode, ReleaseControl, FullRedemption, Remarks, Uploaded, ErrDesc, qBreachID, qApprovalID, ApprovedDate, qUTFGroupID, qOrderBreachID, ExcludeCost, DealerKeyInDate, DealerKeyInBy, CancelDate, CancelBy, KeyInDate, KeyInBy, OriAccountCode, FundName, NetInvAmt, SettleGroup, PRSContributeType, StockName}
            ' Each value is converted to its column's type here, while the row is still detached.
            ' A value that cannot be converted throws before Rows.Add runs, so a failed call
            ' leaves the table unchanged. An array longer than the column count also throws.
            rowUTFEntryViewRow.ItemArray = columnValuesArray
            ' Adding the row checks the table's constraints. With a key on qUTFTrnID and
            ' qUTFOrderID, a duplicate pair throws here and the row is not added. The row is
            ' returned only after it is in the table.
            Me.Rows.Add(rowUTFEntryViewRow)
            ' The returned row is the same instance now in Rows, with RowState Added until changes
            ' are accepted. Editing it changes the table directly.
            Return rowUTFEntryViewRow
        End Function
        
        ''' <summary>
        ''' Key order here is qUTFTrnID then qUTFOrderID, matching positions 0 and 1 of
        ''' AddUTFEntryViewRow's array. Matching follows the table's CaseSensitive setting, so
        ''' whether "t1" finds a row added as "T1" depends on that setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqUTFTrnIDqUTFOrderID(ByVal qUTFTrnID As String, ByVal qUTFOrderID As String) As UTFEntryViewRow
            ' The two values are matched against the table's primary key columns in key order, so
            ' swapping the arguments finds nothing. Find returns Nothing when no row matches and
            ' throws if the table has no primary key.
            Return CType(Me.Rows.Find(New Object() {qUTFTrnID, qUTFOrderID}),UTFEntryViewRow)
        End Function
        
        ''' <summary>
        ''' The return type stays DataTable to satisfy the base signature, so callers cast the
        ''' result back to UTFEntryViewDataTable before using its typed members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast holds because CreateInstance returns a UTFEntryViewDataTable. The base
            ' Clone copies the schema but no rows, so the clone starts empty.
            Dim cln As UTFEntryViewDataTable = CType(MyBase.Clone,UTFEntryViewDataTable)
            ' InitVars rebinds the column fields by name to the clone's own Columns collection.
            ' The typed column properties on the clone then return the clone's columns rather than
            ' stale or empty references.
            cln.InitVars
            ' The clone is detached from any DataSet. Its typed properties refer to its own
            ' columns, not to this table's.
            Return cln
        End Function
        
        ''' <summary>
        ''' Each Clone or Copy gets a fresh, empty UTFEntryViewDataTable from here. The base method
        ''' then fills in the schema, and for Copy, the rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and Copy build their result through this method. Returning a plain
            ' DataTable would make the cast in Clone fail.
            Return New UTFEntryViewDataTable()
        End Function
        
        ''' <summary>
        ''' InitVars only reads columns that already exist and creates none. The order of lookups
        ''' mirrors the array in AddUTFEntryViewRow, but it has no effect, because each field is
        ''' found by name. It is Friend, so code elsewhere in the assembly can call it after the
        ''' columns change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by the exact column name. A name missing from the collection leaves
            ' the field Nothing instead of throwing, so renaming a column means renaming the
            ' string here too, or the matching Column property returns Nothing.
            Me.columnqUTFTrnID = MyBase.Columns("qUTFTrnID")
            ' qUTFOrderID is the second argument passed to Find in FindByqUTFTrnIDqUTFOrderID,
            ' with qUTFTrnID first.
            Me.columnqUTFOrderID = MyBase.Columns("qUTFOrderID")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnqCampaignCode = MyBase.Columns("qCampaignCode")
            Me.columnqChargeCode = MyBase.Columns("qChargeCode")
            ' TradeDate begins the four Date columns at positions 8 to 11: TradeDate, ValueDate,
            ' ExpSettleDate and SettleDate.
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnExpSettleDate = MyBase.Columns("ExpSettleDate")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnSettleMethod = MyBase.Columns("SettleMethod")
            Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnReconKey = MyBase.Columns("ReconKey")
            ' OrderUnit begins the numeric run at positions 16 to 35. In that run, Decimal and
            ' Double alternate by column, as listed in the parameter types.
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
            ' GSTAmount is looked up with the same exact spelling its property uses. Changing the
            ' case or spelling here would leave GSTAmountColumn returning Nothing if no column
            ' matches.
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
            ' qBreachID and qOrderBreachID, at 498, are looked up separately, so one can resolve
            ' while the other is Nothing.
            Me.columnqBreachID = MyBase.Columns("qBreachID")
            Me.columnqApprovalID = MyBase.Columns("qApprovalID")
            Me.columnApprovedDate = MyBase.Columns("ApprovedDate")
            Me.columnqUTFGroupID = MyBase.Columns("qUTFGroupID")
            Me.columnqOrderBreachID = MyBase.Columns("qOrderBreachID")
            Me.columnExcludeCost = MyBase.Columns("ExcludeCost")
            Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
            Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
            ' CancelDate and CancelBy, at 503, are bound independently, matching their separate
            ' positions 51 and 52.
            Me.columnCancelDate = MyBase.Columns("CancelDate")
            Me.columnCancelBy = MyBase.Columns("CancelBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnOriAccountCode = MyBase.Columns("OriAccountCode")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnNetInvAmt = MyBase.Columns("NetInvAmt")
            Me.columnSettleGroup = MyBase.Columns("SettleGroup")
            ' PRSContributeType is bound like every other column. The Short conversion happens
            ' only in AddUTFEntryViewRow's parameter, not here.
            Me.columnPRSContributeType = MyBase.Columns("PRSContributeType")
            ' This is the last of the 61 lookups. After it, every column field reflects the
            ' current Columns collection, which is why Clone calls InitVars before handing back
            ' its copy.
            Me.columnStockName = MyBase.Columns("StockName")
        End Sub
        
    End Class
    
End Class
End Namespace
