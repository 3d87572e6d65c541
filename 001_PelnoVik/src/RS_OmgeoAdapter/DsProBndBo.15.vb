' Provides strongly typed row accessors for two stored-procedure result tables, a fund view and a
' stock view, so callers read and write cells through named properties of fixed .NET types instead
' of untyped DataRow indexing. Every accessor goes through a cached reference to the row's owning
' typed table and indexes the row by that table's DataColumn object, so that reference must be set
' before any property is used. Some getters catch the InvalidCastException raised when a cell
' holds DBNull and rethrow it as StrongTypingException, while others let the cast fail as is. Each
' Is...Null function lets callers test a cell before reading it, and each Set...Null sub writes
' DBNull into that cell. All writes pass through the DataRow indexer, so they take part in the
' row's change tracking and column-change events, and Option Strict Off lets implicit narrowing
' conversions compile in code that uses these members.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProBndBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GetBndMstFundViewRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Reads SectorName as String. A DBNull cell makes the VB String conversion throw
            ''' InvalidCastException, which the getter rethrows as StrongTypingException with the
            ''' original exception as InnerException, so call IsSectorNameNull first when the cell
            ''' may be empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SectorName() As String
                Get
                    Try 
                        ' Indexing by the table's DataColumn object ties the read to this exact
                        ' column; a column from another table would make DataRow throw
                        ' ArgumentException, which the Catch below does not intercept.
                        Return CType(Me(Me.tablesp_GetBndMstFundView.SectorNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Only InvalidCastException is translated here; other failures, such as
                        ' DeletedRowInaccessibleException from reading a deleted row, reach the
                        ' caller unchanged.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SectorName' in table 'sp_GetBndMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The DataRow indexer converts the value to the column type, raises
                    ' ColumnChanging and ColumnChanged, and moves an Unchanged row to Modified.
                    Me(Me.tablesp_GetBndMstFundView.SectorNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True only when StockName holds DBNull; an empty string is a real value and
            ''' gives False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockNameNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.StockNameColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull.Value (Convert.DBNull is that same singleton) so the cell reads as SQL
            ''' NULL, and IsStockNameNull returns True until a new value is assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockNameNull()
                Me(Me.tablesp_GetBndMstFundView.StockNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DataRow.IsNull looks at the row's default version, so during an open BeginEdit it
            ''' reports on the proposed UnitFaceValue rather than the current one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitFaceValueNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.UnitFaceValueColumn)
            End Function
            
            ''' <summary>
            ''' Clears UnitFaceValue to DBNull; like any indexer write, this raises the
            ''' column-change events and marks an Unchanged row as Modified.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitFaceValueNull()
                Me(Me.tablesp_GetBndMstFundView.UnitFaceValueColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests MarketValueFC on its own; a DBNull here says nothing about the row's other
            ''' value or cost columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueFCNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.MarketValueFCColumn)
            End Function
            
            ''' <summary>
            ''' A zero amount and a missing amount are different states: assigning 0 leaves
            ''' IsMarketValueFCNull False, while this call makes it True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueFCNull()
                Me(Me.tablesp_GetBndMstFundView.MarketValueFCColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when CostFC holds DBNull, which is the case in which a typed cast of this cell
            ''' would fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCostFCNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.CostFCColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in CostFC, so later IsCostFCNull checks see the cost as absent rather
            ''' than zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCostFCNull()
                Me(Me.tablesp_GetBndMstFundView.CostFCColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' CostSC is checked independently of CostFC, so a row can hold one cost and not the
            ''' other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCostSCNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.CostSCColumn)
            End Function
            
            ''' <summary>
            ''' Clears CostSC only; CostFC and the average-cost columns keep their values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCostSCNull()
                Me(Me.tablesp_GetBndMstFundView.CostSCColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether AvgCost holds DBNull, using the same default-version rule as the
            ''' other IsNull checks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAvgCostNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.AvgCostColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into AvgCost through the indexer, so the change is tracked like any
            ''' other edit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAvgCostNull()
                Me(Me.tablesp_GetBndMstFundView.AvgCostColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests AvgCostSC separately from AvgCost; the two cells can be null independently.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAvgCostSCNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.AvgCostSCColumn)
            End Function
            
            ''' <summary>
            ''' Sets AvgCostSC to DBNull without touching AvgCost.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAvgCostSCNull()
                Me(Me.tablesp_GetBndMstFundView.AvgCostSCColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when qKLSESector holds DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqKLSESectorNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.qKLSESectorColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in qKLSESector; the column-change events fire as for a normal
            ''' assignment.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqKLSESectorNull()
                Me(Me.tablesp_GetBndMstFundView.qKLSESectorColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when qIntSector holds DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqIntSectorNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.qIntSectorColumn)
            End Function
            
            ''' <summary>
            ''' Clears qIntSector to DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqIntSectorNull()
                Me(Me.tablesp_GetBndMstFundView.qIntSectorColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Lets callers tell an absent Price apart from a Price of 0, which would give False
            ''' here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.PriceColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in Price, so the cell reads as absent rather than as 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceNull()
                Me(Me.tablesp_GetBndMstFundView.PriceColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when UnGnL holds DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnGnLNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.UnGnLColumn)
            End Function
            
            ''' <summary>
            ''' Clears UnGnL to DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnGnLNull()
                Me(Me.tablesp_GetBndMstFundView.UnGnLColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when TTrade holds DBNull; a stored 0 returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTTradeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.TTradeColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into TTrade through the indexer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTTradeNull()
                Me(Me.tablesp_GetBndMstFundView.TTradeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when qAssetClass holds DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAssetClassNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.qAssetClassColumn)
            End Function
            
            ''' <summary>
            ''' Clears qAssetClass to DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAssetClassNull()
                Me(Me.tablesp_GetBndMstFundView.qAssetClassColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Distinguishes an AccruedInterest cell with no value from one holding 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAccruedInterestNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.AccruedInterestColumn)
            End Function
            
            ''' <summary>
            ''' Sets AccruedInterest to DBNull; later checks with IsAccruedInterestNull return True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAccruedInterestNull()
                Me(Me.tablesp_GetBndMstFundView.AccruedInterestColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when Tenor holds DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTenorNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.TenorColumn)
            End Function
            
            ''' <summary>
            ''' Clears Tenor to DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTenorNull()
                Me(Me.tablesp_GetBndMstFundView.TenorColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when PVBP holds DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPVBPNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.PVBPColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into PVBP through the indexer, marking an Unchanged row as Modified.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPVBPNull()
                Me(Me.tablesp_GetBndMstFundView.PVBPColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when AmortAccreation holds DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAmortAccreationNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.AmortAccreationColumn)
            End Function
            
            ''' <summary>
            ''' Clears AmortAccreation to DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAmortAccreationNull()
                Me(Me.tablesp_GetBndMstFundView.AmortAccreationColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when StockCurrency holds DBNull; an empty string counts as a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCurrencyNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.StockCurrencyColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in StockCurrency.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockCurrencyNull()
                Me(Me.tablesp_GetBndMstFundView.StockCurrencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guards the SectorName getter: when this returns True, reading SectorName throws
            ''' StrongTypingException, so write, for example, If Not row.IsSectorNameNull() Then
            ''' name = row.SectorName.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSectorNameNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstFundView.SectorNameColumn)
            End Function
            
            ''' <summary>
            ''' After this call the SectorName getter throws until a string is assigned through its
            ''' setter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSectorNameNull()
                Me(Me.tablesp_GetBndMstFundView.SectorNameColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_GetBndMstStockViewRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Takes the DataRowBuilder that the owning DataTable supplies when it creates a row;
            ''' being Friend, it can only be called from this assembly. It caches the typed table
            ''' that every property below uses to find its column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor must run first, because Me.Table is only available once
                ' DataRow has been initialized from rb.
                MyBase.New(rb)
                ' This CType throws InvalidCastException if the row belongs to a table of any
                ' other type, so a row of this class only exists inside a
                ' sp_GetBndMstStockViewDataTable.
                Me.tablesp_GetBndMstStockView = CType(Me.Table,sp_GetBndMstStockViewDataTable)
            End Sub
            
            ''' <summary>
            ''' Casts the cell straight to Date with no handler, so a DBNull cell surfaces as
            ''' InvalidCastException rather than StrongTypingException, which is a different
            ''' exception type from the one FundName throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablesp_GetBndMstStockView.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Also read without a handler: a DBNull cell throws InvalidCastException from the
            ''' String conversion, not StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablesp_GetBndMstStockView.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Call IsFundNameNull before reading, because a DBNull cell makes this getter throw
            ''' StrongTypingException that wraps the cast failure.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstStockView.FundNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'sp_GetBndMstStockView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.FundNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CType on a boxed value converts instead of unboxing strictly, so a cell holding a
            ''' boxed Double 100.5 still yields 100.5D, while DBNull throws an unwrapped
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablesp_GetBndMstStockView.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueSC is a Double while MarketValueFC is a Decimal. Under Option Strict Off,
            ''' arithmetic that mixes them converts implicitly, and a Double beyond Decimal's range
            ''' of about 7.9E+28, or NaN, throws OverflowException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstStockView.MarketValueSCColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' The message is split with & only to keep the line short; the cast
                        ' failure is preserved as InnerException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueSC' in table 'sp_GetBndMstStockView' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.MarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal getter with a DBNull guard; check IsMarketValueFCNull first, or a missing
            ''' value throws StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstStockView.MarketValueFCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueFC' in table 'sp_GetBndMstStockView' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Direct Decimal cast with no handler, like CostSC below, so DBNull yields a raw
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tablesp_GetBndMstStockView.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same unguarded pattern as CostFC.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tablesp_GetBndMstStockView.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Worked case: a stored 12.5 comes back as 12.5D, while a DBNull cell makes CType
            ''' raise InvalidCastException, which the Catch turns into StrongTypingException naming
            ''' the column and table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AvgCost() As Decimal
                Get
                    Try 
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
            ''' Same guarded pattern as AvgCost, with no dependency between the two cells.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AvgCostSC() As Decimal
                Get
                    Try 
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
            ''' Returned as Double, so values pass through binary floating point; for example, 0.1
            ''' is not held exactly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Price() As Double
                Get
                    Try 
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
            ''' Guarded Decimal read; a DBNull cell throws StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnGnL() As Decimal
                Get
                    Try 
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
            ''' If the cell held a fractional number, the VB Integer conversion would round to even,
            ''' turning 2.5 into 2 and 3.5 into 4; DBNull is caught and rethrown as
            ''' StrongTypingException.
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
                    Me(Me.tablesp_GetBndMstStockView.TTradeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded Double read; a DBNull cell throws InvalidCastException directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Return CType(Me(Me.tablesp_GetBndMstStockView.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same unguarded Double pattern as PurchaseYTM.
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
            ''' Unguarded Decimal read, unlike the Fund view row, which pairs AccruedInterest with
            ''' an IsNull check.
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
            ''' Unguarded Date read; a DBNull cell throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tablesp_GetBndMstStockView.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded Integer read; a DBNull cell becomes StrongTypingException.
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
            ''' Guarded Double read; test with IsPVBPNull elsewhere in the table's row API before
            ''' relying on it.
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
            ''' Guarded String read; DBNull makes the VB String conversion fail, and the Catch
            ''' translates that failure.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstStockView.FundCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundCurrency' in table 'sp_GetBndMstStockView' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstStockView.FundCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True when FundName holds DBNull, which is the case in which the FundName
            ''' getter throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundNameNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstStockView.FundNameColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into FundName; the FundName getter throws until a new string is
            ''' assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundNameNull()
                Me(Me.tablesp_GetBndMstStockView.FundNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for MarketValueSC; a stored 0.0 returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueSCNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstStockView.MarketValueSCColumn)
            End Function
            
            ''' <summary>
            ''' Clears MarketValueSC to DBNull through the indexer, raising the column-change
            ''' events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueSCNull()
                Me(Me.tablesp_GetBndMstStockView.MarketValueSCColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the MarketValueFC getter, which throws StrongTypingException when this
            ''' returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueFCNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBndMstStockView.MarketValueFCColumn)
            End Function
            
            ''' <summary>
            ''' Sets MarketValueFC to DBNull without touching MarketValueSC.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueFCNull()
                Me(Me.tablesp_GetBndMstStockView.MarketValueFCColumn) = Global.System.Convert.DBNull
            End Sub
            
        End Class
        
    End Class
    
End Namespace
