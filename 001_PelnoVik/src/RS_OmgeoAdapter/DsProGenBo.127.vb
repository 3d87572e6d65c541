' Strongly typed row classes nested in the DsProGenBo DataSet expose each column of a row as a
' typed property that reads and writes the underlying DataRow through the column objects of the
' row's typed table. Some getters catch the InvalidCastException raised when a DBNull cell cannot
' be converted and rethrow it as a StrongTypingException that names the column and table. The
' other getters let that InvalidCastException surface unchanged. Paired IsXNull and SetXNull
' methods test for and store DBNull, so callers check IsXNull before reading a property that may
' be empty. The CheckRecordCountRow and v_LorvoVexSettlementTrnReversalRow constructors cache
' their owning table once, and their accessors reach columns through that cached reference.
Option Strict Off
Option Explicit On


Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' ValCode reaches its cell through the table's column object rather than by name or
        ''' ordinal, so the lookup does not depend on column order or string matching. The Try
        ''' exists because this column can hold DBNull, and converting DBNull to String throws. The
        ''' DebuggerNonUserCode attribute makes the debugger step over this accessor when only user
        ''' code is being debugged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValCode() As String
            Get
                ' The Try covers only the read-and-convert step, so an InvalidCastException caught
                ' here comes from the stored value failing to convert to String, as happens when
                ' the cell holds DBNull.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.ValCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The StrongTypingException keeps the original InvalidCastException as its
                    ' inner exception, and its message names both the column and the table, so the
                    ' failing field can be identified from a log; callers avoid it entirely by
                    ' testing IsValCodeNull first.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValCode' in table 'pvLorvoVexPositionMstHstSelectCurrentIRS"& _ 
                            "HoldingbyStock' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter writes through the DataRow indexer, which checks the value against
                ' the column's data type and, on a row attached to a table, moves an Unchanged row
                ' to Modified so the change is seen by later update logic.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.ValCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FloatIndex follows the same nullable-string pattern as ValCode: a DBNull cell makes the
        ''' getter throw StrongTypingException, and IsFloatIndexNull is the check that never throws
        ''' for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FloatIndex() As String
            Get
                ' Reading this property inside a loop over many rows costs a try block per call,
                ' but the exception path is only taken for DBNull cells.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.FloatIndexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FloatIndex' in table 'pvLorvoVexPositionMstHstSelectCurrentIRS"& _ 
                            "HoldingbyStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.FloatIndexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SecFixedRate returns a Double. For a cell holding 0.0425 the getter returns 0.0425,
        ''' while after SetSecFixedRateNull the same call throws instead of returning 0, so an
        ''' absent rate and a zero rate stay distinguishable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecFixedRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SecFixedRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The message text is split across two string literals only for line length;
                    ' the concatenated text reads as one table name.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecFixedRate' in table 'pvLorvoVexPositionMstHstSelectCurrent"& _ 
                            "IRSHoldingbyStock' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Double stores it boxed in the row; the DataRow indexer converts it
                ' if the column's declared type differs, and rejects values it cannot convert.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SecFixedRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SecFloatIndex behaves like FloatIndex but on its own column, so setting one to DBNull
        ''' leaves the other untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecFloatIndex() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SecFloatIndexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecFloatIndex' in table 'pvLorvoVexPositionMstHstSelectCurre"& _ 
                            "ntIRSHoldingbyStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SecFloatIndexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SecondPrincipal returns a Decimal. After SecondPrincipal = 1500000.25D the getter
        ''' returns 1500000.25D; after SetSecondPrincipalNull, IsSecondPrincipalNull returns True
        ''' and reading the property throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecondPrincipal() As Decimal
            Get
                Try 
                    ' CType here goes through the Visual Basic runtime conversion for Object to
                    ' Decimal, which unboxes a stored Decimal directly and throws
                    ' InvalidCastException for DBNull.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SecondPrincipalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecondPrincipal' in table 'pvLorvoVexPositionMstHstSelectCurr"& _ 
                            "entIRSHoldingbyStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SecondPrincipalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DerType uses the same guarded pattern as the other nullable string columns; test
        ''' IsDerTypeNull before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DerType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.DerTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DerType' in table 'pvLorvoVexPositionMstHstSelectCurrentIRSH"& _ 
                            "oldingbyStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.DerTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SwapExRate returns a Double. A cell holding 1.35 reads back as 1.35, and a DBNull cell
        ''' throws StrongTypingException rather than yielding 0 or NaN.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwapExRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SwapExRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SwapExRate' in table 'pvLorvoVexPositionMstHstSelectCurrentIR"& _ 
                            "SHoldingbyStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SwapExRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockCurrency has no Try, so reading a DBNull cell throws the raw InvalidCastException
        ''' instead of StrongTypingException; code reading it must be sure the cell has a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                ' The conversion to String fails only on values the runtime cannot convert, and
                ' DBNull is one of those.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.StockCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull returns True when the cell's current value is DBNull and never throws for
        ''' DBNull, which makes it the guard to call before reading a guarded getter. On a deleted
        ''' row the current version is unavailable and the call throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFrequencyNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.FrequencyColumn)
        End Function
        
        ''' <summary>
        ''' SetFrequencyNull writes Convert.DBNull, the same singleton as DBNull.Value, through the
        ''' indexer, so it raises the table's column-change events and marks the row Modified like
        ''' any other assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFrequencyNull()
            Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.FrequencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsDayCountBasisNull tests the DayCountBasis cell for DBNull using the cached column
        ''' object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDayCountBasisNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.DayCountBasisColumn)
        End Function
        
        ''' <summary>
        ''' After this call IsDayCountBasisNull returns True until a non-null value is assigned to
        ''' the column again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDayCountBasisNull()
            Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.DayCountBasisColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsFixedRateNull reports only on FixedRate; SecFixedRate has its own pair further down,
        ''' and the two are independent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFixedRateNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.FixedRateColumn)
        End Function
        
        ''' <summary>
        ''' A column whose AllowDBNull is False rejects the DBNull written here, so this method only
        ''' succeeds on columns that permit nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFixedRateNull()
            Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.FixedRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsWSPriceNull follows the shared rule: True exactly when the cell currently holds
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWSPriceNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.WSPriceColumn)
        End Function
        
        ''' <summary>
        ''' Clearing WSPrice here changes only the current version; the original version is kept
        ''' until AcceptChanges, so RejectChanges can restore the previous price.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWSPriceNull()
            Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.WSPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsValCodeNull is the non-throwing counterpart of the ValCode getter: when it returns
        ''' False the getter returns a String, and when it returns True the getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValCodeNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.ValCodeColumn)
        End Function
        
        ''' <summary>
        ''' Setting DBNull is the only way to empty the cell through this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValCodeNull()
            Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.ValCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsFloatIndexNull pairs with the FloatIndex getter in the same way IsValCodeNull pairs
        ''' with ValCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFloatIndexNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.FloatIndexColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull here makes the next FloatIndex read throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFloatIndexNull()
            Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.FloatIndexColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Because SecFixedRate is a Double, this check is the only way to tell an empty cell from
        ''' one holding 0.0 without catching an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecFixedRateNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SecFixedRateColumn)
        End Function
        
        ''' <summary>
        ''' The cleared SecFixedRate cell raises the same change events and row-state transition as
        ''' an ordinary assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecFixedRateNull()
            Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SecFixedRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsSecFloatIndexNull guards the SecFloatIndex getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecFloatIndexNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SecFloatIndexColumn)
        End Function
        
        ''' <summary>
        ''' After SetSecFloatIndexNull, IsSecFloatIndexNull returns True and FloatIndex keeps
        ''' whatever value it had.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecFloatIndexNull()
            Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SecFloatIndexColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsSecondPrincipalNull separates an empty principal from a stored 0D, which the Decimal
        ''' getter cannot express.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecondPrincipalNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SecondPrincipalColumn)
        End Function
        
        ''' <summary>
        ''' Clearing SecondPrincipal writes DBNull; reading the property afterwards throws until a
        ''' Decimal is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecondPrincipalNull()
            Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SecondPrincipalColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsDerTypeNull tests only the current version of the DerType cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDerTypeNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.DerTypeColumn)
        End Function
        
        ''' <summary>
        ''' SetDerTypeNull follows the same DBNull write as the other SetXNull methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDerTypeNull()
            Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.DerTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsSwapExRateNull guards the Double getter in the same way as IsSecFixedRateNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSwapExRateNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SwapExRateColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull here turns a later SwapExRate read into a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSwapExRateNull()
            Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock.SwapExRateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CheckRecordCountRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning table cast to its typed class once, so typed column members can be
        ''' reached later without casting on each access.
        ''' </summary>
        Private tableCheckRecordCount As CheckRecordCountDataTable
        
        ''' <summary>
        ''' The constructor is Friend, so only code in the same assembly can call it; a DataTable
        ''' supplies the DataRowBuilder when it creates rows, and the base constructor ties the row
        ''' to that builder's table before the next line reads Me.Table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder belongs to a table that is not a
            ' CheckRecordCountDataTable, so this row type can only be built for its own table.
            Me.tableCheckRecordCount = CType(Me.Table,CheckRecordCountDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class v_LorvoVexSettlementTrnReversalRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Caches the typed owning table; every property below reaches its column through this
        ''' field, so it must be set before any accessor runs, which the constructor guarantees.
        ''' </summary>
        Private tablev_LorvoVexSettlementTrnReversal As v_LorvoVexSettlementTrnReversalDataTable
        
        ''' <summary>
        ''' The constructor order matters: MyBase.New attaches the row to its table first, otherwise
        ''' Me.Table would not yet refer to the table being cast on the next line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' If the row's table is not a v_LorvoVexSettlementTrnReversalDataTable, this cast
            ' throws, and no row of this type is created.
            Me.tablev_LorvoVexSettlementTrnReversal = CType(Me.Table,v_LorvoVexSettlementTrnReversalDataTable)
        End Sub
        
        ''' <summary>
        ''' None of the properties in this class guard their reads: a DBNull cell makes the getter
        ''' throw InvalidCastException directly, and no IsXNull or SetXNull helpers appear in this
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSettleID() As String
            Get
                ' The String conversion returns the stored text unchanged, and throws for DBNull.
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.qSettleIDColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.qSettleIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qSubSettleID is read and written independently of qSettleID; the class does not keep the
        ''' two in step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSubSettleID() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.qSubSettleIDColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.qSubSettleIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettleDate converts the cell through the runtime Object-to-Date conversion; a stored
        ''' DateTime is returned as is, time part included, and DBNull throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.SettleDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AccDate has the same conversion and DBNull behaviour as SettleDate; no ordering between
        ''' the date properties is enforced here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.AccDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RevDate is read with the same unguarded Date conversion, so an empty RevDate cell throws
        ''' on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RevDate() As Date
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.RevDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.RevDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qEventTrxID is an unguarded String accessor like qSettleID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.qEventTrxIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Remarks is unguarded, so an empty remark stored as DBNull throws on read, whereas one
        ''' stored as an empty string reads back normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.RemarksColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.RemarksColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter writes straight to the row; the indexer rejects values the column type cannot
        ''' accept and leaves any further validation to the table's constraints.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCurrencyCode stores and returns the code text exactly as given; no case or length
        ''' normalisation happens here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCPCode uses the same unguarded String pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qPaymentModeID uses the same unguarded String pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qPaymentModeID() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.qPaymentModeIDColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.qPaymentModeIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettleBankAcc uses the same unguarded String pattern; an empty cell must be avoided
        ''' before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleBankAcc() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.SettleBankAccColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.SettleBankAccColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BankedAmt returns a Decimal. A cell holding 2500.75 reads back as 2500.75, and a DBNull
        ''' cell throws InvalidCastException rather than returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankedAmt() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.BankedAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.BankedAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BankGL uses the same unguarded String pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankGL() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.BankGLColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.BankGLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettleAmt is read independently of BankedAmt; this class does not compute or check any
        ''' relationship between the two amounts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleAmt() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.SettleAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.SettleAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettleGL uses the same unguarded String pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGL() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.SettleGLColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.SettleGLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FXGainsAmt returns the stored Decimal as is; no derivation from the other amounts
        ''' happens in this accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXGainsAmt() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.FXGainsAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.FXGainsAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FXGainsGL uses the same unguarded String pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXGainsGL() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.FXGainsGLColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.FXGainsGLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FCSettAmt is an unguarded Decimal accessor like BankedAmt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCSettAmt() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.FCSettAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.FCSettAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FCSettGL uses the same unguarded String pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCSettGL() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.FCSettGLColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.FCSettGLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FCSettCostAmt is an unguarded Decimal accessor; assigning it marks the row Modified like
        ''' every other setter here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCSettCostAmt() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.FCSettCostAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.FCSettCostAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FCSettCostGL uses the same unguarded String pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCSettCostGL() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.FCSettCostGLColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.FCSettCostGLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PaymentRef uses the same unguarded String pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentRef() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.PaymentRefColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.PaymentRefColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' VoucherNo uses the same unguarded String pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherNo() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.VoucherNoColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.VoucherNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TrialBalanceRef uses the same unguarded String pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrialBalanceRef() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.TrialBalanceRefColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.TrialBalanceRefColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ReversalFlag returns a Short through the runtime's checked conversion. A stored 1 reads
        ''' back as 1, while a value outside -32768 to 32767 would throw OverflowException rather
        ''' than wrap, and DBNull throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReversalFlag() As Short
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.ReversalFlagColumn),Short)
            End Get
            Set
                ' The setter passes a boxed Short; the indexer converts it to the column's
                ' declared type if that type differs.
                Me(Me.tablev_LorvoVexSettlementTrnReversal.ReversalFlagColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
