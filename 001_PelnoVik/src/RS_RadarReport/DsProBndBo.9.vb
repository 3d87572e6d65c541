' Gives strongly typed access to the cells of two stored-procedure result tables held by the
' DsProBndBo DataSet: fund-view rows and stock-view rows. Each property reads or writes one cell
' through the DataRow indexer, using the column object held on the row's typed table, so no column
' name is looked up on each access. Getters wrapped in Try turn the cast failure caused by a
' DBNull cell into a StrongTypingException that names the column and table. The paired IsXxxNull
' functions let a caller test a cell before reading it, and SetXxxNull subs clear a cell by
' writing DBNull. Stock-view rows store their table reference in the constructor, and every
' accessor on that class relies on that reference.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_RadarReport
    
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        Partial Public Class sp_GetBndMstFundViewRow
            Inherits DataRow
            
            ''' <summary>
            ''' String view of the SectorName cell; the DebuggerNonUserCode attribute, here as on
            ''' every member, makes the debugger step over it when Just My Code is on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SectorName() As String
                Get
                    ' The Try guards only the cast: when the cell holds DBNull, CType to String
                    ' fails with InvalidCastException, which is caught below.
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstFundView.SectorNameColumn),String)
                    Catch e As InvalidCastException
                        ' Rethrown as StrongTypingException with the cast error kept as
                        ' InnerException, so the failure names the column and table; call
                        ' IsSectorNameNull first when the cell may be empty.
                        Throw New StrongTypingException("The value for column 'SectorName' in table 'sp_GetBndMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing through the DataRow indexer applies the column's own checks, such as
                    ' ReadOnly, AllowDBNull and MaxLength, and raises the table's ColumnChanging
                    ' and ColumnChanged events before the value is stored.
                    Me(Me.tablesp_GetBndMstFundView.SectorNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' True when the StockName cell holds DBNull; DataRow.IsNull is given the column
            ''' object, so the answer does not depend on a column-name lookup.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockNameNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.StockNameColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockNameNull()
                ' Writes the shared DBNull.Value instance (Convert.DBNull) so that IsStockNameNull
                ' returns True afterwards; this fails like any other write if the column disallows
                ' nulls.
                Me(Me.tablesp_GetBndMstFundView.StockNameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Pairs with SetUnitFaceValueNull: after that sub runs, this returns True; after any
            ''' non-null value is written to the cell, it returns False again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitFaceValueNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.UnitFaceValueColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitFaceValueNull()
                ' Clears the UnitFaceValue cell. The change goes through the same indexer as a
                ' normal write, so row state and change events are handled the same way.
                Me(Me.tablesp_GetBndMstFundView.UnitFaceValueColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Test this before reading a typed MarketValueFC value; reading a DBNull cell through
            ''' a typed getter throws rather than returning zero.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueFCNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.MarketValueFCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueFCNull()
                ' Stores DBNull in MarketValueFC. A DBNull cell is different from zero: a typed
                ' read of it throws, while a stored 0 reads back as 0.
                Me(Me.tablesp_GetBndMstFundView.MarketValueFCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True only for DBNull in CostFC; a cell holding 0 returns False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCostFCNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.CostFCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCostFCNull()
                ' Marks CostFC as empty by writing DBNull; the next IsCostFCNull call on this row
                ' returns True.
                Me(Me.tablesp_GetBndMstFundView.CostFCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for CostSC, the counterpart of CostFC in the same row; each cell is
            ''' checked on its own, so one can be DBNull while the other holds a value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCostSCNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.CostSCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCostSCNull()
                ' Clears only CostSC; CostFC in the same row is left as it is.
                Me(Me.tablesp_GetBndMstFundView.CostSCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether AvgCost holds DBNull. For example, a row filled with AvgCost 12.5
            ''' gives False, and the same row after SetAvgCostNull gives True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAvgCostNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.AvgCostColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAvgCostNull()
                ' Writes DBNull into AvgCost through the typed table's column object, the same
                ' object the null test reads.
                Me(Me.tablesp_GetBndMstFundView.AvgCostColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for AvgCostSC, which is tracked separately from AvgCost.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAvgCostSCNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.AvgCostSCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAvgCostSCNull()
                ' Clears AvgCostSC without touching AvgCost.
                Me(Me.tablesp_GetBndMstFundView.AvgCostSCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for the qKLSESector cell, using the column object cached on the table
            ''' field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqKLSESectorNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.qKLSESectorColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqKLSESectorNull()
                ' Sets qKLSESector to DBNull; the column must allow nulls or the DataRow write
                ' throws.
                Me(Me.tablesp_GetBndMstFundView.qKLSESectorColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for the qIntSector cell; it is independent of qKLSESector, so each must be
            ''' checked separately.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqIntSectorNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.qIntSectorColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqIntSectorNull()
                ' Clears qIntSector by writing Convert.DBNull.
                Me(Me.tablesp_GetBndMstFundView.qIntSectorColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' If a row's Price cell holds DBNull, this returns True; once a value such as 101.25
            ''' has been written to the cell, it returns False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.PriceColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceNull()
                ' Empties Price; a later typed read of Price throws until a value is written
                ' again.
                Me(Me.tablesp_GetBndMstFundView.PriceColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for UnGnL, to run before a typed read of that cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnGnLNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.UnGnLColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnGnLNull()
                ' Stores DBNull in UnGnL; this goes through the indexer, so the row is marked
                ' changed as with any other write.
                Me(Me.tablesp_GetBndMstFundView.UnGnLColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for TTrade; a DBNull cell cannot become an Integer, so check this before
            ''' any typed read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTTradeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.TTradeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTTradeNull()
                ' Clears TTrade by writing DBNull rather than 0, so "no value" stays distinct from
                ' a zero count.
                Me(Me.tablesp_GetBndMstFundView.TTradeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for the qAssetClass cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAssetClassNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.qAssetClassColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAssetClassNull()
                ' Writes DBNull into qAssetClass; this respects the same column constraints as any
                ' assignment.
                Me(Me.tablesp_GetBndMstFundView.qAssetClassColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for AccruedInterest in fund-view rows; a zero in the cell gives False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAccruedInterestNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.AccruedInterestColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAccruedInterestNull()
                ' Clears AccruedInterest; the null state persists in the row until a value is
                ' assigned.
                Me(Me.tablesp_GetBndMstFundView.AccruedInterestColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for Tenor; this is the guard to use before reading the cell as an Integer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTenorNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.TenorColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTenorNull()
                ' Sets Tenor to DBNull via the cached column object.
                Me(Me.tablesp_GetBndMstFundView.TenorColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for PVBP.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPVBPNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.PVBPColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPVBPNull()
                ' Clears PVBP; later reads that go through a Try-wrapped typed getter throw
                ' StrongTypingException until a value is set.
                Me(Me.tablesp_GetBndMstFundView.PVBPColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for AmortAccreation, with the column name used as it stands.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAmortAccreationNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.AmortAccreationColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAmortAccreationNull()
                ' Writes DBNull into AmortAccreation.
                Me(Me.tablesp_GetBndMstFundView.AmortAccreationColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for StockCurrency; an empty string stored in the cell is not DBNull and
            ''' returns False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCurrencyNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.StockCurrencyColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockCurrencyNull()
                ' Clears StockCurrency to DBNull; this is different from assigning an empty
                ' string.
                Me(Me.tablesp_GetBndMstFundView.StockCurrencyColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the SectorName getter above: when this returns True, reading SectorName
            ''' throws StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSectorNameNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.SectorNameColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSectorNameNull()
                ' Stores DBNull in SectorName; afterwards IsSectorNameNull is True and the
                ' SectorName getter throws.
                Me(Me.tablesp_GetBndMstFundView.SectorNameColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_GetBndMstStockViewRow
            Inherits DataRow
            
            ''' <summary>
            ''' Builds a stock-view row from a DataRowBuilder. Code outside System.Data cannot
            ''' create a builder, so rows of this type come from a DataTable's NewRow path, and
            ''' Friend keeps the constructor inside this assembly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The DataRow base constructor attaches the row to the builder's table; Me.Table
                ' is valid only after this call, so it must run before the cast below.
                MyBase.New(rb)
                ' Caches the typed table so every accessor reaches its column object directly. The
                ' cast throws InvalidCastException if the builder's table is not a
                ' sp_GetBndMstStockViewDataTable.
                Me.tablesp_GetBndMstStockView = CType(Me.Table,sp_GetBndMstStockViewDataTable)
            End Sub
            
            ''' <summary>
            ''' There is no Try here: a DBNull MaturityDate cell surfaces as the raw
            ''' InvalidCastException from CType, not as a StrongTypingException, and this class
            ''' gives MaturityDate no null test.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablesp_GetBndMstStockView.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A plain cast with no null handling: the getter returns the cell's String, and a
            ''' DBNull cell throws InvalidCastException directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablesp_GetBndMstStockView.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Try-wrapped like SectorName above; check IsFundNameNull before reading when the cell
            ''' may be empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstStockView.FundNameColumn),String)
                    Catch e As InvalidCastException
                        ' The message is built only from literal column and table names, with the
                        ' cast exception kept as the inner exception for diagnosis.
                        Throw New StrongTypingException("The value for column 'FundName' in table 'sp_GetBndMstStockView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.FundNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter casts the boxed cell to Decimal; a cell holding 100 returns 100D, and
            ''' DBNull throws an unwrapped InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablesp_GetBndMstStockView.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed as Double, while MarketValueFC below is Decimal; code that combines the two
            ''' needs an explicit conversion under Option Strict On elsewhere.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstStockView.MarketValueSCColumn),Double)
                    Catch e As InvalidCastException
                        ' The literal is split with the & operator only to fit the line; the
                        ' resulting message is one continuous string.
                        Throw New StrongTypingException("The value for column 'MarketValueSC' in table 'sp_GetBndMstStockView' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.MarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal view of MarketValueFC; IsMarketValueFCNull and SetMarketValueFCNull at the
            ''' end of the class manage its null state.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstStockView.MarketValueFCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MarketValueFC' in table 'sp_GetBndMstStockView' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A direct Decimal cast with no Try: DBNull in CostFC raises the cast's own exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tablesp_GetBndMstStockView.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same pattern as CostFC, for CostSC; this class has no null helpers for either cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tablesp_GetBndMstStockView.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Try-wrapped Decimal read; a DBNull AvgCost becomes StrongTypingException naming the
            ''' column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AvgCost() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstStockView.AvgCostColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AvgCost' in table 'sp_GetBndMstStockView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.AvgCostColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal read of AvgCostSC with the same DBNull translation as AvgCost.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AvgCostSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstStockView.AvgCostSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AvgCostSC' in table 'sp_GetBndMstStockView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.AvgCostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Price is read as Double here; a DBNull cell gives StrongTypingException rather than
            ''' 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Price() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstStockView.PriceColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Price' in table 'sp_GetBndMstStockView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.PriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal read of UnGnL; only the InvalidCastException from the cast is translated,
            ''' and other exceptions pass through unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnGnL() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstStockView.UnGnLColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnGnL' in table 'sp_GetBndMstStockView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.UnGnLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer read of TTrade; a DBNull cell is reported through StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TTrade() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstStockView.TTradeColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TTrade' in table 'sp_GetBndMstStockView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.TTradeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Double cast with no Try; PurchaseYTM is read as if it always has a value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Return CType(Me(Me.tablesp_GetBndMstStockView.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same unguarded Double read, for ValueYTM; it is independent of PurchaseYTM.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueYTM() As Double
                Get
                    Return CType(Me(Me.tablesp_GetBndMstStockView.ValueYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.ValueYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' In this row type AccruedInterest is read without a Try, so a DBNull cell throws
            ''' InvalidCastException directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    Return CType(Me(Me.tablesp_GetBndMstStockView.AccruedInterestColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.AccruedInterestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An unguarded Date read of PurchaseDate, following the same pattern as MaturityDate.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tablesp_GetBndMstStockView.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer read of Tenor; a DBNull cell becomes StrongTypingException with the cast
            ''' error inside.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Tenor() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstStockView.TenorColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Tenor' in table 'sp_GetBndMstStockView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.TenorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double read of PVBP with DBNull translated to StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PVBP() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstStockView.PVBPColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PVBP' in table 'sp_GetBndMstStockView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.PVBPColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String read of FundCurrency; an empty string comes back as is, and only DBNull
            ''' throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstStockView.FundCurrencyColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FundCurrency' in table 'sp_GetBndMstStockView' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.FundCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guard for the FundName getter: when this returns True, reading FundName throws
            ''' StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundNameNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstStockView.FundNameColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundNameNull()
                ' Writes DBNull to FundName; the column must allow nulls or the DataRow write
                ' throws.
                Me(Me.tablesp_GetBndMstStockView.FundNameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for MarketValueSC; test this before reading the Double property to avoid the
            ''' exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueSCNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstStockView.MarketValueSCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueSCNull()
                ' Clears MarketValueSC only; MarketValueFC keeps its value.
                Me(Me.tablesp_GetBndMstStockView.MarketValueSCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the Decimal MarketValueFC getter, checked separately from MarketValueSC.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueFCNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstStockView.MarketValueFCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueFCNull()
                ' Stores DBNull in MarketValueFC; afterwards IsMarketValueFCNull returns True and
                ' the typed getter throws.
                Me(Me.tablesp_GetBndMstStockView.MarketValueFCColumn) = System.Convert.DBNull
            End Sub
            
        End Class
        
    End Class
    
End Namespace
