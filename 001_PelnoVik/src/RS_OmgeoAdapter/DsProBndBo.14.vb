' Extends the typed DataSet DsProBndBo with two nested row classes that give typed access to the
' cells of their result tables. The first row class offers paired helpers per column: a test that
' asks DataRow.IsNull on that column and a setter that writes DBNull into it, so callers can check
' or clear a field without going through its typed value. The second row class stores its owning
' table when it is constructed and exposes read-write properties that cast the stored Object to a
' .NET type on read and assign through the row indexer on write. Most of its getters turn the
' InvalidCastException raised for a DBNull cell into a StrongTypingException that names the column
' and table, while a few casts are left unguarded. Option Strict Off permits implicit narrowing
' and late binding throughout.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        Partial Public Class sp_RPTMSTTRNDetailsRow
            Inherits DataRow
            
            ''' <summary>
            ''' Reports whether PurchaseYTM holds DBNull. Call it before reading that column as a
            ''' number, because a DBNull cell cannot be cast to a numeric type. The
            ''' DebuggerNonUserCode attribute on this member and on every other member here makes
            ''' the debugger step over it instead of into it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPurchaseYTMNull() As Boolean
                ' The DataColumn object comes from the row's table reference
                ' tablesp_RPTMSTTRNDetails, so no column is looked up by name. DataRow.IsNull
                ' returns True only when the cell holds DBNull, so a stored zero counts as
                ' present.
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.PurchaseYTMColumn)
            End Function
            
            ''' <summary>
            ''' Clears PurchaseYTM by storing DBNull, after which IsPurchaseYTMNull returns True.
            ''' The write goes through the DataRow indexer, so it counts as a change to the row and
            ''' raises the table's column-change events like any other assignment.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPurchaseYTMNull()
                ' Convert.DBNull is the same object as DBNull.Value, the marker ADO.NET uses for a
                ' missing cell value.
                Me(Me.tablesp_RPTMSTTRNDetails.PurchaseYTMColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' For example, on a row whose Coupon cell was loaded as DBNull this returns True. Once
            ''' a caller assigns a number to that cell, it returns False.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCouponNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.CouponColumn)
            End Function
            
            ''' <summary>
            ''' Pairs with IsCouponNull. Calling it on a cell that is already DBNull stores DBNull
            ''' again and still goes through the indexer's change notification.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCouponNull()
                Me(Me.tablesp_RPTMSTTRNDetails.CouponColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' PriceCurr has its own null flag, separate from the numeric columns in this row, so
            ''' test it on its own before reading it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceCurrNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.PriceCurrColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceCurrNull()
                Me(Me.tablesp_RPTMSTTRNDetails.PriceCurrColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Rating and RatingAgency are tested separately. One of them can be DBNull while the
            ''' other holds a value, so check each one before using it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRatingNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.RatingColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRatingNull()
                Me(Me.tablesp_RPTMSTTRNDetails.RatingColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRatingAgencyNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.RatingAgencyColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRatingAgencyNull()
                Me(Me.tablesp_RPTMSTTRNDetails.RatingAgencyColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' SectorName and ACCDesc are the descriptive columns tested here. As with the numeric
            ''' ones, only DBNull counts as null.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSectorNameNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.SectorNameColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSectorNameNull()
                Me(Me.tablesp_RPTMSTTRNDetails.SectorNameColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsACCDescNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.ACCDescColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetACCDescNull()
                Me(Me.tablesp_RPTMSTTRNDetails.ACCDescColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A column with the same name exists in the fund-view row below, but these helpers
            ''' read the details table's column object, not that one.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitFaceValueNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.UnitFaceValueColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitFaceValueNull()
                Me(Me.tablesp_RPTMSTTRNDetails.UnitFaceValueColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' CostSC and CostFC are separate columns with separate null tests. Clearing one with
            ''' its Set helper leaves the other unchanged.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCostSCNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.CostSCColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCostSCNull()
                Me(Me.tablesp_RPTMSTTRNDetails.CostSCColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCostFCNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.CostFCColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCostFCNull()
                Me(Me.tablesp_RPTMSTTRNDetails.CostFCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The helper names keep the column's spelling AmortAccreation, so any rename must
            ''' change both the column and these helpers.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAmortAccreationNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.AmortAccreationColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAmortAccreationNull()
                Me(Me.tablesp_RPTMSTTRNDetails.AmortAccreationColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' UnrealisedGainsExchg and UnrealisedGainsStock can each be DBNull on its own. A
            ''' caller that combines the two must test both first.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnrealisedGainsExchgNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.UnrealisedGainsExchgColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnrealisedGainsExchgNull()
                Me(Me.tablesp_RPTMSTTRNDetails.UnrealisedGainsExchgColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnrealisedGainsStockNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.UnrealisedGainsStockColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnrealisedGainsStockNull()
                Me(Me.tablesp_RPTMSTTRNDetails.UnrealisedGainsStockColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' LastMarketValue is tested on its own. A row can carry DBNull here even when its
            ''' other value columns are filled.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsLastMarketValueNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.LastMarketValueColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetLastMarketValueNull()
                Me(Me.tablesp_RPTMSTTRNDetails.LastMarketValueColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' AccruedInterest and LastYearAccrInt have independent null states. For example, a row
            ''' can hold 12.5 in one and DBNull in the other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAccruedInterestNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.AccruedInterestColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAccruedInterestNull()
                Me(Me.tablesp_RPTMSTTRNDetails.AccruedInterestColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsLastYearAccrIntNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.LastYearAccrIntColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetLastYearAccrIntNull()
                ' Like every setter in this class, this one writes through the indexer. For a row
                ' that was already accepted, its Original version keeps the earlier value until
                ' AcceptChanges runs.
                Me(Me.tablesp_RPTMSTTRNDetails.LastYearAccrIntColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_GetBndMstFundViewRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed reference to the owning table. It is set once in the constructor, and every
            ''' property below takes its DataColumn objects from it instead of looking columns up by
            ''' name.
            ''' </summary>
            Private tablesp_GetBndMstFundView As sp_GetBndMstFundViewDataTable
            
            ''' <summary>
            ''' Declared Friend, so only code in this assembly can call it. The DataRowBuilder
            ''' argument is supplied by the DataTable when the table builds a new row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor attaches the row to its table, which makes Me.Table valid
                ' for the cast on the next line.
                MyBase.New(rb)
                ' CType raises InvalidCastException if the builder's table is not a
                ' sp_GetBndMstFundViewDataTable. Every property below depends on this field being
                ' set.
                Me.tablesp_GetBndMstFundView = CType(Me.Table,sp_GetBndMstFundViewDataTable)
            End Sub
            
            ''' <summary>
            ''' This getter has no Try block. A DBNull MaturityDate makes CType raise
            ''' InvalidCastException directly rather than a StrongTypingException, so a caller that
            ''' catches only the latter will not see this failure.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablesp_GetBndMstFundView.MaturityDateColumn),Date)
                End Get
                Set
                    ' In VB, assigning Nothing to this property passes the default Date value, not
                    ' DBNull, so this setter can never clear the cell.
                    Me(Me.tablesp_GetBndMstFundView.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded like MaturityDate. If qStockCode is DBNull, the String cast raises
            ''' InvalidCastException as it is.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablesp_GetBndMstFundView.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DBNull StockName makes the getter throw StrongTypingException with the original
            ''' InvalidCastException attached as its inner exception.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstFundView.StockNameColumn),String)
                    Catch e As InvalidCastException
                        ' Every InvalidCastException from the cast above ends up here. The text is
                        ' a fixed literal naming the column and the table.
                        Throw New StrongTypingException("The value for column 'StockName' in table 'sp_GetBndMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' For example, a cell holding 100 returns 100D, while a DBNull cell throws
            ''' StrongTypingException instead of returning 0.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstFundView.UnitFaceValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnitFaceValue' in table 'sp_GetBndMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MarketValueFC is Double, while CostFC and CostSC are Decimal. Arithmetic that mixes
            ''' them produces a Double, so the result loses Decimal precision.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstFundView.MarketValueFCColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MarketValueFC' in table 'sp_GetBndMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded Decimal getter. It has no link to CostSC, and each column reports its own
            ''' DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstFundView.CostFCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CostFC' in table 'sp_GetBndMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.CostFCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstFundView.CostSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CostSC' in table 'sp_GetBndMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AvgCost and AvgCostSC are read and guarded independently, so a DBNull in one does
            ''' not affect reading the other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AvgCost() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstFundView.AvgCostColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AvgCost' in table 'sp_GetBndMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.AvgCostColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AvgCostSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstFundView.AvgCostSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AvgCostSC' in table 'sp_GetBndMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.AvgCostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Only InvalidCastException is caught here. If the cell held a value outside -32768 to
            ''' 32767, such as 40000, the Short conversion would raise OverflowException, and that
            ''' would pass up unwrapped.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qKLSESector() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstFundView.qKLSESectorColumn),Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qKLSESector' in table 'sp_GetBndMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.qKLSESectorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same Short cast and the same single Catch as qKLSESector, so the same overflow case
            ''' applies.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstFundView.qIntSectorColumn),Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qIntSector' in table 'sp_GetBndMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.qIntSectorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Price is read as Double. A DBNull cell becomes StrongTypingException rather than
            ''' being returned as zero.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Price() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstFundView.PriceColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Price' in table 'sp_GetBndMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.PriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnGnL is kept as Decimal even though MarketValueFC and Price are Double, so callers
            ''' that mix them get Double arithmetic.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnGnL() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstFundView.UnGnLColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnGnL' in table 'sp_GetBndMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.UnGnLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer cast. A missing TTrade surfaces as StrongTypingException and is never
            ''' returned as 0.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TTrade() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstFundView.TTradeColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TTrade' in table 'sp_GetBndMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.TTradeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qAssetClass is guarded, whereas qStockCode and qMasterID, the other q-prefixed
            ''' strings, are not.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetClass() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstFundView.qAssetClassColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qAssetClass' in table 'sp_GetBndMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.qAssetClassColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseYTM and ValueYTM have no Try block, so DBNull produces a bare
            ''' InvalidCastException. IsPurchaseYTMNull above belongs to the details row and does
            ''' not test this table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Return CType(Me(Me.tablesp_GetBndMstFundView.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.PurchaseYTMColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueYTM() As Double
                Get
                    Return CType(Me(Me.tablesp_GetBndMstFundView.ValueYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.ValueYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded Decimal getter. Its column is separate from the details table's
            ''' AccruedInterest, even though the two share a name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstFundView.AccruedInterestColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AccruedInterest' in table 'sp_GetBndMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.AccruedInterestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded String cast. A DBNull qMasterID raises InvalidCastException unwrapped.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tablesp_GetBndMstFundView.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Both MaturityDate and PurchaseDate are read without a guard. Subtracting two Dates
            ''' 365 days apart gives a TimeSpan of 365 days, but only if both cells are non-null.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tablesp_GetBndMstFundView.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer cast with the usual guard. Only InvalidCastException is wrapped, and any
            ''' other conversion error passes through.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Tenor() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstFundView.TenorColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Tenor' in table 'sp_GetBndMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.TenorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PVBP is read as Double and uses the same DBNull wrapping as Price.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PVBP() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstFundView.PVBPColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PVBP' in table 'sp_GetBndMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.PVBPColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded Decimal. The details row's SetAmortAccreationNull writes to a different
            ''' table's column, not to this one.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreation() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstFundView.AmortAccreationColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AmortAccreation' in table 'sp_GetBndMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetBndMstFundView.AmortAccreationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Final guarded String property, with the same DBNull handling as StockName.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetBndMstFundView.StockCurrencyColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'StockCurrency' in table 'sp_GetBndMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' As with every setter here, the value goes through the DataRow indexer, which
                    ' converts it to the column's type and raises change events. A value that
                    ' cannot be converted makes the indexer throw ArgumentException.
                    Me(Me.tablesp_GetBndMstFundView.StockCurrencyColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
