' Gives typed, named access to the fields of one result row of the cash holding select, as String,
' Decimal and Double properties on a DataRow subclass nested in the DsProGenBo DataSet. Each
' getter reads its field through the column object of the row's typed table, then converts the
' boxed value with CType. A value that cannot be converted, DBNull included, is rethrown as a
' StrongTypingException that wraps the InvalidCastException. Each setter writes straight back
' through the DataRow indexer, so DataRow's own type coercion, column events and change tracking
' apply to every assignment.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_RadarDerivative
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectRow
            Inherits DataRow
            
            ''' <summary>
            ''' ParcelID is read as a String through VB's runtime string conversion, so a non-string
            ''' field such as an Int32 42 would come back as "42". DBNull.Value has no string
            ''' conversion, so it throws. Under Just My Code, the DebuggerNonUserCode attribute
            ''' makes the debugger step over this accessor and every other one here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    ' The Try wraps only the read-and-convert. A deleted or detached row makes
                    ' DataRow raise its own exceptions, which are not InvalidCastException, so
                    ' they pass through unwrapped.
                    Try 
                        ' Indexing by DataColumn object skips a name lookup on each read. The
                        ' value returned is the default row version: the proposed value while an
                        ' edit is open, otherwise the current one.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ParcelIDColumn),String)
                    Catch e As InvalidCastException
                        ' Only InvalidCastException is translated, and it is kept as the inner
                        ' exception so the original conversion failure stays visible. A caller
                        ' that expects missing values has to test the field for DBNull before
                        ' reading this property.
                        Throw New StrongTypingException("The value for column 'ParcelID' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value is stored as given. DataRow converts it to the column's DataType,
                    ' raises ColumnChanging and ColumnChanged, and refuses the write on a deleted
                    ' row.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitFaceValue is a Decimal, which holds base-ten fractions exactly, so a face value
            ''' of 100.05 reads back as 100.05 with no binary rounding. The Double properties
            ''' further down do not share this.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Try 
                        ' CType from Object to Decimal goes through VB's runtime conversion, which
                        ' accepts any convertible source. A stored Int32 100 becomes 100D, while
                        ' DBNull.Value raises InvalidCastException and lands in the Catch.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnitFaceValueColumn),Decimal)
                    Catch e As InvalidCastException
                        ' The message literal is split with & _ at an arbitrary point, here "i"
                        ' and "s DBNull.". The concatenation rebuilds one sentence, so the split
                        ' can move freely when the text is edited.
                        Throw New StrongTypingException("The value for column 'UnitFaceValue' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    ' A rejected write is not translated here. If DataRow cannot store the boxed
                    ' Decimal in the column, the caller sees DataRow's ArgumentException directly,
                    ' not a StrongTypingException.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostSC is read on its own. No accessor here derives it from CostFC or the other way
            ''' round, so keeping the two consistent is left to whoever assigns them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Try 
                        ' Same conversion path as UnitFaceValue: the boxed field is turned into a
                        ' Decimal, and a DBNull throws rather than yielding zero.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CostSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CostSC' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each getter checks only its own column. A row whose CostFC is DBNull throws here
            ''' even when CostSC is filled, and CostSC still reads normally.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CostFCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CostFC' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Setting DevCostFC changes only this field, and no neighbouring cost column is
            ''' recalculated.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property DevCostFC() As Decimal
                Get
                    Try 
                        ' A Decimal 1234.5600 keeps its scale through the cast, so the returned
                        ' value still prints with four decimals.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DevCostFCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DevCostFC' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DevCostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Status is a String column, and an empty string is a legal value that returns
            ''' normally. Only a DBNull, not "", reaches the StrongTypingException below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Status() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StatusColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Status' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' On a row in the Unchanged state, writing Status outside an edit marks the
                    ' row Modified. AcceptChanges or RejectChanges on the row or its table later
                    ' commits or restores the earlier value.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BookValue is returned exactly as stored, with no rounding or scaling applied by the
            ''' accessor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BookValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BookValue' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BookValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BookValue1Int is read as a Decimal like BookValue, and the getter does no integer
            ''' truncation. A stored 12.75 returns 12.75.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BookValue1IntColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BookValue1Int' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BookValue1IntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueSC and MarketValueFC are separate Decimal fields. Neither getter computes
            ''' one from the other with ExchgRate, so a change to the rate leaves both untouched.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MarketValueSC' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' If BeginEdit was called on the row, this write lands in the proposed version
                    ' and becomes current only when EndEdit runs. CancelEdit discards it.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueFC follows the same Decimal read path. It is independent of
            ''' RefMarketValueFC as well, and reading one never fills the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueFCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MarketValueFC' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RefMarketValueFC is a Decimal read with the same DBNull rule. The long table name
            ''' splits its error text mid-word ("Sele" and "ct"), which the concatenation rejoins.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property RefMarketValueFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.RefMarketValueFCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RefMarketValueFC' in table 'pvLorvoVexPositionMstHstGetCashHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.RefMarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LastMarketValue is another plain Decimal field. Nothing here compares it with
            ''' MarketValueSC or MarketValueFC.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LastMarketValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LastMarketValue' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelec"& _ 
                                "t' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LastMarketValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExchgRate is a Double, so it carries binary rounding: 0.1 is held only
            ''' approximately. In VB, Decimal times Double yields Double, so 1000D * ExchgRate is a
            ''' Double and, under this file's Option Strict Off, narrows silently if assigned to a
            ''' Decimal property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    Try 
                        ' The runtime conversion to Double also accepts a boxed Decimal or Int32,
                        ' widening it rather than rejecting it. DBNull still throws
                        ' InvalidCastException.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExchgRateColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ExchgRate' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    ' A Double assigned here is converted by DataRow to the column's DataType. If
                    ' that type is Decimal, the stored value is the Decimal nearest the Double.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExchgRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnrealisedGainsStock is a Decimal. DRGainsStock and CRGainsStock below are separate
            ''' String fields that none of these accessors checks or fills together with it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnrealisedGainsStockColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnrealisedGainsStock' in table 'pvLorvoVexPositionMstHstGetCashHoldingS"& _ 
                                "elect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRGainsStock is read as a String. Setting it does not touch the paired CRGainsStock
            ''' or the amount in UnrealisedGainsStock.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property DRGainsStock() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRGainsStockColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DRGainsStock' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CRGainsStock follows the same String read path. An empty string returns normally,
            ''' and only DBNull throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property CRGainsStock() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRGainsStockColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CRGainsStock' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnrealisedGainsExchg is a Decimal of its own, separate from UnrealisedGainsStock. No
            ''' accessor adds the two, so any total must be computed by the caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property UnrealisedGainsExchg() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnrealisedGainsExchgColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnrealisedGainsExchg' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRGainsExchg and CRGainsExchg mirror the stock pair above as independent String
            ''' fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property DRGainsExchg() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRGainsExchgColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DRGainsExchg' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CRGainsExchg is written straight through the indexer. A write to it can fail on its
            ''' own while DRGainsExchg has already been changed, and nothing here rolls the earlier
            ''' write back.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property CRGainsExchg() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRGainsExchgColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CRGainsExchg' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValGains is returned as stored. The getter does not add the stock and exchange gain
            ''' fields, so any agreement between them depends on the data.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ValGains() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ValGainsColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ValGains' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ValGainsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CheckValReturn is a Double. An ordinary comparison against a Decimal result converts
            ''' the Decimal to Double first, so two values printed the same can still differ in the
            ''' last bits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property CheckValReturn() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CheckValReturnColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CheckValReturn' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CheckValReturnColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Ratio is returned as stored, and the getter performs no division. A stored 0, NaN or
            ''' infinity comes back unchanged with no exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Ratio() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.RatioColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Ratio' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.RatioColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PriceCurr is a Double read with the same rule: any convertible boxed value is
            ''' widened, and DBNull throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PriceCurrColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PriceCurr' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PriceCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseYTM and ValueYTM are independent Double fields. Reading one never computes
            ''' or refreshes the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PurchaseYTMColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PurchaseYTM' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValueYTM follows the same Double conversion. A value of 0.0 is a normal result and
            ''' is not treated as missing; only DBNull is.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ValueYTM() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ValueYTMColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ValueYTM' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ValueYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AccruedInterest is a Decimal. DRAccruedInt and CRAccruedInt below are separate
            ''' String fields with no link enforced by these accessors.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.AccruedInterestColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AccruedInterest' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelec"& _ 
                                "t' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.AccruedInterestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRAccruedInt is read as a String. Its setter stores whatever text it is given, with
            ''' no check against CRAccruedInt.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property DRAccruedInt() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRAccruedIntColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DRAccruedInt' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRAccruedIntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CRAccruedInt follows the same String path, and any mismatch with DRAccruedInt is
            ''' left as stored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property CRAccruedInt() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRAccruedIntColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CRAccruedInt' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRAccruedIntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AmortAccreation is a Decimal field, spelled exactly as its column is named. The
            ''' property name and the column name in the error text must stay identical for the
            ''' message to point at the right column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property AmortAccreation() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.AmortAccreationColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AmortAccreation' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.AmortAccreationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRAmortAccre and CRAmortAccre are the String fields that sit beside AmortAccreation.
            ''' They are read and written one at a time, like the other DR/CR pairs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property DRAmortAccre() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRAmortAccreColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DRAmortAccre' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CRAmortAccre is the last of the paired String fields. An empty string returns
            ''' normally, and only DBNull throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property CRAmortAccre() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRAmortAccreColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CRAmortAccre' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Diminution is a Decimal. As with every accessor here, only this column's own value
            ''' decides whether the read throws, so a partly filled row can still serve its other
            ''' properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Diminution() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DiminutionColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Diminution' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' As with the other setters, the write goes straight to the row, and any row
                    ' state change or rejection comes from DataRow itself.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DiminutionColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
