' Exposes each cell of one row of a position-detail result table as a read/write property typed as
' Date, Decimal, Double, String, Short or Integer, so callers need not cast Object values
' themselves. Every property uses the same pattern. The getter reads the cell through the DataRow
' indexer, keyed by a DataColumn taken from the owning table field, and converts the boxed value
' with CType. The setter writes back through that same indexer. The row keeps no state beyond what
' DataRow already holds, so the table field must refer to the row's own table before any property
' is touched.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailRow
        Inherits DataRow
        
        ''' <summary>
        ''' Indexing by a DataColumn object skips the name search that a string key needs, and
        ''' DataRow throws ArgumentException if the column belongs to a different table, so every
        ''' accessor here relies on the table field pointing at this row's own table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                ' CType from Object converts at run time through the Visual Basic conversion
                ' helpers. A cell holding DBNull.Value therefore makes this getter throw
                ' InvalidCastException, so a caller must know the cell is filled before reading
                ' it.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PurchaseDateColumn),Date)
            End Get
            Set
                ' Assigning through the indexer raises the table's ColumnChanging and
                ' ColumnChanged events. Inside BeginEdit the value is held as the proposed version
                ' until EndEdit or CancelEdit. If the column cannot store a Date, DataRow throws
                ' ArgumentException instead of writing.
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PurchaseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same Date read and write path as PurchaseDate, including the
        ''' InvalidCastException when the cell is DBNull. The two dates are stored independently,
        ''' and nothing here checks their order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                ' The cast succeeds only when the boxed value is a Date or something the runtime
                ' helpers can turn into one. A string cell is parsed with current-culture rules,
                ' so the same text can yield different dates on different machines.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MarketValueDateColumn),Date)
            End Get
            Set
                ' Writing a value does not touch any other column. Derived cells in this row stay
                ' as they were until the code that fills the table recomputes them.
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MarketValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column accessor. Like the other date properties, it offers no way to read an empty
        ''' cell, because the cast rejects DBNull before any value is returned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessors return the stored reference unchanged when the cell already holds a
        ''' String. A non-string cell is converted, so an Integer 5 would come back as "5".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' A cell holding DBNull.Value is not turned into an empty string here. The
                ' conversion throws InvalidCastException instead, so callers cannot use this
                ' property to test for a missing code.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same String pattern as qFundCode. The value is kept exactly as written, with no trimming
        ''' or case change, so comparisons against it are sensitive to padding and case.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain String accessor. No format or length check happens in this property; any limit
        ''' comes from the column's MaxLength, which DataRow enforces by throwing ArgumentException
        ''' when exceeded.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessors keep up to 28 to 29 significant digits without binary rounding. For
        ''' example, 1250.75 written here reads back as exactly 1250.75, unlike the Double
        ''' properties further down.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                ' If the column actually held a Double, CType would convert it on read, so a
                ' stored 0.1 would come back as the Decimal 0.1 rather than throwing. A DBNull
                ' cell still throws InvalidCastException.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CostSC and CostFC are separate Decimal cells. Nothing in this row converts between them,
        ''' so a caller changing one must update the other itself if they are meant to agree.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CostSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal read and write path as CostSC, with its own column. No exchange rate is
        ''' applied inside this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Another independent Decimal cell. Setting it leaves CostFC and the gain columns
        ''' untouched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DevCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DevCostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor whose allowed values are not checked here. Any text the column accepts
        ''' is stored as is.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StatusColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BookValue and BookValue1Int share the Decimal pattern but are stored separately. Neither
        ''' is computed from the other inside this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BookValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor. A value whose magnitude exceeds what Decimal can hold cannot reach
        ''' this setter, because the Decimal parameter already bounds it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BookValue1IntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueSC and MarketValueFC form another pair of independent Decimal cells.
        ''' ExchgRate is not applied when either is written.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MarketValueSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal pattern. When read inside an edit, the getter returns the proposed value,
        ''' because the default indexer picks the current edit version.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.MarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reference market value cell in the same Decimal form. It is stored separately from
        ''' MarketValueFC.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for the last market value. Like every getter here, it throws
        ''' InvalidCastException on a DBNull cell rather than returning zero.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.LastMarketValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessors hold binary floating point with about 15 to 17 significant digits. A
        ''' rate such as 0.1 is therefore stored approximately, and equality tests on it can fail
        ''' after arithmetic.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                ' If the cell held a Decimal, CType would widen it to the nearest Double. For
                ' example, 1.23456789012345678 would come back as 1.2345678901234568.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ExchgRateColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ExchgRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal gain amount. The DR and CR string cells that follow it are separate columns, and
        ''' this accessor neither reads nor sets them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String partner of UnrealisedGainsStock. The two are written independently, so keeping
        ''' them consistent is left to callers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same String pattern as DRGainsStock, stored in its own column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal gain amount with its own DR and CR string partners below, following the same
        ''' layout as the stock gain trio above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String cell paired with UnrealisedGainsExchg. It is stored and read without any
        ''' validation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String cell completing the exchange gain trio.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor. It is stored directly and not computed from the gain columns above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ValGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ValGainsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor. A NaN or infinity passed to the setter is a valid Double and is stored
        ''' as given, because no range check happens here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CheckValReturnColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CheckValReturnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor. Dividing by zero elsewhere would produce infinity or NaN rather than an
        ''' exception, and such a value would be stored here unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.RatioColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.RatioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double price cell. It is read and written with the same run-time CType conversion as the
        ''' other Double properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PriceCurrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseYTM and ValueYTM are two independent Double cells. Neither setter updates the
        ''' other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PurchaseYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Double pattern as PurchaseYTM, with its own column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ValueYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount, followed by DR and CR string partners. This is the same trio layout used
        ''' for the gain columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.AccruedInterestColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.AccruedInterestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String partner of AccruedInterest.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String partner of AccruedInterest, stored separately from DRAccruedInt.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount with its own DR and CR string pair below. The member name is used exactly
        ''' as the column defines it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.AmortAccreationColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.AmortAccreationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String partner of AmortAccreation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String partner of AmortAccreation, stored in its own column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount heading the last DR and CR trio in this row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String partner of Diminution.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String partner of Diminution, read and written independently.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain String accessor with no format check. Leading zeros survive only because the value
        ''' is kept as text rather than converted to a number.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qBankAccNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short holds -32768 to 32767. If the cell held a wider integer, CType would convert it on
        ''' read, so 12 returns 12 while 40000 throws OverflowException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                ' The conversion from Object to Short range-checks the value before returning it,
                ' so out-of-range data surfaces as an exception here rather than as a silently
                ' truncated number.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qIntSectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Despite appearing numeric, this is a Double cell, so fractional values such as 1.5 are
        ''' kept rather than rounded.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qRankColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qRankColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain String accessor using the same pattern as the other text cells.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BoardColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BoardColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor. If the cell held a Double, Visual Basic would round halves to even on
        ''' read, so 2.5 would come back as 2 and 3.5 as 4.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CloseCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CloseCycleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date accessor using the same read and write path as the other date cells. It throws on
        ''' DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.LCDColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.LCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date accessor independent of LCD. No ordering between the two is enforced here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.NCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor. The member name is used exactly as the column defines it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BndCalc_cColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BndCalc_cColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor using the same exact-decimal storage as the other money cells.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ExFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ExFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExPreAcq, ExPreAcqSC and PreAcqSC are three separate Decimal cells. Writing one does not
        ''' derive or refresh the others.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ExPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ExPreAcqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor. It is stored independently of ExPreAcq.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ExPreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ExPreAcqSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor. It is stored independently of ExPreAcqSC.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PreAcqSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor using the same pattern as the other amounts.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.TestValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.TestValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String key cell. It is stored as given, so any lookup keyed on it must match the exact
        ''' text, including case and padding.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.vaHedgeTagKeyColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer cell. The setter accepts any Integer, and no set of allowed values is checked in
        ''' this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor. A multiple of 0 or a negative value is stored as given, because this
        ''' property performs no validation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.fPriceMultipleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last Double accessor, following the same conversion and DBNull rules as the other Double
        ''' properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.fRefPriceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
