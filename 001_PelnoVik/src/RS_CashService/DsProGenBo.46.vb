Namespace RS_CashService
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' With Just My Code enabled, DebuggerNonUserCode makes the debugger step over this member,
        ''' so a StrongTypingException shows up at the calling line. GeneratedCode records
        ''' TypedDataSetGenerator as the producer of the member. The row and DataSet classes are
        ''' Partial, so extra members for this row can go in a separate file of the same class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                ' Only the read sits inside Try, and only InvalidCastException is turned into
                ' StrongTypingException, so any other exception from the indexer or the conversion
                ' reaches the caller as thrown. Each getter in this class repeats the same Try and
                ' Catch shape, so a change to this handling has to be made in every property.
                Try 
                    ' The getter reads through the DataColumn object rather than by name, so there
                    ' is no name lookup. CType then unboxes the cell. When the cell holds
                    ' DBNull.Value, that conversion raises the InvalidCastException the Catch
                    ' expects. On a deleted row the indexer throws DeletedRowInaccessibleException
                    ' instead, and that exception leaves the property untouched. While the row is
                    ' being edited, the indexer returns the proposed value rather than the stored
                    ' one.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DevCostFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The first cast error is kept as the inner exception. The message names both
                    ' the column and the table, so a log shows which field came back empty. The
                    ' table name is split across two literals only to keep the line short, and
                    ' they join into the full name.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DevCostFC' in table 'pvLorvoVexPositionMstHstGetCashHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the indexer lets the DataColumn convert and check the value
                ' against its type and constraints, and raises the table's ColumnChanging and
                ' ColumnChanged events. An attached, unchanged row becomes Modified, and
                ' GetChanges and AcceptChanges act on that state. A Decimal argument can never
                ' carry DBNull, so this setter can only store a number.
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DevCostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Status is read and written as text. An empty string and DBNull are distinct cells: ""
        ''' reads back as "" without any exception, while DBNull throws. A caller therefore cannot
        ''' treat a blank status and a missing status the same way just by catching the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Status() As String
            Get
                ' Under Option Compare Binary, the VB default, text read here compares
                ' case-sensitively with =, so "A" and "a" are different values. Trailing spaces
                ' stored in the cell are kept, and they also make two strings unequal.
                Try 
                    ' A DBNull in a String column is not read back as Nothing or as an empty
                    ' string. VB's conversion from DBNull to String raises InvalidCastException,
                    ' so this getter throws just like the numeric ones. Callers that accept a
                    ' missing value must test Me.IsNull with the column before reading.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException, so a handler written for
                    ' DataException also catches this failure. That handler can reach the original
                    ' cast error through InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                ' The parameter is a String, so this setter cannot store DBNull. To clear the
                ' cell, a caller assigns DBNull.Value through the row's indexer with StatusColumn,
                ' and after that the getter throws until a string is stored again.
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BookValue has its own column and is not derived here from the cost or market columns.
        ''' Changing DevCostFC or any market value leaves BookValue as it was stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Try 
                    ' Decimal keeps exact base-ten values, so totals built from these columns
                    ' carry no binary rounding drift. As Double, 0.1 plus 0.2 gives
                    ' 0.30000000000000004, while as Decimal it gives exactly 0.3.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BookValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookValue' in table 'pvLorvoVexPositionMstHstGetCashHoldingSe"& _ 
                            "lect' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Decimal keeps its scale when it is stored. Assigning 1.50D reads back as 1.50
                ' and prints with two decimals, while 1.5D reads back as 1.5, even though the two
                ' compare as equal.
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BookValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BookValue1Int is a Decimal like the other amounts, so fractional parts are kept. Nothing
        ''' in this row rounds it to a whole number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Try 
                    ' CType from Object goes through VB's runtime conversion, so a cell holding
                    ' another numeric type would still convert. A Double above Decimal's limit of
                    ' about 7.9E28 would raise OverflowException instead, and the Catch here does
                    ' not handle that.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BookValue1IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookValue1Int' in table 'pvLorvoVexPositionMstHstGetCashHold"& _ 
                            "ingSelect' is DBNull.", e)
                End Try
            End Get
            Set
                ' Each setter writes exactly one column, and nothing here recomputes related
                ' amounts. A caller changing BookValue1Int must update any other column it wants
                ' kept in step.
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BookValue1IntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueSC and MarketValueFC are two separate Decimal columns. This row holds no code
        ''' that links them through ExchgRate, so setting one leaves the other unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueSC' in table 'pvLorvoVexPositionMstHstGetCashHold"& _ 
                            "ingSelect' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is set through the indexer, so a ColumnChanging handler on the table
                ' sees the proposed value first. If that handler throws, the exception reaches
                ' this caller and the cell keeps its old value.
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Try 
                    ' Zero and negative values are returned exactly as stored. Only a DBNull cell
                    ' turns this read into an exception.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueFC' in table 'pvLorvoVexPositionMstHstGetCashHold"& _ 
                            "ingSelect' is DBNull.", e)
                End Try
            End Get
            Set
                ' On a row that has not yet been added to its table, this setter still writes the
                ' cell. The row stays Detached, and it is counted as Added only once it is put
                ' into the table's Rows.
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RefMarketValueFC, MarketValueFC and LastMarketValue are three independent columns. The
        ''' row neither compares nor copies any of them, so any check between them belongs to the
        ''' caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.RefMarketValueFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefMarketValueFC' in table 'pvLorvoVexPositionMstHstGetCashHo"& _ 
                            "ldingSelect' is DBNull.", e)
                End Try
            End Get
            Set
                ' The indexer applies the table's constraints when the value is stored. If this
                ' column belongs to a unique constraint, assigning a value another row already
                ' holds throws ConstraintException and the cell keeps its old value.
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LastMarketValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastMarketValue' in table 'pvLorvoVexPositionMstHstGetCashHo"& _ 
                            "ldingSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LastMarketValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExchgRate is stored as Double, so a rate of 1.1 is held as the nearest binary value,
        ''' 1.100000000000000088817841970012523. CDec(ExchgRate) rounds to at most 15 significant
        ''' digits, which turns it back into exactly 1.1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                Try 
                    ' ExchgRate is Double while the amounts here are Decimal. In VB, a Decimal
                    ' times a Double gives a Double, so 1234567.891234567 times 1.1 keeps only
                    ' about 15 to 17 significant digits. Converting the rate with CDec first keeps
                    ' the arithmetic in Decimal.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExchgRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExchgRate' in table 'pvLorvoVexPositionMstHstGetCashHoldingSe"& _ 
                            "lect' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Double argument can carry NaN or Infinity, and this setter stores either as
                ' given. Nothing in this setter limits the rate to positive values.
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExchgRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnrealisedGainsStock pairs by name with DRGainsStock and CRGainsStock, but the three are
        ''' separate cells. Storing an amount here fills neither string, and a later read of either
        ''' string can still throw for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnrealisedGainsStockColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnrealisedGainsStock' in table 'pvLorvoVexPositionMstHstGetC"& _ 
                            "ashHoldingSelect' is DBNull.", e)
                End Try
            End Get
            Set
                ' Decimal equality ignores trailing zeros, so a stored 10.0 equals 10.00 under =
                ' even though the two print differently.
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                Try 
                    ' Each debit and credit column is a separate cell and can be DBNull on its
                    ' own. Reading a filled DR value says nothing about whether the matching CR
                    ' value is filled.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRGainsStockColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRGainsStock' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                            "gSelect' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter accepts any String, including an empty one, and does not check its
                ' content. A caller that allows only particular codes must validate the text
                ' before assigning it.
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Try 
                    ' The text comes back without trimming, so spaces the data source stored
                    ' around a value are still there when it is read.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRGainsStockColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRGainsStock' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                            "gSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This amount and its DRGainsExchg and CRGainsExchg strings follow the same three-column
        ''' pattern as the stock gains. Each column is read, set and checked for DBNull on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnrealisedGainsExchgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnrealisedGainsExchg' in table 'pvLorvoVexPositionMstHstGetC"& _ 
                            "ashHoldingSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRGainsExchgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRGainsExchg' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                            "gSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRGainsExchgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRGainsExchg' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                            "gSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValGains is a Decimal column read and written like the other amounts. The row does not
        ''' compute it from UnrealisedGainsStock or UnrealisedGainsExchg.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                Try 
                    ' Math.Round on a Decimal uses banker's rounding by default, so
                    ' Math.Round(2.5D) gives 2 and Math.Round(3.5D) gives 4. Where half-up results
                    ' are needed for these values, pass MidpointRounding.AwayFromZero.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ValGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValGains' in table 'pvLorvoVexPositionMstHstGetCashHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ValGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                Try 
                    ' A Double cell may hold NaN or Infinity, and both read back without error.
                    ' Only DBNull makes this getter throw, so checking for DBNull alone does not
                    ' rule out an unusable number.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CheckValReturnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckValReturn' in table 'pvLorvoVexPositionMstHstGetCashHold"& _ 
                            "ingSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CheckValReturnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' With Double division a zero Ratio does not throw. 5.0 divided by a Ratio of 0 gives
        ''' Infinity, and 0.0 divided by 0 gives NaN, so these results can carry on unnoticed into
        ''' later arithmetic.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                Try 
                    ' A Ratio of zero and a missing Ratio are different cases. Zero reads back
                    ' normally, while DBNull throws StrongTypingException, so code that divides by
                    ' this value must handle zero itself.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.RatioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ratio' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.RatioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PriceCurr is a Double while the market values are Decimal. CDec keeps at most 15
        ''' significant digits, so CDec(0.1R) gives exactly 0.1, but a price such as
        ''' 1.23456789012345678 becomes 1.23456789012346.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PriceCurrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceCurr' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PriceCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Try 
                    ' Yields are Double. Compare two of them with a tolerance, not with =, because
                    ' values such as 0.1 have no exact binary form.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PurchaseYTMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseYTM' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                            "gSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PurchaseYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValueYTM is a second Double next to PurchaseYTM. The row keeps both as stored and
        ''' derives neither one from the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ValueYTMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValueYTM' in table 'pvLorvoVexPositionMstHstGetCashHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ValueYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Try 
                    ' Decimal carries 28 to 29 significant digits and rounds at that limit. 100D /
                    ' 3D gives 33.333333333333333333333333333, and multiplying that by 3D gives
                    ' 99.999999999999999999999999999 rather than 100, so splitting these amounts
                    ' needs an explicit rounding step.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.AccruedInterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'pvLorvoVexPositionMstHstGetCashHo"& _ 
                            "ldingSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.AccruedInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                Try 
                    ' String.IsNullOrEmpty cannot detect a missing value here, because the DBNull
                    ' case throws before any string is returned. Calling IsNull with
                    ' DRAccruedIntColumn is the check that does not throw.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRAccruedIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRAccruedInt' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                            "gSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Try 
                    ' When both DRAccruedInt and CRAccruedInt are read inside one Try, the
                    ' StrongTypingException message names the column that failed, and that is the
                    ' only way to tell which of the two reads threw.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRAccruedIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRAccruedInt' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                            "gSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AmortAccreation, DRAmortAccre and CRAmortAccre repeat the amount-plus-two-strings
        ''' pattern. The two string columns use a shorter stem than the amount, so code that builds
        ''' column names from the amount's name will not find them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Try 
                    ' A negative amount reads back with its sign as stored. The getter does not
                    ' change the sign based on the DR or CR columns.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.AmortAccreationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmortAccreation' in table 'pvLorvoVexPositionMstHstGetCashHol"& _ 
                            "dingSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.AmortAccreationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRAmortAccreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRAmortAccre' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                            "gSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRAmortAccreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRAmortAccre' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                            "gSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Diminution follows the same pattern with DRDiminution and CRDiminution. Here the string
        ''' columns repeat the amount's name after the prefix.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DiminutionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diminution' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRDiminutionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRDiminution' in table 'pvLorvoVexPositionMstHstGetCashHoldi"& _ 
                            "ngSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRDiminutionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRDiminution' in table 'pvLorvoVexPositionMstHstGetCashHoldi"& _ 
                            "ngSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Try 
                    ' Held as String, so leading zeros, spaces and separators in the account
                    ' number come back exactly as stored. Two numbers that differ only in padding
                    ' compare as different strings.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qBankAccNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qBankAccNo' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                ' The account number is stored exactly as given. Any trimming or padding has to
                ' happen before the call, because this setter does not change the text.
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qBankAccNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' In VB, Short plus Short gives a Short, and overflow checking is on by default. Adding
        ''' 5000 to a stored 30000 therefore throws OverflowException, so widen the values to
        ''' Integer before summing sector values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Try 
                    ' Short holds -32768 to 32767. The Catch handles only InvalidCastException, so
                    ' an OverflowException from this narrowing conversion passes out unchanged.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qIntSectorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qIntSector' in table 'pvLorvoVexPositionMstHstGetCashHoldingS"& _ 
                            "elect' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Short parameter keeps stored values inside -32768 to 32767. A caller holding
                ' an Integer must narrow it first. With VB's default overflow checks, narrowing
                ' 40000 throws OverflowException before this setter runs.
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qIntSectorColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
