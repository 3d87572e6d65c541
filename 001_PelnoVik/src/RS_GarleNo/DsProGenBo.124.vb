Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel

Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionMstExtHstRow
        Inherits DataRow
        
        ''' <summary>
        ''' Under Just My Code the debugger steps over accessors carrying this attribute, so a
        ''' failed cast is reported at the calling line.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntEarned() As Decimal
            Get
                ' No null guard: a DBNull in this column fails the Decimal cast directly.
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.IntEarnedColumn),Decimal)
            End Get
            Set
                ' Assigning through the DataRow indexer raises the table's column-change events
                ' and moves an unchanged row to Modified; a value the column cannot convert to its
                ' own type is rejected there.
                Me(Me.tablepvLorvoVexPositionMstExtHst.IntEarnedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IntPaid and the other accessors here index the row by the DataColumn object held in
        ''' tablepvLorvoVexPositionMstExtHst rather than by name, which skips a name lookup; DataRow
        ''' rejects a column that belongs to a different table with an ArgumentException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntPaid() As Decimal
            Get
                ' Returns the current value, or the proposed one while an edit is open, unboxed to
                ' Decimal; a stored 250.75 reads back as exactly 250.75D. Where the amount may be
                ' DBNull, test Me.IsNull on IntPaidColumn before reading.
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.IntPaidColumn),Decimal)
            End Get
            Set
                ' On a row whose RowState is Unchanged, setting IntPaid = 5D makes it Modified
                ' while the Original version keeps the earlier value, so RejectChanges restores
                ' that value and AcceptChanges makes 5 the new original.
                Me(Me.tablepvLorvoVexPositionMstExtHst.IntPaidColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntCapitalise() As Decimal
            Get
                ' CType from Object goes through the Visual Basic conversion helpers, which unbox
                ' a stored Decimal unchanged.
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.IntCapitaliseColumn),Decimal)
            End Get
            Set
                ' Between BeginEdit and EndEdit this write goes to the row's Proposed version; the
                ' getter above then returns the proposed value, and CancelEdit discards it.
                Me(Me.tablepvLorvoVexPositionMstExtHst.IntCapitaliseColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PenaltyIntPaid() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.PenaltyIntPaidColumn),Decimal)
            End Get
            Set
                ' ColumnChanging handlers on the table run before the value is stored and can
                ' cancel the write by throwing, so this assignment can fail for reasons outside
                ' this class.
                Me(Me.tablepvLorvoVexPositionMstExtHst.PenaltyIntPaidColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpensePaid() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ExpensePaidColumn),Decimal)
            End Get
            Set
                ' The accessor places no bound on the amount, so a negative Decimal reaches the
                ' column as given. On a detached row, one made by NewRow and not yet added, the
                ' write changes no RowState; after Rows.Add the row is Added however many fields
                ' were set.
                Me(Me.tablepvLorvoVexPositionMstExtHst.ExpensePaidColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pvLorvoVexDailyTrialBalanceMstGetGSTRow
        Inherits DataRow
        
        ''' <summary>
        ''' Set once in the constructor and never reassigned. A DataRow keeps its Table even after
        ''' it is removed from Rows, so every accessor below can rely on this reference.
        ''' </summary>
        Private tablepvLorvoVexDailyTrialBalanceMstGetGST As pvLorvoVexDailyTrialBalanceMstGetGSTDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' Friend limits construction to this assembly; rows come from the owning table through
            ' a DataRowBuilder.
            MyBase.New(rb)
            ' Caches the parent as its typed table so each accessor reaches its DataColumn through
            ' a property rather than a lookup by name; the cast fails if the row was built for a
            ' different table type.
            Me.tablepvLorvoVexDailyTrialBalanceMstGetGST = CType(Me.Table,pvLorvoVexDailyTrialBalanceMstGetGSTDataTable)
        End Sub
        
        ''' <summary>
        ''' TBDate returns the stored DateTime with whatever time of day it holds; nothing here
        ''' trims it to the date, so comparing two rows' TBDate values compares the full timestamp.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBDate() As Date
            Get
                ' TBDate has no null guard; a DBNull date fails the Date cast.
                Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.TBDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.TBDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLCode() As String
            Get
                ' A String column holding DBNull does not come back as Nothing: converting DBNull
                ' to String with CType throws InvalidCastException, so GLCode fails on a missing
                ' code the same way the Decimal getters do.
                Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GLCodeColumn),String)
            End Get
            Set
                ' If GLCodeColumn has a MaxLength set, the DataRow rejects a longer string with an
                ' ArgumentException.
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GLCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' The string is returned exactly as the row holds it; any padding, trimming or
                ' letter case in a fund code is whatever was loaded or assigned.
                Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                ' The DataTable's CaseSensitive setting affects comparisons in Select and in
                ' constraints, not what this getter returns; text reads back exactly as stored.
                Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortGL() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ShortGLColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ShortGLColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitAmt() As Decimal
            Get
                ' DebitAmt and CreditAmt have no null guard, unlike ServAmt and GSTAmt, so a
                ' DBNull here fails in the cast itself, without the column name that
                ' StrongTypingException would carry.
                Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.DebitAmtColumn),Decimal)
            End Get
            Set
                ' Each setter writes only its own column; nothing in this row relates DebitAmt to
                ' CreditAmt, so keeping a trial-balance line's debit and credit consistent is up
                ' to the caller.
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.DebitAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditAmt() As Decimal
            Get
                ' Decimal is exact in base ten, so a credit set as 0.10D reads back as 0.10 with
                ' its scale kept, unlike the Double ExchgRate in the impairment row.
                Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.CreditAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.CreditAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ServAmt and GSTAmt are the only columns on this row whose getters wrap the cast, and
        ''' each pairs with a test and a clear method further down: IsServAmtNull and
        ''' SetServAmtNull, IsGSTAmtNull and SetGSTAmtNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServAmt() As Decimal
            Get
                ' When the column holds DBNull the cast raises InvalidCastException, which the
                ' catch turns into StrongTypingException naming the column and table; call
                ' IsServAmtNull first when the amount may be absent.
                Try 
                    ' Only the cast is inside the Try. Reading a deleted row raises
                    ' DeletedRowInaccessibleException, which is not an InvalidCastException, so it
                    ' passes out unwrapped.
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ServAmtColumn),Decimal)
                Catch e As InvalidCastException
                    ' StrongTypingException derives from DataException, not from
                    ' InvalidCastException, so callers that catch InvalidCastException around
                    ' ServAmt will not see it; catch StrongTypingException or DataException
                    ' instead.
                    Throw New StrongTypingException("The value for column 'ServAmt' in table 'pvLorvoVexDailyTrialBalanceMstGetGST' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' Assigning any Decimal, zero included, replaces the DBNull, so after ServAmt = 0D
                ' IsServAmtNull returns False and the getter returns 0.
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ServAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAmt() As Decimal
            Get
                ' Same guard as ServAmt: a DBNull GSTAmt surfaces as StrongTypingException, with
                ' the original InvalidCastException kept as the inner exception.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GSTAmtColumn),Decimal)
                Catch e As InvalidCastException
                    ' The two literals join into one message that names the column and the table;
                    ' the underlying conversion failure stays available as InnerException.
                    Throw New StrongTypingException("The value for column 'GSTAmt' in table 'pvLorvoVexDailyTrialBalanceMstGetGST' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Within this row, this setter is the way back from the DBNull that SetGSTAmtNull
                ' writes; it leaves ServAmt untouched.
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GSTAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the column for DBNull without casting, so it is the way to read ServAmt without
        ''' risking an exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsServAmtNull() As Boolean
            ' IsNull reads the Default version, so during an open edit it reports whether the
            ' proposed ServAmt is DBNull, which matches what the getter would read.
            Return Me.IsNull(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ServAmtColumn)
        End Function
        
        ''' <summary>
        ''' Like any setter, this marks an Unchanged row Modified. If ServAmtColumn has AllowDBNull
        ''' set to False, the DBNull write is refused with NoNullAllowedException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetServAmtNull()
            ' Writes DBNull, after which IsServAmtNull returns True and the ServAmt getter throws
            ' until a Decimal is assigned again.
            Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ServAmtColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the column for DBNull without casting; check this before reading GSTAmt.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTAmtNull() As Boolean
            ' Worked case: a row with ServAmt 100 and GSTAmt DBNull gives IsServAmtNull False and
            ' IsGSTAmtNull True, so ServAmt reads 100 while GSTAmt throws; check each flag
            ' separately.
            Return Me.IsNull(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GSTAmtColumn)
        End Function
        
        ''' <summary>
        ''' Code that sums GSTAmt over many rows has to skip or zero the rows where IsGSTAmtNull is
        ''' True, since the getter throws on them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTAmtNull()
            ' Writes DBNull, after which IsGSTAmtNull returns True and the GSTAmt getter throws
            ' until a Decimal is assigned again.
            Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GSTAmtColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
        Inherits DataRow
        
        ''' <summary>
        ''' As with the trial-balance row, the owning table builds this row through a DataRowBuilder
        ''' when it creates or loads rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' MyBase.New must run first: it attaches the row to its table, and Me.Table is what
            ' the next line casts.
            MyBase.New(rb)
            ' Same caching as the trial-balance row: the cast fails unless the row belongs to a
            ' pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable.
            Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding = CType(Me.Table,pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                ' Every getter in this row casts directly with no null guard, so a DBNull in a
                ' value-typed column throws InvalidCastException rather than
                ' StrongTypingException.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qMasterFlagColumn),Integer)
            End Get
            Set
                ' qMasterFlag is the only Integer on this row. An Integer written here reaches the
                ' column through the same indexer, with the same change events and row-state
                ' update as the other setters.
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qMasterFlagColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' This row declares no IsNull helpers for its columns, so test a date that may be
                ' absent with Me.IsNull on HistoryDateColumn before reading it.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.HistoryDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                ' qMasterID and qProductType come back as strings exactly as stored; these getters
                ' do no parsing or trimming.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qMasterIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseDate, MarketValueDate and MaturityDate are independent columns; nothing here
        ''' checks that a purchase comes before maturity or that the market date falls between them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PurchaseDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MaturityDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' This qFundCode belongs to the impairment holding table and is a different
                ' DataColumn from the trial-balance qFundCode, so passing one table's column to
                ' the other's row fails with an ArgumentException.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' qStockCode and ParcelID are strings; a DBNull in either throws
                ' InvalidCastException on read, just as the value-typed columns do.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qStockCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ParcelIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                ' UnitFaceValue is read unchanged from its own column; nothing here relates it to
                ' CostSC or CostFC.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CostSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CostSC and CostFC are stored separately, and the row does not derive one from the other
        ''' through ExchgRate, so changing one leaves the other as it was.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DevCostFC is its own stored Decimal; setting CostFC does not update it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DevCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DevCostFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                ' To this class Status is free text: the setter accepts any string the column
                ' allows and checks it against no list of permitted values.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StatusColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StatusColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BookValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                ' BookValue1Int is a Decimal like BookValue but lives in its own column; the two
                ' getters never read each other.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BookValue1IntColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                ' MarketValueSC and MarketValueFC are separate stored amounts; writing one does
                ' not recompute the other.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                ' LastMarketValue, MarketValueFC and RefMarketValueFC are three distinct columns
                ' read with the same bare cast; none is computed from another here.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.LastMarketValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExchgRate is Double while every amount in this row is Decimal; in Visual Basic a Decimal
        ''' combined with a Double yields a Double, so CostFC * ExchgRate comes back as Double, and
        ''' a rate such as 0.1 has no exact Double form.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                ' Converting the result with CDec throws OverflowException when the stored Double
                ' is NaN or infinite, which a Double column can hold. For a normal value, a rate
                ' of 1.25 times a CostFC of 200D gives the Double 250.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ExchgRateColumn),Double)
            End Get
            Set
                ' A Decimal rate passed here widens to Double implicitly, so digits beyond about
                ' fifteen to seventeen significant places are lost before the column sees the
                ' value.
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ExchgRateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as String beside the Decimal UnrealisedGainsStock; the getter does no numeric
        ''' parsing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRGainsStockColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                ' CRGainsStock mirrors DRGainsStock as text. The DR and CR strings are written
                ' independently, and nothing here keeps either in step with UnrealisedGainsStock.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRGainsStockColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as String beside the Decimal UnrealisedGainsExchg; the getter does no numeric
        ''' parsing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                ' A caller that needs the number from DRGainsExchg or CRGainsExchg must parse the
                ' text itself, for example with Decimal.Parse, and handle a FormatException when
                ' the text is not numeric.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRGainsExchgColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIncome() As Decimal
            Get
                ' TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock and
                ' TUnrealisedGainsExchg are stored values; none of these getters adds up other
                ' columns.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TIncomeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGain() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TRealisedGainColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TRealisedGainColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGainFX() As Decimal
            Get
                ' TRealisedGainFX is held apart from TRealisedGain, so writing one leaves the
                ' other unchanged.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TRealisedGainFXColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TRealisedGainFXColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsStock() As Decimal
            Get
                ' TUnrealisedGainsStock sits beside UnrealisedGainsStock as a separate column; the
                ' row never copies one into the other.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TUnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TUnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsExchg() As Decimal
            Get
                ' TUnrealisedGainsExchg likewise stands apart from UnrealisedGainsExchg and from
                ' the DRGainsExchg and CRGainsExchg text; each has its own setter.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TUnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TUnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                ' ValGains is read with the same bare cast. Before adding it up across rows, test
                ' Me.IsNull on ValGainsColumn wherever the source may leave it empty, since one
                ' DBNull row stops the whole loop with an exception.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValGainsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
