Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class v_LorvoVexPositionMstHstRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger treat these accessors as non-user code. When only
        ''' the program's own code is debugged, stepping passes over them and an exception raised in
        ''' a getter is shown at the caller's line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                ' This getter has no Try, unlike FundName and the other guarded properties. If the
                ' cell holds DBNull, the InvalidCastException from CType reaches the caller
                ' unwrapped, so code that catches only StrongTypingException will not see it. The
                ' same holds for every unguarded property in this class.
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.ValGainsColumn),Decimal)
            End Get
            Set
                ' Writes go through the DataRow indexer, so each assignment runs the table's
                ' column-change events and constraints, and an Unchanged row becomes Modified. On
                ' a deleted row, reading the current value throws DeletedRowInaccessibleException
                ' instead of returning the old amount.
                Me(Me.tablev_LorvoVexPositionMstHst.ValGainsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CheckValReturn reads and writes one Double cell of this row through the column object
        ''' the table exposes, so the indexer needs no search by column name. Like ValGains, its
        ''' getter has no null guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                ' CheckValReturn, Ratio and the yield properties are Double. Two values that print
                ' alike can still differ in their stored bits, so equality tests on them can fail.
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CheckValReturnColumn),Double)
            End Get
            Set
                ' A Double such as NaN or positive infinity is accepted here and stored as is,
                ' since Double has those values and Decimal does not. Later arithmetic on such a
                ' cell also yields NaN or infinity rather than an error.
                Me(Me.tablev_LorvoVexPositionMstHst.CheckValReturnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ratio is an unguarded Double. A DBNull cell throws InvalidCastException, while a stored
        ''' 0 reads back as 0, so the two cases can only be told apart by testing the cell first or
        ''' by catching the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                ' Sums of these Doubles drift from their decimal look. For example, 0.1 plus 0.2
                ' gives 0.30000000000000004, which is not equal to 0.3, so compare Ratio against a
                ' tolerance rather than with the = operator.
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.RatioColumn),Double)
            End Get
            Set
                ' The assignment boxes the Double into Object for the indexer. For a row that was
                ' already accepted, RejectChanges brings back the value it held at the last
                ' AcceptChanges, so a wrong write can be undone until then.
                Me(Me.tablev_LorvoVexPositionMstHst.RatioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PriceCurr follows the same unguarded Double pattern as Ratio. A row loaded with this
        ''' column empty cannot be read through this property at all.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                ' CType from Object to Double goes through the Visual Basic runtime conversion,
                ' which raises InvalidCastException for DBNull. That exception escapes this getter
                ' unchanged.
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.PriceCurrColumn),Double)
            End Get
            Set
                ' When several of these properties are set in turn, calling BeginEdit on the row
                ' first holds the proposed values until EndEdit, and CancelEdit discards them all
                ' together.
                Me(Me.tablev_LorvoVexPositionMstHst.PriceCurrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseYTM and ValueYTM are two unguarded Double columns stored side by side. Neither
        ''' setter checks the other, so any relation between them holds only if callers keep it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                ' A Decimal or Integer boxed in this cell would still convert, because the runtime
                ' conversion widens other numeric types to Double. Only DBNull or a non-numeric
                ' value makes it throw.
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.ValueYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AccruedInterest is an unguarded Decimal. An empty cell throws InvalidCastException on
        ''' read, and no zero is put in its place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                ' Amounts in this class use Decimal, which holds base-ten values exactly. Yields,
                ' ratios and prices use Double, which stores most decimal fractions as nearby
                ' binary values, for example 0.1. Moving a value between the two types can change
                ' its last digits.
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.AccruedInterestColumn),Decimal)
            End Get
            Set
                ' A Decimal keeps 28 to 29 significant digits, so an amount such as 1234567.891234
                ' is written and read back with every digit intact.
                Me(Me.tablev_LorvoVexPositionMstHst.AccruedInterestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRAccruedInt returns the cell's text exactly as stored. An empty string and DBNull are
        ''' different cases here, since only DBNull makes the getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                ' This account string sits beside AccruedInterest, paired with CRAccruedInt. The
                ' same pattern of one amount plus a DR and a CR string repeats for AmortAccreation
                ' and Diminution. None of these strings is guarded, so a DBNull account throws
                ' plain InvalidCastException.
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DRAccruedIntColumn),String)
            End Get
            Set
                ' No length or format check runs in this setter. If the column has a MaxLength,
                ' the table rejects longer text with an exception at this assignment.
                Me(Me.tablev_LorvoVexPositionMstHst.DRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CRAccruedInt mirrors DRAccruedInt: the same unguarded String read and the same setter,
        ''' but a different column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.CRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AmortAccreation is the second Decimal amount in the group that carries a DR and a CR
        ''' string. It reads with the same unguarded cast as AccruedInterest.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                ' A Double amount passed here must be converted to Decimal by the caller before
                ' the call. A value such as 1E+30 exceeds Decimal's range of about 7.9E+28, so
                ' that conversion throws OverflowException.
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.AmortAccreationColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.AmortAccreationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRAmortAccre and CRAmortAccre hold the strings that go with AmortAccreation. Their names
        ''' are shortened, so a text search for AmortAccreation alone will not find them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.DRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.CRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Diminution is the third Decimal amount of the group, again read with no null guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                ' A negative amount reads back as stored, because nothing in this getter or setter
                ' checks its sign.
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.DiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRDiminution and CRDiminution complete the group. Like the other account strings, they
        ''' have no Try around the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.DRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.CRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qIntSector is an unguarded Short, so reading a DBNull cell throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                ' As a Short, this column holds values from -32,768 to 32,767 only. An Integer
                ' passed to the setter has to be narrowed first, and that fails outside the range.
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qIntSectorColumn),Short)
            End Get
            Set
                ' The value parameter is already a Short, so this setter itself cannot overflow.
                ' Narrowing happens in the caller: for example, CShort(40000) throws
                ' OverflowException before the property is reached.
                Me(Me.tablev_LorvoVexPositionMstHst.qIntSectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qRank is stored as a Double, not an integer type, so a rank can carry a fraction such as
        ''' 2.5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                ' Converting this result with CInt rounds half to even, so 2.5 becomes 2 and 3.5
                ' becomes 4.
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qRankColumn),Double)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.qRankColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Board is an unguarded String. DBNull throws InvalidCastException on read, unlike the
        ''' Try-guarded strings further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.BoardColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.BoardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' KeyInDate has no null guard. A row without a key-in date throws
                ' InvalidCastException on read rather than returning Date.MinValue.
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.KeyInDateColumn),Date)
            End Get
            Set
                ' The Date is written with its time part. Two KeyInDate values from the same day
                ' are equal with = only if their times also match, so compare their .Date parts to
                ' match by day.
                Me(Me.tablev_LorvoVexPositionMstHst.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInBy is an unguarded String like Board, so a row with no value in this cell cannot be
        ''' read through it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FundName opens the run of guarded properties, whose getters wrap the cast in Try and
        ''' rethrow. The unguarded properties before and after this run do not.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                ' Columns that may hold DBNull are read inside this Try. Casting a DBNull cell
                ' with CType fails with InvalidCastException. The Catch turns that into a
                ' StrongTypingException naming the column and table, with the original exception
                ' kept as the inner one. A missing value therefore never comes back as Nothing or
                ' an empty string, so test the cell with IsNull on this column before reading.
                Try 
                    ' The cast is the only statement inside the Try, so any InvalidCastException
                    ' caught here comes from converting this cell.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message text is fixed for each property. When adding another guarded
                    ' column, copy this line and change both the column name in the text and the
                    ' column object used above.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a typed String, and the same applies to the other guarded
                ' properties with their own types, so none of them can store DBNull. To clear one
                ' of these cells, assign DBNull.Value through the row's indexer with this column.
                Me(Me.tablev_LorvoVexPositionMstHst.FundNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KLSESectorName is guarded like FundName and differs only in how its message literal is
        ''' written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KLSESectorName() As String
            Get
                Try 
                    ' Any non-null cell content converts to String here, so a guarded String
                    ' getter fails only on DBNull.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.KLSESectorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split across two lines and joined with &. It produces
                    ' the same text as the single-line messages, but searching the source for the
                    ' full logged message will not find it here.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KLSESectorName' in table 'v_LorvoVexPositionMstHst' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.KLSESectorNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PlaceFlag is a guarded Short, so it combines the -32,768 to 32,767 range with the
        ''' StrongTypingException rule for missing values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PlaceFlag() As Short
            Get
                Try 
                    ' PlaceFlag is a Short that may be DBNull. A missing flag throws
                    ' StrongTypingException instead of reading as 0, so any 0 returned here was
                    ' stored in the cell.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.PlaceFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is caught. An OverflowException from the
                    ' conversion, should the cell hold a number outside the Short range, passes
                    ' through unwrapped.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlaceFlag' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.PlaceFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockCurrency is a guarded String. A row with no currency throws StrongTypingException
        ''' naming 'StockCurrency' instead of returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qAssetClass is another guarded String with the same Try and rethrow as FundName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qAssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.qAssetClassColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SpecialValuation is a guarded Short. Its message literal is split differently, but the
        ''' cast and catch are the same.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpecialValuation() As Short
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.SpecialValuationColumn),Short)
                Catch e As Global.System.InvalidCastException
                    ' This literal is also split, here in the middle of the word DBNull. The
                    ' joined text still matches the other messages.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecialValuation' in table 'v_LorvoVexPositionMstHst' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.SpecialValuationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UTFlag is a guarded Short like PlaceFlag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UTFlag() As Short
            Get
                Try 
                    ' Any non-zero Short stored here reads back as that number. The getter does
                    ' not restrict the value to 0 or 1.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.UTFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTFlag' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.UTFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Description is a guarded String. Reading an unset description throws
        ''' StrongTypingException rather than giving an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qManagerCode is a guarded String. Callers that want a fallback for a missing code must
        ''' test the cell before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qManagerCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qManagerCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qManagerCode' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.qManagerCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IssuedSize is the only Double in this file whose getter has a guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssuedSize() As Double
            Get
                Try 
                    ' IssuedSize is guarded like the string columns. A Double without a value
                    ' throws StrongTypingException rather than reading as 0 or NaN.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.IssuedSizeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssuedSize' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing NaN here stores a real value that later reads back without an exception,
                ' so the guard catches only DBNull, not an unusable number.
                Me(Me.tablev_LorvoVexPositionMstHst.IssuedSizeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CshTypeDesc is a guarded String with the usual Try and rethrow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CshTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CshTypeDesc' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.CshTypeDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Inactive is a guarded Short. Callers that want a default for a missing value must test
        ''' the cell first, because the getter throws instead of returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.InactiveColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inactive' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.InactiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCountryID is a guarded String. Its text is returned as stored, with no trimming or case
        ''' change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCountryID' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.qCountryIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CloseCycle holds an Integer with a range of -2,147,483,648 to 2,147,483,647. A Long
        ''' value must be narrowed by the caller before it is passed in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                ' CloseCycle is an unguarded Integer. DBNull here surfaces as
                ' InvalidCastException, not StrongTypingException.
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CloseCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.CloseCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                ' RefMarketValueFC is a Decimal amount like ValGains and keeps exact base-ten
                ' digits. It is unguarded, so DBNull throws InvalidCastException on read.
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                ' A Double amount needs CDec before it is passed here. That conversion rounds to
                ' fifteen significant digits, so 0.1 becomes exactly 0.1 as a Decimal rather than
                ' its nearby binary value.
                Me(Me.tablev_LorvoVexPositionMstHst.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FG1 is a guarded String. Its message names the column exactly as 'FG1'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FG1() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.FG1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FG1' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.FG1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCPCode is a guarded String with the same pattern as qCountryID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qCPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CPName is a guarded String, so an unnamed row throws StrongTypingException naming
        ''' CPName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CPName() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CPNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPName' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.CPNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValuationMethod is the only guarded Integer in this file.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValuationMethod() As Integer
            Get
                Try 
                    ' A Select Case on this result needs no DBNull branch, because the getter
                    ' never returns for a DBNull cell.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.ValuationMethodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The trailing empty literal adds nothing, so the message ends with the same
                    ' period as the others.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValuationMethod' in table 'v_LorvoVexPositionMstHst' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.ValuationMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Although named as flags, qMasterFlag and iMultiEvtFlag are unguarded Integer columns.
        ''' The setter accepts any Integer, so nothing here limits them to 0 and 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                ' Converted with CBool, any non-zero Integer becomes True, so stored values of 2
                ' and -1 both test as True.
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qMasterFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.qMasterFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' iMultiEvtFlag follows qMasterFlag: an unguarded Integer that throws InvalidCastException
        ''' on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                ' fPriceMultiple and fRefPrice are unguarded Doubles. A row without them throws on
                ' read rather than yielding 0.
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.fPriceMultipleColumn),Double)
            End Get
            Set
                ' A multiple of 0 is stored without complaint. Dividing a Double by it gives
                ' Infinity, or NaN for 0 divided by 0, rather than raising DivideByZeroException.
                Me(Me.tablev_LorvoVexPositionMstHst.fPriceMultipleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fRefPrice is the second of the two unguarded Doubles described above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.fRefPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                ' iDelta is an unguarded Short, limited to -32,768 to 32,767 like the other Short
                ' properties.
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.iDeltaColumn),Short)
            End Get
            Set
                ' Because iDelta is a signed Short, negative values down to -32,768 are allowed,
                ' and the setter does not check the sign.
                Me(Me.tablev_LorvoVexPositionMstHst.iDeltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                ' vaHedgeTagKey and qBankAccNo are strings read without a guard. Unlike the
                ' guarded strings such as FundName, they throw plain InvalidCastException on
                ' DBNull.
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.vaHedgeTagKeyColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qBankAccNo is held as a String, so leading zeros such as those in "00123" are kept.
        ''' Converting it to a number would drop them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.qBankAccNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TestValue is an unguarded Decimal. Reading it on a row without a value throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.TestValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.TestValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qIssuerCode is the last property in this file and follows the same guarded String
        ''' pattern as FundName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIssuerCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qIssuerCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' qIssuerCode is guarded. An issuer-less row throws StrongTypingException
                    ' naming qIssuerCode, so callers can tell which column was empty.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qIssuerCode' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning an empty string stores a real value, so the guarded getter returns an
                ' empty string afterwards instead of throwing.
                Me(Me.tablev_LorvoVexPositionMstHst.qIssuerCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
