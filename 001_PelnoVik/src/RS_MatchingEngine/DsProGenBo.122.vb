Option Strict Off
Option Explicit On

Imports GZipEncoder

Imports System
Imports System.Data
Imports System.Diagnostics


Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexSettlementTrnRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Every accessor in these two row classes carries DebuggerNonUserCodeAttribute. With
            ''' Just My Code turned on, the debugger steps over the getter and setter instead of
            ''' into them, and an exception raised inside, such as the InvalidCastException from a
            ''' DBNull cell, is shown at the caller's line. To stop inside an accessor, turn Just My
            ''' Code off, or break in the calling code and inspect the cell directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    ' CType to String also fails on DBNull: Visual Basic throws
                    ' InvalidCastException when converting DBNull to String. An empty cell
                    ' therefore never reads back as Nothing or as an empty string, and callers
                    ' must check for DBNull first. The same applies to every String property in
                    ' these rows.
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.qCPCodeColumn),String)
                End Get
                Set
                    ' Under Option Strict Off, a non-String value assigned here is converted by
                    ' Visual Basic before it reaches the cell. For example, the number 42 is
                    ' stored as "42". Like every setter in these rows, this raises the column
                    ' change events and marks an unchanged row Modified.
                    Me(Me.tableLorvoVexSettlementTrn.qCPCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qPaymentModeID() As String
                Get
                    ' The indexer reads the row's default version. That is the proposed value
                    ' while an edit started with BeginEdit is still open, and the current value
                    ' otherwise. So a caller that has written this column inside an open edit
                    ' reads back its own new value here, not the original one. On a row whose
                    ' RowState is Deleted, the read throws DeletedRowInaccessibleException before
                    ' the cast is reached.
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.qPaymentModeIDColumn),String)
                End Get
                Set
                    ' Inside an edit opened with BeginEdit the value is only proposed: RowState
                    ' stays as it was until EndEdit, and CancelEdit throws the value away. Outside
                    ' an edit the write goes to the current version at once. On a Deleted row the
                    ' write throws DeletedRowInaccessibleException.
                    Me(Me.tableLorvoVexSettlementTrn.qPaymentModeIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleBankAcc() As String
                Get
                    ' Each accessor indexes the row by the DataColumn object held on the typed
                    ' table, not by the column's name, so no name lookup happens on each read. The
                    ' indexer requires that column object to belong to this row's own table. A
                    ' DataColumn taken from some other table, even one with the same name, makes
                    ' it throw ArgumentException.
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.SettleBankAccColumn),String)
                End Get
                Set
                    ' Setting a column to the value it already holds is not skipped. The change
                    ' events still fire and an Unchanged row still becomes Modified, so a later
                    ' GetChanges picks the row up again. Compare first if a write that changes
                    ' nothing must not mark the row.
                    Me(Me.tableLorvoVexSettlementTrn.SettleBankAccColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BankedAmt is a plain Decimal cell. This accessor puts no sign, range or scale limit
            ''' on it, so a negative, zero or very large amount is passed to the cell as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BankedAmt() As Decimal
                Get
                    ' There is no null check before the cast. If the cell holds DBNull, CType to
                    ' Decimal throws InvalidCastException. Callers must test the cell for DBNull
                    ' before reading this or any other Decimal property in these rows.
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.BankedAmtColumn),Decimal)
                End Get
                Set
                    ' Decimal is a value type, so assigning Nothing stores 0D, not DBNull. Writing
                    ' through the indexer raises the table's ColumnChanging and ColumnChanged
                    ' events. A row that was Unchanged becomes Modified, and an Added row stays
                    ' Added, so GetChanges includes it in either case.
                    Me(Me.tableLorvoVexSettlementTrn.BankedAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BankGL and the other GL columns are read and written as Strings here. Nothing in the
            ''' row parses or validates them, so a code is stored character for character, including
            ''' any leading or trailing spaces.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BankGL() As String
                Get
                    ' Each amount has its own account column: BankedAmt with BankGL, SettleAmt
                    ' with SettleGL, FXGainsAmt with FXGainsGL, FCSettAmt with FCSettGL, and
                    ' FCSettCostAmt with FCSettCostGL. These properties are independent. Setting
                    ' an amount never sets, clears or checks its account column, so a caller that
                    ' changes one must keep the pair consistent itself.
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.BankGLColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.BankGLColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleAmt() As Decimal
                Get
                    ' The CType here is a Visual Basic runtime conversion from Object, not a bare
                    ' unboxing. A cell that holds another numeric type, such as Integer or Double,
                    ' is therefore converted to Decimal instead of failing. A Double beyond the
                    ' Decimal range throws OverflowException rather than InvalidCastException.
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.SettleAmtColumn),Decimal)
                End Get
                Set
                    ' The setter does not round. For example, 10.005D reaches the cell with all
                    ' three decimal places, and a sum of several such cells keeps the full scale
                    ' until a caller rounds it.
                    Me(Me.tableLorvoVexSettlementTrn.SettleAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleGL() As String
                Get
                    ' All accessors of this row reach their column through the
                    ' tableLorvoVexSettlementTrn field. If that field were Nothing, reading the
                    ' column property on it would throw NullReferenceException before the cell is
                    ' even looked at. The field therefore has to be assigned before any property
                    ' of the row is used.
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.SettleGLColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.SettleGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FXGainsAmt is an independent stored amount. The row never derives it from BankedAmt,
            ''' SettleAmt or FCSettAmt, so with BankedAmt 105 and SettleAmt 100 this property still
            ''' reads whatever was last assigned, not 5. Code that changes either amount must set
            ''' FXGainsAmt itself if the figures are meant to agree.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FXGainsAmt() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.FXGainsAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.FXGainsAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FXGainsGL() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.FXGainsGLColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.FXGainsGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FCSettAmt and FCSettCostAmt are separate cells. Neither setter adds one to the
            ''' other, applies any rate, or changes SettleAmt, so a figure written here is not
            ''' mirrored into the other amount columns by this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCSettAmt() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.FCSettAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.FCSettAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCSettGL() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.FCSettGLColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.FCSettGLColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCSettCostAmt() As Decimal
                Get
                    ' Like FCSettAmt, this getter throws on a DBNull cell. Code reading a row
                    ' where only one of FCSettAmt and FCSettCostAmt was filled must check each
                    ' cell for DBNull separately before reading either property.
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.FCSettCostAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.FCSettCostAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCSettCostGL() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.FCSettCostGLColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.FCSettCostGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PaymentRef, VoucherNo and TrialBalanceRef are free text to these accessors. No
            ''' format, length or uniqueness check happens here. A duplicate or empty reference is
            ''' written as given, unless a constraint on the table, such as a UniqueConstraint on
            ''' the column, rejects it with ConstraintException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentRef() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.PaymentRefColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.PaymentRefColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VoucherNo() As String
                Get
                    ' An empty string is a real value, distinct from DBNull. A cell set to ""
                    ' reads back as "" here without error, while a DBNull cell makes this cast
                    ' throw. Code that wants an empty value must pick one of the two forms and
                    ' test for it consistently.
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.VoucherNoColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.VoucherNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrialBalanceRef() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.TrialBalanceRefColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.TrialBalanceRefColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BCC() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.BCCColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.BCCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReversalFlag() As Short
                Get
                    ' The setter takes a Short, so the value must lie between -32768 and 32767.
                    ' Under Option Strict Off an Integer argument compiles, but a value such as
                    ' 40000 throws OverflowException during the implicit conversion, before the
                    ' cell is touched. A DBNull cell makes the cast here throw
                    ' InvalidCastException.
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.ReversalFlagColumn),Short)
                End Get
                Set
                    ' Only the ReversalFlag cell is written. Setting the flag does not change the
                    ' sign of BankedAmt, SettleAmt or any other amount, and it does not touch the
                    ' reference columns, so any matching change to those has to be made by the
                    ' caller.
                    Me(Me.tableLorvoVexSettlementTrn.ReversalFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RoundAdj is kept apart from the amounts. The row does not add it into BankedAmt or
            ''' SettleAmt, so with SettleAmt 99.99 and RoundAdj 0.01, SettleAmt still reads 99.99. A
            ''' total that should include the adjustment has to add it explicitly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RoundAdj() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.RoundAdjColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.RoundAdjColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' A DBNull cell makes this cast throw InvalidCastException.
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.KeyInDateColumn),Date)
                End Get
                Set
                    ' Date is a value type, so assigning Nothing stores 1/1/0001 (Date.MinValue),
                    ' not DBNull. That date is a real value and is read back without error.
                    Me(Me.tableLorvoVexSettlementTrn.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInBy and KeyInDate are set independently. Neither accessor fills the other, and
            ''' nothing here supplies the current user or the current time, so a caller that records
            ''' who keyed a row must write both properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableLorvoVexSettlementTrn.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexSettlementTrn.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The constructor is Friend, so only code in this assembly can call it. It needs a
            ''' DataRowBuilder, which the DataTable supplies when it creates a row, so code
            ''' elsewhere obtains rows from the table rather than with New.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' MyBase.New must run first. The base constructor binds the row to its table, and
                ' only then does Me.Table return the typed table that this CType expects. If the
                ' row belongs to any other table type, the cast throws InvalidCastException. Every
                ' accessor below reads its column through this field, so the field must be set
                ' before any property is touched.
                Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail = CType(Me.Table,pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable)
            End Sub
            
            ''' <summary>
            ''' HistoryDate is independent of PurchaseDate, MarketValueDate and MaturityDate. None
            ''' of the setters compares one date with another, so a HistoryDate earlier than
            ''' PurchaseDate, or a MarketValueDate after HistoryDate, is stored without complaint.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' A DBNull cell makes this cast throw InvalidCastException, as with every Date
                    ' property in these rows.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.HistoryDateColumn),Date)
                End Get
                Set
                    ' The full Date value is stored, time of day included. A value carrying a time
                    ' keeps it, so two values for the same day compare unequal unless the caller
                    ' stores or compares only the .Date part.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qMasterID, qFundCode, qStockCode and ParcelID are text copied into the row. Nothing
            ''' here checks that they name an existing record or that they agree with each other, so
            ''' an unknown or mismatched code is stored as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qMasterIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DBNull cell makes this cast throw InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PurchaseDateColumn),Date)
                End Get
                Set
                    ' No check against MaturityDate is made. A PurchaseDate later than
                    ' MaturityDate, or equal to it, is accepted and stored, so any rule on their
                    ' order has to be kept by the code that fills the row.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PurchaseDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    ' MarketValueDate is not touched when MarketValueSC, MarketValueFC, PriceCurr
                    ' or ExchgRate change. Code that revalues the row must set the date as well,
                    ' or the row shows new values under the old date.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.MarketValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.MarketValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DBNull cell makes this cast throw InvalidCastException. Assigning Nothing stores
            ''' Date.MinValue, not DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.MaturityDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ParcelIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    ' A DBNull cell makes this cast throw InvalidCastException. Assigning Nothing
                    ' stores 0D, as with every Decimal property here.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostSC is not derived from CostFC through ExchgRate. For example, setting CostFC to
            ''' 100 and ExchgRate to 4.2 leaves CostSC at whatever it held before, not 420. A caller
            ''' that needs the converted figure computes and assigns it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CostSCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Status is free text to this accessor. No list of allowed values is enforced, and any
            ''' string, including an empty one or one with trailing spaces, is stored as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StatusColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BookValue and BookValue1Int are two separate Decimal cells. Writing either one
            ''' leaves the other unchanged, and neither is recomputed from CostSC, CostFC or
            ''' AccruedInterest.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.BookValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.BookValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.BookValue1IntColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.BookValue1IntColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    ' MarketValueSC, MarketValueFC, RefMarketValueFC and LastMarketValue are
                    ' separate stored columns. Setting one does not recompute or check any of the
                    ' others, or CostSC, CostFC, BookValue or BookValue1Int.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.MarketValueSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.MarketValueSCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.MarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.MarketValueFCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RefMarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.RefMarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.RefMarketValueFCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.LastMarketValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.LastMarketValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    ' ExchgRate is a Double, while the money columns are Decimal. In Visual Basic,
                    ' Decimal times Double gives a Double. Under Option Strict Off, assigning that
                    ' result to a Decimal property converts it silently and keeps at most 15
                    ' significant digits. For example, 0.1 + 0.2 as Double is 0.30000000000000004
                    ' and is stored as 0.3D. Round explicitly if a different precision is
                    ' required.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExchgRateColumn),Double)
                End Get
                Set
                    ' The setter passes on whatever Double it receives. The Double type can carry
                    ' NaN and positive or negative infinity, and none of these is rejected here. A
                    ' rate of 0 is accepted too, and a Double division by it gives infinity rather
                    ' than throwing an exception.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExchgRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.UnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    ' UnrealisedGainsStock is not computed from MarketValueSC and CostSC. With
                    ' MarketValueSC 120 and CostSC 100, the property still reads whatever was last
                    ' assigned, not 20, so any revaluation must write the gain as well.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.UnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRGainsStock and CRGainsStock are separate String columns alongside the Decimal
            ''' UnrealisedGainsStock. DRGainsExchg and CRGainsExchg relate to UnrealisedGainsExchg
            ''' in the same way. Writing any one of these leaves the others unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsStock() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DRGainsStockColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsStock() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CRGainsStockColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsExchg() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.UnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.UnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsExchg() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DRGainsExchgColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsExchg() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValGains is a stored cell of its own. The row does not sum UnrealisedGainsStock and
            ''' UnrealisedGainsExchg into it, so with parts of 20 and 5, ValGains does not become 25
            ''' unless a caller assigns it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGains() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ValGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ValGainsColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckValReturn() As Double
                Get
                    ' CheckValReturn, Ratio, PriceCurr, PurchaseYTM and ValueYTM are Double, not
                    ' Decimal. Comparing one of them with = against a literal such as 0.3 can fail
                    ' even when the value prints as 0.3. Compare within a tolerance instead.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CheckValReturnColumn),Double)
                End Get
                Set
                    ' A Decimal assigned here is converted to Double without a warning under
                    ' Option Strict Off, so digits beyond the precision of a Double are lost
                    ' before the value reaches the cell.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CheckValReturnColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Ratio() As Double
                Get
                    ' A NaN stored in this Double compares unequal to every value, itself
                    ' included, so Ratio = Ratio is False for it. Test with Double.IsNaN instead
                    ' of =.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.RatioColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.RatioColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PriceCurrColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PriceCurrColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseYTM and ValueYTM are independent Double cells. Neither is recalculated here
            ''' when PriceCurr, the dates or the values change, so each must be assigned by the code
            ''' that computes it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueYTM() As Double
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ValueYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ValueYTMColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    ' This is the only getter in these rows that catches the cast failure. It
                    ' rethrows it as a StrongTypingException that names the column and the table,
                    ' and keeps the original InvalidCastException as the inner exception. Every
                    ' other getter here lets the bare InvalidCastException reach the caller.
                    Try 
                        ' Only InvalidCastException is caught. An OverflowException from a cell
                        ' value outside the Decimal range, or a DeletedRowInaccessibleException
                        ' from reading a deleted row, reaches the caller unchanged and without the
                        ' column name.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AccruedInterestColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The two literals are joined into one message string. The split falls
                        ' inside the table name, so a search of the source for the whole table
                        ' name does not find this line. Search for part of the name instead.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'pLorvoVexPositionMstHstSelectMVFCByAssetC"& _ 
                                "lassMCDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Decimal is a value type, so assigning Nothing here stores 0D, not DBNull. A
                    ' cell read back as zero can therefore mean "set to Nothing", while only a
                    ' DBNull cell makes the getter above throw.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AccruedInterestColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
