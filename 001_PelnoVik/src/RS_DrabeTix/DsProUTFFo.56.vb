' Gives callers typed read and write access to the fields of one row of the BoAAAUPricingTrn
' table, held inside the DsProUTFFo DataSet. Every property follows the same path: it takes the
' matching DataColumn from the tableBoAAAUPricingTrn reference, indexes the row's own storage with
' that column, and on read converts the boxed value with CType into the property's declared type.
' The only shared state is that table reference and the row's field values, so
' tableBoAAAUPricingTrn must be set before any accessor runs, otherwise each one throws
' NullReferenceException. Writes go through the ordinary DataRow indexer, so column type checks,
' change events and row-state tracking all apply to them.
Imports System
Imports System.Data

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAUPricingTrnRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Every property below carries these two attributes: DebuggerNonUserCode makes the
        ''' debugger step over the accessor unless Just My Code is turned off, and GeneratedCode
        ''' names System.Data.Design.TypedDataSetGenerator as the producing tool. CustodianFeeRate
        ''' is one of several rate properties typed String rather than Decimal, so its value cannot
        ''' enter arithmetic without parsing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeRate() As String
            Get
                ' Indexing with the DataColumn object skips a lookup by name, but the column must
                ' belong to this row's table or the indexer throws ArgumentException. When the
                ' field holds DBNull.Value the String cast throws InvalidCastException rather than
                ' returning Nothing, so a caller reading a field that may be unset has to test for
                ' DBNull first.
                Return CType(Me(Me.tableBoAAAUPricingTrn.CustodianFeeRateColumn),String)
            End Get
            Set
                ' The write lands in the current version of the field, or in the proposed version
                ' while BeginEdit is open, and an attached Unchanged row becomes Modified. The
                ' table raises ColumnChanging before and ColumnChanged after, and a ColumnChanging
                ' handler can replace the proposed value or throw to reject it.
                Me(Me.tableBoAAAUPricingTrn.CustodianFeeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CustodianFeeAmt sits beside the String-typed CustodianFeeRate but is a Decimal, so an
        ''' amount and a rate of the same name need different handling in any calculation that
        ''' combines them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeAmt() As Decimal
            Get
                ' CType to Decimal follows the Visual Basic conversion rules: a boxed Decimal
                ' unboxes directly, a boxed Double 0.125 becomes 0.125D, and a stored String is
                ' parsed with the current culture. A DBNull field throws InvalidCastException.
                Return CType(Me(Me.tableBoAAAUPricingTrn.CustodianFeeAmtColumn),Decimal)
            End Get
            Set
                ' The Decimal is boxed into the row; if the column's DataType were different, the
                ' column converts the value on store and the indexer throws ArgumentException when
                ' that conversion fails.
                Me(Me.tableBoAAAUPricingTrn.CustodianFeeAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BrokerageFeeRate, like CustodianFeeRate, holds its rate as text;
        ''' CDec(row.BrokerageFeeRate) turns "0.25" into 0.25 under a culture whose decimal
        ''' separator is a period, and throws InvalidCastException for text that is not a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageFeeRate() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BrokerageFeeRateColumn),String)
            End Get
            Set
                ' The text is stored as given, with no trimming, parsing or check that it is a
                ' number, so "abc" is accepted as readily as "0.25".
                Me(Me.tableBoAAAUPricingTrn.BrokerageFeeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OthCharges1Rate is String while OthCharges2Rate and OthCharges3Rate directly below are
        ''' Decimal, so the three numbered rates cannot go through one shared routine without
        ''' converting the first one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges1Rate() As String
            Get
                ' If the stored object is not already a String, CType formats it through the
                ' Visual Basic string conversion, so a boxed Decimal 1.5 comes back as "1.5" under
                ' a culture with a period separator.
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthCharges1RateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthCharges1RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges2Rate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthCharges2RateColumn),Decimal)
            End Get
            Set
                ' The setter performs no range check, so a negative rate such as -0.5 is stored as
                ' given unless a ColumnChanging handler refuses it.
                Me(Me.tableBoAAAUPricingTrn.OthCharges2RateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OthCharges3Rate is read and written on its own column only; no accessor in this class
        ''' ties it to OthCharges2Rate, OvrOthCharges3 or GSTFlagOthCharges3, so any rule linking
        ''' them must be kept by the calling code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges3Rate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthCharges3RateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthCharges3RateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LicenseFeeRate is String, whereas the similarly named OvrLicenseFee and
        ''' GSTFlagLicenseFee further down are Decimal and Boolean.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicenseFeeRate() As String
            Get
                ' A DBNull in this column throws on read, so a row created with NewRow needs this
                ' field assigned, or a non-null default supplied by the column, before the getter
                ' is used.
                Return CType(Me(Me.tableBoAAAUPricingTrn.LicenseFeeRateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.LicenseFeeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PerfFeeRate and HurdleRate are both Decimal, so comparing them, for example 0.2 against
        ''' 0.08, needs no conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeRate() As Decimal
            Get
                ' On a row that has been deleted but not yet accepted, this getter throws
                ' DeletedRowInaccessibleException, because the indexer reads the current version,
                ' which a deleted row no longer has.
                Return CType(Me(Me.tableBoAAAUPricingTrn.PerfFeeRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.PerfFeeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HurdleRate returns whatever Decimal the row holds; a value of 0 is an ordinary number
        ''' here and is not treated as unset, since only DBNull marks a missing field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HurdleRate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.HurdleRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.HurdleRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AUMCharges1Rate and AUMCharges2Rate are both String, unlike the Decimal OvrAUMCharges1
        ''' and OvrAUMCharges2 further down, so code that mixes a rate with its Ovr value must parse
        ''' the rate first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUMCharges1Rate() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.AUMCharges1RateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.AUMCharges1RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUMCharges2Rate() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.AUMCharges2RateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.AUMCharges2RateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GSTFeeRate is Decimal, and each GSTFlag property further down is a separate Boolean
        ''' column; nothing in this class applies the rate according to the flags.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFeeRate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFeeRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherFeeAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OtherFeeAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OtherFeeAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MinTrusteeFeeAmt stores any Decimal it is given; the accessor enforces no lower bound
        ''' and does not compare it with OvrTrusteeFee.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinTrusteeFeeAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.MinTrusteeFeeAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.MinTrusteeFeeAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BenchmarkIndex is plain text; comparisons with = use Option Compare Binary by default,
        ''' so "abc" and "ABC" differ unless the project sets Option Compare Text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BenchmarkIndex() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BenchmarkIndexColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.BenchmarkIndexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BuySellDiff is Decimal and may be negative or zero as far as this accessor is concerned;
        ''' sign handling is left to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuySellDiff() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BuySellDiffColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.BuySellDiffColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FeeCalcMethod, TaxCalcMethod, RebateMethod, UnitCreationMethod and PerfFeeCalcMethod all
        ''' store their value as String; none of the setters checks the text against a fixed list,
        ''' so a misspelt value is stored without error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FeeCalcMethod() As String
            Get
                ' A caller branching on this value with Select Case compares strings exactly under
                ' the default Option Compare Binary, including case and trailing spaces.
                Return CType(Me(Me.tableBoAAAUPricingTrn.FeeCalcMethodColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FeeCalcMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxCalcMethod() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxCalcMethodColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxCalcMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RebateMethod is read straight from the row each time and never cached, so a change made
        ''' through the table or another reference to this row is seen on the next read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RebateMethod() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.RebateMethodColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.RebateMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitCreationMethod() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnitCreationMethodColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnitCreationMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' While BeginEdit is open, setting PerfFeeCalcMethod changes only the proposed version, so
        ''' the previous text stays readable through DataRowVersion.Current until EndEdit commits
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeCalcMethod() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.PerfFeeCalcMethodColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.PerfFeeCalcMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnitCreationSettLag is Integer, and CType to Integer from a stored non-Integer rounds
        ''' half to even, so a boxed Decimal 2.5 reads as 2 and 3.5 reads as 4; a boxed Long above
        ''' 2147483647 throws OverflowException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitCreationSettLag() As Integer
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnitCreationSettLagColumn),Integer)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnitCreationSettLagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnitCancellationSettLag uses the same Integer conversion, and the accessor accepts
        ''' negative values such as -1 without complaint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitCancellationSettLag() As Integer
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnitCancellationSettLagColumn),Integer)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnitCancellationSettLagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CloseFlag is stored as String rather than Boolean, so tests on it compare text; the
        ''' accessor does not restrict it to particular values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseFlag() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CloseFlagColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CloseFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PubPriceRnding is Integer; the accessor only stores and returns the number and performs
        ''' no calculation with it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PubPriceRnding() As Integer
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.PubPriceRndingColumn),Integer)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.PubPriceRndingColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OvrMngFee begins the run of properties prefixed Ovr, which runs through OvrAUMCharges2;
        ''' all are Decimal except OvrMCR, a Double, and each reads and writes its own column
        ''' without depending on another.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrMngFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrMngFeeColumn),Decimal)
            End Get
            Set
                ' Writing 0 stores a real zero, not an unset marker; to clear the field a caller
                ' must assign DBNull.Value through the DataRow indexer directly, since this
                ' Decimal setter cannot take it.
                Me(Me.tableBoAAAUPricingTrn.OvrMngFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OvrMngRebate is kept separately from OvrMngFee; combining them, for example 100.00 -
        ''' 12.50 = 87.50, is left to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrMngRebate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrMngRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrMngRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrTrusteeFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrTrusteeFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrTrusteeFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OvrCustodianFee is read through the same unbox-or-convert path; a DBNull field throws
        ''' InvalidCastException rather than returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrCustodianFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrCustodianFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrCustodianFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrTaxIncToday() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrTaxIncTodayColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrTaxIncTodayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrTaxDefToday() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrTaxDefTodayColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrTaxDefTodayColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OvrDistribution is read from the row on every call, so values written by loading the
        ''' table or by another holder of the same row show up on the next call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrDistribution() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrDistributionColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrDistributionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrAuditorFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrAuditorFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrAuditorFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OvrOthCharges1, OvrOthCharges2 and OvrOthCharges3 are all Decimal, even though
        ''' OthCharges1Rate above is String, so only the first numbered rate differs in type from
        ''' its Ovr value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrOthCharges1() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrOthCharges1Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrOthCharges1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrOthCharges2() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrOthCharges2Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrOthCharges2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrOthCharges3() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrOthCharges3Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrOthCharges3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrLicenseFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrLicenseFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrLicenseFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrGSTRevCharge() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrGSTRevChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrGSTRevChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrBrokerageFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrBrokerageFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrBrokerageFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OvrPerfFee and OvrPerfFeeC are two distinct columns, each with its own flag,
        ''' GSTFlagPerfFee and GSTFlagPerfFeeC, which a caller handling both must read separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrPerfFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrPerfFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrPerfFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrPerfFeeC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrPerfFeeCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrPerfFeeCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrBuyPrice() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrBuyPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrBuyPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OvrMCR is the only Double property in the row; in Visual Basic an expression mixing it
        ''' with a Decimal property, such as row.OvrMCR * row.OvrMngFee, is evaluated in Double, so
        ''' binary rounding applies unless the Double is converted with CDec first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrMCR() As Double
            Get
                ' CType to Double widens a stored Decimal and parses a stored String with the
                ' current culture; DBNull throws InvalidCastException.
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrMCRColumn),Double)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrMCRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OvrAUMCharges1 and OvrAUMCharges2 close the Ovr run; both are Decimal although the
        ''' similarly named AUMCharges1Rate and AUMCharges2Rate are String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrAUMCharges1() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrAUMCharges1Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrAUMCharges1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrAUMCharges2() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OvrAUMCharges2Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OvrAUMCharges2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GSTFlagMngFee starts the Boolean flag properties, which run through GSTFlagAUMCharges2;
        ''' each is its own column and nothing here computes an amount from a flag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagMngFee() As Boolean
            Get
                ' CType to Boolean follows Visual Basic rules for a stored non-Boolean: numeric 0
                ' reads as False and any other number as True, and the text "True" or "False" is
                ' parsed without regard to case. A DBNull field throws InvalidCastException, not
                ' False.
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagMngFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagMngFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagTrusteeFee() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagTrusteeFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagTrusteeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagCustodianFee() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagCustodianFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagCustodianFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagAuditorFee() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagAuditorFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagAuditorFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GSTFlagOthCharges1 to GSTFlagOthCharges3 follow the numbering of OvrOthCharges1 to
        ''' OvrOthCharges3; the pairing exists only in the names, and the accessors do not join
        ''' them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagOthCharges1() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagOthCharges1Column),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagOthCharges1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagOthCharges2() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagOthCharges2Column),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagOthCharges2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagOthCharges3() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagOthCharges3Column),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagOthCharges3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagLicenseFee() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagLicenseFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagLicenseFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagBrokerageFee() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagBrokerageFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagBrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagPerfFee() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagPerfFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagPerfFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagPerfFeeC() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagPerfFeeCColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagPerfFeeCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GSTFlagAUMCharges1 and GSTFlagAUMCharges2 end the flag run; each read converts its own
        ''' stored object, so one DBNull field makes only its own getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagAUMCharges1() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagAUMCharges1Column),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagAUMCharges1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagAUMCharges2() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTFlagAUMCharges2Column),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTFlagAUMCharges2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DistriStatus is String; the accessor checks no set of allowed values, and the read
        ''' throws InvalidCastException while the field still holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistriStatus() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.DistriStatusColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.DistriStatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExtFlag is Short, so it holds -32768 to 32767; a stored Integer 40000 makes the read
        ''' throw OverflowException, while a stored 1 reads as 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtFlag() As Short
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.ExtFlagColumn),Short)
            End Get
            Set
                ' Assigning a Short boxes an Int16; under Option Strict On a caller holding an
                ' Integer must narrow it first, for example CShort(5), and CShort of 40000 throws
                ' OverflowException before the row is touched.
                Me(Me.tableBoAAAUPricingTrn.ExtFlagColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
