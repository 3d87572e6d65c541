' Strongly typed row classes nested in the DsProGenFo DataSet, where each property reads or writes
' one cell of the underlying DataRow through a table reference that supplies the DataColumn
' objects. Most getters fetch the cell as Object through the DataRow indexer, cast it with CType,
' and turn an InvalidCastException (which is what a DBNull cell produces) into a
' StrongTypingException. Setters write straight back through the same indexer. Paired IsXNull and
' SetXNull methods test for and store DBNull, so a caller should test a nullable column before
' reading its typed property. Row constructors take a DataRowBuilder, so rows are created by their
' owning table and then bind their typed table reference once, right after the base constructor
' runs.
Option Strict Off
Option Explicit On

Namespace RS_WelneRio
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class ModelPortfolioFundListRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Double accessor over the InvestmentAmt cell. Trace: if the cell holds DBNull, the
            ''' indexer returns DBNull.Value, CType to Double throws InvalidCastException, and the
            ''' catch rethrows it as StrongTypingException. After InvestmentAmt = 1500.0 the getter
            ''' returns 1500.0 and IsInvestmentAmtNull returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property InvestmentAmt() As Double
                Get
                    Try 
                        ' Me(column) is the DataRow indexer returning the cell's current value as
                        ' Object. Passing the DataColumn object from the typed table avoids a
                        ' lookup by column name on every read.
                        Return CType(Me(Me.tableModelPortfolioFundList.InvestmentAmtColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' Any InvalidCastException from the cast is reported with this DBNull
                        ' message. The original exception is passed as the inner exception, so a
                        ' handler can still reach the underlying cause through InnerException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'InvestmentAmt' in table 'ModelPortfolioFundList' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' The write goes through the DataRow indexer, so the table's column rules
                    ' (ReadOnly, AllowDBNull, constraints) and its ColumnChanging and
                    ' ColumnChanged events apply to every assignment, just as for an untyped row.
                    Me(Me.tableModelPortfolioFundList.InvestmentAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same read pattern as InvestmentAmt. A stored 250.75 comes back as 250.75, while an
            ''' empty cell raises StrongTypingException instead of reading as 0, so a zero balance
            ''' and a missing balance stay distinguishable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CashBalance() As Double
                Get
                    Try 
                        ' Cast from the boxed cell value to Double; this is the only step in the
                        ' getter that can fail on DBNull.
                        Return CType(Me(Me.tableModelPortfolioFundList.CashBalanceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CashBalance' in table 'ModelPortfolioFundList' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a Double here marks the row as modified (if it was Unchanged) in
                    ' the same way any DataRow indexer write does, which affects what a later
                    ' update of the DataSet sees as changed.
                    Me(Me.tableModelPortfolioFundList.CashBalanceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Tests the NAV cell of this list row with DataRow.IsNull, which inspects the cell
            ''' without casting it. It therefore never throws the StrongTypingException that a typed
            ''' read of an empty cell would.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNAVNull() As Boolean
                ' IsNull takes the DataColumn object, so the check targets exactly the column the
                ' table exposes as NAVColumn.
                Return Me.IsNull(Me.tableModelPortfolioFundList.NAVColumn)
            End Function
            
            ''' <summary>
            ''' Empties the NAV cell of this list row. It is the only way through this class to
            ''' store DBNull in a column whose typed property has a value type such as Double,
            ''' because a Double cannot hold Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNAVNull()
                ' Convert.DBNull is the same object as DBNull.Value. Writing it is how a DataSet
                ' marks a cell empty, and the write is rejected with NoNullAllowedException when
                ' the column's AllowDBNull is False.
                Me(Me.tableModelPortfolioFundList.NAVColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for InvestmentAmt: True means reading the property would throw
            ''' StrongTypingException, False means the cast can proceed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsInvestmentAmtNull() As Boolean
                Return Me.IsNull(Me.tableModelPortfolioFundList.InvestmentAmtColumn)
            End Function
            
            ''' <summary>
            ''' Clears InvestmentAmt to DBNull. Afterwards IsInvestmentAmtNull returns True until a
            ''' value is assigned through the property again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetInvestmentAmtNull()
                Me(Me.tableModelPortfolioFundList.InvestmentAmtColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for CashBalance, used before reading the Double property when the cell may be
            ''' empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCashBalanceNull() As Boolean
                Return Me.IsNull(Me.tableModelPortfolioFundList.CashBalanceColumn)
            End Function
            
            ''' <summary>
            ''' Clears CashBalance to DBNull, which is different from storing 0.0: after this call
            ''' IsCashBalanceNull is True, while after CashBalance = 0.0 it is False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCashBalanceNull()
                Me(Me.tableModelPortfolioFundList.CashBalanceColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class ModelPortfolioFundDetailsRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table this row belongs to. The constructor assigns it once, and every accessor
            ''' below uses it to reach its DataColumn objects without casting Me.Table again.
            ''' </summary>
            Private tableModelPortfolioFundDetails As ModelPortfolioFundDetailsDataTable
            
            ''' <summary>
            ''' Friend and fed by a DataRowBuilder, so only the owning table creates these rows (for
            ''' example through DataTable.NewRow), not callers outside the assembly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Must run first: the base constructor attaches the row to its table, and Me.Table
                ' is read on the next line.
                MyBase.New(rb)
                ' Casting Me.Table to the typed table fails with InvalidCastException if the
                ' builder belongs to any other table type, so a row of this class cannot exist
                ' outside a ModelPortfolioFundDetailsDataTable.
                Me.tableModelPortfolioFundDetails = CType(Me.Table,ModelPortfolioFundDetailsDataTable)
            End Sub
            
            ''' <summary>
            ''' String reads still need the Try: in Visual Basic, CType of DBNull to String throws
            ''' InvalidCastException. An empty qStockCode therefore raises StrongTypingException
            ''' instead of returning Nothing or an empty string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tableModelPortfolioFundDetails.qStockCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'ModelPortfolioFundDetails' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableModelPortfolioFundDetails.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for StockName with the same DBNull handling as qStockCode. Test
            ''' IsStockNameNull first when the cell may be empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        Return CType(Me(Me.tableModelPortfolioFundDetails.StockNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'ModelPortfolioFundDetails' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableModelPortfolioFundDetails.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Holding is Decimal, while Price is Double. Combining them mixes types: Holding 100D
            ''' times Price 2.5 yields the Double 250 in Visual Basic, so the product carries Double
            ''' rather than Decimal precision.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Holding() As Decimal
                Get
                    Try 
                        ' Cast to Decimal; a DBNull cell fails here and is rethrown below as
                        ' StrongTypingException.
                        Return CType(Me(Me.tableModelPortfolioFundDetails.HoldingColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Holding' in table 'ModelPortfolioFundDetails' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tableModelPortfolioFundDetails.HoldingColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double accessor for Price. A DBNull cell raises StrongTypingException rather than
            ''' reading as 0.0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Price() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableModelPortfolioFundDetails.PriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'ModelPortfolioFundDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableModelPortfolioFundDetails.PriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double accessor for ModelPct. It returns whatever number is stored, with no scaling,
            ''' so the getter adds no percentage convention of its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ModelPct() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableModelPortfolioFundDetails.ModelPctColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ModelPct' in table 'ModelPortfolioFundDetails' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableModelPortfolioFundDetails.ModelPctColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NAV is Decimal on this row. It is a separate column from the NAV that IsNAVNull
            ''' checks on ModelPortfolioFundListRow, so each row class tests its own table's cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NAV() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableModelPortfolioFundDetails.NAVColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NAV' in table 'ModelPortfolioFundDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableModelPortfolioFundDetails.NAVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double accessor for MarketValueFC. The getter returns the stored number and does not
            ''' derive it from Holding or Price.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableModelPortfolioFundDetails.MarketValueFCColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueFC' in table 'ModelPortfolioFundDetails' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableModelPortfolioFundDetails.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double accessor for NavPct, with the same empty-cell rule as the other numeric
            ''' properties: test IsNavPctNull first or be ready for StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NavPct() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableModelPortfolioFundDetails.NavPctColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NavPct' in table 'ModelPortfolioFundDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableModelPortfolioFundDetails.NavPctColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guard for qStockCode: True means the cell holds DBNull and the typed getter would
            ''' throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                Return Me.IsNull(Me.tableModelPortfolioFundDetails.qStockCodeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in qStockCode. Setting the String property to an empty string is not
            ''' equivalent, because IsqStockCodeNull stays False for "".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                Me(Me.tableModelPortfolioFundDetails.qStockCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for StockName, checked without any cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockNameNull() As Boolean
                Return Me.IsNull(Me.tableModelPortfolioFundDetails.StockNameColumn)
            End Function
            
            ''' <summary>
            ''' Empties StockName. It is subject to the column's AllowDBNull rule like any other
            ''' DBNull write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockNameNull()
                Me(Me.tableModelPortfolioFundDetails.StockNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the Decimal Holding cell. It distinguishes a missing holding from a
            ''' holding of 0D.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsHoldingNull() As Boolean
                Return Me.IsNull(Me.tableModelPortfolioFundDetails.HoldingColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in Holding. Afterwards, reading Holding throws until a Decimal is
            ''' assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetHoldingNull()
                Me(Me.tableModelPortfolioFundDetails.HoldingColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for Price, checked directly on the cell so no cast can fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceNull() As Boolean
                Return Me.IsNull(Me.tableModelPortfolioFundDetails.PriceColumn)
            End Function
            
            ''' <summary>
            ''' Empties Price. A later read of Price raises StrongTypingException while IsPriceNull
            ''' reports True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceNull()
                Me(Me.tableModelPortfolioFundDetails.PriceColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for ModelPct before reading it as Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsModelPctNull() As Boolean
                Return Me.IsNull(Me.tableModelPortfolioFundDetails.ModelPctColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in ModelPct through the DataRow indexer, so column-change events fire
            ''' for this write too.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetModelPctNull()
                Me(Me.tableModelPortfolioFundDetails.ModelPctColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for this row's Decimal NAV cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNAVNull() As Boolean
                Return Me.IsNull(Me.tableModelPortfolioFundDetails.NAVColumn)
            End Function
            
            ''' <summary>
            ''' Empties this row's NAV cell. It has no effect on the NAV column of
            ''' ModelPortfolioFundListRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNAVNull()
                Me(Me.tableModelPortfolioFundDetails.NAVColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for MarketValueFC. True means the typed getter would throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueFCNull() As Boolean
                Return Me.IsNull(Me.tableModelPortfolioFundDetails.MarketValueFCColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in MarketValueFC. Because the setter takes a Double, this method is
            ''' the only way through the row class to clear it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueFCNull()
                Me(Me.tableModelPortfolioFundDetails.MarketValueFCColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for NavPct, testing the cell without casting it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNavPctNull() As Boolean
                Return Me.IsNull(Me.tableModelPortfolioFundDetails.NavPctColumn)
            End Function
            
            ''' <summary>
            ''' Clears NavPct to DBNull. The next typed read throws until a Double is written back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNavPctNull()
                Me(Me.tableModelPortfolioFundDetails.NavPctColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class SELDALIX_MstClntPrd2Row
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend constructor used when the owning table builds a row from a DataRowBuilder.
            ''' MyBase.New(rb) has to come before the cast below because it is what sets Me.Table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The row is bound to its typed table once, here, and every accessor below goes
                ' through this field. If the row's Table is not an SELDALIX_MstClntPrd2DataTable,
                ' construction fails at this cast with InvalidCastException.
                Me.tableSELDALIX_MstClntPrd2 = CType(Me.Table,SELDALIX_MstClntPrd2DataTable)
            End Sub
            
            ''' <summary>
            ''' Unlike the other accessors in this row, the getter has no Try. A DBNull cell
            ''' surfaces as the raw InvalidCastException from CType, so a handler written for
            ''' StrongTypingException will not catch a failed read of code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property code() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.codeColumn),String)
                End Get
                Set
                    ' Writes the String through the indexer. The column's own rules decide whether
                    ' Nothing or DBNull is accepted here.
                    Me(Me.tableSELDALIX_MstClntPrd2.codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for acct_no. DBNull is reported as StrongTypingException, with the
            ''' cast failure kept as the inner exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property acct_no() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntPrd2.acct_noColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'acct_no' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntPrd2.acct_noColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for prod_code, following the same DBNull-to-StrongTypingException
            ''' rule as acct_no.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property prod_code() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntPrd2.prod_codeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'prod_code' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntPrd2.prod_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for client_code. It returns the stored text unchanged, with no
            ''' trimming or case change in the getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property client_code() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntPrd2.client_codeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'client_code' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntPrd2.client_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for branch, read and written through the typed table's branchColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property branch() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntPrd2.branchColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntPrd2.branchColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for BFECode, following the same read and write rules as the other
            ''' String properties of this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BFECode() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntPrd2.BFECodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BFECode' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntPrd2.BFECodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for BFESubCode. It is stored independently of BFECode, so setting
            ''' one does not change the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BFESubCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntPrd2.BFESubCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BFESubCode' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntPrd2.BFESubCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' date_open is typed String, so no date parsing or validation happens here. Comparing
            ''' two values orders them as text: for example, "9/1" sorts after "10/1".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property date_open() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntPrd2.date_openColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'date_open' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntPrd2.date_openColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for wrap_code. An empty cell throws StrongTypingException on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property wrap_code() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntPrd2.wrap_codeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'wrap_code' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntPrd2.wrap_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for e_bank, with the same DBNull rule as the other String columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property e_bank() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntPrd2.e_bankColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'e_bank' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntPrd2.e_bankColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for e_bank_acc. It is held as text, so any leading zeros in a stored
            ''' value survive a read and write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property e_bank_acc() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntPrd2.e_bank_accColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'e_bank_acc' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntPrd2.e_bank_accColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for OP_ip. The getter applies no format check to the stored text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OP_ip() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntPrd2.OP_ipColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OP_ip' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntPrd2.OP_ipColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for client_name. Reading an empty cell throws instead of returning
            ''' an empty string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property client_name() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntPrd2.client_nameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'client_name' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntPrd2.client_nameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for currency, returned exactly as stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property currency() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntPrd2.currencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'currency' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntPrd2.currencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer accessor for auto_deduct. A DBNull cell raises StrongTypingException instead
            ''' of reading as 0, so an empty cell and a stored 0 stay distinguishable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property auto_deduct() As Integer
                Get
                    Try 
                        ' CType to Integer is the step that fails on DBNull; any other value the
                        ' cast cannot convert takes the same catch path.
                        Return CType(Me(Me.tableSELDALIX_MstClntPrd2.auto_deductColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'auto_deduct' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntPrd2.auto_deductColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' date_close is also typed String, like date_open. Any ordering or arithmetic on the
            ''' two dates needs explicit parsing by the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property date_close() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntPrd2.date_closeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'date_close' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntPrd2.date_closeColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
