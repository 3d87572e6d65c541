' Gives typed access to the cells of rows from several tables in the DsProBndBo data set, so
' callers get Double, Decimal, Integer, Date or String values instead of Object. Each row class
' keeps its owning table cast to that table's typed class, and each property reads or writes one
' cell through the DataRow indexer, keyed by a column object from that table. Getters convert the
' stored object with CType. Some getters turn the InvalidCastException raised by a DBNull cell
' into a StrongTypingException; others let it propagate unchanged. Nullable columns come with
' IsXNull and SetXNull pairs, and callers should test with IsXNull before reading the matching
' property.
Option Strict Off
Option Explicit On

Namespace RS_WelneRio
Partial Public Class DsProBndBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetBndMstStockViewRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads and writes the MarketValueSC cell as a Double. When the cell holds DBNull, the
        ''' getter cannot unbox it and reports the failure as a StrongTypingException, so call
        ''' IsMarketValueSCNull first if the column may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Double
            Get
                Try 
                    ' For example, a cell holding 1523.75 returns 1523.75. A DBNull cell makes
                    ' CType throw InvalidCastException, which the Catch below rethrows as a
                    ' typed-data error.
                    Return CType(Me(Me.tablesp_GetBndMstStockView.MarketValueSCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The caught InvalidCastException is passed as the inner exception, so the
                    ' underlying conversion message stays available to whoever logs the error.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueSC' in table 'sp_GetBndMstStockView' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' The DataRow indexer converts the value to the column's data type, raises the
                ' table's column-changing and column-changed events, and marks an unchanged row as
                ' Modified.
                Me(Me.tablesp_GetBndMstStockView.MarketValueSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueFC is a Decimal, unlike MarketValueSC, which is a Double. Arithmetic in VB
        ''' that mixes the two widens the Decimal to Double, so exact decimal digits can be lost.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Try 
                    ' This uses the same DBNull-to-StrongTypingException mapping as MarketValueSC,
                    ' so IsMarketValueFCNull is the check to make before reading.
                    Return CType(Me(Me.tablesp_GetBndMstStockView.MarketValueFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message is split over two literals joined with & and continued onto the
                    ' next line, which still yields one unbroken sentence.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueFC' in table 'sp_GetBndMstStockView' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' There is no range check here, so zero or negative Decimal values are stored
                ' exactly as given.
                Me(Me.tablesp_GetBndMstStockView.MarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CostFC has no Try/Catch, so a DBNull cell surfaces as a plain InvalidCastException from
        ''' CType rather than a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                ' A handler that catches StrongTypingException from the other properties will not
                ' catch a failure from this line.
                Return CType(Me(Me.tablesp_GetBndMstStockView.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetBndMstStockView.CostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CostSC is the Decimal counterpart of CostFC and has the same unwrapped behaviour: a
        ''' DBNull cell throws InvalidCastException straight out of the getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetBndMstStockView.CostSCColumn),Decimal)
            End Get
            Set
                ' The stored value is not compared with or derived from CostFC; the two cost
                ' columns are set independently.
                Me(Me.tablesp_GetBndMstStockView.CostSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AvgCost reads as a Decimal, and a DBNull cell is rethrown as a StrongTypingException
        ''' that names the AvgCost column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AvgCost() As Decimal
            Get
                Try 
                    ' For example, a cell holding 101.2500 returns 101.2500 with its scale kept,
                    ' because Decimal keeps trailing digits.
                    Return CType(Me(Me.tablesp_GetBndMstStockView.AvgCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgCost' in table 'sp_GetBndMstStockView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBndMstStockView.AvgCostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AvgCostSC follows the same pattern as AvgCost, but against its own column. The two
        ''' values are not linked, so writing one does not update the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AvgCostSC() As Decimal
            Get
                Try 
                    ' Check IsAvgCostSCNull first; otherwise an empty cell ends in the
                    ' StrongTypingException below.
                    Return CType(Me(Me.tablesp_GetBndMstStockView.AvgCostSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgCostSC' in table 'sp_GetBndMstStockView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBndMstStockView.AvgCostSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Price is held as a Double. Values such as 99.1 are stored in binary floating point, so
        ''' exact equality tests against a literal can fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Price() As Double
            Get
                Try 
                    ' A DBNull price throws instead of returning 0, so a missing price is never
                    ' mistaken for a zero price.
                    Return CType(Me(Me.tablesp_GetBndMstStockView.PriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'sp_GetBndMstStockView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBndMstStockView.PriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnGnL is read as a Decimal. A DBNull cell is reported as a StrongTypingException, and
        ''' the cell's value is stored as given, not computed from the cost or market-value columns
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnGnL() As Decimal
            Get
                Try 
                    ' Reading happens only when the property is called. Any other column changed
                    ' since the last read makes no difference to the value returned.
                    Return CType(Me(Me.tablesp_GetBndMstStockView.UnGnLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnGnL' in table 'sp_GetBndMstStockView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBndMstStockView.UnGnLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TTrade is read as an Integer. An empty cell is rethrown as a StrongTypingException, so
        ''' test IsTTradeNull inside loops that total this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TTrade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBndMstStockView.TTradeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTrade' in table 'sp_GetBndMstStockView' is DBNull.", e)
                End Try
            End Get
            Set
                ' A value that the indexer cannot convert to the column's data type makes the
                ' DataRow setter throw; this line adds no handling of its own.
                Me(Me.tablesp_GetBndMstStockView.TTradeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseYTM has no Try/Catch, so a DBNull cell surfaces as InvalidCastException from
        ''' CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Return CType(Me(Me.tablesp_GetBndMstStockView.PurchaseYTMColumn),Double)
            End Get
            Set
                ' The setter stores the Double as given, with no range check on the yield.
                Me(Me.tablesp_GetBndMstStockView.PurchaseYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValueYTM behaves the same way as PurchaseYTM: a Double getter with no DBNull handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tablesp_GetBndMstStockView.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablesp_GetBndMstStockView.ValueYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AccruedInterest is read as a Decimal with no Try/Catch, so an empty cell throws
        ''' InvalidCastException directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetBndMstStockView.AccruedInterestColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetBndMstStockView.AccruedInterestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseDate is read as a Date. A DBNull cell is not turned into Date.MinValue or
        ''' Nothing; CType throws InvalidCastException instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetBndMstStockView.PurchaseDateColumn),Date)
            End Get
            Set
                ' Only the value passes through the indexer here; the Date's time-of-day part is
                ' not altered on this line.
                Me(Me.tablesp_GetBndMstStockView.PurchaseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tenor is read as an Integer, and a DBNull cell becomes a StrongTypingException naming
        ''' the Tenor column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tenor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBndMstStockView.TenorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tenor' in table 'sp_GetBndMstStockView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBndMstStockView.TenorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PVBP is read as a Double, and an empty cell is rethrown as a StrongTypingException. Test
        ''' IsPVBPNull before summing it across rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PVBP() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBndMstStockView.PVBPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVBP' in table 'sp_GetBndMstStockView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBndMstStockView.PVBPColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FundCurrency is a String. CType from DBNull to String also throws InvalidCastException
        ''' in VB, so a String column needs the same Catch as the numeric ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Try 
                    ' An empty string is a real value, not DBNull, and is returned as is; only a
                    ' DBNull cell takes the Catch path.
                    Return CType(Me(Me.tablesp_GetBndMstStockView.FundCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' As with the other split messages, the two literals join into one complete
                    ' sentence.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundCurrency' in table 'sp_GetBndMstStockView' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBndMstStockView.FundCurrencyColumn) = value
            End Set
        End Property
        
        '''<summary>
        '''Returns true if the value of the 'FundName' column is DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundNameNull() As Boolean
            ' DataRow.IsNull tests the row's default version of the cell, so during an open edit
            ' it reports on the proposed value.
            Return Me.IsNull(Me.tablesp_GetBndMstStockView.FundNameColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'FundName' column to DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundNameNull()
            ' Convert.DBNull is the same singleton as DBNull.Value. Writing it goes through the
            ' indexer, so it raises column-change events and throws if the column disallows nulls.
            Me(Me.tablesp_GetBndMstStockView.FundNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Returns true if the value of the 'MarketValueSC' column is DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketValueSCNull() As Boolean
            ' Call this before reading MarketValueSC, so the getter's StrongTypingException path
            ' is never reached.
            Return Me.IsNull(Me.tablesp_GetBndMstStockView.MarketValueSCColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'MarketValueSC' column to DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketValueSCNull()
            ' After this call, reading MarketValueSC throws until a number is assigned again.
            Me(Me.tablesp_GetBndMstStockView.MarketValueSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Returns true if the value of the 'MarketValueFC' column is DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketValueFCNull() As Boolean
            ' A true result means that reading MarketValueFC would throw StrongTypingException.
            Return Me.IsNull(Me.tablesp_GetBndMstStockView.MarketValueFCColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'MarketValueFC' column to DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketValueFCNull()
            ' The row's state changes just as it does after any other assignment, so the cleared
            ' value is saved when the row is written back.
            Me(Me.tablesp_GetBndMstStockView.MarketValueFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Returns true if the value of the 'AvgCost' column is DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAvgCostNull() As Boolean
            ' Check this before reading AvgCost, because that getter rethrows on DBNull.
            Return Me.IsNull(Me.tablesp_GetBndMstStockView.AvgCostColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'AvgCost' column to DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAvgCostNull()
            ' This stores DBNull in AvgCost only; AvgCostSC keeps its own value.
            Me(Me.tablesp_GetBndMstStockView.AvgCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Returns true if the value of the 'AvgCostSC' column is DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAvgCostSCNull() As Boolean
            ' Reports whether reading AvgCostSC would fail on a DBNull cell.
            Return Me.IsNull(Me.tablesp_GetBndMstStockView.AvgCostSCColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'AvgCostSC' column to DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAvgCostSCNull()
            ' This clears AvgCostSC independently of AvgCost.
            Me(Me.tablesp_GetBndMstStockView.AvgCostSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Returns true if the value of the 'Price' column is DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPriceNull() As Boolean
            ' A true result means no price is stored, which is not the same as a price of zero.
            Return Me.IsNull(Me.tablesp_GetBndMstStockView.PriceColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'Price' column to DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPriceNull()
            ' After this call, Price reads throw until a new Double is assigned.
            Me(Me.tablesp_GetBndMstStockView.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Returns true if the value of the 'UnGnL' column is DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnGnLNull() As Boolean
            ' Test this before reading UnGnL, so an empty cell is not read as a failure.
            Return Me.IsNull(Me.tablesp_GetBndMstStockView.UnGnLColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'UnGnL' column to DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnGnLNull()
            ' This writes DBNull into UnGnL through the indexer; a column that disallows nulls
            ' makes the call throw.
            Me(Me.tablesp_GetBndMstStockView.UnGnLColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Returns true if the value of the 'TTrade' column is DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTTradeNull() As Boolean
            ' Use this to skip rows with no TTrade before reading the Integer.
            Return Me.IsNull(Me.tablesp_GetBndMstStockView.TTradeColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'TTrade' column to DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTTradeNull()
            ' After this call, the TTrade getter throws until an Integer is assigned.
            Me(Me.tablesp_GetBndMstStockView.TTradeColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Returns true if the value of the 'Tenor' column is DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTenorNull() As Boolean
            ' Tells whether Tenor can be read without the StrongTypingException path.
            Return Me.IsNull(Me.tablesp_GetBndMstStockView.TenorColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'Tenor' column to DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTenorNull()
            ' This clears Tenor and fires the usual column-change events.
            Me(Me.tablesp_GetBndMstStockView.TenorColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Returns true if the value of the 'PVBP' column is DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPVBPNull() As Boolean
            ' Guard PVBP reads with this when aggregating over rows that may lack a value.
            Return Me.IsNull(Me.tablesp_GetBndMstStockView.PVBPColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'PVBP' column to DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPVBPNull()
            ' After this call, PVBP reads throw until a Double is stored again.
            Me(Me.tablesp_GetBndMstStockView.PVBPColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Returns true if the value of the 'FundCurrency' column is DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCurrencyNull() As Boolean
            ' A true result is the only case in which the FundCurrency getter throws; an empty
            ' string returns false here.
            Return Me.IsNull(Me.tablesp_GetBndMstStockView.FundCurrencyColumn)
        End Function
        
        '''<summary>
        '''Sets the value of the 'FundCurrency' column to DBNull.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCurrencyNull()
            ' This stores DBNull, not an empty string, so IsFundCurrencyNull then returns true.
            Me(Me.tablesp_GetBndMstStockView.FundCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_ECLUpdateMstSPPIRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning table, already cast to its typed class. It is set once in the
        ''' constructor, so column objects can be reached without looking them up by name.
        ''' </summary>
        Private tablesp_ECLUpdateMstSPPI As sp_ECLUpdateMstSPPIDataTable
        
        ''' <summary>
        ''' The constructor is Friend and takes a DataRowBuilder, which user code cannot construct,
        ''' so rows of this type come from the table's own row creation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table and record. It must run first, so
            ' that Me.Table is available on the next line.
            MyBase.New(rb)
            ' CType throws InvalidCastException if the builder belongs to a table of a different
            ' class.
            Me.tablesp_ECLUpdateMstSPPI = CType(Me.Table,sp_ECLUpdateMstSPPIDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_PSECL_UpdateMstRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This is a typed reference to the owning sp_PSECL_UpdateMst table, assigned once when the
        ''' row is built.
        ''' </summary>
        Private tablesp_PSECL_UpdateMst As sp_PSECL_UpdateMstDataTable
        
        ''' <summary>
        ''' Friend: instances are created from the table's DataRowBuilder, not by callers outside
        ''' this assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties the row to sp_PSECL_UpdateMstDataTable; a mismatched table makes
            ' construction fail.
            Me.tablesp_PSECL_UpdateMst = CType(Me.Table,sp_PSECL_UpdateMstDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoAAASPPIHstRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This is the typed BoAAASPPIHst table, cached so that each property below reaches its
        ''' column object directly.
        ''' </summary>
        Private tableBoAAASPPIHst As BoAAASPPIHstDataTable
        
        ''' <summary>
        ''' Construction follows the same builder-then-cast order as the other row classes here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' This must follow MyBase.New, because Me.Table is unavailable until the base has
            ' bound the row.
            Me.tableBoAAASPPIHst = CType(Me.Table,BoAAASPPIHstDataTable)
        End Sub
        
        ''' <summary>
        ''' HistoryDate has no DBNull handling, so an empty cell throws InvalidCastException from
        ''' CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tableBoAAASPPIHst.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAASPPIHst.HistoryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qStockCode is read as a String with no Catch, so a DBNull cell surfaces as
        ''' InvalidCastException rather than Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableBoAAASPPIHst.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAASPPIHst.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ISINCode is stored and returned exactly as given, with no format or length check in this
        ''' accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISINCode() As String
            Get
                Return CType(Me(Me.tableBoAAASPPIHst.ISINCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAASPPIHst.ISINCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockName in this table has no null handling, unlike StockName in ECLDiminutionReportRow
        ''' further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Return CType(Me(Me.tableBoAAASPPIHst.StockNameColumn),String)
            End Get
            Set
                Me(Me.tableBoAAASPPIHst.StockNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SPPITestResult is a free String. This accessor does not restrict which result values can
        ''' be written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SPPITestResult() As String
            Get
                Return CType(Me(Me.tableBoAAASPPIHst.SPPITestResultColumn),String)
            End Get
            Set
                Me(Me.tableBoAAASPPIHst.SPPITestResultColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInDate is a Date with no DBNull handling; an empty cell throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoAAASPPIHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAASPPIHst.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInBy is read and written as given. Reading a DBNull cell throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoAAASPPIHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoAAASPPIHst.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ECLDiminutionReportRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This is the typed ECLDiminutionReport table, assigned once in the constructor and used
        ''' by every accessor in this row.
        ''' </summary>
        Private tableECLDiminutionReport As ECLDiminutionReportDataTable
        
        ''' <summary>
        ''' Rows are built only through the table's DataRowBuilder, because this constructor is
        ''' Friend.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' A builder from any other table class makes this cast throw.
            Me.tableECLDiminutionReport = CType(Me.Table,ECLDiminutionReportDataTable)
        End Sub
        
        ''' <summary>
        ''' HistoryDate is a Date with no null handling, so a DBNull cell throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tableECLDiminutionReport.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tableECLDiminutionReport.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' qFundCode has no Try/Catch: an empty cell throws InvalidCastException instead of
                ' returning Nothing.
                Return CType(Me(Me.tableECLDiminutionReport.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableECLDiminutionReport.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableECLDiminutionReport.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableECLDiminutionReport.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ParcelID is a String, read and written unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tableECLDiminutionReport.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tableECLDiminutionReport.ParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnitFaceValue is read as a Decimal with no DBNull handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tableECLDiminutionReport.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableECLDiminutionReport.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This CostFC belongs to ECLDiminutionReport and is separate from the CostFC in
        ''' sp_GetBndMstStockViewRow, which has its own column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tableECLDiminutionReport.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableECLDiminutionReport.CostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueFC here has no Try/Catch, whereas the same-named property in
        ''' sp_GetBndMstStockViewRow wraps DBNull in a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tableECLDiminutionReport.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableECLDiminutionReport.MarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Diminution is a stored cell, not computed from CostFC and MarketValueFC, so writing
        ''' those columns does not update it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Return CType(Me(Me.tableECLDiminutionReport.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tableECLDiminutionReport.DiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' In this row, StockName is the only column whose getter turns a DBNull cell into a
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    ' An empty string is returned as is; only DBNull takes the Catch path.
                    Return CType(Me(Me.tableECLDiminutionReport.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'ECLDiminutionReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableECLDiminutionReport.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            ' Check this before reading StockName, because its getter throws when the cell is
            ' empty.
            Return Me.IsNull(Me.tableECLDiminutionReport.StockNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            ' Storing DBNull makes IsStockNameNull return true; a column that disallows nulls
            ' makes this write throw.
            Me(Me.tableECLDiminutionReport.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SPPIPassFailReportRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This Friend constructor lets only the table's DataRowBuilder create SPPIPassFailReport
        ''' rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast runs after the base has bound the row, and it fails if the row's table is
            ' not an SPPIPassFailReportDataTable.
            Me.tableSPPIPassFailReport = CType(Me.Table,SPPIPassFailReportDataTable)
        End Sub
        
    End Class
    
End Class
End Namespace
