' Wraps one DataRow of a bond holding query in typed properties, so callers can read and write
' maturity, fund and stock codes, cost, book and market values, coupon-related dates, units and
' flags without indexing columns by hand or casting Object cells. Each property getter finds its
' DataColumn through the row's table field, reads the cell through the DataRow indexer and
' converts it with CType, and each setter writes back through the same indexer. A getter that
' meets DBNull throws StrongTypingException instead of returning a default, so a caller reading a
' nullable column must first call the matching IsXxxNull function, and clears a cell with the
' matching SetXxxNull sub. Option Strict Off lets the Object cells convert implicitly here.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Microsoft.VisualBasic

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow
            Inherits DataRow
            
            ''' <summary>
            ''' Date accessor for the maturity column. A Date cannot hold DBNull, so the getter has
            ''' no value it could return for an empty cell and throws instead. Callers that may see
            ''' a bond without a maturity should test IsMaturityDateNull first. Writing a Date
            ''' always stores a real date, and SetMaturityDateNull is the only way in this class to
            ''' empty the cell again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    ' The indexer read and the conversion both sit inside the Try, but only
                    ' InvalidCastException is caught and translated. Exceptions of any other type,
                    ' such as a column that is not part of the row's table or a row whose data has
                    ' been deleted, leave the getter unchanged.
                    Try 
                        ' CType on the Object cell unboxes a stored Date as it is. A cell holding
                        ' DBNull.Value cannot convert to Date, and that is the
                        ' InvalidCastException the Catch below turns into a typed error.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MaturityDateColumn),Date)
                    Catch e As InvalidCastException
                        ' The message names both the column and the table, so a failure in a long
                        ' calculation shows which field was empty. The caught exception travels on
                        ' as InnerException. The text is split with & only to keep source lines
                        ' short, and the two parts rejoin into one unbroken table name.
                        Throw New StrongTypingException("The value for column 'MaturityDate' in table 'pvLorvoVexPositionMstHstSelectCurre"& _ 
                                "ntBondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing through the DataRow indexer stores the value in the row's current
                    ' version, raises the table's ColumnChanging and ColumnChanged events, and
                    ' moves an Unchanged row to Modified. The column may still reject a value it
                    ' cannot convert to its DataType, and that exception comes from the indexer,
                    ' not from this setter.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for the fund code column. An empty string and DBNull differ here. An
            ''' empty string reads back as an empty string, while DBNull throws
            ''' StrongTypingException rather than returning Nothing, so code that treats a missing
            ''' code as blank has to check IsqFundCodeNull and substitute the blank value itself.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qFundCodeColumn),String)
                    Catch e As InvalidCastException
                        ' The message has the same form as in the other getters, so a log search
                        ' for a column name finds the failing accessor directly.
                        Throw New StrongTypingException("The value for column 'qFundCode' in table 'pvLorvoVexPositionMstHstSelectCurrentBo"& _ 
                                "ndHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads the fund's name as text. The DBNull rule is the same as for qFundCode, and
            ''' IsFundNameNull and SetFundNameNull near the end of the class are its matching test
            ''' and clear.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.FundNameColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FundName' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                                "HoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.FundNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Stock code text for the holding. Reading it on a row where the query returned no
            ''' code throws, so guard with IsqStockCodeNull, which is the last member of this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qStockCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qStockCode' in table 'pvLorvoVexPositionMstHstSelectCurrentBo"& _ 
                                "ndHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps base-10 digits exact. A face value stored as 100.10 reads back as
            ''' 100.10 with no binary rounding, which matters when it is multiplied by unit counts
            ''' and summed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UnitFaceValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnitFaceValue' in table 'pvLorvoVexPositionMstHstSelectCurren"& _ 
                                "tBondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostSC and CostFC are two independent columns handled the same way. Nothing in this
            ''' class converts one into the other or keeps them in step, so code that changes one
            ''' amount has to set the other itself.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CostSC' in table 'pvLorvoVexPositionMstHstSelectCurrentBondH"& _ 
                                "oldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same pattern as CostSC. Because the getter throws on DBNull instead of returning
            ''' zero, a total built from these two properties fails on the first empty cell rather
            ''' than undercounting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostFCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CostFC' in table 'pvLorvoVexPositionMstHstSelectCurrentBondH"& _ 
                                "oldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Status is read as raw text with no check against a fixed set of codes. Any string
            ''' the source row holds is returned exactly as stored, including differences in letter
            ''' case or padding.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.StatusColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Status' in table 'pvLorvoVexPositionMstHstSelectCurrentBondH"& _ 
                                "oldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal book value. The setter accepts any Decimal, including negative values and
            ''' zero, so range rules for this amount are not enforced by the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BookValue' in table 'pvLorvoVexPositionMstHstSelectCurrentBon"& _ 
                                "dHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A second book value column, also Decimal, with handling identical to BookValue. The
            ''' two are never compared or derived from each other inside this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValue1IntColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BookValue1Int' in table 'pvLorvoVexPositionMstHstSelectCurrent"& _ 
                                "BondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.BookValue1IntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueSC, MarketValueFC, LastMarketValue and NewMarketValueSC are separate
            ''' cells. Writing one leaves the others untouched, so code that recalculates a market
            ''' value must update each related column itself.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MarketValueSC' in table 'pvLorvoVexPositionMstHstSelectCurren"& _ 
                                "tBondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same conversion and null rule as MarketValueSC. Both getters throw on DBNull, so a
            ''' comparison between the two values needs both null tests first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueFCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MarketValueFC' in table 'pvLorvoVexPositionMstHstSelectCurren"& _ 
                                "tBondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Holds a previous market value as its own Decimal cell. Reading it together with the
            ''' current values gives a change figure only if the caller subtracts them, for example
            ''' 1050.00 minus 1000.00 gives 50.00 with exact Decimal arithmetic.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LastMarketValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LastMarketValue' in table 'pvLorvoVexPositionMstHstSelectCurr"& _ 
                                "entBondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LastMarketValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unlike the money columns above, this is Double, so it carries binary rounding; for
            ''' example 0.1 + 0.2 evaluates to 0.30000000000000004. Adding it to a Decimal value
            ''' under Option Strict Off widens the Decimal to Double, so the result is a Double.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.AccruedInterestColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AccruedInterest' in table 'pvLorvoVexPositionMstHstSelectCurr"& _ 
                                "entBondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.AccruedInterestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor with the same behaviour as MaturityDate. A DBNull cell throws on read,
            ''' and no null test or clear method for this column appears in this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LCDColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LCD' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldin"& _ 
                                "gbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Independent of LCD. Nothing here checks that one date comes before the other, so
            ''' ordering rules between the two have to be kept by the code that writes them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.NCDColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NCD' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHoldin"& _ 
                                "gbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short holds only -32768 to 32767. CType converts the cell object through the Visual
            ''' Basic runtime, so a boxed value outside that range would raise OverflowException,
            ''' which the catch does not translate.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UTFlag() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UTFlagColumn),Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UTFlag' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHol"& _ 
                                "dingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.UTFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double, like AccruedInterest, so values are binary floating point. Comparing two
            ''' yields for equality can fail on rounding; for example 0.1 + 0.2 = 0.3 evaluates to
            ''' False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseYTMColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PurchaseYTM' in table 'pvLorvoVexPositionMstHstSelectCurrentBo"& _ 
                                "ndHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Price is read as Double. Multiplying it by a Decimal amount under Option Strict Off
            ''' produces a Double, so any result meant to be exact must be converted back with CDec.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PriceCurrColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PriceCurr' in table 'pvLorvoVexPositionMstHstSelectCurrentBond"& _ 
                                "HoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PriceCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TTLUnit is Double while TotalFreezeUnit below is Decimal. Comparing or subtracting
            ''' the two widens the Decimal to Double; for example 1000.5 minus a Decimal 200 gives
            ''' the Double 800.5.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TTLUnit() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.TTLUnitColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TTLUnit' in table 'pvLorvoVexPositionMstHstSelectCurrentBondHo"& _ 
                                "ldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.TTLUnitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A separate Decimal cell beside MarketValueSC. Setting it leaves MarketValueSC and
            ''' its row version unchanged, so code that compares old and new values reads both
            ''' properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NewMarketValueSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.NewMarketValueSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NewMarketValueSC' in table 'pvLorvoVexPositionMstHstSelectCurre"& _ 
                                "ntBondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.NewMarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal unit count. The row does not check it against TTLUnit, so a frozen count
            ''' larger than the total is stored without complaint.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotalFreezeUnit() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.TotalFreezeUnitColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TotalFreezeUnit' in table 'pvLorvoVexPositionMstHstSelectCurre"& _ 
                                "ntBondHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.TotalFreezeUnitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Investment type as raw text, returned exactly as stored. The same DBNull rule
            ''' applies, so a row without a type throws on read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qInvTypeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qInvType' in table 'pvLorvoVexPositionMstHstSelectCurrentBon"& _ 
                                "dHoldingbyStockFund' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qInvTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DataRow.IsNull returns True for a cell holding DBNull and never throws for an empty
            ''' cell, which makes it the test to run before any typed getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqMasterFlagNull() As Boolean
                ' The check goes through the column object from the row's table field, the same
                ' lookup the property accessors use, so a test and a read always refer to the same
                ' cell.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterFlagColumn)
            End Function
            
            ''' <summary>
            ''' Convert.DBNull is the same single object as DBNull.Value. Assigning it follows the
            ''' same indexer path as the setters, with change events and an Unchanged row moving to
            ''' Modified. A column whose AllowDBNull is False rejects it with
            ''' NoNullAllowedException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqMasterFlagNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterFlagColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests the history date cell for DBNull; the pattern is identical to
            ''' IsqMasterFlagNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsHistoryDateNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.HistoryDateColumn)
            End Function
            
            ''' <summary>
            ''' Empties the history date cell; after this call IsHistoryDateNull returns True until
            ''' a value is written again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetHistoryDateNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.HistoryDateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for the parcel id cell. On a row just added to its table, the cell holds
            ''' the column's default value, so the result depends on that default.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsParcelIDNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.ParcelIDColumn)
            End Function
            
            ''' <summary>
            ''' Clears the parcel id. Because this changes the row's current version, a later
            ''' DataRow.RejectChanges restores the previous value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetParcelIDNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.ParcelIDColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for the qMasterID cell, using the same DataRow.IsNull path as every other
            ''' test here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqMasterIDNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterIDColumn)
            End Function
            
            ''' <summary>
            ''' Sets qMasterID to DBNull through the indexer, so the table raises its column change
            ''' events as for any other write.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqMasterIDNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qMasterIDColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for the purchase date cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPurchaseDateNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseDateColumn)
            End Function
            
            ''' <summary>
            ''' Empties the purchase date. As with every SetXxxNull sub, calling it twice in a row
            ''' leaves the same DBNull value and raises no error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPurchaseDateNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.PurchaseDateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for the market value date cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueDateNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueDateColumn)
            End Function
            
            ''' <summary>
            ''' Empties the market value date through the indexer with Convert.DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueDateNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MarketValueDateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the MaturityDate getter. When this returns True, reading MaturityDate
            ''' throws StrongTypingException, so callers branch on it first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMaturityDateNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MaturityDateColumn)
            End Function
            
            ''' <summary>
            ''' The only way in this class to store an empty maturity, since the Date-typed setter
            ''' cannot carry DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMaturityDateNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.MaturityDateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the qFundCode getter. True means the cell holds DBNull, not an empty
            ''' string, since an empty string is a real value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qFundCodeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in the fund code cell, after which the qFundCode getter throws until a
            ''' string is written again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qFundCodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the FundName getter, with the same DBNull test as the other IsXxxNull
            ''' functions.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundNameNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.FundNameColumn)
            End Function
            
            ''' <summary>
            ''' Empties the fund name cell. A later FundName = "" stores an empty string, which
            ''' IsFundNameNull reports as not null.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundNameNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.FundNameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the qStockCode getter. This class has no matching clear method for the
            ''' stock code, so emptying it means writing Convert.DBNull through the row indexer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund.qStockCodeColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
