' Gives typed, column-by-column access to two kinds of rows in a DataSet-derived container: a fund
' position view row (costs, price, gain and loss, interest, sector, dates) and a cash position
' transaction row (codes, rates, amounts, dates, accounts). Every property reads or writes one
' cell through the DataRow indexer. It uses a column object taken from the row's owning typed
' table and converts between the stored Object and the declared .NET type with CType. Nullable
' columns in the fund view come with IsXNull/SetXNull pairs, and their getters turn a failed
' conversion into a StrongTypingException, so callers should test IsXNull before reading. The
' transaction row caches its typed table reference in its constructor, right after the base
' DataRow is built, and every accessor there relies on that reference.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_JALVIVIK
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        Partial Public Class GetCshMstFundViewRow
            Inherits DataRow
            
            ''' <summary>
            ''' Reads the CostSC cell of the current row version and converts it to Decimal. If the
            ''' cell holds DBNull, the conversion fails with InvalidCastException, which is rethrown
            ''' as StrongTypingException. So a caller that may meet an empty cell should test
            ''' IsCostSCNull first. For example, a cell holding 1250.50 returns 1250.50D, while a
            ''' cell cleared by SetCostSCNull throws instead of returning zero.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    ' Only InvalidCastException is caught. Other failures from the indexer, such
                    ' as DeletedRowInaccessibleException on a deleted row, pass through to the
                    ' caller unchanged.
                    Try 
                        Return CType(Me(Me.tableGetCshMstFundView.CostSCColumn),Decimal)
                    Catch e As InvalidCastException
                        ' Passing e keeps the original conversion failure as InnerException. The
                        ' fixed message names the column and table, so the failing field can be
                        ' identified from a log without a stack trace.
                        Throw New StrongTypingException("The value for column 'CostSC' in table 'GetCshMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value is boxed and written through the indexer, which checks it against
                    ' the column and raises the table's ColumnChanging/ColumnChanged events.
                    ' Because the parameter is Decimal, this setter can never store DBNull;
                    ' SetCostSCNull is the only way back to null.
                    Me(Me.tableGetCshMstFundView.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short-typed accessor that follows the same null-wrapping pattern as CostSC. For
            ''' example, after qKLSESector = 7, IsqKLSESectorNull returns False and the getter
            ''' returns 7S. After SetqKLSESectorNull, the getter throws StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qKLSESector() As Short
                Get
                    Try 
                        ' CType from Object to Short unboxes a stored Int16 directly. A DBNull in
                        ' the cell is what drives the InvalidCastException handled below.
                        Return CType(Me(Me.tableGetCshMstFundView.qKLSESectorColumn),Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qKLSESector' in table 'GetCshMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' With Option Strict Off, a caller can pass an Integer here. It is narrowed to
                    ' Short at the call, and values outside -32768 to 32767 raise
                    ' OverflowException when integer overflow checks are on.
                    Me(Me.tableGetCshMstFundView.qKLSESectorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unlike the wrapped getters, Price has no Try block. A DBNull cell therefore reaches
            ''' the caller as a plain InvalidCastException, and code that catches
            ''' StrongTypingException to detect empty cells will not catch it here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Price() As Double
                Get
                    ' Double is binary floating point, so a price such as 0.1 is held
                    ' approximately. Mixing it with the Decimal amounts in this row requires an
                    ' explicit conversion in calling code.
                    Return CType(Me(Me.tableGetCshMstFundView.PriceColumn),Double)
                End Get
                Set
                    ' Writing through the indexer marks an attached Unchanged row as Modified. The
                    ' previous value stays readable as DataRowVersion.Original until AcceptChanges
                    ' is called.
                    Me(Me.tableGetCshMstFundView.PriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor with null wrapping. For example, after SetUnGnLNull, IsUnGnLNull
            ''' returns True and reading UnGnL throws StrongTypingException, whose InnerException is
            ''' the InvalidCastException from the failed CType.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnGnL() As Decimal
                Get
                    Try 
                        ' Decimal keeps base-10 digits exactly, so a stored 0.10 reads back as
                        ' 0.10 rather than a binary approximation.
                        Return CType(Me(Me.tableGetCshMstFundView.UnGnLColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnGnL' in table 'GetCshMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a negative Decimal is accepted like any other value; this accessor
                    ' applies no sign or range rule of its own.
                    Me(Me.tableGetCshMstFundView.UnGnLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer accessor; the getter converts the stored cell with CType and wraps a DBNull
            ''' failure in StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TTrade() As Integer
                Get
                    Try 
                        ' A boxed Int32 unboxes directly to Integer. An empty cell goes to the
                        ' Catch below.
                        Return CType(Me(Me.tableGetCshMstFundView.TTradeColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TTrade' in table 'GetCshMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableGetCshMstFundView.TTradeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor with the same DBNull-to-StrongTypingException translation. Test
            ''' IsAccruedInterestNull before reading when the value may be absent.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableGetCshMstFundView.AccruedInterestColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AccruedInterest' in table 'GetCshMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' This setter writes only this cell; no other column in the row is
                    ' recalculated from it.
                    Me(Me.tableGetCshMstFundView.AccruedInterestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor with null wrapping. A DBNull cell does not come back as Nothing; it
            ''' throws, so check IsqAssetClassNull before reading.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetClass() As String
                Get
                    Try 
                        ' CType to String hands back the stored string unchanged when the cell
                        ' holds one; only the DBNull case reaches the Catch.
                        Return CType(Me(Me.tableGetCshMstFundView.qAssetClassColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qAssetClass' in table 'GetCshMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableGetCshMstFundView.qAssetClassColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor with no Try block. A DBNull cell raises InvalidCastException directly
            ''' from CType rather than a StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    ' Date is System.DateTime, so the cell's time-of-day part, if any, is returned
                    ' along with the date.
                    Return CType(Me(Me.tableGetCshMstFundView.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tableGetCshMstFundView.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double accessor without null wrapping. Like Price, it fails with a bare
            ''' InvalidCastException on an empty cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Return CType(Me(Me.tableGetCshMstFundView.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tableGetCshMstFundView.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads this view's own MaturityDate column. It is unrelated to the identically named
            ''' property on FoCshPositionTrnRow, which reads a different table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    ' No Try here, so an empty maturity date surfaces as InvalidCastException at
                    ' the caller.
                    Return CType(Me(Me.tableGetCshMstFundView.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tableGetCshMstFundView.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor without null wrapping; a DBNull cell raises InvalidCastException
            ''' instead of returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tableGetCshMstFundView.qMasterIDColumn),String)
                End Get
                Set
                    ' The value goes straight to the indexer. Any uniqueness or key rule on this
                    ' column is enforced by the table's constraints at write time, not by this
                    ' property.
                    Me(Me.tableGetCshMstFundView.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short accessor with null wrapping. For example, after qIntSector = 12 the getter
            ''' returns 12S, and after SetqIntSectorNull it throws StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector() As Short
                Get
                    Try 
                        ' CType unboxes the stored Int16. DBNull is the case handled by the Catch
                        ' below.
                        Return CType(Me(Me.tableGetCshMstFundView.qIntSectorColumn),Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qIntSector' in table 'GetCshMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableGetCshMstFundView.qIntSectorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor with null wrapping; test IsStockCurrencyNull first to avoid the
            ''' StrongTypingException on an empty cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tableGetCshMstFundView.StockCurrencyColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'StockCurrency' in table 'GetCshMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableGetCshMstFundView.StockCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor with null wrapping; a DBNull cell makes the getter throw rather than
            ''' return an empty string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SectorName() As String
                Get
                    Try 
                        Return CType(Me(Me.tableGetCshMstFundView.SectorNameColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SectorName' in table 'GetCshMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableGetCshMstFundView.SectorNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DataRow.IsNull checks whether the current value of StockName is DBNull. Here it is
            ''' paired with SetStockNameNull to test and clear that column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockNameNull() As Boolean
                ' IsNull reads the cell without converting it, so it never raises the cast failure
                ' that a typed getter would.
                Return Me.IsNull(Me.tableGetCshMstFundView.StockNameColumn)
            End Function
            
            ''' <summary>
            ''' Clears StockName by storing Convert.DBNull through the same indexer the setters use.
            ''' The write raises the same column-change events and marks the row Modified.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockNameNull()
                Me(Me.tableGetCshMstFundView.StockNameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True only when UnitFaceValue holds DBNull; a stored zero counts as a value and
            ''' returns False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitFaceValueNull() As Boolean
                Return Me.IsNull(Me.tableGetCshMstFundView.UnitFaceValueColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in UnitFaceValue; afterwards IsUnitFaceValueNull returns True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitFaceValueNull()
                Me(Me.tableGetCshMstFundView.UnitFaceValueColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests FreezeUnit for DBNull without converting the cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFreezeUnitNull() As Boolean
                Return Me.IsNull(Me.tableGetCshMstFundView.FreezeUnitColumn)
            End Function
            
            ''' <summary>
            ''' Clears FreezeUnit to DBNull through the indexer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFreezeUnitNull()
                Me(Me.tableGetCshMstFundView.FreezeUnitColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests MarketValueFC for DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueFCNull() As Boolean
                Return Me.IsNull(Me.tableGetCshMstFundView.MarketValueFCColumn)
            End Function
            
            ''' <summary>
            ''' Clears MarketValueFC to DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueFCNull()
                Me(Me.tableGetCshMstFundView.MarketValueFCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests CostFC for DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCostFCNull() As Boolean
                Return Me.IsNull(Me.tableGetCshMstFundView.CostFCColumn)
            End Function
            
            ''' <summary>
            ''' Clears CostFC to DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCostFCNull()
                Me(Me.tableGetCshMstFundView.CostFCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' When this returns True, reading CostSC throws StrongTypingException. Call this first
            ''' to branch on an empty cost.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCostSCNull() As Boolean
                Return Me.IsNull(Me.tableGetCshMstFundView.CostSCColumn)
            End Function
            
            ''' <summary>
            ''' The Decimal-typed CostSC setter cannot express null, so this method is the only way
            ''' to empty that cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCostSCNull()
                Me(Me.tableGetCshMstFundView.CostSCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True means the qKLSESector getter would throw; False means it returns a Short.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqKLSESectorNull() As Boolean
                Return Me.IsNull(Me.tableGetCshMstFundView.qKLSESectorColumn)
            End Function
            
            ''' <summary>
            ''' Empties qKLSESector; a later qKLSESector assignment makes it non-null again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqKLSESectorNull()
                Me(Me.tableGetCshMstFundView.qKLSESectorColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guards the UnGnL getter: when this returns True, reading UnGnL throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnGnLNull() As Boolean
                Return Me.IsNull(Me.tableGetCshMstFundView.UnGnLColumn)
            End Function
            
            ''' <summary>
            ''' Clears UnGnL to DBNull. After this, IsUnGnLNull returns True until a Decimal is
            ''' assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnGnLNull()
                Me(Me.tableGetCshMstFundView.UnGnLColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guards the TTrade getter against its StrongTypingException path.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTTradeNull() As Boolean
                Return Me.IsNull(Me.tableGetCshMstFundView.TTradeColumn)
            End Function
            
            ''' <summary>
            ''' Empties TTrade; the Integer setter cannot do this itself.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTTradeNull()
                Me(Me.tableGetCshMstFundView.TTradeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guards the AccruedInterest getter against DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAccruedInterestNull() As Boolean
                Return Me.IsNull(Me.tableGetCshMstFundView.AccruedInterestColumn)
            End Function
            
            ''' <summary>
            ''' Clears AccruedInterest to DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAccruedInterestNull()
                Me(Me.tableGetCshMstFundView.AccruedInterestColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guards the qAssetClass getter: True means the cell is DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAssetClassNull() As Boolean
                Return Me.IsNull(Me.tableGetCshMstFundView.qAssetClassColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in qAssetClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAssetClassNull()
                Me(Me.tableGetCshMstFundView.qAssetClassColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guards the qIntSector getter against DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqIntSectorNull() As Boolean
                Return Me.IsNull(Me.tableGetCshMstFundView.qIntSectorColumn)
            End Function
            
            ''' <summary>
            ''' Clears qIntSector to DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqIntSectorNull()
                Me(Me.tableGetCshMstFundView.qIntSectorColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guards the StockCurrency getter against DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCurrencyNull() As Boolean
                Return Me.IsNull(Me.tableGetCshMstFundView.StockCurrencyColumn)
            End Function
            
            ''' <summary>
            ''' Clears StockCurrency to DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockCurrencyNull()
                Me(Me.tableGetCshMstFundView.StockCurrencyColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guards the SectorName getter against DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSectorNameNull() As Boolean
                Return Me.IsNull(Me.tableGetCshMstFundView.SectorNameColumn)
            End Function
            
            ''' <summary>
            ''' Clears SectorName to DBNull; the next SectorName read throws until a new string is
            ''' assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSectorNameNull()
                Me(Me.tableGetCshMstFundView.SectorNameColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class FoCshPositionTrnRow
            Inherits DataRow
            
            ''' <summary>
            ''' Friend, so only code in this assembly, such as the owning table's row factory, can
            ''' build a row from a DataRowBuilder. The builder supplies the table and record the
            ''' base DataRow binds to.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' Must run first: Me.Table is only available once the base DataRow has been built
                ' from the builder.
                MyBase.New(rb)
                ' Caches the owning table as its typed class, so every accessor below can reach
                ' its column objects without recasting. If the row belongs to a table of another
                ' type, this CType throws InvalidCastException and the row is never built.
                Me.tableFoCshPositionTrn = CType(Me.Table,FoCshPositionTrnDataTable)
            End Sub
            
            ''' <summary>
            ''' String accessor with no Try block, like every getter in this row class. A DBNull
            ''' cell raises InvalidCastException directly, and no StrongTypingException translation
            ''' happens.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCshTrnID() As String
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.qCshTrnIDColumn),String)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.qCshTrnIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain String read/write of SettleGroup through the cached table's column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleGroup() As String
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.SettleGroupColumn),String)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.SettleGroupColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain String read/write; an empty cell fails the CType with InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain String read/write of qTrnCode.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.qTrnCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short accessor. With Option Strict Off, an Integer argument is narrowed at the call
            ''' and can overflow outside -32768 to 32767 when overflow checks are on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranMethod() As Short
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.qTranMethodColumn),Short)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.qTranMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain String read/write of qFundCode.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Stored as Double, so combining Rate with the Decimal amounts in this row requires an
            ''' explicit conversion, and fractions such as 0.1 are approximate.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Rate() As Double
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.RateColumn),Double)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.RateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal amount; values keep exact base-10 digits through the read and write.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityPrinciple() As Decimal
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.MaturityPrincipleColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.MaturityPrincipleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor. The setter writes only this cell and recomputes nothing else in
            ''' the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FaceValue() As Decimal
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.FaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.FaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor; a DBNull cell surfaces as InvalidCastException at the caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Cost() As Decimal
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.CostColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.CostColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain String read/write of SettCurrency.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettCurrency() As String
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.SettCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.SettCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor, independent of Proceed. Setting one does not change the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LiquidityProceed() As Decimal
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.LiquidityProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.LiquidityProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor. Writing it marks an attached Unchanged row as Modified and keeps
            ''' the old amount as the Original version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Proceed() As Decimal
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.ProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.ProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor. These accessors enforce no ordering between TradeDate, ValueDate,
            ''' PayDate and MaturityDate; each setter writes its cell on its own.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.TradeDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.TradeDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor, read with CType from the stored DateTime.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.ValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor; an empty cell raises InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayDate() As Date
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.PayDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.PayDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads this table's MaturityDate column, which is separate from the fund view row's
            ''' property of the same name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain String read/write of qCshType.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCshType() As String
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.qCshTypeColumn),String)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.qCshTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain String read/write of qCPCode.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain String read/write of SourceBankAccNo. The value is stored as given, with no
            ''' format check in this accessor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SourceBankAccNo() As String
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.SourceBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.SourceBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double accessor. Multiplying it by a Decimal amount requires converting one side,
            ''' and the binary rate may carry a small rounding error into the product.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRateSF() As Double
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.ExchgRateSFColumn),Double)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.ExchgRateSFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain String read/write of CustodianCode through the table reference cached in the
            ''' constructor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianCode() As String
                Get
                    Return CType(Me(Me.tableFoCshPositionTrn.CustodianCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFoCshPositionTrn.CustodianCodeColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
