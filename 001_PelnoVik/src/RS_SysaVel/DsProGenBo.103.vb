Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
        Inherits DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors while Just My Code is
        ''' on; place a breakpoint inside one to stop here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                ' The getter reads through the row indexer and casts. A DBNull value makes the
                ' cast fail with InvalidCastException, and this block turns that into
                ' StrongTypingException naming the column and table. Call IsAccruedInterestNull
                ' first when the column may be empty.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AccruedInterestColumn),Decimal)
                Catch e As InvalidCastException
                    ' The InvalidCastException is kept as the inner exception, so handlers can
                    ' still reach the cast failure. Only InvalidCastException is translated; any
                    ' other error raised by the indexer passes through unchanged.
                    Throw New StrongTypingException("The value for column 'AccruedInterest' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' The indexer converts the value to the column's DataType and raises the table's
                ' ColumnChanging and ColumnChanged events. A value the column cannot take fails at
                ' this assignment, not later.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AccruedInterestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRAccruedInt and CRAccruedInt are text columns read and written through the same row
        ''' indexer as AccruedInterest, but nothing in these accessors links them. Storing a new
        ''' AccruedInterest amount leaves both strings unchanged, and editing either string leaves
        ''' the amount unchanged, so any agreement between the three has to be kept by the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                ' The cast to String is unguarded too. A DBNull here surfaces as
                ' InvalidCastException rather than as an empty string or Nothing, so read it only
                ' when the column is known to hold a value.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRAccruedIntColumn),String)
            End Get
            Set
                ' Assigning to a row that belongs to a table and is Unchanged moves its RowState
                ' to Modified. GetChanges and a later AcceptChanges or RejectChanges act on that
                ' state, so even writing back the same text marks the row as changed.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRAccruedIntColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                ' The indexer reads the row's Default version. For a row that has been deleted,
                ' that read raises DeletedRowInaccessibleException before the cast runs, so this
                ' getter, like every other getter here, cannot be used on a deleted row.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRAccruedIntColumn),String)
            End Get
            Set
                ' Outside BeginEdit, each assignment commits at once and raises RowChanging and
                ' RowChanged. Inside an edit, the value stays in the proposed version until
                ' EndEdit, and CancelEdit discards it. Reads made during the edit already return
                ' the proposed value.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AmortAccreation is one of the guarded Decimal columns. It has its own
        ''' IsAmortAccreationNull and SetAmortAccreationNull pair further down, so callers can test
        ''' and clear it without catching exceptions.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Try 
                    ' CType from Object to Decimal unboxes a stored Decimal directly. A boxed
                    ' value of another numeric type is converted instead, and only a DBNull or a
                    ' non-convertible object reaches the Catch below.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AmortAccreationColumn),Decimal)
                Catch e As InvalidCastException
                    ' The two literals joined with & form one message that names the table in
                    ' full. The break in the middle of the name only keeps the source line short,
                    ' so renaming the table means editing both pieces.
                    Throw New StrongTypingException("The value for column 'AmortAccreation' in table 'pvLorvoVexPositionMstHstGetDCIHoldingFo"& _ 
                            "rMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Double passed here is converted to Decimal at the call, and that conversion
                ' keeps at most 15 significant digits. For example, 0.1 + 0.2 as Double is
                ' 0.30000000000000004, but it is stored as exactly 0.3.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AmortAccreationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRAmortAccre and CRAmortAccre read without a Try, so a DBNull in either surfaces as
        ''' InvalidCastException. To test them first, pass their column to the base DataRow.IsNull,
        ''' which returns True for DBNull without casting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRAmortAccreColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Diminution, DRDiminution and CRDiminution follow the same pattern as the AccruedInterest
        ''' and AmortAccreation groups: one amount and two text columns. Each column is stored
        ''' independently, and no accessor derives one from another.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                ' This getter has no Try block, so a DBNull in this column reaches the caller as a
                ' plain InvalidCastException from the cast, not as StrongTypingException. A
                ' handler written for StrongTypingException on the guarded columns will not catch
                ' it.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DiminutionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                ' CType from Object to String returns a stored String as it is. An empty string in
                ' the column therefore reads back as "", unlike DBNull, which fails the cast.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRDiminutionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qBankAccNo is stored as text, so leading zeros survive a round trip through the row.
        ''' Converting it to a number would drop them: "00123" would become 123.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qBankAccNoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                ' The Short property type limits this column to -32768 through 32767, so a wider
                ' Integer must be narrowed before it can be assigned.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qIntSectorColumn),Short)
            End Get
            Set
                ' Narrowing happens before this setter runs. CShort(40000) raises
                ' OverflowException at the caller and the row is never touched, while 32767 is
                ' stored unchanged.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qIntSectorColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                ' Double, unlike the Decimal amount columns, is binary floating point: 0.1 + 0.2
                ' gives 0.30000000000000004. Compare with a tolerance, and convert explicitly when
                ' combining with the Decimal fields.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qRankColumn),Double)
            End Get
            Set
                ' Any Double, including NaN and the infinities, can be passed in. Note that NaN =
                ' NaN is False in Double comparisons, so a stored NaN never equals itself when two
                ' rows' qRank values are compared.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qRankColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.BoardColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.BoardColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                ' CloseCycle is read with an unguarded Integer cast, so a DBNull surfaces as
                ' InvalidCastException rather than 0.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CloseCycleColumn),Integer)
            End Get
            Set
                ' The Integer setter takes values from -2147483648 through 2147483647. With the
                ' default overflow checking in Visual Basic, adding 1 to the maximum before
                ' assigning raises OverflowException rather than wrapping to a negative number.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CloseCycleColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                ' The Date getter is unguarded. A DBNull in LCD surfaces as InvalidCastException,
                ' so there is no default date to fall back on.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.LCDColumn),Date)
            End Get
            Set
                ' Date is System.DateTime and carries a time of day. Assigning Date.Today stores
                ' midnight, so an equality test against a value with a time part, such as Now,
                ' will be False even on the same day.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.LCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NCD is read and written separately from LCD. Nothing here keeps the two dates in any
        ''' order, so a check that one precedes the other belongs to the caller, not to these
        ''' accessors.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.NCDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                ' BndCalc_c is an unguarded Double. A DBNull raises InvalidCastException here, and
                ' arithmetic with the value follows the floating-point rounding noted for qRank.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.BndCalc_cColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.BndCalc_cColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC and TestValue are Decimal columns read
        ''' without a Try. A DBNull in any of them raises InvalidCastException, so code that may
        ''' meet empty values should test with the base DataRow.IsNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ExFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ExFaceValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ExPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ExPreAcqColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ExPreAcqSCColumn),Decimal)
            End Get
            Set
                ' The setter stores only ExPreAcqSC. The ExPreAcq and PreAcqSC columns keep their
                ' own values, and no total or difference among them is maintained by this class.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ExPreAcqSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.PreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.PreAcqSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.TestValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.TestValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.vaHedgeTagKeyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property is a full Integer. Nothing in this accessor limits it to particular values
        ''' such as 0 and 1, so callers that treat it as a switch must decide how to read other
        ''' numbers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fPriceMultiple and fRefPrice are both Double, so their product is Double and rounds in
        ''' binary. If the result must join the Decimal amounts, convert it once at the end with
        ''' CDec, which keeps 15 significant digits.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.fPriceMultipleColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.fRefPriceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                ' iDelta shares the Short range of -32768 through 32767 and, like qIntSector, has
                ' no DBNull guard.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.iDeltaColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.iDeltaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValFlag, like iMultiEvtFlag, accepts any Integer. Its unguarded getter raises
        ''' InvalidCastException on DBNull instead of returning 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Duration is a Double number, not a TimeSpan. Adding it to a Date needs an explicit call
        ''' such as AddDays, and the chosen unit is up to the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Duration() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DurationColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DurationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MaturityProfit is stored exactly as assigned. No accessor in this class computes it from
        ''' the face value, the acquisition amounts or the other Decimal columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityProfit() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.MaturityProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.MaturityProfitColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                ' From StockCurrency through SecondPrincipal every getter uses the same Try
                ' wrapper. For these columns a StrongTypingException means the stored value was
                ' DBNull.
                Try 
                    ' Because of the Try, a DBNull StockCurrency never comes back as Nothing or
                    ' "". Code that wants an empty string in that case has to call
                    ' IsStockCurrencyNull and substitute the value itself.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.StockCurrencyColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StockCurrency' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter cannot empty the column with DBNull, since the parameter is a String.
                ' Use SetStockCurrencyNull for that.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.StockCurrencyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try 
                    ' The indexer read and the cast sit together inside the Try. A failure from
                    ' the cast alone is translated, while an exception raised by the indexer
                    ' itself, such as DeletedRowInaccessibleException, leaves the getter as
                    ' thrown.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCPCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qCPCode' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMaturity"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCurrencyPair, qCurrencyCode and qFloatCurrency are separate text columns. The getters
        ''' return them verbatim, with no trimming or case change, so a padded value such as "USD "
        ''' keeps its trailing space.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyPair() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyPairColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qCurrencyPair' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyPairColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qDerType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qDerTypeColumn),String)
                Catch e As InvalidCastException
                    ' Every message in this class ends with "is DBNull.". That text holds for each
                    ' getter with a Try, because a DBNull is what makes these casts throw.
                    Throw New StrongTypingException("The value for column 'qDerType' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMaturit"& _ 
                            "y' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qDerTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnderlyingAsset() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.UnderlyingAssetColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UnderlyingAsset' in table 'pvLorvoVexPositionMstHstGetDCIHoldingFor"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.UnderlyingAssetColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DayCountBasis() As Integer
            Get
                ' DayCountBasis is an Integer but guarded. A DBNull therefore raises
                ' StrongTypingException and is never read back as 0, so an empty basis cannot pass
                ' silently into a day count.
                Try 
                    ' CType from Object to Integer unboxes a stored Integer directly. Other
                    ' numeric types are converted, so a stored Long above 2147483647 would raise
                    ' OverflowException here, which the Catch below does not translate.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DayCountBasisColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DayCountBasis' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter stores any Integer it is given. The accessor does not check the value
                ' against a list of allowed bases, so validation, if needed, has to happen before
                ' assignment.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DayCountBasisColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ValCode' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMaturity"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Try 
                    ' qCurrencyCode is guarded like qCurrencyPair. A DBNull raises
                    ' StrongTypingException, and a stored empty string returns "" without error.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qCurrencyCode' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFloatCurrency() As String
            Get
                Try 
                    ' qFloatCurrency is read and written on its own. Storing it does not change
                    ' qCurrencyCode or qCurrencyPair.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qFloatCurrencyColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qFloatCurrency' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qFloatCurrencyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapValue() As Double
            Get
                ' CapValue is a guarded Double. DBNull raises StrongTypingException, while any
                ' stored Double, including 0, reads back as is.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CapValueColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CapValue' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMaturit"& _ 
                            "y' is DBNull.", e)
                End Try
            End Get
            Set
                ' Passing Double.PositiveInfinity or NaN reaches the indexer unchanged, and the
                ' getter returns it unchanged, because the guard reacts only to DBNull.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CapValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SecondPrincipal ends the run of guarded getters. To test it for DBNull without an
        ''' exception, pass its column to the base DataRow.IsNull, as IsAccruedInterestNull below
        ''' does for its own column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecondPrincipal() As Decimal
            Get
                Try 
                    ' A stored Decimal reads back with its scale intact. For example, 100.50
                    ' returns as 100.50, and its ToString shows both decimal places.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.SecondPrincipalColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SecondPrincipal' in table 'pvLorvoVexPositionMstHstGetDCIHoldingFor"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.SecondPrincipalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This check pairs with SetAccruedInterestNull. Test it before reading AccruedInterest,
        ''' whose getter throws on DBNull instead of returning a default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccruedInterestNull() As Boolean
            ' IsNull checks the same Default version the getter reads. During an edit it reports a
            ' proposed DBNull even before EndEdit, so the check and the following read always
            ' agree.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AccruedInterestColumn)
        End Function
        
        ''' <summary>
        ''' The result of this call depends on the column definition. If the column's AllowDBNull is
        ''' False, writing DBNull raises NoNullAllowedException, and the row keeps its previous
        ''' value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccruedInterestNull()
            ' System.Convert.DBNull is DBNull.Value. Writing it through the indexer is the way to
            ' empty this column, because the Decimal property itself cannot carry Nothing.
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AccruedInterestColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmortAccreationNull() As Boolean
            ' This check pairs with SetAmortAccreationNull. AmortAccreation's getter throws
            ' StrongTypingException on DBNull, so test here first when the value may be absent.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AmortAccreationColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmortAccreationNull()
            ' This writes DBNull.Value, after which IsAmortAccreationNull returns True and the
            ' getter throws until a Decimal is stored again.
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AmortAccreationColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This check pairs with SetStockCurrencyNull. A DBNull StockCurrency makes the getter
        ''' throw rather than return an empty string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            ' The safe read is: if IsStockCurrencyNull() is False, then read StockCurrency.
            ' Skipping the check turns an empty column into a StrongTypingException instead of a
            ' value.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.StockCurrencyColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            ' After this, IsStockCurrencyNull returns True. Assigning an empty string instead
            ' would leave the column non-null and readable.
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.StockCurrencyColumn) = System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
