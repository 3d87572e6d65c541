Namespace RS_MelbeVel
Partial Public Class DsProEqtBo
    Inherits DataSet
    
    Partial Public Class pBoEqtEvtDeclareTrnSelectStatusRow
        Inherits DataRow
        
        ''' <summary>
        ''' Writes DBNull rather than a default value, so a cleared status stays distinct from every
        ''' real status; IsNull on this column returns True until a value is assigned again.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDECSTATUSNull()
            ' If the column does not allow DBNull, this write throws NoNullAllowedException.
            ' Outside an edit that happens at once; inside BeginEdit it happens at EndEdit. In
            ' both cases the earlier status value remains the committed one.
            Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.DECSTATUSColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Call this before casting SELECTDATE to Date; a Date cannot hold DBNull, so casting a
        ''' null cell fails.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSELECTDATENull() As Boolean
            ' The check reads the cell without converting it, so a null cell makes it return True
            ' instead of throwing. On a row whose RowState is Deleted, the default version cannot
            ' be read and the call throws DeletedRowInaccessibleException.
            Return Me.IsNull(Me.tablepBoEqtEvtDeclareTrnSelectStatus.SELECTDATEColumn)
        End Function
        
        ''' <summary>
        ''' The setter and the null check use the same column object, so after this call
        ''' IsSELECTDATENull returns True.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSELECTDATENull()
            ' Writing DBNull to a row whose RowState is Unchanged moves it to Modified. GetChanges
            ' then includes the row, and RejectChanges restores the earlier date.
            Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.SELECTDATEColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Converting this cell to Short while it holds DBNull throws InvalidCastException, so any
        ''' caller that makes that conversion checks this method first.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRoundOptionNull() As Boolean
            ' IsNull with a DataColumn reads the row's default version, which is the proposed
            ' value while an edit is open and the current value otherwise.
            Return Me.IsNull(Me.tablepBoEqtEvtDeclareTrnSelectStatus.RoundOptionColumn)
        End Function
        
        ''' <summary>
        ''' The row raises ColumnChanging and ColumnChanged with DBNull as the new value. Table
        ''' handlers for this column must therefore accept DBNull as well as numbers.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRoundOptionNull()
            Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.RoundOptionColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' RoundOption and RoundDecPoint have separate null checks, so one can be null while the
        ''' other holds a value. A caller that needs both tests both.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRoundDecPointNull() As Boolean
            Return Me.IsNull(Me.tablepBoEqtEvtDeclareTrnSelectStatus.RoundDecPointColumn)
        End Function
        
        ''' <summary>
        ''' Only the RoundDecPoint cell is cleared. RoundOption and the other columns of the row
        ''' keep their values.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRoundDecPointNull()
            Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.RoundDecPointColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A null date is DBNull, not Date.MinValue. A cell that holds Date.MinValue is a real
        ''' value and makes this return False.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMaturityDateNull() As Boolean
            Return Me.IsNull(Me.tablepBoEqtEvtDeclareTrnSelectStatus.MaturityDateColumn)
        End Function
        
        ''' <summary>
        ''' Inside BeginEdit the DBNull stays a proposed value until EndEdit. CancelEdit brings the
        ''' earlier maturity date back.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMaturityDateNull()
            Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.MaturityDateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before any arithmetic on the rate, because DBNull has no numeric conversion.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOthDivFeeRateNull() As Boolean
            ' A stored rate of 0 is a value, so this returns False for it. Only DBNull returns
            ' True.
            Return Me.IsNull(Me.tablepBoEqtEvtDeclareTrnSelectStatus.OthDivFeeRateColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the rate with this call, rather than storing 0, keeps an unknown rate apart
        ''' from a zero rate for IsOthDivFeeRateNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOthDivFeeRateNull()
            Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.OthDivFeeRateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each column object in this class belongs to the select-status table. Indexing a
        ''' BoEqtEvtDeclareTrnRow with one of them throws ArgumentException, even where the column
        ''' names match.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReinvestmentPriceNull() As Boolean
            Return Me.IsNull(Me.tablepBoEqtEvtDeclareTrnSelectStatus.ReinvestmentPriceColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReinvestmentPriceNull()
            Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.ReinvestmentPriceColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' SettleDate and MaturityDate have separate null checks. Nothing here derives one from the
        ''' other or clears them together.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSettleDateNull() As Boolean
            Return Me.IsNull(Me.tablepBoEqtEvtDeclareTrnSelectStatus.SettleDateColumn)
        End Function
        
        ''' <summary>
        ''' After this call, converting the cell to Date throws InvalidCastException until a date is
        ''' written back.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSettleDateNull()
            Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.SettleDateColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSettleCurrNull() As Boolean
            ' A null currency is DBNull, not an empty string; an empty string stored here makes
            ' this return False.
            Return Me.IsNull(Me.tablepBoEqtEvtDeclareTrnSelectStatus.SettleCurrColumn)
        End Function
        
        ''' <summary>
        ''' After this call IsSettleCurrNull returns True. Converting the cell to String then throws
        ''' instead of returning Nothing.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSettleCurrNull()
            Me(Me.tablepBoEqtEvtDeclareTrnSelectStatus.SettleCurrColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoEqtEvtDeclareTrnRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached once in the constructor, so every property indexes by the DataColumn object and
        ''' skips the name lookup that a string index needs.
        ''' </summary>
        Private tableBoEqtEvtDeclareTrn As BoEqtEvtDeclareTrnDataTable
        
        ''' <summary>
        ''' DataRowBuilder has no public constructor, so rows of this type are created by their
        ''' table, for example through NewRow or a load. They are not constructed directly.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor ties the row to its table. Me.Table is therefore set before the
            ' next line reads it.
            MyBase.New(rb)
            ' This cast throws InvalidCastException if the builder belongs to another table type,
            ' so this row type only lives in BoEqtEvtDeclareTrnDataTable.
            Me.tableBoEqtEvtDeclareTrn = CType(Me.Table,BoEqtEvtDeclareTrnDataTable)
        End Sub
        
        ''' <summary>
        ''' Each property below reads or writes one column through the cached column object. The
        ''' getter converts the boxed cell value to the property type with Visual Basic conversion
        ''' rules.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEvtDeclareID() As String
            Get
                ' These getters have no Try/Catch, unlike those in spGetCorpEvtSplitDataRow, so a
                ' DBNull cell makes the cast throw a bare InvalidCastException. String getters get
                ' no Nothing back for a null cell either.
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.qEvtDeclareIDColumn),String)
            End Get
            Set
                ' Assignment goes through the DataRow indexer, so the column's constraints are
                ' checked here and ColumnChanging and ColumnChanged are raised. Outside BeginEdit
                ' the change applies at once.
                Me(Me.tableBoEqtEvtDeclareTrn.qEvtDeclareIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each getter call reads the row again. After a setter, RejectChanges or CancelEdit, the
        ''' next read returns the row's new default value, because nothing here keeps a copy.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The String conversion returns the stored text as it is. It does not trim or change case,
        ''' so comparisons see any padding or case the cell holds.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.qProductTypeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.qTrnCodeColumn),String)
            End Get
            Set
                ' If the column sets MaxLength, a longer string makes this assignment throw
                ' ArgumentException, and the cell keeps its old value.
                Me(Me.tableBoEqtEvtDeclareTrn.qTrnCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTranMethod() As Short
            Get
                ' The conversion checks the range. If the cell held a wider integer such as 70000,
                ' this throws OverflowException instead of returning a wrapped value.
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.qTranMethodColumn),Short)
            End Get
            Set
                ' Short covers -32768 to 32767. A caller that narrows a larger Integer, such as
                ' 40000, with CShort gets an OverflowException before this setter runs.
                Me(Me.tableBoEqtEvtDeclareTrn.qTranMethodColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclareDate() As Date
            Get
                ' Comparing DeclareDate with ExecuteDate includes the time of day unless callers
                ' take the .Date part.
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.DeclareDateColumn),Date)
            End Get
            Set
                ' Date is a value type, so passing Nothing here stores Date.MinValue, a real date,
                ' not DBNull.
                Me(Me.tableBoEqtEvtDeclareTrn.DeclareDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' On a row whose RowState is Deleted, this getter throws DeletedRowInaccessibleException,
        ''' as does every other getter in this class, because a deleted row has no default version.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExecuteDate() As Date
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.ExecuteDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.ExecuteDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RatioType and Ratio are separate columns. Setting one leaves the other unchanged, and
        ''' nothing in this row checks that they agree.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RatioType() As Short
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RatioTypeColumn),Short)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RatioTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps 28 to 29 significant digits, so a unit count such as 1234567.891 comes
        ''' back from this getter with every digit.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OldUnit1() As Decimal
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.OldUnit1Column),Decimal)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.OldUnit1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OldUnit1, OldUnit2, NewBonusUnit and NewTotalUnit are stored separately. The row does
        ''' not compute NewTotalUnit from the others, so callers set each one themselves.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OldUnit2() As Decimal
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.OldUnit2Column),Decimal)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.OldUnit2Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NewBonusUnit() As Decimal
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.NewBonusUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.NewBonusUnitColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NewTotalUnit() As Decimal
            Get
                ' Decimal division by zero throws DivideByZeroException. A zero unit count used as
                ' a divisor therefore fails, where a Double division would give Infinity.
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.NewTotalUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.NewTotalUnitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RightsCode, RightsName and RightsDesc are independent strings. Changing the code leaves
        ''' the name and description as they were.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightsCode() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RightsCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RightsCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightsName() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RightsNameColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RightsNameColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightsDesc() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RightsDescColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RightsDescColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExercisePrice() As Double
            Get
                ' ExercisePrice, DivRate, TEDivRate, OthDivFeeRate and TaxRate are Double, while
                ' the unit counts, Ratio, CustodianFeeCC and ReinvestmentPrice are Decimal. Under
                ' Option Strict, mixing them needs an explicit CDec or CDbl. Double carries binary
                ' rounding: 0.1 + 0.2 gives 0.30000000000000004, where the Decimal sum is exactly
                ' 0.3.
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.ExercisePriceColumn),Double)
            End Get
            Set
                ' The Double passed in is stored as the nearest binary fraction. A price such as
                ' 12.345 may then fall slightly above or below that figure when it is rounded
                ' later.
                Me(Me.tableBoEqtEvtDeclareTrn.ExercisePriceColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Decimal
            Get
                ' Decimal keeps exact base-ten digits, so multiplying by this value adds no binary
                ' rounding of its own. Converting a Double operand to Decimal beforehand still
                ' brings that operand's rounding along.
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RatioColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RatioColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DivRate() As Double
            Get
                ' Two Double rates that should match after arithmetic can differ in their last
                ' bits. Comparing them with Math.Abs(a - b) against a small bound, such as 1e-9,
                ' is steadier than using =.
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.DivRateColumn),Double)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.DivRateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEDivRate() As Double
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.TEDivRateColumn),Double)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.TEDivRateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthDivFeeRate() As Double
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.OthDivFeeRateColumn),Double)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.OthDivFeeRateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxRate() As Double
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.TaxRateColumn),Double)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.TaxRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This fee is Decimal, like the unit counts. A product such as 1000.5 * 0.25 gives exactly
        ''' 250.125, with no binary rounding.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeCC() As Decimal
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.CustodianFeeCCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.CustodianFeeCCColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianCode() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.CustodianCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.CustodianCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RemarksColumn),String)
            End Get
            Set
                ' The write raises ColumnChanging before the value is stored. If a handler throws
                ' there, the exception reaches this caller and the old remarks stay.
                Me(Me.tableBoEqtEvtDeclareTrn.RemarksColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Uploaded() As String
            Get
                ' The flag is a String, not a Boolean. Any test of it is a string comparison,
                ' which is case-sensitive under Option Compare Binary.
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.UploadedColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.UploadedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The select-status row keeps its own RoundOption cell with its own null check. This row
        ''' and that one share no storage.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RoundOption() As Short
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RoundOptionColumn),Short)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RoundOptionColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RoundDecPoint() As Short
            Get
                ' Short widens to Integer without a cast, so this value can go wherever an Integer
                ' is expected. The reverse direction needs CShort and its range check.
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RoundDecPointColumn),Short)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RoundDecPointColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.MaturityDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                ' A DBNull error text throws on read like every other getter here, so reading
                ' ErrDesc needs a check that the row has a value.
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.ErrDescColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.ErrDescColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBasis() As Integer
            Get
                ' TBasis and CloseCycle are Integer, while RatioType, RoundOption, RoundDecPoint
                ' and qTranMethod are Short. Copying one group into the other needs a narrowing or
                ' widening conversion.
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.TBasisColumn),Integer)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.TBasisColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                ' If the cell holds a Decimal rather than an Integer, the conversion rounds half
                ' to even. A stored 2.5 returns 2, and 3.5 returns 4.
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.CloseCycleColumn),Integer)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.CloseCycleColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReinvestmentPrice() As Decimal
            Get
                ' Decimal multiplication keeps the scale of its operands. For example, 1000 units
                ' times 1.235 gives exactly 1235.000.
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.ReinvestmentPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.ReinvestmentPriceColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.KeyInDateColumn),Date)
            End Get
            Set
                ' The setters store only what they are given. They do not stamp the current time
                ' or user into KeyInDate or KeyInBy.
                Me(Me.tableBoEqtEvtDeclareTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.KeyInByColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                ' This SettleDate lives in the declaration table. SetSettleDateNull in the
                ' select-status row clears only that table's cell, never this one.
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.SettleDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleCurr() As String
            Get
                ' The code returns exactly as stored, so comparisons with currency codes depend on
                ' the stored case and length.
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.SettleCurrColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.SettleCurrColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spGetCorpEvtSplitDataRow
        Inherits DataRow
        
        ''' <summary>
        ''' The constructor stores the typed table in tablespGetCorpEvtSplitData, which every
        ''' property of this class uses as its index.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor must run first, because Me.Table is only set once the row is
            ' attached to its table.
            MyBase.New(rb)
            ' This throws InvalidCastException if the row was built for a table that is not
            ' spGetCorpEvtSplitDataDataTable.
            Me.tablespGetCorpEvtSplitData = CType(Me.Table,spGetCorpEvtSplitDataDataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventID() As String
            Get
                ' The Try turns the InvalidCastException from a DBNull cell into a
                ' StrongTypingException that names the column and table. The original exception
                ' stays available as InnerException.
                Try 
                    Return CType(Me(Me.tablespGetCorpEvtSplitData.EventIDColumn),String)
                Catch e As InvalidCastException
                    ' The message always says DBNull, even when the cast failed for another
                    ' reason. Check InnerException before assuming the cell was null.
                    Throw New StrongTypingException("The value for column 'EventID' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setters have no Try/Catch. Constraint and conversion errors from the indexer
                ' reach the caller as thrown.
                Me(Me.tablespGetCorpEvtSplitData.EventIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter wraps errors the same way EventID does. StrongTypingException derives from
        ''' DataException, so a handler that catches DataException also sees a null SplitType.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SplitType() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetCorpEvtSplitData.SplitTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SplitType' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetCorpEvtSplitData.SplitTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The exception text names the column as a fixed string. Renaming the property or column
        ''' alone leaves the message saying 'qFundCode'.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetCorpEvtSplitData.qFundCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qFundCode' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetCorpEvtSplitData.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property is separate from BoEqtEvtDeclareTrnRow.qStockCode. On a null cell that
        ''' getter throws a bare InvalidCastException and this one throws StrongTypingException, so
        ''' code that reads both must catch both.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetCorpEvtSplitData.qStockCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qStockCode' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetCorpEvtSplitData.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only InvalidCastException is caught. On a deleted row, the
        ''' DeletedRowInaccessibleException from the indexer passes out unchanged.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetCorpEvtSplitData.qCPCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qCPCode' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetCorpEvtSplitData.qCPCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UFV() As Decimal
            Get
                Try 
                    ' UFV is Decimal, so combining it with the Double rates on the declaration row
                    ' needs an explicit conversion under Option Strict.
                    Return CType(Me(Me.tablespGetCorpEvtSplitData.UFVColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UFV' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                End Try
            End Get
            Set
                ' A stored 0 is a real value, distinct from the DBNull that makes the getter throw
                ' StrongTypingException.
                Me(Me.tablespGetCorpEvtSplitData.UFVColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
