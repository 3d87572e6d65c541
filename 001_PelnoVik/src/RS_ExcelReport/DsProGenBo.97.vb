' Typed row classes that give named, typed access to the columns of two tables in the DsProGenBo
' DataSet. Each property reads a cell through the DataRow indexer, using a DataColumn object held
' by the owning typed table as the key, and converts the boxed value to the declared type with
' CType. Writes go back through the same indexer, so they pass through the row's normal storage,
' versioning and column-change events. A row gets its table reference only when it is built from a
' DataRowBuilder, so rows must be created by their table. Getters assume the cell holds a non-null
' value that converts to the declared type, and only two of them wrap a failed cast in
' StrongTypingException. Option Strict Off allows implicit narrowing conversions at call sites in
' this file, although every getter converts explicitly.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetBNDHoldingRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The getter unboxes the cell to Short, whose range is -32768 to 32767. If the cell holds
        ''' a wider value, such as a boxed Integer 40000, CType throws OverflowException. A DBNull
        ''' cell throws a bare InvalidCastException, because this getter does not wrap it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Class() As Short
            Get
                ' The indexer returns the Current version of the cell. If the row has been deleted
                ' but not yet accepted, the read throws DeletedRowInaccessibleException instead of
                ' returning the old value.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ClassColumn),Short)
            End Get
            Set
                ' The assignment goes through DataRow's indexer, which raises ColumnChanging and
                ' ColumnChanged on the table. For an attached Unchanged row outside BeginEdit, the
                ' row moves to Modified at once.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ClassColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PayCoupon follows the same Short rules as _Class: range checks on read, and no DBNull
        ''' wrapper.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayCoupon() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.PayCouponColumn),Short)
            End Get
            Set
                ' Because Option Strict is Off, a caller can pass a String here. For example, "3"
                ' converts implicitly to the Short 3 at the call site, while "x" throws
                ' InvalidCastException before the indexer is reached.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.PayCouponColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The String getter returns the stored text unchanged. An empty string is a normal value,
        ''' but a DBNull cell fails the CType conversion with InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qInvTypeColumn),String)
            End Get
            Set
                ' If the table's column sets MaxLength, DataColumn enforces it on assignment and a
                ' longer string throws. Otherwise any length is stored.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qInvTypeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owning table, assigned in the constructor below. Every property in this class uses
        ''' its column objects as indexer keys, so it must be set before any property is read or
        ''' written.
        ''' </summary>
        Private tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable
        
        ''' <summary>
        ''' This constructor is Friend, so callers outside the assembly cannot build rows directly.
        ''' The DataRowBuilder comes from the table when it creates a row, for example through
        ''' NewRow or while loading data, and the base constructor takes the table from it. That is
        ''' why Me.Table is already valid on the next statement.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' If the owning table is not a
            ' pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable, the cast throws
            ' InvalidCastException here, at row creation, rather than on the first property
            ' access.
            Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail = CType(Me.Table,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable)
        End Sub
        
        ''' <summary>
        ''' CType accepts a boxed DateTime as is. A DBNull cell throws InvalidCastException, so
        ''' callers reading data that may be empty should test the row's IsNull for this column
        ''' before using the property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' The DateTime returned carries whatever Kind the stored value had. This getter
                ' neither converts nor normalises it.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.HistoryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qMasterID is read and written as plain String, with no trimming or case change.
        ''' Comparisons made on it by callers therefore see exactly the stored text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qProductType has the same String conversion rules as qMasterID: text is passed through
        ''' unchanged, and a DBNull cell makes the cast throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseDate, MarketValueDate and MaturityDate are independent cells. Nothing in this
        ''' row checks their order against each other, so any ordering rule has to be enforced by
        ''' the code that fills the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.PurchaseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a Date stores the boxed DateTime. If the column's type were not DateTime,
        ''' DataColumn would attempt its own conversion on set and throw if that failed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MarketValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading MaturityDate from a DBNull cell throws before any date arithmetic can run.
        ''' Callers that subtract dates need to guard both operands.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qFundCode, qStockCode and ParcelID are each separate String cells. No combination of
        ''' them is enforced or built here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter writes straight through. If a unique constraint or primary key on the table
        ''' includes this column, a duplicate value throws ConstraintException at assignment time,
        ''' not later.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ParcelID is a String, so numeric-looking values keep any leading zeros exactly as
        ''' stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps base-10 values exactly up to 28 or 29 significant digits. For example, 0.1
        ''' plus 0.2 as Decimal is exactly 0.3, whereas in Double the same sum is
        ''' 0.30000000000000004.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CostSC and CostFC are two separate Decimal cells. Nothing in this row derives one from
        ''' the other, so any conversion between them happens in the code that sets them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CostSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull cell in a Decimal column makes CType throw InvalidCastException. Of the Decimal
        ''' getters, only AccruedInterest and AmortAccreation turn this into StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Status is a free String. This row checks no set of allowed values, so any text the
        ''' source provides is returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StatusColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BookValue and BookValue1Int are both plain Decimal cells with no relationship checked
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.BookValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Despite its name, BookValue1Int is declared Decimal, so fractional values survive a
        ''' round trip through it unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.BookValue1IntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueSC and MarketValueFC are stored independently. Updating one leaves the other
        ''' untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MarketValueSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter boxes the Decimal. The table's DataColumn then stores it, raising the same
        ''' change events as every other setter here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RefMarketValueFC is a separate Decimal cell. It is not computed from MarketValueFC in
        ''' this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LastMarketValue is read as stored. This class keeps no history, so updating it
        ''' overwrites the previous value in the Current version. The Original version is kept only
        ''' until AcceptChanges runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.LastMarketValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property is a Double, unlike the Decimal amounts. In VB, a Decimal multiplied by a
        ''' Double evaluates as Double, so 100.1D * 2.0 gives the Double 200.2. Assigning such a
        ''' result back to a Decimal property converts it, carrying any binary rounding with it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                ' Double cells can hold NaN or positive or negative Infinity. CType passes these
                ' through unchanged, and any comparison with NaN returns False.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ExchgRateColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ExchgRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnrealisedGainsStock is a Decimal cell. Its sign is whatever was stored, and no absolute
        ''' value or rounding is applied on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRGainsStock and CRGainsStock are Strings, not numbers. Arithmetic on them needs an
        ''' explicit conversion by the caller, which throws for text that does not parse.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DRGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CRGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnrealisedGainsExchg has the same Decimal rules as UnrealisedGainsStock, and it is a
        ''' separate cell from it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRGainsExchg and CRGainsExchg are String cells that pair with the Decimal above only by
        ''' name. This row does not link them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValGains is a plain Decimal cell. It is not derived here from the two unrealised gain
        ''' cells.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ValGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ValGainsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CheckValReturn and Ratio are Doubles. Values such as 0.1 are stored as the nearest
        ''' binary fraction, so an equality test against a Decimal literal can fail even when the
        ''' printed values match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CheckValReturnColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CheckValReturnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ratio is read as stored. No division happens here, so a zero denominator elsewhere would
        ''' show up as NaN or Infinity in this cell, not as an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.RatioColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.RatioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PriceCurr is a Double. Multiplying it by a Decimal field such as UnitFaceValue yields a
        ''' Double, not a Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.PriceCurrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseYTM and ValueYTM are independent Double cells, and neither one is calculated
        ''' from the other in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ValueYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter, unlike most in the class, catches the cast failure and rethrows it as
        ''' StrongTypingException. Callers can therefore catch that one type for this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Try 
                    ' A DBNull cell fails the Decimal conversion with InvalidCastException, which
                    ' the Catch below intercepts.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.AccruedInterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as InnerException. The two string
                    ' literals joined with the ampersand form one message.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'pLorvoVexPositionMstHstSelectMVFCByAssetC"& _ 
                            "lassDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.AccruedInterestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRAccruedInt and CRAccruedInt are String cells. They do not use the
        ''' StrongTypingException wrapper, so DBNull surfaces as a bare InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AmortAccreation uses the same Try/Catch pattern as AccruedInterest, so a DBNull cell
        ''' here also surfaces as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.AmortAccreationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message names this column and table. Any InvalidCastException from the
                    ' cast is reported with this text, and the underlying exception is kept as
                    ' InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmortAccreation' in table 'pLorvoVexPositionMstHstSelectMVFCByAsset"& _ 
                            "ClassDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.AmortAccreationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRAmortAccre and CRAmortAccre follow the same String rules as the other DR and CR pairs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Diminution is a Decimal cell with no wrapper, so a DBNull cell throws
        ''' InvalidCastException directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRDiminution and CRDiminution are Strings, stored and returned unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qIntSector is a Short with the same range limit as _Class. A stored value above 32767
        ''' makes the getter throw OverflowException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qIntSectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qRank is a Double. If callers sort on it, NaN values do not compare consistently with
        ''' other numbers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qRankColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qRankColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Board is a String cell with no validation in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.BoardColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.BoardColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CloseCycle is an Integer, with a range of -2,147,483,648 to 2,147,483,647. A boxed Long
        ''' above that range makes CType throw OverflowException, and a DBNull cell throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CloseCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CloseCycleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LCD and NCD are separate Date cells. This row does not check that one falls before the
        ''' other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.LCDColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.LCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other Date getters, NCD throws InvalidCastException on a DBNull cell. Test
        ''' IsNull first when the value may be absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.NCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BndCalc_c is the last column accessor here and stores a Double. Reading and writing
        ''' follow the same Double rules as Ratio and PriceCurr.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.BndCalc_cColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.BndCalc_cColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
