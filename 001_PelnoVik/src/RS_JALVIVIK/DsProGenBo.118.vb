' Typed row classes expose columns of two result tables as strongly typed properties layered over
' the untyped DataRow indexer. Each getter reads the base row through a column object held on the
' owning typed table and casts it to a CLR type. Each setter writes back through the same indexer,
' so DataRow's own conversion, constraint checks, change events and row-state tracking still
' apply. The first class also pairs IsXNull and SetXNull helpers for several nullable columns, and
' callers are expected to test those before reading a typed getter. Option Strict Off lets
' implicit narrowing conversions compile in calls to these properties.
Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Wraps the cast in Try because CType to String rejects a DBNull value with
        ''' InvalidCastException. That failure is rethrown as StrongTypingException, which names the
        ''' column and table and carries the original exception as InnerException. Calling
        ''' IsStockCurrencyNull first avoids the throw altogether.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    ' Indexing by the DataColumn object, not by column name, avoids a name lookup
                    ' on every read. Any stored String, including an empty one, casts without
                    ' error.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is translated here. Other failures from the
                    ' indexer pass through unchanged, such as DeletedRowInaccessibleException when
                    ' the row has been deleted.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'pLorvoVexPositionMstHstSelectMVFCByA"& _ 
                            "ssetClassDetail' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer lets DataRow enforce the column's ReadOnly,
                ' MaxLength and AllowDBNull settings and raise ColumnChanging and ColumnChanged.
                ' To store DBNull, use SetStockCurrencyNull rather than passing a String.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True only when the column holds DBNull. An empty string or a zero amount counts
        ''' as present, so this test separates a missing value from a zero one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccruedInterestNull() As Boolean
            ' Worked case: after SetAccruedInterestNull this returns True; after storing 0D it
            ' returns False.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.AccruedInterestColumn)
        End Function
        
        ''' <summary>
        ''' Marks the column as having no value. This is the only way shown here to put DBNull into
        ''' this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccruedInterestNull()
            ' Convert.DBNull is the same singleton as DBNull.Value. If the column disallows
            ' DBNull, DataRow rejects this write with NoNullAllowedException.
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.AccruedInterestColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same DBNull test as the other IsXNull helpers, applied to the AmortAccreation column of
        ''' this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmortAccreationNull() As Boolean
            ' The check goes through the cached typed-table column object, so it never depends on
            ' the column's display name.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.AmortAccreationColumn)
        End Function
        
        ''' <summary>
        ''' Clears AmortAccreation to DBNull. A later IsAmortAccreationNull call on this row then
        ''' returns True until a real value is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmortAccreationNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.AmortAccreationColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests qAssetClass for DBNull. A row with an empty-string asset class returns False here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetClassNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qAssetClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetClassNull()
            ' Storing DBNull counts as a column change, so an Unchanged row moves to Modified and
            ' the change events fire as for any other write.
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qAssetClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards reads of StockName. Without this check, a DBNull in the column makes a typed
        ''' String read throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs with the StockCurrency getter above. When this returns True, that getter throws
        ''' StrongTypingException instead of returning a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            ' After this assignment, reading StockCurrency throws until a String is stored again
            ' through its setter.
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Rows of this table are built by the table itself through DataRowBuilder, for example via
        ''' NewRow, so the constructor is Friend and not callable from outside the assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first, because Me.Table only refers to the owning
            ' table once the builder has attached the row.
            MyBase.New(rb)
            ' Caches the owning table cast to its typed class. Every accessor below reads its
            ' column object from this field. The cast throws InvalidCastException if the builder
            ' belongs to a table of another type.
            Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect = CType(Me.Table,pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable)
        End Sub
        
        ''' <summary>
        ''' The getters in this class have no Try around the cast. A DBNull in any column therefore
        ''' surfaces as a bare InvalidCastException from CType rather than StrongTypingException.
        ''' Guard reads with the inherited IsNull and the table's column object when a column may be
        ''' empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                ' CType unboxes the stored Integer. A DBNull value throws here because Integer
                ' cannot represent it.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qMasterFlagColumn),Integer)
            End Get
            Set
                ' Worked case: under Option Strict Off, qMasterFlag = 2.5 compiles. The Double is
                ' narrowed with banker's rounding to 2 before this setter runs, so 2 is stored.
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qMasterFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' A Date is a value type, so there is no Nothing fallback for a missing value. A
                ' DBNull in HistoryDate throws rather than yielding Date.MinValue.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                ' A String getter returns the stored value as is. An empty string is a valid
                ' non-null value and reads back empty.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                ' Same pattern as qMasterID. Assigning a string longer than the column's
                ' MaxLength, if one is set, is rejected by DataRow on write.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                ' Reads PurchaseDate with the same no-default rule as HistoryDate: no substitute
                ' date is returned for DBNull.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MarketValueDateColumn),Date)
            End Get
            Set
                ' Each Date setter stores the value exactly as given, including its time-of-day
                ' part. Two values on the same calendar day but with different times therefore
                ' compare unequal.
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MarketValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                ' Worked case: when the column holds DBNull, this read throws InvalidCastException
                ' and no date is returned.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' qFundCode, qStockCode and ParcelID are independent columns. Setting one does not
                ' validate or change the others.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                ' ParcelID is read as a String, so numeric-looking values keep their leading
                ' zeros; "007" reads back as "007".
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                ' Decimal columns keep exact base-10 amounts, so 0.1D + 0.2D reads back as exactly
                ' 0.3D, unlike the Double columns further down.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                ' CostSC and CostFC are separate stored columns. Setting one does not recompute or
                ' check the other.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                ' Unboxes a Decimal. Under Option Strict Off, a Double assigned to this property
                ' is narrowed to Decimal before the setter runs, e.g. 1.25 becomes 1.25D.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                ' DevCostFC is stored beside CostFC with no link between them in this class; any
                ' relation between the two is set by whoever fills the row.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DevCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DevCostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                ' Status is free text at this level. Nothing here restricts it to a fixed set of
                ' values.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.StatusColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                ' BookValue and BookValue1Int are distinct Decimal columns. Writing one never
                ' touches the other.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.BookValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                ' Same unguarded cast as the other Decimal getters, so a DBNull here throws
                ' InvalidCastException.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.BookValue1IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                ' MarketValueSC and MarketValueFC are stored independently. A change in ExchgRate
                ' does not update either one.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MarketValueSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                ' Reads the stored amount only. No conversion by ExchgRate happens inside the
                ' property.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                ' RefMarketValueFC has its own column. Setting MarketValueFC leaves it untouched.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                ' LastMarketValue is a plain stored Decimal. The getter does no lookup of earlier
                ' rows.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.LastMarketValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExchgRate is a Double while the amounts are Decimal. Under Option Strict Off,
        ''' MarketValueFC * ExchgRate compiles and yields a Double; for example, 100D * 1.25 gives
        ''' 125.0 as a Double. Assigning that back to a Decimal property narrows it implicitly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                ' Unboxes a Double. If a value of another numeric type were ever stored, VB's
                ' runtime conversion would widen it to Double rather than fail.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ExchgRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ExchgRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                ' Each Decimal gain column here is followed by two String columns whose names
                ' start DR and CR. Nothing in this class ties their content to the sign of the
                ' amount.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                ' A String getter with no fallback. If the column was never filled and holds
                ' DBNull, the read throws.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DRGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                ' Stored and read independently of DRGainsStock. Setting one leaves the other
                ' unchanged.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CRGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                ' UnrealisedGainsExchg sits beside UnrealisedGainsStock. Their sum is not computed
                ' or stored anywhere in this row class.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                ' Same DR pattern as DRGainsStock, tied to the exchange gain column instead of the
                ' stock gain column.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                ' The CR counterpart of DRGainsExchg, held in its own column.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIncome() As Decimal
            Get
                ' The T-prefixed Decimal columns are plain stored values. This class does not
                ' total anything over rows; a T column holds whatever the filler wrote.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGain() As Decimal
            Get
                ' TRealisedGain and TRealisedGainFX are separate columns. Neither getter derives
                ' its value from the other.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TRealisedGainColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TRealisedGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGainFX() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TRealisedGainFXColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TRealisedGainFXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsStock() As Decimal
            Get
                ' TUnrealisedGainsStock is stored separately from the per-row
                ' UnrealisedGainsStock. Updating one does not refresh the other.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TUnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TUnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TUnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TUnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                ' ValGains is read as an exact Decimal with no rounding applied by the property.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ValGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ValGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                ' Double columns accept NaN and Infinity when a caller stores them. CheckValReturn
                ' then reads those values back unchanged.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CheckValReturnColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CheckValReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                ' Double arithmetic is binary, so 0.1 + 0.2 stored here reads back as
                ' 0.30000000000000004, not 0.3.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.RatioColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.RatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                ' PriceCurr is a Double, while the amounts it may be combined with are Decimal.
                ' Mixed expressions compile to Double under this file's options.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.PriceCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                ' PurchaseYTM and ValueYTM are separate Double columns. Nothing here keeps them in
                ' any particular relation.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ValueYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                ' The first class's IsAccruedInterestNull and SetAccruedInterestNull act on the
                ' other table's column of the same name, not on this one.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.AccruedInterestColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.AccruedInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                ' DRAccruedInt and CRAccruedInt follow the same DR/CR String pairing used by the
                ' gain columns above.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                ' AmortAccreation here belongs to this table. The DBNull helpers for a column of
                ' that name above belong to the other row class.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.AmortAccreationColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.AmortAccreationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                ' The last accessor follows the same unguarded String cast as the others, so a
                ' DBNull in DRAmortAccre throws InvalidCastException on read.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DRAmortAccreColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
