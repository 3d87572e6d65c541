' Exposes each field of one BoAAAUPricingTrn row as a typed property that reads or writes through
' the DataRow indexer, keyed by a column object the row's table supplies. Reads unbox the stored
' Object with CType to Decimal, String or Integer, so a field holding DBNull makes the getter
' throw InvalidCastException instead of returning a default, and callers must know a field is set
' before reading it. Writes hand the value to the same indexer, so the table's column checks,
' ColumnChanging and ColumnChanged events, edit versions and row-state tracking all apply. Apart
' from the row's own field storage the properties share no state, so they can be called in any
' order.
Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class BoAAAUPricingTrnRow
        Inherits DataRow
        
        ''' <summary>
        ''' The DebuggerNonUserCode attribute makes the debugger step over these accessors, so to
        ''' break on a read or write, set the breakpoint in the calling code rather than here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTOthCharges3() As Decimal
            Get
                ' The indexer returns Object and CType unboxes it, so a stored 4.75D comes back as
                ' 4.75, while a DBNull field raises InvalidCastException at this line.
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTOthCharges3Column),Decimal)
            End Get
            Set
                ' On an attached row in the Unchanged state, this write sets RowState to Modified
                ' and keeps the earlier value as the Original version until AcceptChanges is
                ' called.
                Me(Me.tableBoAAAUPricingTrn.GSTOthCharges3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The field is located by its DataColumn object rather than by a name string, which skips
        ''' a name search on each access. That column must belong to this row's table, or the
        ''' indexer throws ArgumentException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTLicensesFees() As Decimal
            Get
                ' No rounding is applied on read, because boxing keeps a Decimal's scale: a stored
                ' 10.500 is returned as 10.500, not 10.5.
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTLicensesFeesColumn),Decimal)
            End Get
            Set
                ' Writing 0D stores a real zero, not DBNull, so zero cannot mark this field as
                ' empty, and a later read returns 0 instead of throwing.
                Me(Me.tableBoAAAUPricingTrn.GSTLicensesFeesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GSTPerfFee and GSTPerfFeeC (below) are separate columns, so writing one leaves the other
        ''' untouched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTPerfFee() As Decimal
            Get
                ' On a row that has been deleted, this read of the current version throws
                ' DeletedRowInaccessibleException instead of returning the last value.
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTPerfFeeColumn),Decimal)
            End Get
            Set
                ' ColumnChanging is raised before the value is stored, so an exception thrown by a
                ' handler surfaces from this setter and the field keeps its previous value.
                Me(Me.tableBoAAAUPricingTrn.GSTPerfFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Behaves like GSTPerfFee: a Decimal read through CType and written straight through the
        ''' indexer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTPerfFeeC() As Decimal
            Get
                ' Between BeginEdit and EndEdit this returns the Proposed value just written, not
                ' the committed one, so reads inside an edit see uncommitted changes.
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTPerfFeeCColumn),Decimal)
            End Get
            Set
                ' Inside BeginEdit the write goes to the Proposed version only, and CancelEdit
                ' throws it away, leaving the committed value as it was.
                Me(Me.tableBoAAAUPricingTrn.GSTPerfFeeCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GSTAUMCharges1 and GSTAUMCharges2 are independent Decimal fields, and each needs its own
        ''' write.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAUMCharges1() As Decimal
            Get
                ' Each call goes back to the row's storage, so a value changed elsewhere through
                ' the table or another reference to this row shows up on the next read.
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTAUMCharges1Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTAUMCharges1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal pattern as GSTAUMCharges1, bound to its own column object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAUMCharges2() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTAUMCharges2Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTAUMCharges2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Tax-prefixed property from here through TaxDefToday is a plain Decimal field, and
        ''' no property derives its value from another; any relation between them is kept by the
        ''' callers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAllowExp() As Decimal
            Get
                ' Reading does not change RowState, so calling the getter never marks the row as
                ' modified.
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxAllowExpColumn),Decimal)
            End Get
            Set
                ' Writing the value the field already holds still raises ColumnChanging and
                ' ColumnChanged.
                Me(Me.tableBoAAAUPricingTrn.TaxAllowExpColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal accessor pattern; no range is enforced here, so a negative amount is stored
        ''' as given unless the column or the table's handlers reject it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxGrossIncomeChrg() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxGrossIncomeChrgColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxGrossIncomeChrgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property name copies the column name exactly, spelling included, so renaming either
        ''' one means changing both this property and the column reference in its getter and setter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAggregrateGrossInc() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxAggregrateGrossIncColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxAggregrateGrossIncColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TaxInc, TaxIncToday and TaxDefToday are separate fields; setting one never updates the
        ''' others.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxInc() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxIncColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxIncColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain Decimal field with the same read and write rules as TaxInc.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxIncToday() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxIncTodayColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxIncTodayColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads of a DBNull field throw, as in the other Decimal properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxDefToday() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxDefTodayColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxDefTodayColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FXDivDebtors, FXDebtors and FXCreditors each map one Decimal column, with no sign
        ''' convention applied between them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXDivDebtors() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FXDivDebtorsColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FXDivDebtorsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain Decimal field, read and written the same way as FXDivDebtors.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXDebtors() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FXDebtorsColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FXDebtorsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain Decimal field, read and written the same way as FXDebtors.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXCreditors() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FXCreditorsColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FXCreditorsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TaxRate is held as Decimal, so a value such as 0.3 is stored and returned exactly,
        ''' without binary floating-point error.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxRate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MngFeeRate is typed as String, unlike the Decimal TaxRate. The rate comes back as text,
        ''' and any arithmetic needs an explicit conversion by the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeeRate() As String
            Get
                ' For a stored String, CType returns the same text unchanged and does no trimming
                ' or parsing; DBNull still throws InvalidCastException.
                Return CType(Me(Me.tableBoAAAUPricingTrn.MngFeeRateColumn),String)
            End Get
            Set
                ' The string is stored as given; this setter does not check that it holds a
                ' number.
                Me(Me.tableBoAAAUPricingTrn.MngFeeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TrusteeFeeRate is also text, so it cannot be combined with MinTrusteeFeeAmt (Decimal)
        ''' without a conversion.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeeRate() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TrusteeFeeRateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TrusteeFeeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AuditorFeeAmt is a Decimal amount, while the other fee rates in this group are text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AuditorFeeAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.AuditorFeeAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.AuditorFeeAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CustodianFeeRate is a String; the matching amount, CustodianFeeAmt, is a Decimal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeRate() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CustodianFeeRateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CustodianFeeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal field; reading it never consults CustodianFeeRate.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CustodianFeeAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CustodianFeeAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BrokerageFeeRate is held as a String, like MngFeeRate.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageFeeRate() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BrokerageFeeRateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.BrokerageFeeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OthCharges1Rate is a String, but OthCharges2Rate and OthCharges3Rate below are Decimal,
        ''' so code that loops over the three rates must handle the first one differently.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges1Rate() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthCharges1RateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthCharges1RateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal rate, unlike OthCharges1Rate, so it can be used in arithmetic without parsing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges2Rate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthCharges2RateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthCharges2RateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal rate, typed the same as OthCharges2Rate.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges3Rate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthCharges3RateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthCharges3RateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LicenseFeeRate is text, like the other String-typed rates.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicenseFeeRate() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.LicenseFeeRateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.LicenseFeeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PerfFeeRate and HurdleRate are both Decimal, so comparing them needs no conversion.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeRate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.PerfFeeRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.PerfFeeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal rate; this row does not compare it with PerfFeeRate or any other field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HurdleRate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.HurdleRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.HurdleRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AUMCharges1Rate and AUMCharges2Rate are both String, while GSTAUMCharges1 and
        ''' GSTAUMCharges2 are Decimal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUMCharges1Rate() As String
            Get
                ' If a caller parses this text with Decimal.Parse, the current culture's decimal
                ' separator applies.
                Return CType(Me(Me.tableBoAAAUPricingTrn.AUMCharges1RateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.AUMCharges1RateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUMCharges2Rate() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.AUMCharges2RateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.AUMCharges2RateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GSTFeeRate is Decimal, unlike most of the String fee rates above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFeeRate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFeeRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFeeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain Decimal amount.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherFeeAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OtherFeeAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OtherFeeAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain Decimal amount, separate from the text field TrusteeFeeRate.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinTrusteeFeeAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.MinTrusteeFeeAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.MinTrusteeFeeAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BenchmarkIndex is a String field returned exactly as stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BenchmarkIndex() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BenchmarkIndexColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.BenchmarkIndexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal field, read and written like the other Decimal properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuySellDiff() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BuySellDiffColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.BuySellDiffColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FeeCalcMethod and the other Method properties below are plain String fields. Nothing in
        ''' this row limits them to a set of allowed values, so any text the column accepts is
        ''' stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FeeCalcMethod() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FeeCalcMethodColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FeeCalcMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain String field, read and written like FeeCalcMethod.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxCalcMethod() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxCalcMethodColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxCalcMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain String field, read and written like FeeCalcMethod.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RebateMethod() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.RebateMethodColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.RebateMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain String field, read and written like FeeCalcMethod.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitCreationMethod() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnitCreationMethodColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnitCreationMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain String field, read and written like FeeCalcMethod.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeCalcMethod() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.PerfFeeCalcMethodColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.PerfFeeCalcMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnitCreationSettLag and UnitCancellationSettLag are Integer fields, so reading one that
        ''' holds DBNull throws InvalidCastException rather than returning 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitCreationSettLag() As Integer
            Get
                ' CType to Integer unboxes the stored value; storing 2 and reading it back gives
                ' 2.
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnitCreationSettLagColumn),Integer)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnitCreationSettLagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer field that follows the same rules as UnitCreationSettLag.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitCancellationSettLag() As Integer
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnitCancellationSettLagColumn),Integer)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnitCancellationSettLagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CloseFlag is a String, not a Boolean, so callers compare its text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseFlag() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CloseFlagColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CloseFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PubPriceRnding is an Integer field returned as stored; this row does no rounding with
        ''' it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PubPriceRnding() As Integer
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.PubPriceRndingColumn),Integer)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.PubPriceRndingColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Ovr-prefixed properties from here to the end are all Decimal fields with identical
        ''' get and set behavior, each bound to its own column object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrMngFee() As Decimal
            Get
                ' Reading an Ovr field that holds DBNull throws, just like the other Decimal
                ' reads.
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrMngFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrMngFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal field with the same read and write rules as OvrMngFee.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrMngRebate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrMngRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrMngRebateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal field with the same read and write rules as OvrMngFee.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrTrusteeFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrTrusteeFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrTrusteeFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal field with the same read and write rules as OvrMngFee.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrCustodianFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrCustodianFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrCustodianFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OvrTaxIncToday and TaxIncToday are separate columns, and writing one does not change the
        ''' other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrTaxIncToday() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrTaxIncTodayColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrTaxIncTodayColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Likewise separate from TaxDefToday.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrTaxDefToday() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrTaxDefTodayColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrTaxDefTodayColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal field with the same read and write rules as OvrMngFee.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrDistribution() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrDistributionColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrDistributionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal field with the same read and write rules as OvrMngFee.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrAuditorFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrAuditorFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrAuditorFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OvrOthCharges1 through OvrOthCharges3 are three independent Decimal columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrOthCharges1() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrOthCharges1Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrOthCharges1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal field with the same read and write rules as OvrOthCharges1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrOthCharges2() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrOthCharges2Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrOthCharges2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal field with the same read and write rules as OvrOthCharges1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrOthCharges3() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrOthCharges3Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrOthCharges3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal field with the same read and write rules as OvrMngFee.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrLicenseFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrLicenseFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrLicenseFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal field with the same read and write rules as OvrMngFee.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrGSTRevCharge() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrGSTRevChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrGSTRevChargeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal field with the same read and write rules as OvrMngFee.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrBrokerageFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrBrokerageFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrBrokerageFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OvrPerfFee and OvrPerfFeeC are separate fields, like GSTPerfFee and GSTPerfFeeC.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrPerfFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrPerfFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrPerfFeeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrPerfFeeC() As Decimal
            Get
                ' The last getter in the row follows the same rule as the others: a stored Decimal
                ' is unboxed, and DBNull throws.
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrPerfFeeCColumn),Decimal)
            End Get
            Set
                ' As with every setter here, the write goes through the row's versioning, so
                ' RejectChanges restores the Original value.
                Me(Me.tableBoAAAUPricingTrn.OvrPerfFeeCColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
