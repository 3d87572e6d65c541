Namespace RenvaNor

    Partial Class DsProGenBo
        Inherits Global.System.Data.DataSet

        Partial Class SELDALIX_GenerateEODTransactionDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GenerateEODTransactionRow)

            ''' <summary>
            ''' Each ...Column property hands back the stored field as it is. It returns Nothing if
            ''' the field has not yet been bound to a column, so callers in constructors or schema
            ''' setup must not rely on these before binding.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ReversalFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' ReversalFlag comes right after SettFlag in the Add overload's value list,
                    ' and both are passed as Short. If a call swaps those two arguments, every
                    ' value still converts, so each flag is stored in the other's column with no
                    ' error.
                    Return Me.columnReversalFlag
                End Get
            End Property

            ''' <summary>
            ''' The String passed for TrialBalanceRef sits between the Short ReversalFlag and the
            ''' String qMasterID. A Nothing entry in ItemArray counts as no value given, so this
            ''' column keeps whatever NewRow put there instead of storing an empty string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property TrialBalanceRefColumn() As Global.System.Data.DataColumn
                Get
                    ' The returned object is the table's live DataColumn, not a copy. Setting a
                    ' property on it, such as AllowDBNull or DefaultValue, changes the schema for
                    ' every row of this table.
                    Return Me.columnTrialBalanceRef
                End Get
            End Property

            ''' <summary>
            ''' qMasterID and qEvtDeclareID are adjacent String parameters of the Add overload. A
            ''' reordering between such same-typed neighbours passes the ItemArray conversion
            ''' without any error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Indexing a row with row(qMasterIDColumn) passes the DataColumn itself. This
                    ' skips the name lookup that row("qMasterID") performs on each access.
                    Return Me.columnqMasterID
                End Get
            End Property

            ''' <summary>
            ''' qEvtDeclareID is the last of three consecutive Strings, starting at TrialBalanceRef,
            ''' in the Add overload. It comes right before the three Date values PurchaseDate,
            ''' CapProcDate and ProcessDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property qEvtDeclareIDColumn() As Global.System.Data.DataColumn
                Get
                    ' After Clone, the copy's accessor returns the copy's own column, not this
                    ' table's. A DataColumn taken from one table cannot index a row of the other;
                    ' the row indexer throws ArgumentException for a column that does not belong
                    ' to its table.
                    Return Me.columnqEvtDeclareID
                End Get
            End Property

            ''' <summary>
            ''' PurchaseDate, CapProcDate and ProcessDate arrive as three consecutive Date
            ''' parameters. A row added through the Add overload therefore always holds some Date in
            ''' each of them, and an IsNull test on these columns is False for every such row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property

            ''' <summary>
            ''' CapProcDate is the middle of the three Date parameters. Two of these dates swapped
            ''' in a call still convert cleanly, so only the stored values show the mistake.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property CapProcDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCapProcDate
                End Get
            End Property

            ''' <summary>
            ''' ProcessDate is the last Date in that run. The next two parameters, CrossTrade and
            ''' ContraTrade, switch to Short, so the types change at this boundary.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ProcessDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProcessDate
                End Get
            End Property

            ''' <summary>
            ''' CrossTrade and ContraTrade are consecutive Short parameters. A Short argument of
            ''' Nothing arrives as 0, so IsNull on either column is False for every row added
            ''' through the Add overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property CrossTradeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrossTrade
                End Get
            End Property

            ''' <summary>
            ''' ContraTrade is followed by the Date parameters LCD and NCD. Where neighbouring types
            ''' differ, as between this Short and a Date, a one-place shift is more likely to fail
            ''' at the ItemArray assignment than to pass unnoticed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ContraTradeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnContraTrade
                End Get
            End Property

            ''' <summary>
            ''' LCD and NCD are adjacent Date parameters. To find out whether a row added through
            ''' the single-row overload left this column unset, pair this accessor with
            ''' row.IsNull(LCDColumn).
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property

            ''' <summary>
            ''' NCD is the last Date before the two String identifiers ParcelID and SellParcelID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property

            ''' <summary>
            ''' ParcelID and SellParcelID are both String and sit next to each other. The Add
            ''' overload accepts them swapped without complaint, and each value lands in the other's
            ''' column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property

            ''' <summary>
            ''' This accessor is only a handle to the column. Whether the column allows nulls, has a
            ''' default or takes part in a key is not decided by this property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property SellParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSellParcelID
                End Get
            End Property

            ''' <summary>
            ''' CshRollOverFlag and ShortSellStatus are passed as Integer, unlike the Short flags
            ''' before them. A value above 32767 can be given here, but not to a Short parameter
            ''' such as CrossTrade.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property CshRollOverFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCshRollOverFlag
                End Get
            End Property

            ''' <summary>
            ''' ShortSellStatus is followed by the String qInvType and then by
            ''' CshTrnAccruedValuation, a third Integer. The three Integer values are therefore not
            ''' contiguous in the value array.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ShortSellStatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnShortSellStatus
                End Get
            End Property

            ''' <summary>
            ''' qInvType is the only String between the Integer parameters ShortSellStatus and
            ''' CshTrnAccruedValuation. Shifting it by one place moves a String into a slot that
            ''' receives Integer values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqInvType
                End Get
            End Property

            ''' <summary>
            ''' CshTrnAccruedValuation travels as Integer in the Add overload, and Nothing passed
            ''' for it stores 0. It precedes a run of three String parameters: ParcelAveFlag,
            ''' ZeroRatePriceOK and ValMethod.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property CshTrnAccruedValuationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCshTrnAccruedValuation
                End Get
            End Property

            ''' <summary>
            ''' ParcelAveFlag, ZeroRatePriceOK and ValMethod form a run of three Strings. Type
            ''' conversion catches no reordering among them, so their order must match the schema by
            ''' hand.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ParcelAveFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelAveFlag
                End Get
            End Property

            ''' <summary>
            ''' ZeroRatePriceOK is passed as String. A Nothing argument leaves the NewRow default in
            ''' place, while an empty string stores an actual value, and the two read back
            ''' differently through IsNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ZeroRatePriceOKColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnZeroRatePriceOK
                End Get
            End Property

            ''' <summary>
            ''' ValMethod is the last String before RecalcTran, a Short, where the parameter types
            ''' change again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ValMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValMethod
                End Get
            End Property

            ''' <summary>
            ''' RecalcTran is the only Short in the rate and amount group. The values after it
            ''' alternate between Double rates and Decimal amounts.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property RecalcTranColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRecalcTran
                End Get
            End Property

            ''' <summary>
            ''' UPFrCharRate is passed as Double, while the UPFrCharAmt and CpgUpFrAmt that follow
            ''' are Decimal. A rate such as 0.1 therefore arrives already rounded to the nearest
            ''' binary Double, whereas the Decimal amounts keep their exact decimal digits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property UPFrCharRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUPFrCharRate
                End Get
            End Property

            ''' <summary>
            ''' UPFrCharAmt is the first of two Decimal amounts, UPFrCharAmt and CpgUpFrAmt, placed
            ''' between the Double rates UPFrCharRate and BaseCommRate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property UPFrCharAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUPFrCharAmt
                End Get
            End Property

            ''' <summary>
            ''' CpgUpFrAmt is the second Decimal of that pair. Swapping it with UPFrCharAmt in a
            ''' call converts cleanly and stores each amount under the other's column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property CpgUpFrAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgUpFrAmt
                End Get
            End Property

            ''' <summary>
            ''' BaseCommRate repeats the pattern of UPFrCharRate: one Double rate followed by two
            ''' Decimal amounts, BaseCommAmt and CpgCommAmt.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BaseCommRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommRate
                End Get
            End Property

            ''' <summary>
            ''' BaseCommAmt is a Decimal amount. The Add overload stores it as given and does not
            ''' derive it from BaseCommRate or any other argument.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BaseCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommAmt
                End Get
            End Property

            ''' <summary>
            ''' CpgCommAmt is followed by ServiceFee, another Decimal, so BaseCommAmt, CpgCommAmt
            ''' and ServiceFee run together. A swap among these three converts without error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property CpgCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgCommAmt
                End Get
            End Property

            ''' <summary>
            ''' ServiceFee is the last Decimal before HWM, which is a Double. A one-place shift here
            ''' crosses from a Decimal slot into a Double one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ServiceFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnServiceFee
                End Get
            End Property

            ''' <summary>
            ''' HWM is passed as Double, and Nothing for it stores 0. It is the last numeric value
            ''' before the String qAgentCode, and the Decimal TotalComm comes only after that
            ''' String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property HWMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHWM
                End Get
            End Property

            ''' <summary>
            ''' qAgentCode is a single String between the Double HWM and the Decimal TotalComm.
            ''' Shifting it by one place moves it among numeric slots on both sides.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property

            ''' <summary>
            ''' TotalComm is passed in directly as a Decimal. The Add overload does not compute it
            ''' from BaseCommAmt, CpgCommAmt or any other argument, so keeping it consistent with
            ''' them is left to the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property TotalCommColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalComm
                End Get
            End Property

            ''' <summary>
            ''' DealerKeyInDate, DealerKeyInBy, KeyInDate and KeyInBy alternate Date, String, Date,
            ''' String. A one-place shift in this stretch pairs a Date with a String slot at every
            ''' step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInDate
                End Get
            End Property

            ''' <summary>
            ''' DealerKeyInBy is a String. A Nothing argument leaves it at the NewRow default, while
            ''' DealerKeyInDate beside it always receives some Date value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInBy
                End Get
            End Property

            ''' <summary>
            ''' KeyInDate is a Date parameter, so the Add overload fills it with the given value or
            ''' with the zero Date. It has no way to leave this column null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property

            ''' <summary>
            ''' KeyInBy is a String. It is followed by branch, FundCurrency and StockCurrency, which
            ''' gives four String parameters in a row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property

            ''' <summary>
            ''' branch, FundCurrency and StockCurrency are consecutive Strings. Only the Double
            ''' DenomPrice follows them, as the last entry of the value array.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property branchColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnbranch
                End Get
            End Property

            ''' <summary>
            ''' FundCurrency and StockCurrency are adjacent String parameters. A call that swaps
            ''' them is accepted and stores each currency in the other's column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property

            ''' <summary>
            ''' StockCurrency is the last String in the value array, just before the final Double
            ''' DenomPrice.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property

            ''' <summary>
            ''' DenomPrice is passed as Double, and Nothing for it stores 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DenomPriceColumn() As Global.System.Data.DataColumn
                Get
                    ' DenomPrice is the last value in the array. If the schema gains a column
                    ' after it without a matching parameter, the array is shorter than the column
                    ' count, and that column keeps its NewRow default instead of raising an error.
                    Return Me.columnDenomPrice
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
             Global.System.ComponentModel.Browsable(False)> _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges removes them.
                    ' Count can therefore exceed the number of rows a loop over current data would
                    ' see. Browsable(False) keeps this property out of designer property lists.
                    Return Me.Rows.Count
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GenerateEODTransactionRow
                Get
                    ' An index outside 0 to Count - 1 throws IndexOutOfRangeException. The cast
                    ' assumes every row in the collection was built as
                    ' SELDALIX_GenerateEODTransactionRow by this table.
                    Return CType(Me.Rows(index), SELDALIX_GenerateEODTransactionRow)
                End Get
            End Property





            ''' <summary>
            ''' This overload returns nothing, unlike the value overload. The caller keeps its own
            ''' reference to the row, which is in the Added state once the call succeeds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Sub AddSELDALIX_GenerateEODTransactionRow(ByVal row As SELDALIX_GenerateEODTransactionRow)
                ' The row must come from this table's NewRow and not already be in a table. A row
                ' belonging to another table, or added twice, makes Rows.Add throw
                ' ArgumentException. Constraint checks and the duplicate key rule apply here as in
                ' the other overload.
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Adds a new row from one value per column and returns it in the Added state. Date,
            ''' Double, Decimal, Short and Integer parameters are value types, so they cannot carry
            ''' a database null. Passing Nothing for them stores a real value, 0 or #1/1/0001#, not
            ''' DBNull. To leave such a column null, create the row with NewRow, set only the known
            ''' fields and add it with the other overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Function AddSELDALIX_GenerateEODTransactionRow(ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal qProductType As String, ByVal Remarks As String, ByVal qVoucherID As String, ByVal MasterBuyID As String, ByVal qTranMethod As Short, ByVal qFundCode As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal PayDate As Date, ByVal MaturityDate As Date, ByVal AccDate As Date, ByVal RevDate As Date, ByVal qCPCode As String, ByVal TranPrice As Double, ByVal fTranRefPrice As Double, ByVal WSPrice As Double, ByVal WSYTM As Double, ByVal WSProfit As Decimal, ByVal WSSettledValue As Decimal, ByVal SettCurrency As String, ByVal qBankAccNo As String, ByVal PaymentEntity As String, ByVal qStockCode As String, ByVal StockName As String, ByVal ContractNote As String, ByVal ExchgRateSF As Double, ByVal TranYTM As Double, ByVal SellYTM As Double, ByVal AmortYTM As Double, ByVal UnitFaceValue As Decimal, ByVal CummFV As Decimal, ByVal BaseMasterUnits As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal CummCost As Decimal, ByVal SCGrossProceed As Decimal, ByVal SCTranNetProceed As Decimal, ByVal SCNetInvAmt As Decimal, ByVal TranSCControl As Decimal, ByVal SCNetProceed As Decimal, ByVal TranProceed As Decimal, ByVal TranBuyCapital As Decimal, ByVal TranIncome As Decimal, ByVal TranGains As Decimal, ByVal TranAmortAccre As Decimal, ByVal TranPreAcq As Decimal, ByVal TranExpenses As Decimal, ByVal TranFXGnL As Decimal, ByVal MarriedDeal As String, ByVal BrokerageFee As Decimal, ByVal ClearingFee As Decimal, ByVal StampDuty As Decimal, ByVal OtherFee As Decimal, ByVal VAT As Decimal, ByVal VATF As Decimal, ByVal SalesTax As Decimal, ByVal TransactionLevy As Decimal, ByVal GSTRevCharge As Decimal, ByVal CustodianFeeCC As Decimal, ByVal CustodianFeeFC As Decimal, ByVal CustodianCode As String, ByVal CustCurrency As String, ByVal SettFlag As Short, ByVal ReversalFlag As Short, ByVal TrialBalanceRef As String, ByVal qMasterID As String, ByVal qEvtDeclareID As String, ByVal PurchaseDate As Date, ByVal CapProcDate As Date, ByVal ProcessDate As Date, ByVal CrossTrade As Short, ByVal ContraTrade As Short, ByVal LCD As Date, ByVal NCD As Date, ByVal ParcelID As String, ByVal SellParcelID As String, ByVal CshRollOverFlag As Integer, ByVal ShortSellStatus As Integer, ByVal qInvType As String, ByVal CshTrnAccruedValuation As Integer, ByVal ParcelAveFlag As String, ByVal ZeroRatePriceOK As String, ByVal ValMethod As String, ByVal RecalcTran As Short, ByVal UPFrCharRate As Double, ByVal UPFrCharAmt As Decimal, ByVal CpgUpFrAmt As Decimal, ByVal BaseCommRate As Double, ByVal BaseCommAmt As Decimal, ByVal CpgCommAmt As Decimal, ByVal ServiceFee As Decimal, ByVal HWM As Double, ByVal qAgentCode As String, ByVal TotalComm As Decimal, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal branch As String, ByVal FundCurrency As String, ByVal StockCurrency As String, ByVal DenomPrice As Double) As SELDALIX_GenerateEODTransactionRow
                ' NewRow gives a detached row carrying the columns' default values. It is not part
                ' of Rows until the Add below, so an exception before that point leaves no partial
                ' row behind.
                Dim rowSELDALIX_GenerateEODTransactionRow As SELDALIX_GenerateEODTransactionRow = CType(Me.NewRow, SELDALIX_GenerateEODTransactionRow)
                ' Values go into ItemArray by position, so this list must follow the table's
                ' column order exactly, from qEventTrxID first to DenomPrice last. A column moved
                ' or inserted in the schema without the same change here and in the parameter list
                ' shifts every later value into the wrong column. It may raise no error when the
                ' types still convert, for example a Decimal fee landing in the next Decimal
                ' column.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, Remarks, qVoucherID, MasterBuyID, qTranMethod, qFundCode, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, RevDate, qCPCode, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, StockName, ContractNote, ExchgRateSF, TranYTM, SellYTM, AmortYTM, UnitFaceValue, CummFV, BaseMasterUnits, CostSC, CostFC, CummCost, SCGrossProceed, SCTranNetProceed, SCNetInvAmt, TranSCControl, SCNetProceed, TranProceed, TranBuyCapital, TranIncome, TranGains, TranAmortAccre, TranPreAcq, TranExpenses, TranFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, VATF, SalesTax, TransactionLevy, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, SellParcelID, CshRollOverFlag, ShortSellStatus, qInvType, CshTrnAccruedValuation, ParcelAveFlag, ZeroRatePriceOK, ValMethod, RecalcTran, UPFrCharRate, UPFrCharAmt, CpgUpFrAmt, BaseCommRate, BaseCommAmt, CpgCommAmt, ServiceFee, HWM, qAgentCode, TotalComm, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, branch, FundCurrency, StockCurrency, DenomPrice}
                ' Assigning ItemArray throws ArgumentException if the array has more entries than
                ' the table has columns. It also throws if a value cannot be converted to its
                ' column's type. Because this happens before Rows.Add, a failure here leaves the
                ' table unchanged.
                rowSELDALIX_GenerateEODTransactionRow.ItemArray = columnValuesArray
                ' Rows.Add checks the table's constraints. A second row with an existing primary
                ' key value, or a null in a column that disallows nulls, throws and the row is not
                ' added.
                Me.Rows.Add(rowSELDALIX_GenerateEODTransactionRow)
                ' The returned row is the same object now held in Rows. Later assignments through
                ' it change the table's data, and while its state stays Added they count as part
                ' of the same insertion until AcceptChanges.
                Return rowSELDALIX_GenerateEODTransactionRow
            End Function

            ''' <summary>
            ''' Rows.Find needs a primary key. With none it throws MissingPrimaryKeyException, and
            ''' if the key spans more than one column this one-value array makes Find throw
            ''' ArgumentException. With no match Find returns Nothing, which the CType passes
            ''' through, so callers must test the result before use.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As SELDALIX_GenerateEODTransactionRow
                ' The value is compared with the key column as it is stored, so a qEventTrxID
                ' differing only by padding or case-sensitivity rules of the table will not match.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}), SELDALIX_GenerateEODTransactionRow)
            End Function

            ''' <summary>
            ''' The result is typed as DataTable because this method overrides DataTable.Clone.
            ''' Callers must cast it back to SELDALIX_GenerateEODTransactionDataTable to reach
            ''' Count, Item, the typed Add and Find methods, and the ...Column accessors.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the structure only, with columns, keys and constraints but
                ' no rows. It builds the copy through CreateInstance, so the cast to this table
                ' type holds only while CreateInstance returns this type.
                Dim cln As SELDALIX_GenerateEODTransactionDataTable = CType(MyBase.Clone, SELDALIX_GenerateEODTransactionDataTable)
                ' InitVars runs on the copy so that its column fields point at the copy's own
                ' columns. Skipping it would leave the typed ...Column accessors of the copy unset
                ' or out of step with its Columns collection.
                cln.InitVars()
                ' For example, if this table holds 5 rows, CType(table.Clone(),
                ' SELDALIX_GenerateEODTransactionDataTable).Count is 0. The clone's
                ' ReversalFlagColumn is then the clone's own column, not the one returned by this
                ' table.
                Return cln
            End Function

            ''' <summary>
            ''' Each call returns a new, separate table with no rows. MyBase.Clone uses it as the
            ''' target into which the structure of this table is copied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' DataTable.Clone and Copy create the new table through this method. Returning a
                ' plain DataTable here would make the cast in Clone fail with
                ' InvalidCastException.
                Return New SELDALIX_GenerateEODTransactionDataTable()
            End Function

        End Class

    End Class

End Namespace
