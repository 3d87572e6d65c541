Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionTrnGetTrnMstExtRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This attribute makes the debugger step over these members while Just My Code is on. The
        ''' generator marker means hand edits in this class are replaced when the typed DataSet is
        ''' regenerated from its schema, so added members belong in a separate Partial part.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                ' No null check precedes the cast, so a DBNull cell throws InvalidCastException
                ' instead of returning Nothing. Test the cell with the row's IsNull method before
                ' reading it. Every getter in both row classes behaves this way, and a row in the
                ' Deleted state throws DeletedRowInaccessibleException from any of them.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qAgentCodeColumn),String)
            End Get
            Set
                ' Writing through the row indexer fires ColumnChanging and ColumnChanged. Outside
                ' BeginEdit it marks an Unchanged row as Modified at once. A ReadOnly column or a
                ' violated constraint throws here rather than later. Every setter below works the
                ' same way.
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qAgentCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TotalComm reaches its cell through the table reference held in
        ''' tablepvLorvoVexPositionTrnGetTrnMstExt and the column object TotalCommColumn, so no
        ''' column is looked up by name on a read or a write. The Decimal keeps the scale it was
        ''' stored with. Writing 1.50 reads back as 1.50 and prints as "1.50", yet it still compares
        ''' equal to 1.5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalComm() As Decimal
            Get
                ' Decimal keeps money exact to 28 significant digits, but mixing it with CapValue,
                ' which is Double, makes VB widen the result to Double. For example, 0.1D + 0.2
                ' gives 0.30000000000000004 rather than 0.3.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TotalCommColumn),Decimal)
            End Get
            Set
                ' The parameter is a value type, so passing Nothing stores 0 rather than an empty
                ' cell. No typed setter can write DBNull; clearing a cell takes DBNull.Value
                ' assigned through the row indexer.
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TotalCommColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CapValue sits in the same row as TotalComm and qAgentCode and uses the same cached table
        ''' reference. Because it is Double, a value computed as 1.1 * 3 reads back as
        ''' 3.3000000000000003, so testing it against 3.3 with = gives False. Compare within a small
        ''' tolerance instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapValue() As Double
            Get
                ' A Double column accepts NaN and Infinity. Converting either value to Decimal
                ' afterwards throws OverflowException, so check before moving this value into
                ' Decimal arithmetic.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CapValueColumn),Double)
            End Get
            Set
                ' The setter accepts NaN like any other Double. In Visual Basic NaN = NaN is
                ' False, so a row holding NaN here fails every equality test, even a comparison of
                ' CapValue with itself. Double.IsNaN is the test that finds it.
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CapValueColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionMstHstGetBndHoldingSelectRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DataRowBuilder cannot be constructed outside System.Data, so rows of this class come
        ''' only from the table itself, through NewRow or loading. Friend also keeps this
        ''' constructor out of other assemblies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table, and only after it returns does
            ' Me.Table refer to that table.
            MyBase.New(rb)
            ' The table is cached once so each property skips a cast on every access. The cast
            ' throws InvalidCastException if the builder belongs to a table of another type, which
            ' ties this row class to its own table class.
            Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect = CType(Me.Table,pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable)
        End Sub
        
        ''' <summary>
        ''' qMasterFlag opens the list of columns that all go through
        ''' tablepvLorvoVexPositionMstHstGetBndHoldingSelect, the table reference the constructor
        ''' above assigns once after MyBase.New. Every property below dereferences that field to
        ''' reach its column, so each one depends on that assignment having run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                ' Callers compiled with Option Strict Off may pass a Double or Long here. The
                ' conversion rounds halves to even, so 2.5 becomes 2 and 3.5 becomes 4, and it
                ' throws OverflowException above 2,147,483,647.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qMasterFlagColumn),Integer)
            End Get
            Set
                ' Under Option Strict Off a caller may pass True for this Integer parameter.
                ' Visual Basic converts True to -1, not 1, so the flag stored is -1 and a later
                ' test of qMasterFlag = 1 gives False.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qMasterFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HistoryDate, like the other Date members, carries a time of day as well as the day. Two
        ''' values for the same day with different times compare unequal, so a comparison meant to
        ''' match days alone should use HistoryDate.Date on both sides.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' Date has no null value. A missing cell throws on read, and assigning Nothing
                ' stores Date.MinValue instead of leaving the cell empty. The same applies to
                ' every Date property in this class.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.HistoryDateColumn),Date)
            End Get
            Set
                ' Nothing in this setter rounds or truncates the value, so the time of day and the
                ' milliseconds written here are what the getter returns.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.HistoryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qMasterID is text. A cell holding an empty string reads back as an empty string and
        ''' counts as a real value, while an empty cell throws on read. The two cases differ, and
        ''' only the row's IsNull test tells them apart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                ' With Option Strict Off, CType from Object to String uses the Visual Basic string
                ' conversion. If the cell held a number, it would come back as its text, for
                ' example 42 as "42", rather than throwing.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qMasterIDColumn),String)
            End Get
            Set
                ' The string is stored exactly as passed, keeping its case and any trailing
                ' spaces. If the column has a MaxLength, a longer string throws ArgumentException
                ' here and the cell keeps its old value.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qProductType is plain text, and this class holds no list of allowed values, so any
        ''' string the caller passes is accepted. Visual Basic text comparison defaults to binary,
        ''' so "ABC" and "abc" count as different values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseDate, MarketValueDate and MaturityDate are separate cells. Subtracting one from
        ''' another gives a TimeSpan. A maturity one day after the purchase gives TotalDays of 1,
        ''' and a maturity before it gives a negative span rather than an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                ' Nothing here ties PurchaseDate to MaturityDate or MarketValueDate. A maturity
                ' earlier than the purchase is stored exactly as given.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.PurchaseDateColumn),Date)
            End Get
            Set
                ' On a row loaded from a data source, this write changes only the Current version.
                ' The Original version stays until AcceptChanges, and RowState becomes Modified,
                ' which is the state DataAdapter.Update checks when it chooses rows to send back.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.PurchaseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueDate is written independently of HistoryDate. No member here checks that the
        ''' valuation date falls on or before the history date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                ' The Visual Basic conversion from Object to Date unboxes a stored Date directly,
                ' keeping its time of day and its Kind.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.MarketValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If the column defines no DefaultValue, a new row whose MaturityDate was never set reads
        ''' as an empty cell and throws, rather than returning a placeholder date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.MaturityDateColumn),Date)
            End Get
            Set
                ' A far-future date or Date.MinValue is accepted here like any other date, because
                ' the setter checks no range.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qFundCode and qStockCode are independent text cells. Neither setter reads the other, so
        ''' a stock code can be stored alongside any fund code, or alongside an empty fund cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' The code comes back in the same case it was stored in. A lookup that should
                ' ignore case needs String.Equals with StringComparison.OrdinalIgnoreCase, not =.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ParcelID is also text, so comparing two IDs with = is an exact, case-sensitive match
        ''' under the default Option Compare Binary. "P1" and "p1" differ, and so do "P1" and "P1 ".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnitFaceValue is Decimal, which holds up to 28 or 29 significant digits. Division keeps
        ''' as many digits as fit, so 1 / 3 gives 0.3333333333333333333333333333, and multiplying
        ''' that by 3 gives 0.9999999999999999999999999999, not 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CostSC and CostFC are both Decimal, so adding or subtracting them stays exact. Precision
        ''' is lost only once a Double member such as ExchgRate enters the expression.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                ' With Option Strict Off, CType from Object to Decimal uses the Visual Basic
                ' conversion, which converts a boxed Double or Integer found in the cell instead
                ' of throwing.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CostSCColumn),Decimal)
            End Get
            Set
                ' No relation between the CostSC and CostFC cells is enforced here. Each setter
                ' writes only its own cell, so keeping the two consistent is up to the caller.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DevCostFC is a third Decimal cost cell. Nothing here derives it from CostSC or CostFC,
        ''' so each of the three holds whatever was last written to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DevCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DevCostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Status is free text. The setter accepts any string, and no member here limits it to a
        ''' fixed set of codes or checks it against other columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.StatusColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BookValue and BookValue1Int are both Decimal and set independently. Neither setter reads
        ''' or adjusts the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BookValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' By default, Math.Round(value, 2) on a Decimal rounds halves to even, so 2.345 becomes
        ''' 2.34 and 2.355 becomes 2.36. Pass MidpointRounding.AwayFromZero to turn 2.345 into 2.35.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BookValue1IntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueSC and MarketValueFC are separate Decimal cells. No setter recomputes one
        ''' from the other and ExchgRate, so changing the rate leaves both amounts as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.MarketValueSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.MarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RefMarketValueFC and LastMarketValue hold further Decimal market amounts. Each setter
        ''' writes only its own cell, so writing MarketValueFC updates neither of them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The largest Decimal is about 7.9E+28. A sum of amounts that goes past it throws
        ''' OverflowException rather than wrapping or silently dropping digits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.LastMarketValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CDec applied to a Double result, such as MarketValueFC * ExchgRate, keeps at most 15
        ''' significant digits. So CDec(0.1 + 0.2) gives 0.3, even though the Double itself was
        ''' 0.30000000000000004.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                ' The rate is Double, so multiplying a Decimal column such as MarketValueFC by it
                ' gives a Double. That result holds only about 15 to 17 significant digits, so
                ' large amounts lose their last digits before any conversion back with CDec.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ExchgRateColumn),Double)
            End Get
            Set
                ' The setter checks no range, so zero and negative rates are stored like any other
                ' value.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ExchgRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnrealisedGainsStock is a signed Decimal. A loss stored as a negative number is kept as
        ''' written, and the setter does not force a sign.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRGainsStock and CRGainsStock are separate text cells with no rule tying them. The same
        ''' text can go into both, and neither setter checks or clears the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DRGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CRGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnrealisedGainsExchg is kept apart from UnrealisedGainsStock. Nothing here adds the two
        ''' or stores a total, so any combined gain has to be computed outside this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRGainsExchg and CRGainsExchg follow the same pattern as the stock pair above: two
        ''' independent strings, each written on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValGains is another standalone Decimal. No member here derives it from the two
        ''' unrealised gain cells, so it can differ from their sum.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ValGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ValGainsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CheckValReturn is Double, so a value computed as 0.3 - 0.1 reads back as
        ''' 0.19999999999999998. A check against 0.2 must therefore allow a small tolerance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CheckValReturnColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CheckValReturnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ratio holds whatever the caller computed. Nothing here recomputes it when the columns it
        ''' may have come from change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                ' Dividing by zero in Double yields Infinity or NaN instead of an exception, and
                ' this column stores either value without complaint. Any later step that converts
                ' it to Decimal or Integer throws.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.RatioColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.RatioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Passing a Decimal price to this setter narrows it to Double. A Decimal such as
        ''' 12345678901234567.89 is stored as 12345678901234568, because Double keeps only about 17
        ''' significant digits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.PriceCurrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseYTM and ValueYTM are separate Double cells. The setters accept any Double, so
        ''' both 0.05 and 5 are stored, and nothing here fixes which scale is meant.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ValueYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AccruedInterest is Decimal. Nothing in this row recomputes it when LCD, NCD or the dates
        ''' above change, so it keeps the last value written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.AccruedInterestColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.AccruedInterestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRAccruedInt and CRAccruedInt are paired text cells written separately. Nothing checks
        ''' one against the other or links either to the AccruedInterest amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AmortAccreation is a signed Decimal with its own pair of text cells below. Writing the
        ''' amount leaves DRAmortAccre and CRAmortAccre untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.AmortAccreationColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.AmortAccreationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Diminution is Decimal and accepts zero and negative values. Its DR and CR text cells
        ''' follow it and are set independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qBankAccNo is text, so leading zeros and separators survive as written. "00123" reads
        ''' back as "00123", while converting it with CLng would give 123.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qBankAccNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Negative values such as -1 fit in Short and are stored. Nothing here limits qIntSector
        ''' to positive numbers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                ' The setter takes Short, whose range is -32,768 to 32,767. A caller converting
                ' 40000 to pass it in gets OverflowException before the row is touched.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qIntSectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qRank is read and written on its own. No member here renumbers other rows when one rank
        ''' changes, so two rows can hold the same rank.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                ' Rank is held as Double, so equality comparisons are exact only for whole numbers
                ' up to 2^53. Fractional ranks may compare unequal after arithmetic.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qRankColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qRankColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Board is free text like Status. An empty string is stored as a value, distinct from an
        ''' empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BoardColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BoardColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CloseCycle is Integer. With Visual Basic's default overflow checking, adding 1 to
        ''' 2,147,483,647 throws OverflowException rather than wrapping to a negative number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CloseCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CloseCycleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LCD and NCD are two Date cells. NCD minus LCD gives a TimeSpan whose TotalDays counts
        ''' the days between them, and that count is negative when NCD is the earlier date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.LCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.LCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                ' Like the other Date getters, this one returns the stored Date with its time of
                ' day. As a result, TotalDays between LCD and NCD can have a fractional part.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.NCDColumn),Date)
            End Get
            Set
                ' LCD and NCD are written independently with no ordering check between them.
                ' Either can be changed without touching the other.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.NCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BndCalc_c is a Double stored like any other column value. The setter does not compute
        ''' it, so it holds only what a caller last assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndCalc_cColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndCalc_cColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
