Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
        Inherits DataRow
        
        ''' <summary>
        ''' Friend scope keeps construction inside this assembly. A DataRowBuilder cannot be made by
        ''' outside callers, so rows come from the owning table and not from New. The constructor
        ''' caches the table once. Every property below reads its DataColumn object from that
        ''' reference, so no property looks a column up by name on each access. DebuggerNonUserCode
        ''' makes a debugger with Just My Code step over all these members.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' MyBase.New must run first, because it attaches the row to its table. Me.Table is not
            ' available until this line has run, so the cast below depends on this order.
            MyBase.New(rb)
            ' The cast succeeds only when this row was built by the typed table class. A row whose
            ' Table is another DataTable type would throw InvalidCastException here.
            Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock = CType(Me.Table,pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable)
        End Sub
        
        ''' <summary>
        ''' Every property reads and writes through the DataRow default indexer with a DataColumn
        ''' key, which uses DataRowVersion.Default. Between BeginEdit and EndEdit the getter returns
        ''' the proposed value; otherwise it returns the current one. On a Deleted row the read
        ''' throws DeletedRowInaccessibleException before the cast is reached. The same applies to
        ''' every property in this row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                ' Integer column. A DBNull makes CType throw InvalidCastException, so reading the
                ' flag as zero is not possible through this property.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qMasterFlagColumn),Integer)
            End Get
            Set
                ' Assigning through the DataRow indexer raises the table's ColumnChanging and
                ' ColumnChanged events. It also moves an Unchanged row to Modified, so every
                ' setter here marks the row as changed for AcceptChanges or a later update.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qMasterFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The full DateTime is kept, time of day included. Two history dates on the same calendar
        ''' day, one at 09:00 and one at 17:00, compare as unequal. Compare their .Date parts when
        ''' only the day matters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' Date is System.DateTime, and DBNull has no Date form. A null history date fails
                ' the cast instead of returning Date.MinValue.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.HistoryDateColumn),Date)
            End Get
            Set
                ' Date is a value type, so passing Nothing here does not clear the column. In
                ' Visual Basic, Nothing converts to Date.MinValue, and that value is stored
                ' instead of DBNull.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.HistoryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' To test for a missing value without an exception, call IsNull with qMasterIDColumn on
        ''' the row before reading. This getter has no null-safe path of its own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                ' In Visual Basic, CType of DBNull to String throws InvalidCastException; it does
                ' not return Nothing or an empty string. This holds for every String property in
                ' this row.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qMasterIDColumn),String)
            End Get
            Set
                ' If the table's column has MaxLength set, a longer string makes this assignment
                ' throw ArgumentException, and the row keeps its old value. The setter itself
                ' checks no length.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Product type is free text. Nothing in this row limits it to a set of codes, so a filter
        ''' on it matches exact string content: "A" and "A " are different values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                ' CType from Object to String runs through the Visual Basic runtime conversion. A
                ' boxed number in the column would come back as its text form, for example 5 as
                ' "5", instead of failing.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No check here keeps PurchaseDate before MaturityDate or MarketValueDate. Each date is
        ''' set on its own, so a row can hold them in any order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                ' A DBNull purchase date fails the cast in the same way as HistoryDate does.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.PurchaseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Subtracting two of these Date properties gives a TimeSpan. For example, MaturityDate
        ''' minus MarketValueDate with 2 days and 12 hours between them has TotalDays 2.5. Round the
        ''' result, or subtract the .Date parts, when a whole day count is needed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                ' If the column ever holds a boxed String, CType to Date parses it with the
                ' current culture. The same text can then give different dates on machines with
                ' different regional settings.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.MarketValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter writes only this column. AccruedInterest, AmortAccreation and the other
        ''' amounts keep their stored values. A caller that changes the maturity date must set those
        ''' columns itself if they depend on it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                ' A DBNull maturity date fails the cast in the same way as HistoryDate does.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fund code, stock code and ParcelID are independent columns. This row enforces no key
        ''' across them, so duplicate combinations are stopped only if the table itself defines a
        ''' constraint.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' The stored string is returned as it is. No trimming or case change happens here,
                ' so padding that came from the data source stays in the value.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ParcelID is text, so an identifier such as "00042" keeps its leading zeros. String order
        ''' differs from numeric order: "100" sorts before "99" as text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StrongTypingException derives from System.Data.DataException. A handler for
        ''' DataException therefore catches the getter's failure, while a handler for
        ''' InvalidCastException does not.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                ' UnitFaceValue is the only getter in this row that turns a failed cast into
                ' StrongTypingException. Code that catches InvalidCastException from this property
                ' will not see one, because the original is passed on as the inner exception.
                Try 
                    ' CType of DBNull.Value to Decimal throws InvalidCastException, which is the
                    ' case the Catch below handles. Any other cast failure on this column is also
                    ' reported with the DBNull message, since the Catch does not check the cause.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.UnitFaceValueColumn),Decimal)
                Catch e As InvalidCastException
                    ' The table name is split across two literals joined with & for line length
                    ' only. Once joined it reads as one word, which matches the table name used
                    ' elsewhere.
                    Throw New StrongTypingException("The value for column 'UnitFaceValue' in table 'pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByS"& _ 
                            "tock' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Decimal never produces DBNull, so writing this column cannot reach
                ' the case the getter guards against. For that reason the setter has no Try block.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps the scale it was given. A cost set to 1.50D reads back as 1.50 and prints
        ''' that way, while 1.5D prints as 1.5, though the two compare as equal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                ' This getter has no Try block, unlike UnitFaceValue, and neither does any other
                ' getter in this row. A DBNull in CostSC therefore surfaces as a plain
                ' InvalidCastException from CType, with no column name in the message.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CostSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CostSC and CostFC are separate columns with no link in this row. Setting one does not
        ''' recompute the other from ExchgRate, so the caller must keep them consistent.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                ' Converting Object to Decimal with CType uses the Visual Basic runtime. A boxed
                ' Double or Integer in the column would be converted, and a boxed String would be
                ' parsed with the current culture.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CostFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.DevCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.DevCostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Status is unrestricted text. The setter enforces no allowed values and no order of
        ''' changes, so any string, including an empty one, is stored as given.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.StatusColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal sums of these amounts stay exact: 0.1D + 0.2D equals 0.3D. The Double columns
        ''' further down do not behave this way.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                ' BookValue is Decimal and is read exactly as stored. No rounding takes place in
                ' this row.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.BookValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                ' The value comes back as a Decimal with its fraction intact. Nothing here
                ' truncates it to a whole number.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.BookValue1IntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal arithmetic on these values throws OverflowException beyond about 7.9E+28. It
        ''' does not wrap around or turn into Infinity, so a sum that runs past the limit fails at
        ''' once.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.MarketValueSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.MarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RefMarketValueFC and MarketValueFC are stored independently. The row holds no difference
        ''' or ratio between them, and changing one leaves the other as it was.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.LastMarketValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Double rate can hold NaN or Infinity, and this column accepts them. Converting such a
        ''' rate with CDec throws OverflowException, so check it with Double.IsNaN or
        ''' Double.IsInfinity before converting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                ' ExchgRate is Double, while the cost and value columns are Decimal. Under Option
                ' Strict Off, a Decimal times this rate gives a Double: 0.1D * 3.0 yields
                ' 0.30000000000000004, not 0.3. Convert the rate with CDec first when the product
                ' must stay an exact Decimal amount.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ExchgRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ExchgRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The gain amount may be negative, and its sign is stored as given. Nothing here swaps
        ''' DRGainsStock and CRGainsStock when the amount is a loss.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                ' The debit and credit account strings are set one at a time. This row does not
                ' check them against each other or against UnrealisedGainsStock.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.DRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.DRGainsStockColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CRGainsStockColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                ' DRGainsExchg and CRGainsExchg are likewise independent of UnrealisedGainsExchg
                ' as far as this row is concerned.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.DRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TIncome, TRealisedGain, TRealisedGainFX and the two TUnrealised columns are plain stored
        ''' values. This row does not add them up or tie them to the matching non-T columns, so any
        ''' totals must be kept consistent by the code that sets them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIncome() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.TIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.TIncomeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGain() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.TRealisedGainColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.TRealisedGainColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGainFX() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.TRealisedGainFXColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.TRealisedGainFXColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.TUnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.TUnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.TUnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.TUnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValGains changes only through its own setter. It is not recalculated when the gains,
        ''' value or rate columns change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ValGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ValGainsColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                ' CheckValReturn is Double, like the rate, so results built from it and a Decimal
                ' column become Double and lose exactness the same way.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CheckValReturnColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CheckValReturnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Dividing a Decimal amount by Ratio is carried out in Double. A Ratio of 0.0 therefore
        ''' gives Infinity, or NaN for 0/0, instead of a DivideByZeroException. Guard against zero
        ''' before using it as a divisor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                ' Ratio is Double. Scaling a Decimal amount by it without CDec gives a Double
                ' result, as with ExchgRate.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.RatioColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.RatioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double holds most decimal fractions only approximately. With prices of 0.1 and 0.2,
        ''' their sum compared with 0.3 by = is False, so compare within a tolerance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                ' PriceCurr is Double, not Decimal. Multiplying it by a Decimal quantity or value
                ' under Option Strict Off produces a Double.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.PriceCurrColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                ' PurchaseYTM is stored as Double. A DBNull here fails the cast rather than
                ' reading as zero.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.PurchaseYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Yields are held as Double. The row does not define whether they are fractions or
        ''' percentages, so both 0.05 and 5 are accepted and stored unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ValueYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AccruedInterest is a stored Decimal and is not derived from the dates or yields in this
        ''' row. Changing PurchaseDate, MaturityDate or ValueYTM leaves it as it was.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.AccruedInterestColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.AccruedInterestColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                ' DRAccruedInt and CRAccruedInt are plain strings. Setting one leaves
                ' AccruedInterest and the other account unchanged.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.DRAccruedIntColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The amount's sign is stored as given. This row does not choose between the two
        ''' directions, or swap DRAmortAccre and CRAmortAccre, based on whether the value is
        ''' positive or negative.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.AmortAccreationColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.AmortAccreationColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                ' The DR and CR account strings for AmortAccreation are stored as given, with no
                ' link to the amount checked here.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.DRAmortAccreColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Diminution is stored as given, sign included. The row does not compare it with BookValue
        ''' or MarketValueSC.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.DiminutionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                ' The Diminution account pair follows the same rule: each string is written
                ' independently of the Diminution amount.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.DRDiminutionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Account numbers are text, so leading zeros and separators survive. A value such as
        ''' "001-234" is stored exactly, even though it would not parse as a number.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                ' As with the other String getters, the text is returned untouched, so a caller
                ' that compares account numbers must normalise spacing or separators itself.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qBankAccNoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                ' qIntSector is Short, with a range of -32768 to 32767. A value of 40000 cannot
                ' reach this setter, because converting it to Short throws OverflowException
                ' before the row is touched.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qIntSectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because qRank is Double, it can be compared without conversion to other Double columns
        ''' such as Ratio. Comparing it to a Decimal column, however, converts that column to Double
        ''' first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                ' qRank is Double, so two ranks that come from arithmetic may differ in the last
                ' bits. Equality tests on them are exact-bit comparisons.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qRankColumn),Double)
            End Get
            Set
                ' A NaN can be written here. NaN compared with = is False even against another
                ' NaN, so rows holding it never match an equality search on qRank.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qRankColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
