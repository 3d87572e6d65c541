Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.Data
Imports FendarenCommonLib.ClsCommonSub
Imports GZipEncoder.ClsGZipEncoder

Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow
        Inherits DataRow
        
        ''' <summary>
        ''' Status, like every property in this class, reaches its cell through a DataColumn object
        ''' taken from the tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail field rather
        ''' than through a column name string, so renaming the column's ColumnName does not affect
        ''' these accessors. DebuggerNonUserCodeAttribute makes a debugger running with Just My Code
        ''' step over the accessor and report its exceptions at the caller's line.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                ' CType of DBNull to String throws InvalidCastException, so an empty Status cell
                ' never reads back as Nothing or as an empty string.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StatusColumn),String)
            End Get
            Set
                ' Assigning through the row indexer raises the table's ColumnChanging and
                ' ColumnChanged events and applies the column's constraints. A handler or
                ' constraint can therefore reject the value, and the exception is thrown from this
                ' setter.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BookValue and the other Decimal amounts are read with CType(Object, Decimal). In VB that
        ''' conversion converts the boxed value instead of unboxing it, so a cell holding a boxed
        ''' Double or Integer still reads back as a Decimal. Only values that cannot convert, such
        ''' as DBNull or a non-numeric string, throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                ' This getter has no DBNull guard, unlike AccruedInterest and the other wrapped
                ' getters. A DBNull cell surfaces as a plain InvalidCastException that does not
                ' name the column.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.BookValueColumn),Decimal)
            End Get
            Set
                ' With Option Strict Off, a String passed here converts at run time. "12.5" is
                ' stored as 12.5D, while "abc" throws InvalidCastException at the call site.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.BookValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BookValue1Int is a Decimal amount read and written the same way as BookValue, with no
        ''' DBNull guard.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                ' The default indexer reads the row's Default version. On a row that has been
                ' deleted but not yet accepted, it throws DeletedRowInaccessibleException before
                ' the cast runs.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.BookValue1IntColumn),Decimal)
            End Get
            Set
                ' An assignment outside an edit moves an Unchanged row to Modified. The new amount
                ' is then part of the table's pending changes until AcceptChanges or RejectChanges
                ' runs.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.BookValue1IntColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                ' Decimal with no DBNull guard. It is read the same way as MarketValueFC and
                ' RefMarketValueFC.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.MarketValueSCColumn),Decimal)
            End Get
            Set
                ' The parameter is Decimal, so under Option Strict Off a Double argument is
                ' converted to Decimal at the call site, before the row or its column sees the
                ' value.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.MarketValueSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueFC sits beside MarketValueSC and RefMarketValueFC as a separate column.
        ''' Nothing in this row class derives one amount from another, so code that changes one must
        ''' set the related ones itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                ' While BeginEdit is open, the Default version is the proposed value. This getter
                ' therefore returns an amount set earlier in the same edit, even before EndEdit.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.MarketValueFCColumn),Decimal)
            End Get
            Set
                ' Inside a BeginEdit block the value is only proposed, and constraint checks wait
                ' until EndEdit. CancelEdit discards it and restores the previous amount.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.MarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RefMarketValueFC is another Decimal amount column with the same unguarded read as
        ''' MarketValueFC.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                ' A DBNull cell throws InvalidCastException here, and the message does not name
                ' RefMarketValueFC.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LastMarketValue is a Decimal amount kept separately from the current market value
        ''' columns. Setting it does not change MarketValueSC, MarketValueFC or RefMarketValueFC.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                ' Decimal with no DBNull guard.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.LastMarketValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                ' This rate is Double while the amounts are Decimal. In VB, multiplying a Decimal
                ' by a Double gives a Double, so a product such as MarketValueSC * ExchgRate loses
                ' Decimal precision before it is stored back into a Decimal column.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExchgRateColumn),Double)
            End Get
            Set
                ' A Decimal rate passed here is converted to Double at the call site under Option
                ' Strict Off. A value such as 1.234567890123456789D keeps only about 15 to 17
                ' significant digits.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExchgRateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                ' Decimal with no DBNull guard. This amount pairs with the DRGainsStock and
                ' CRGainsStock account strings that follow it.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                ' Writing the gain does not update DRGainsStock or CRGainsStock. The amount and
                ' its two account strings are three independent cells, and each must be set
                ' separately.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRGainsStock holds the debit account string that goes with UnrealisedGainsStock.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                ' The debit and credit account columns are Strings without a DBNull guard. An
                ' unset account therefore throws on read instead of returning an empty string.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DRGainsStockColumn),String)
            End Get
            Set
                ' An empty string is stored as a real value and reads back as an empty string.
                ' Assigning Nothing stores a null cell (DBNull), and the getter above then throws
                ' InvalidCastException. If the column has a MaxLength, a longer string is rejected
                ' on this assignment.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DRGainsStockColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                ' The credit account is read independently of DRGainsStock. Nothing here checks
                ' that both accounts are set, or that they differ.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CRGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnrealisedGainsExchg is a Decimal amount held apart from UnrealisedGainsStock. The row
        ''' keeps the two gains in separate cells and never adds them together.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                ' Decimal with no DBNull guard. This amount pairs with the DRGainsExchg and
                ' CRGainsExchg account strings.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                ' Assigning this amount leaves DRGainsExchg and CRGainsExchg untouched.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                ' An unguarded String read. A DBNull debit account throws InvalidCastException
                ' instead of returning Nothing.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                ' An unguarded String read, matching DRGainsExchg. The two accounts are never
                ' compared with each other here.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValGains is a Decimal amount whose value is not computed from the gain columns above by
        ''' anything in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                ' Decimal with no DBNull guard.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ValGainsColumn),Decimal)
            End Get
            Set
                ' As with the other Decimal setters, an Integer or Long argument widens to Decimal
                ' exactly, while a Double argument is converted at the call site.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ValGainsColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                ' Double, not Decimal. Comparing this value for exact equality with a Decimal
                ' amount converts the Decimal to Double first.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CheckValReturnColumn),Double)
            End Get
            Set
                ' A Decimal written here becomes a Double. For example, 0.1D is stored as the
                ' nearest Double, so a later exact equality test against 0.1D compares converted
                ' values.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CheckValReturnColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                ' Double. Dividing two Decimal amounts in VB gives a Decimal, so storing such a
                ' quotient here narrows it to Double.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.RatioColumn),Double)
            End Get
            Set
                ' In VB, / on two Integers gives a Double, while \ gives an Integer with the
                ' fraction dropped. For 7 and 2, 7 / 2 stores 3.5 and 7 \ 2 stores 3.0.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.RatioColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                ' Double. Multiplying it by a Decimal quantity gives a Double in VB.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PriceCurrColumn),Double)
            End Get
            Set
                ' A Decimal price passed here widens to Double at the call site, so digits beyond
                ' Double precision are lost before the row stores it.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PriceCurrColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                ' Double. This getter has no DBNull guard, so a missing yield throws
                ' InvalidCastException.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PurchaseYTMColumn),Double)
            End Get
            Set
                ' PurchaseYTM and ValueYTM are stored in separate cells. Writing one never updates
                ' the other.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                ' Same unguarded Double read as PurchaseYTM.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ValueYTMColumn),Double)
            End Get
            Set
                ' A Decimal yield assigned here is converted to Double at the call site, like
                ' PurchaseYTM.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ValueYTMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                ' Only the indexer read and the cast sit inside Try. Other exceptions from the
                ' indexer, such as DeletedRowInaccessibleException on a deleted row, pass through
                ' unwrapped.
                Try 
                    ' A DBNull in this column is reported as StrongTypingException, with the
                    ' original InvalidCastException kept as the inner exception.
                    ' StrongTypingException derives from DataException, so a caller that catches
                    ' only InvalidCastException will miss it here.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AccruedInterestColumn),Decimal)
                Catch e As InvalidCastException
                    ' The catch wraps every InvalidCastException from the cast, not only a DBNull
                    ' cell, and keeps the original as InnerException for the real cause.
                    Throw New StrongTypingException("The value for column 'AccruedInterest' in table 'pLorvoVexPositionMstHstSelectMVFCByAssetClassMCD"& _ 
                            "etail' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter has no try block. Assigning Nothing stores a null cell, and the
                ' guarded getter then throws StrongTypingException on the next read.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AccruedInterestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRAccruedInt holds the debit account string paired with AccruedInterest.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                ' Same unguarded String read as DRGainsStock.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DRAccruedIntColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                ' An unguarded String read. DRAccruedInt and CRAccruedInt are read and written
                ' independently of AccruedInterest.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CRAccruedIntColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                ' The Try covers only this read. An OverflowException from converting a cell value
                ' outside the Decimal range would not be wrapped.
                Try 
                    ' Same StrongTypingException path as AccruedInterest. DRAmortAccre and
                    ' CRAmortAccre below do not have it.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AmortAccreationColumn),Decimal)
                Catch e As InvalidCastException
                    ' The column name in this message is a fixed literal. Renaming the column in
                    ' the table leaves the text naming AmortAccreation.
                    Throw New StrongTypingException("The value for column 'AmortAccreation' in table 'pLorvoVexPositionMstHstSelectMVFCByAssetClassMCD"& _ 
                            "etail' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing the amount leaves DRAmortAccre and CRAmortAccre unchanged.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AmortAccreationColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                ' An unguarded String read. A DBNull debit account throws InvalidCastException,
                ' not StrongTypingException, even though AmortAccreation uses the wrapped path.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DRAmortAccreColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                ' The credit account read matches DRAmortAccre. A DBNull cell throws
                ' InvalidCastException.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CRAmortAccreColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                ' Diminution is unguarded, while AccruedInterest and AmortAccreation are guarded.
                ' A DBNull here throws InvalidCastException.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DiminutionColumn),Decimal)
            End Get
            Set
                ' A negative Decimal is stored as given. This setter does not check the sign or
                ' compare the amount with BookValue.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DiminutionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                ' DRDiminution holds the debit account string for Diminution. A DBNull cell throws
                ' InvalidCastException.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DRDiminutionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                ' The credit account is read separately from DRDiminution, and nothing checks the
                ' two together.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CRDiminutionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                ' Short holds -32768 to 32767. With Option Strict Off, assigning an Integer such
                ' as 40000 compiles but throws OverflowException at run time.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qIntSectorColumn),Short)
            End Get
            Set
                ' A Double argument converts to Short with round-half-to-even, so 2.5 is stored as
                ' 2 and 3.5 as 4. A value outside the Short range throws OverflowException before
                ' the row is touched.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qIntSectorColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                ' Stored as Double, so a rank assigned from an Integer widens without loss.
                ' Reading it back into an Integer under Option Strict Off rounds half to even: 2.5
                ' becomes 2.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qRankColumn),Double)
            End Get
            Set
                ' A fractional rank such as 1.5 is stored as is. Nothing in the setter requires a
                ' whole number.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qRankColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Board is an unguarded String column, read and written like Status.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                ' Unguarded String read.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.BoardColumn),String)
            End Get
            Set
                ' Any String, including an empty one, is stored without checks. Assigning Nothing
                ' stores a null cell, which the getter cannot read back.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.BoardColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                ' Integer. Assigning a Long above 2147483647 throws OverflowException.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CloseCycleColumn),Integer)
            End Get
            Set
                ' A Double argument converts to Integer with round-half-to-even, so 2.5 is stored
                ' as 2. A Long above 2147483647 throws OverflowException at the call site.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CloseCycleColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                ' Date cannot hold Nothing, so a DBNull cell throws InvalidCastException instead
                ' of returning a default date.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.LCDColumn),Date)
            End Get
            Set
                ' The setter stores the Date with its time of day. Code comparing LCD with a
                ' date-only value must ignore or strip the time itself.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.LCDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                ' Same DBNull rule as LCD.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.NCDColumn),Date)
            End Get
            Set
                ' NCD is written independently of LCD. Nothing here checks that NCD falls after
                ' LCD.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.NCDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                ' Unguarded Double read.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.BndCalc_cColumn),Double)
            End Get
            Set
                ' BndCalc_c is a Double. A Decimal argument is converted at the call site and can
                ' lose precision.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.BndCalc_cColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                ' Decimal with no DBNull guard.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExFaceValueColumn),Decimal)
            End Get
            Set
                ' ExFaceValue and ExPreAcq are separate Decimal cells, and neither is derived from
                ' BookValue in this class.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExFaceValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                ' Decimal with no DBNull guard.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExPreAcqColumn),Decimal)
            End Get
            Set
                ' A Double argument converts to Decimal at the call site. A Double too large for
                ' Decimal throws OverflowException there.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExPreAcqColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' Same DBNull rule as LCD. No getter here returns a null date.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.KeyInDateColumn),Date)
            End Get
            Set
                ' A string argument such as "2024-01-31" would be parsed into a Date at the call
                ' site under Option Strict Off, using the current culture, and an unparsable
                ' string throws InvalidCastException.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.KeyInDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' Unguarded String read.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.KeyInByColumn),String)
            End Get
            Set
                ' KeyInBy is stored without checks. An empty string reads back, while Nothing
                ' becomes a null cell that the getter cannot read.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.KeyInByColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                ' Unguarded String. DBNull throws InvalidCastException instead of returning
                ' Nothing.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.vaHedgeTagKeyColumn),String)
            End Get
            Set
                ' vaHedgeTagKey is stored as given. Nothing checks that the key refers to any
                ' other row.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                ' With Option Strict Off, a Boolean assigned here converts silently: True is
                ' stored as -1 and False as 0.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                ' Reading this column into a Boolean treats every nonzero value as True, so 2 and
                ' -1 both read as True and only 0 reads as False.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                ' Double. A Decimal assigned here widens to Double and can lose digits beyond
                ' about 15 significant figures.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.fPriceMultipleColumn),Double)
            End Get
            Set
                ' fPriceMultiple is not applied to PriceCurr or fRefPrice by anything in this
                ' class. Any multiplication happens in calling code.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.fPriceMultipleColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                ' Double, with the same precision limit as fPriceMultiple.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.fRefPriceColumn),Double)
            End Get
            Set
                ' A Decimal price passed here loses digits beyond Double precision, as in
                ' fPriceMultiple.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.fRefPriceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                ' Same Short range as qIntSector: 32767 fits, 32768 throws OverflowException on
                ' assignment.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.iDeltaColumn),Short)
            End Get
            Set
                ' A Double argument rounds half to even on the way to Short, so -0.5 is stored as
                ' 0 and 1.5 as 2.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.iDeltaColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                ' Only this read is guarded. An InvalidCastException from any cause, not just
                ' DBNull, is rewrapped.
                Try 
                    ' A DBNull asset class is reported as StrongTypingException naming this
                    ' column, not as an InvalidCastException.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qAssetClassColumn),String)
                Catch e As InvalidCastException
                    ' The message and the type are fixed, and the InvalidCastException is kept as
                    ' InnerException.
                    Throw New StrongTypingException("The value for column 'qAssetClass' in table 'pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDeta"& _ 
                            "il' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing stores a null cell, and the next read of qAssetClass then
                ' throws StrongTypingException instead of returning Nothing.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qAssetClassColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                ' Placing the read inside Try means StockName never returns Nothing. A row missing
                ' a name always ends in an exception on read.
                Try 
                    ' StockName and StockCurrency share the StrongTypingException path, unlike
                    ' Status, Board and KeyInBy, which throw InvalidCastException on DBNull.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StockNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StockName' in table 'pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any String, including an empty one, is stored as given. An empty name reads back
                ' normally, while Nothing makes the getter throw.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StockNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                ' Only InvalidCastException is caught here. Other exceptions from the indexer
                ' propagate unchanged.
                Try 
                    ' A DBNull currency is reported as StrongTypingException naming this column.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StockCurrencyColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StockCurrency' in table 'pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDe"& _ 
                            "tail' is DBNull.", e)
                End Try
            End Get
            Set
                ' StockCurrency, ExchgRate and ExRateClass are set independently. Nothing here
                ' checks that the currency matches either rate.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExRateClass is a Double rate column. It is the only Double in this class whose getter is
        ''' wrapped in Try.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExRateClass() As Double
            Get
                Try 
                    ' ExRateClass is Double like ExchgRate, but only this getter turns DBNull into
                    ' StrongTypingException. Code that handles both rates must expect two
                    ' different exception types.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExRateClassColumn),Double)
                Catch e As InvalidCastException
                    ' The inner InvalidCastException is kept, so the original cast error is still
                    ' available for diagnosis.
                    Throw New StrongTypingException("The value for column 'ExRateClass' in table 'pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetai"& _ 
                            "l' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Decimal rate passed here converts to Double at the call site, with the same
                ' precision limit as ExchgRate.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExRateClassColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
