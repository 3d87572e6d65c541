' Wraps the rows of several tables in one DataSet as strongly typed objects: cash-holding report
' rows, proposed cash transaction rows, per-fund bank detail rows, and a null setter for the
' print-page flag row. Each row class gets a DataRowBuilder in a Friend constructor, casts its
' owning Table to the matching typed DataTable once, and keeps it in a field. Every property then
' indexes the row through that table's column objects, so reads and writes go straight to the
' underlying DataRow storage. Getters cast the stored Object to the declared type. Only
' PurchaseYTM and Tenor on the holdings row turn a failed cast into a StrongTypingException, and
' callers should test their Is...Null helpers before reading them.
Option Strict Off
Option Explicit On

Namespace RS_GarleNo
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetMaxPrintPageFlagRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Stores DBNull through the row indexer rather than Nothing, so the cell is recorded as
        ''' null in the row's current version. Like any indexer write, it raises the table's
        ''' column-change events, and on an unchanged row it moves RowState to Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMaxPrintPageNull()
            ' Convert.DBNull is the same singleton as DBNull.Value, so DataRow.IsNull on this
            ' column returns True after the write.
            Me(Me.tablesp_GetMaxPrintPageFlag.MaxPrintPageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_RptCshHoldingRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed view of the owning table, set once in the constructor. Every property reaches its
        ''' column object through this field, so it has to be filled before any property is touched.
        ''' </summary>
        Private tablesp_RptCshHolding As sp_RptCshHoldingDataTable
        
        ''' <summary>
        ''' Friend, and it takes a DataRowBuilder, which only the DataTable's own row-creation path
        ''' supplies. Rows are therefore obtained from the table, for example through NewRow, rather
        ''' than constructed directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first because it binds the row to its table; before
            ' that, Me.Table has nothing to return.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder belongs to a table of another
            ' type, so a row of this class can only live in a sp_RptCshHoldingDataTable.
            Me.tablesp_RptCshHolding = CType(Me.Table, sp_RptCshHoldingDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads and writes the row's current value for the column with no trimming or validation
        ''' here; any length or null rules come from the column definition itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' With Option Strict Off, CType on the Object from the indexer is a runtime
                ' conversion. No DBNull check comes first, so a null cell makes this getter throw
                ' InvalidCastException instead of returning Nothing or an empty string.
                Return CType(Me(Me.tablesp_RptCshHolding.qFundCodeColumn),String)
            End Get
            Set
                ' Assigning through the indexer checks the value against the column's type and
                ' constraints and raises ColumnChanging and ColumnChanged. A value that cannot be
                ' stored in the column raises ArgumentException, and the old value stays.
                Me(Me.tablesp_RptCshHolding.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unguarded read and write as qFundCode, with no Is...Null companion, so callers must
        ''' know the cell is filled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tablesp_RptCshHolding.FundNameColumn),String)
            End Get
            Set
                Me(Me.tablesp_RptCshHolding.FundNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returned as Decimal, so amounts keep exact base-10 digits: a stored 100.10 reads back as
        ''' 100.10, not a binary approximation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptCshHolding.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptCshHolding.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is no Try around this cast, so a DBNull cell surfaces as a raw
        ''' InvalidCastException rather than the StrongTypingException that PurchaseYTM gives.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptCshHolding.AccruedInterestColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptCshHolding.AccruedInterestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable column. A stored 4.125 reads back as 4.125; a stored DBNull makes the cast
        ''' fail, and the Catch rethrows it as a StrongTypingException naming the column and table,
        ''' with the original exception kept as InnerException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_RptCshHolding.PurchaseYTMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is caught. Anything else the indexer throws, such
                    ' as DeletedRowInaccessibleException on a deleted row, passes through
                    ' unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseYTM' in table 'sp_RptCshHolding' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing any Double here replaces an earlier null. A Double cannot carry DBNull,
                ' so SetPurchaseYTMNull is the only way shown to make the cell null again.
                Me(Me.tablesp_RptCshHolding.PurchaseYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string column with the same unguarded cast; an empty string and DBNull are
        ''' different states, and only the empty string reads back without throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FI() As String
            Get
                Return CType(Me(Me.tablesp_RptCshHolding.FIColumn),String)
            End Get
            Set
                Me(Me.tablesp_RptCshHolding.FIColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Date round-trips with its time of day; nothing here truncates it to the date part,
        ''' so comparisons against a bare date can miss by hours.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablesp_RptCshHolding.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_RptCshHolding.PurchaseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of PurchaseDate; nothing on this row checks that the maturity falls after
        ''' the purchase.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablesp_RptCshHolding.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_RptCshHolding.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If the cell held a non-integral number, the runtime conversion would round half to even
        ''' rather than fail: 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Basis() As Integer
            Get
                Return CType(Me(Me.tablesp_RptCshHolding.BasisColumn),Integer)
            End Get
            Set
                Me(Me.tablesp_RptCshHolding.BasisColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second nullable column on this row, with the same Try and StrongTypingException wrapping
        ''' as PurchaseYTM; call IsTenorNull before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tenor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_RptCshHolding.TenorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tenor' in table 'sp_RptCshHolding' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any Integer, zero and negatives included, is accepted here; whatever range the
                ' column enforces is applied by the indexer, not by this setter.
                Me(Me.tablesp_RptCshHolding.TenorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded string read; a report row whose cell is null throws here instead of yielding
        ''' an empty description.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshTypeDesc() As String
            Get
                Return CType(Me(Me.tablesp_RptCshHolding.CshTypeDescColumn),String)
            End Get
            Set
                Me(Me.tablesp_RptCshHolding.CshTypeDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as CshTypeDesc: direct cast, no null helper, setter forwards the value
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Trustee() As String
            Get
                Return CType(Me(Me.tablesp_RptCshHolding.TrusteeColumn),String)
            End Get
            Set
                Me(Me.tablesp_RptCshHolding.TrusteeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Converting to Short throws OverflowException for values outside -32768 to 32767 instead
        ''' of truncating, so a stored 40000 would fail on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UTFlag() As Short
            Get
                Return CType(Me(Me.tablesp_RptCshHolding.UTFlagColumn),Short)
            End Get
            Set
                Me(Me.tablesp_RptCshHolding.UTFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull checks the cell's current version and returns True for DBNull. It never
        ''' throws for a null cell, which makes it the guard to use before reading PurchaseYTM.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPurchaseYTMNull() As Boolean
            Return Me.IsNull(Me.tablesp_RptCshHolding.PurchaseYTMColumn)
        End Function
        
        ''' <summary>
        ''' After this call, IsPurchaseYTMNull returns True and reading PurchaseYTM throws
        ''' StrongTypingException until a Double is written again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPurchaseYTMNull()
            Me(Me.tablesp_RptCshHolding.PurchaseYTMColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for Tenor: True means the getter would throw, False means the cast to Integer can
        ''' be attempted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTenorNull() As Boolean
            Return Me.IsNull(Me.tablesp_RptCshHolding.TenorColumn)
        End Function
        
        ''' <summary>
        ''' Counterpart of SetPurchaseYTMNull for Tenor; the row's RowState and change events behave
        ''' the same way as any other indexer write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTenorNull()
            Me(Me.tablesp_RptCshHolding.TenorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FoCshProposeTrnRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owning table for this row, cached in the constructor and used by every property to
        ''' find its column.
        ''' </summary>
        Private tableFoCshProposeTrn As FoCshProposeTrnDataTable
        
        ''' <summary>
        ''' Same construction rule as the holdings row: only the table's row-building path supplies
        ''' the DataRowBuilder, and the cast below fixes which table type the row may belong to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Fails with InvalidCastException when the builder's table is not a
            ' FoCshProposeTrnDataTable, so a wrongly typed row is never half-built.
            Me.tableFoCshProposeTrn = CType(Me.Table, FoCshProposeTrnDataTable)
        End Sub
        
        ''' <summary>
        ''' None of the getters on this row has a Try block or an Is...Null companion, so each
        ''' assumes its cell holds a value, and a DBNull anywhere surfaces as InvalidCastException
        ''' from the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCshTrnID() As String
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.qCshTrnIDColumn),String)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.qCshTrnIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Straight pass-through to the stock code cell; nothing here checks it against any other
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and returned as given; case and whitespace are not normalised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rate is a Double while the money columns on this row are Decimal. Under Option Strict
        ''' Off, multiplying a Decimal by a Double yields a Double, so such a product loses
        ''' Decimal's exact digits unless one side is converted first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate() As Double
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.RateColumn),Double)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.RateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read as Decimal with the same unguarded cast; nothing here ties it to FaceValue, Cost or
        ''' Rate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityPrinciple() As Decimal
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.MaturityPrincipleColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.MaturityPrincipleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent Decimal cell: setting FaceValue does not recompute Cost, Proceed or
        ''' MaturityPrinciple, since no property here derives one value from another.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValue() As Decimal
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.FaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.FaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writing Cost changes only this cell; any figure that depends on it must be updated by
        ''' the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cost() As Decimal
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.CostColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.CostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String currency code taken as is, with no lookup or case change here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.SettCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Separate cell from Proceed; the two are stored and read independently, so keeping them
        ''' consistent is up to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LiquidityProceed() As Decimal
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.LiquidityProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.LiquidityProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read with no null guard, like the other amounts on this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Proceed() As Decimal
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.ProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.ProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TradeDate, ValueDate, PayDate and MaturityDate are four independent cells; no property
        ''' here enforces any order between them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.TradeDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date read keeps the time component exactly as stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.ValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unguarded Date cast; a null pay date throws instead of returning Date.MinValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.PayDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.PayDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from the holdings row's MaturityDate; each row class reads through its own
        ''' table's column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String code cell; compare with CshTypeDesc on the holdings row, which is a separate
        ''' column of another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCshType() As String
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.qCshTypeColumn),String)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.qCshTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Direct string read and write with no validation at this level.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Account number kept as a String, so leading zeros survive; a numeric type would drop
        ''' them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceBankAccNo() As String
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.SourceBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.SourceBankAccNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double like Rate, so mixing it with the Decimal amounts follows the same widening to
        ''' Double under Option Strict Off.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.ExchgRateSFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string code cell; nothing here validates it against any other table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianCode() As String
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.CustodianCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.CustodianCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal fee with the same unguarded cast as the other amounts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFee() As Decimal
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.CustodianFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.CustodianFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as a String, so any flag value is whatever text the caller writes; nothing here
        ''' maps it to a Boolean.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Uploaded() As String
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.UploadedColumn),String)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.UploadedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read fails on a null cell like every other getter here, so a row with no error text must
        ''' still hold a value, such as an empty string, for this read to succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.ErrDescColumn),String)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.ErrDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer flag; any integer is accepted by the setter, and only the column's own
        ''' constraints can narrow it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RolloverFlag() As Integer
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.RolloverFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.RolloverFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike Tenor on the holdings row, this one has no Try and no IsTenorNull, so a DBNull
        ''' cell gives a raw InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tenor() As Integer
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.TenorColumn),Integer)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.TenorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String cell with the same pass-through pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIDealer() As String
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.FIDealerColumn),String)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.FIDealerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount read without a null guard and not derived from Rate or the other values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InterestRM() As Decimal
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.InterestRMColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.InterestRMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String identifier with no lookup or format check at this level.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A free-text cell; an empty remark still has to be a value rather than DBNull for the
        ''' getter to work.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.RemarksColumn),String)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.RemarksColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DealerKeyInDate and KeyInDate are separate Date cells, each written only when its own
        ''' setter is called; nothing here stamps the current time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string; paired by name with DealerKeyInDate, but the two cells are set
        ''' independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.DealerKeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unguarded Date read as the other date columns on this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String cell set and read with no checks here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read as Integer through the runtime conversion, so a non-integral stored number would
        ''' round half to even rather than throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FoCshProposeAccruedValuation() As Integer
            Get
                Return CType(Me(Me.tableFoCshProposeTrn.FoCshProposeAccruedValuationColumn),Integer)
            End Get
            Set
                Me(Me.tableFoCshProposeTrn.FoCshProposeAccruedValuationColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _FoCshBankDetailRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Caches the typed table in table_FoCshBankDetail, which every property below uses to find
        ''' its column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Base construction binds the row to its table first, so Me.Table is valid on the next
            ' line.
            MyBase.New(rb)
            ' Throws InvalidCastException when the builder's table is not a
            ' _FoCshBankDetailDataTable.
            Me.table_FoCshBankDetail = CType(Me.Table, _FoCshBankDetailDataTable)
        End Sub
        
        ''' <summary>
        ''' Unguarded string read like the other rows; the fund and currency codes are plain cells
        ''' with no lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.table_FoCshBankDetail.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.table_FoCshBankDetail.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.table_FoCshBankDetail.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.table_FoCshBankDetail.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each balance and flow on this row is a stored Decimal. None is computed from the others
        ''' here, so changing Inflow or Outflow does not update CashAvailable or
        ''' EffectiveBankBalance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AdditionalCash() As Decimal
            Get
                Return CType(Me(Me.table_FoCshBankDetail.AdditionalCashColumn),Decimal)
            End Get
            Set
                Me(Me.table_FoCshBankDetail.AdditionalCashColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of GLBankBalance; any comparison between the two is left to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ActualBankBalance() As Decimal
            Get
                Return CType(Me(Me.table_FoCshBankDetail.ActualBankBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.table_FoCshBankDetail.ActualBankBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLBankBalance() As Decimal
            Get
                Return CType(Me(Me.table_FoCshBankDetail.GLBankBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.table_FoCshBankDetail.GLBankBalanceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written and read directly; nothing in this row derives it from ActualBankBalance,
        ''' AdditionalCash or the flows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveBankBalance() As Decimal
            Get
                Return CType(Me(Me.table_FoCshBankDetail.EffectiveBankBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.table_FoCshBankDetail.EffectiveBankBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inflow() As Decimal
            Get
                Return CType(Me(Me.table_FoCshBankDetail.InflowColumn),Decimal)
            End Get
            Set
                Me(Me.table_FoCshBankDetail.InflowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Outflow() As Decimal
            Get
                Return CType(Me(Me.table_FoCshBankDetail.OutflowColumn),Decimal)
            End Get
            Set
                Me(Me.table_FoCshBankDetail.OutflowColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CashAvailable is another stored cell, not a calculated property: if the caller never
        ''' sets it, reading it throws on DBNull rather than returning zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashAvailable() As Decimal
            Get
                Return CType(Me(Me.table_FoCshBankDetail.CashAvailableColumn),Decimal)
            End Get
            Set
                Me(Me.table_FoCshBankDetail.CashAvailableColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
