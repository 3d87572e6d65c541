Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectRow
            Inherits DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode lets the debugger step over these accessors when Just My Code is
            ''' on. An exception raised inside them is therefore shown at the calling line.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBasisNull()
                ' DBNull is written through the ordinary DataRow indexer. Column-change events
                ' therefore fire, and a row that was Unchanged becomes Modified. If the column has
                ' AllowDBNull set to False, ADO.NET refuses the write with NoNullAllowedException.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.BasisColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsqFloatCurrencyNull and SetqFloatCurrencyNull both reach the cell through the same
            ''' column object on the table field. After SetqFloatCurrencyNull, the check returns
            ''' True until another value is written.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFloatCurrencyNull() As Boolean
                ' IsNull is True only for DBNull. An empty string or a zero in the column counts
                ' as a value and returns False.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qFloatCurrencyColumn)
            End Function
            
            ''' <summary>
            ''' Clearing qFloatCurrency leaves the row's Original version holding the earlier value
            ''' until AcceptChanges runs. That is what lets RejectChanges bring the earlier value
            ''' back.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFloatCurrencyNull()
                ' Example: a row loaded with a qFloatCurrency value and then cleared here reads as
                ' null. Calling RejectChanges on it restores the loaded value, and
                ' IsqFloatCurrencyNull returns False again.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qFloatCurrencyColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The null test reads the row's default version. On a row with a pending edit it
            ''' therefore reports the proposed value, not the Original one.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsiCalcMethodNull() As Boolean
                ' On a row whose RowState is Deleted, IsNull has no current value to examine. It
                ' throws DeletedRowInaccessibleException instead of returning True or False.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iCalcMethodColumn)
            End Function
            
            ''' <summary>
            ''' Writing DBNull raises the owning table's ColumnChanging and ColumnChanged events for
            ''' iCalcMethod. A handler there receives DBNull.Value as the proposed value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetiCalcMethodNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iCalcMethodColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The column object comes from this row's own table field. A column taken from another
            ''' table would make IsNull throw ArgumentException, because the column would not belong
            ''' to the row's table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCurrencyPairNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCurrencyPairColumn)
            End Function
            
            ''' <summary>
            ''' Inside BeginEdit, this write is held as a proposed value. IsqCurrencyPairNull
            ''' returns True at once, but CancelEdit drops the change and the old value comes back.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCurrencyPairNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCurrencyPairColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Nothing in this row ties the null state of qUTFLink to qCurrencyPair or
            ''' qFloatCurrency. Each column has to be checked on its own.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqUTFLinkNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qUTFLinkColumn)
            End Function
            
            ''' <summary>
            ''' On a detached row obtained from NewRow, this write only changes that row's values.
            ''' The row stays Detached until it is added to its table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqUTFLinkNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qUTFLinkColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A True result reflects this one cell only. The check reads no other column of the
            ''' row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValMethod1Null() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ValMethod1Column)
            End Function
            
            ''' <summary>
            ''' If DBNull is written here and AcceptChanges is then called, DBNull becomes the new
            ''' Original value. After that, RejectChanges no longer restores the earlier ValMethod1.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValMethod1Null()
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ValMethod1Column) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pPriceChangeCheckRow
            Inherits DataRow
            
            ''' <summary>
            ''' pPriceChangeCheckRow holds one record of the pPriceChangeCheck table. It has four
            ''' text columns, two groups of Decimal figures with _1 and _2 suffixes (MV, PriceFC,
            ''' PriceSC, UFV and ValGain), three Double change columns and an Integer Alert. Every
            ''' typed member reaches its cell through tablepPriceChangeCheck, which the constructor
            ''' sets once.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The constructor is Friend and needs a DataRowBuilder, which only the owning
                ' DataTable supplies through NewRow or while loading rows. Code outside this
                ' assembly cannot create a detached row of this type directly.
                MyBase.New(rb)
                ' The table is cast once here so every accessor can reach its column objects
                ' without recasting. If the builder belongs to a table of another type, this line
                ' throws InvalidCastException and no row is created.
                Me.tablepPriceChangeCheck = CType(Me.Table,pPriceChangeCheckDataTable)
            End Sub
            
            ''' <summary>
            ''' The String getters share one contract: a stored string comes back as it is, and
            ''' DBNull raises StrongTypingException. Because StrongTypingException derives from
            ''' DataException, a Catch for DataException catches it, while a Catch for
            ''' InvalidCastException does not.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' Only InvalidCastException is handled here. A DeletedRowInaccessibleException
                    ' from reading a Deleted row passes out of the getter unwrapped.
                    Try 
                        ' The cell comes back as Object. CType succeeds for a stored String but
                        ' throws InvalidCastException when the cell holds DBNull, which is what
                        ' the Catch below turns into the typed error.
                        Return CType(Me(Me.tablepPriceChangeCheck.qStockCodeColumn),String)
                    Catch e As InvalidCastException
                        ' The getter does not return a default for a missing value. The failed
                        ' cast is rethrown as StrongTypingException, with the InvalidCastException
                        ' kept as the inner exception. Callers that need to treat a missing stock
                        ' code as absent must call IsqStockCodeNull first rather than rely on
                        ' catching this.
                        Throw New StrongTypingException("The value for column 'qStockCode' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter stores the value as given and cannot express "no value" for the
                    ' typed columns. SetqStockCodeNull is the way to clear the cell.
                    Me(Me.tablepPriceChangeCheck.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qAssetClass reads and writes the same way as qStockCode. They are separate columns,
            ''' so a row can hold one and have DBNull in the other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetClass() As String
                Get
                    Try 
                        ' Example: with "ABC" stored, this returns "ABC". After
                        ' SetqAssetClassNull, the same line fails the cast and the Catch below
                        ' runs.
                        Return CType(Me(Me.tablepPriceChangeCheck.qAssetClassColumn),String)
                    Catch e As InvalidCastException
                        ' The message names the table and column in literal text, so a log entry
                        ' identifies the failing column by itself. The original cast failure stays
                        ' available as the inner exception.
                        Throw New StrongTypingException("The value for column 'qAssetClass' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' If the qAssetClass column has a MaxLength, a longer string makes the indexer
                    ' throw ArgumentException, and the cell keeps its old text.
                    Me(Me.tablepPriceChangeCheck.qAssetClassColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An empty Description is a stored value. It reads back as an empty string and does
            ''' not throw.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepPriceChangeCheck.DescriptionColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Description' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing the text that is already stored still goes through the indexer. The
                    ' row can become Modified even though the value itself did not change.
                    Me(Me.tablepPriceChangeCheck.DescriptionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Every getter casts the cell again on each read, and the row caches nothing. A value
            ''' changed through the table or another reference to this row is seen on the next read.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ABFCorpEvent() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepPriceChangeCheck.ABFCorpEventColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ABFCorpEvent' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing to this property passes a null reference to the indexer.
                    ' SetABFCorpEventNull is the member that writes DBNull explicitly.
                    Me(Me.tablepPriceChangeCheck.ABFCorpEventColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each getter in the _1 and _2 Decimal groups follows the same read path as MV_1, cast
            ''' and wrap included.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MV_1() As Decimal
                Get
                    Try 
                        ' Under Option Strict Off, CType from Object to Decimal uses the Visual
                        ' Basic runtime conversion. A stored numeric value of another type is
                        ' converted, but DBNull still fails with InvalidCastException.
                        Return CType(Me(Me.tablepPriceChangeCheck.MV_1Column),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MV_1' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The column's DataType decides how the value is stored. If a value cannot be
                    ' converted to that type, the DataRow indexer throws ArgumentException and
                    ' leaves the cell unchanged.
                    Me(Me.tablepPriceChangeCheck.MV_1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PriceFC_1 and PriceSC_1 are separate Decimal cells. No member here computes one from
            ''' the other, so writing one leaves the other as it was.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceFC_1() As Decimal
                Get
                    Try 
                        ' Example: after PriceFC_1 = 12.5D, this line returns 12.5D. If the cell
                        ' holds DBNull, the cast throws and the Catch wraps the failure.
                        Return CType(Me(Me.tablepPriceChangeCheck.PriceFC_1Column),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PriceFC_1' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Decimal keeps base-ten digits exactly. The sum 0.1D + 0.2D written here
                    ' reads back as exactly 0.3D, unlike the Double columns further down.
                    Me(Me.tablepPriceChangeCheck.PriceFC_1Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceSC_1() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepPriceChangeCheck.PriceSC_1Column),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PriceSC_1' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepPriceChangeCheck.PriceSC_1Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UFV_1() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepPriceChangeCheck.UFV_1Column),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UFV_1' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepPriceChangeCheck.UFV_1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValGain_1 is a stored value, not a computed one. This row never derives it from MV_1
            ''' or the prices, so whatever was loaded or set is returned unchanged.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGain_1() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepPriceChangeCheck.ValGain_1Column),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ValGain_1' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting ValGain_1 does not update ValGain_2 or any other column. Keeping the
                    ' two sides consistent is left to the caller.
                    Me(Me.tablepPriceChangeCheck.ValGain_1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each _1 column and its _2 partner has its own null flag. One side of a pair can hold
            ''' a value while the other is DBNull, so each side needs its own Is...Null check before
            ''' it is read.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MV_2() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepPriceChangeCheck.MV_2Column),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MV_2' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Example: with MV_1 = 100D and MV_2 still DBNull, MV_1 reads fine but reading
                    ' MV_2 throws StrongTypingException. A caller comparing the two sides has to
                    ' test IsMV_2Null first.
                    Me(Me.tablepPriceChangeCheck.MV_2Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceFC_2() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepPriceChangeCheck.PriceFC_2Column),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PriceFC_2' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' PriceFC_2 is written independently of PriceFC_1. PriceChangeFC is a separate
                    ' stored column and is not recalculated when either price changes.
                    Me(Me.tablepPriceChangeCheck.PriceFC_2Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceSC_2() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepPriceChangeCheck.PriceSC_2Column),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PriceSC_2' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepPriceChangeCheck.PriceSC_2Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UFV_2() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepPriceChangeCheck.UFV_2Column),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UFV_2' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' This setter makes no range or sign check. For example, UFV_2 = -3.25D is
                    ' stored as given.
                    Me(Me.tablepPriceChangeCheck.UFV_2Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGain_2() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepPriceChangeCheck.ValGain_2Column),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ValGain_2' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepPriceChangeCheck.ValGain_2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ABFChange is the first of the Double columns. Its getter and setter have the same
            ''' shape as the Decimal ones; only the cast target differs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ABFChange() As Double
                Get
                    Try 
                        ' ABFChange, PriceChangeFC and PriceChangeSC are Double, while the market
                        ' values, prices and gains above are Decimal. Double carries binary
                        ' rounding: 0.1 + 0.2 stored here reads back as 0.30000000000000004, so
                        ' exact equality against a limit can miss by a tiny amount.
                        Return CType(Me(Me.tablepPriceChangeCheck.ABFChangeColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ABFChange' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Nothing in this setter rejects Double.NaN or infinities. Such values go to
                    ' the indexer like any other Double.
                    Me(Me.tablepPriceChangeCheck.ABFChangeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PriceChangeFC and PriceChangeSC match the FC and SC price columns by name only. Each
            ''' is its own cell and is not derived from the prices in this row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceChangeFC() As Double
                Get
                    Try 
                        ' Example: a stored 0.30000000000000004 comes back unchanged. Any rounding
                        ' for display or for a limit comparison is left to the caller.
                        Return CType(Me(Me.tablepPriceChangeCheck.PriceChangeFCColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PriceChangeFC' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepPriceChangeCheck.PriceChangeFCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceChangeSC() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepPriceChangeCheck.PriceChangeSCColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PriceChangeSC' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' PriceChangeSC is written with no range or sign check, so a negative figure
                    ' is stored like any other Double.
                    Me(Me.tablepPriceChangeCheck.PriceChangeSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Alert is the only Integer property in this row. Its getter casts through the Visual
            ''' Basic runtime conversion, so a stored value of another numeric type would be rounded
            ''' half to even, for example 2.5 to 2, rather than rejected.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Alert() As Integer
                Get
                    Try 
                        ' A null Alert throws here instead of reading as 0. That keeps "alert
                        ' value of zero" and "no alert value" apart, so code that wants zero for
                        ' missing must check the column's null state itself before reading.
                        Return CType(Me(Me.tablepPriceChangeCheck.AlertColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Alert' in table 'pPriceChangeCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting Alert to 0 stores a real zero. After that the column is no longer
                    ' DBNull, and reading Alert returns 0 without throwing.
                    Me(Me.tablepPriceChangeCheck.AlertColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                ' Returns True only when the cell holds DBNull. This is the check to make before
                ' reading qStockCode, whose getter throws on DBNull.
                Return Me.IsNull(Me.tablepPriceChangeCheck.qStockCodeColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                ' Clearing goes through the same indexer as the setter, so the row state and
                ' change events behave exactly as for a normal edit. After this, reading
                ' qStockCode throws until a new value is set.
                Me(Me.tablepPriceChangeCheck.qStockCodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Each Is...Null member below tests one column of this row and changes nothing. They
            ''' can be called in any order before the matching reads.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAssetClassNull() As Boolean
                Return Me.IsNull(Me.tablepPriceChangeCheck.qAssetClassColumn)
            End Function
            
            ''' <summary>
            ''' After SetqAssetClassNull, a Modified row still returns the previous text through the
            ''' Original row version until AcceptChanges runs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAssetClassNull()
                Me(Me.tablepPriceChangeCheck.qAssetClassColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The Description getter offers no fallback value. Checking IsDescriptionNull first is
            ''' the only way here to avoid the exception path.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDescriptionNull() As Boolean
                Return Me.IsNull(Me.tablepPriceChangeCheck.DescriptionColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDescriptionNull()
                Me(Me.tablepPriceChangeCheck.DescriptionColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsABFCorpEventNull tests the text column only. It says nothing about ABFChange,
            ''' which has its own check in IsABFChangeNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsABFCorpEventNull() As Boolean
                Return Me.IsNull(Me.tablepPriceChangeCheck.ABFCorpEventColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetABFCorpEventNull()
                Me(Me.tablepPriceChangeCheck.ABFCorpEventColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMV_1Null() As Boolean
                ' The Decimal getters have no null form. This test is what lets a caller tell a
                ' missing MV_1 apart from a stored value of zero.
                Return Me.IsNull(Me.tablepPriceChangeCheck.MV_1Column)
            End Function
            
            ''' <summary>
            ''' SetMV_1Null clears only the _1 side and leaves MV_2 as it was. This is how a row
            ''' comes to have one side filled and the other empty.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMV_1Null()
                Me(Me.tablepPriceChangeCheck.MV_1Column) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsPriceFC_1Null and IsPriceSC_1Null test the two price cells separately. A row can
            ''' have one price present and the other missing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceFC_1Null() As Boolean
                Return Me.IsNull(Me.tablepPriceChangeCheck.PriceFC_1Column)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceFC_1Null()
                Me(Me.tablepPriceChangeCheck.PriceFC_1Column) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceSC_1Null() As Boolean
                Return Me.IsNull(Me.tablepPriceChangeCheck.PriceSC_1Column)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceSC_1Null()
                Me(Me.tablepPriceChangeCheck.PriceSC_1Column) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUFV_1Null() As Boolean
                Return Me.IsNull(Me.tablepPriceChangeCheck.UFV_1Column)
            End Function
            
            ''' <summary>
            ''' Clearing UFV_1 does not touch MV_1 or ValGain_1. Any figure a caller derived from it
            ''' earlier stays unchanged in its own cell.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUFV_1Null()
                Me(Me.tablepPriceChangeCheck.UFV_1Column) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A True result means no gain was stored, which differs from a stored gain of 0D.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValGain_1Null() As Boolean
                Return Me.IsNull(Me.tablepPriceChangeCheck.ValGain_1Column)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValGain_1Null()
                Me(Me.tablepPriceChangeCheck.ValGain_1Column) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The _2 checks mirror the _1 checks one for one. A caller comparing both sides of a
            ''' column needs both checks before reading either value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMV_2Null() As Boolean
                Return Me.IsNull(Me.tablepPriceChangeCheck.MV_2Column)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMV_2Null()
                Me(Me.tablepPriceChangeCheck.MV_2Column) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceFC_2Null() As Boolean
                Return Me.IsNull(Me.tablepPriceChangeCheck.PriceFC_2Column)
            End Function
            
            ''' <summary>
            ''' SetPriceFC_2Null leaves PriceChangeFC as it was. The change figure is a separate
            ''' column with its own IsPriceChangeFCNull check.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceFC_2Null()
                Me(Me.tablepPriceChangeCheck.PriceFC_2Column) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceSC_2Null() As Boolean
                Return Me.IsNull(Me.tablepPriceChangeCheck.PriceSC_2Column)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceSC_2Null()
                Me(Me.tablepPriceChangeCheck.PriceSC_2Column) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUFV_2Null() As Boolean
                Return Me.IsNull(Me.tablepPriceChangeCheck.UFV_2Column)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUFV_2Null()
                Me(Me.tablepPriceChangeCheck.UFV_2Column) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValGain_2Null() As Boolean
                Return Me.IsNull(Me.tablepPriceChangeCheck.ValGain_2Column)
            End Function
            
            ''' <summary>
            ''' On a Deleted row, this write throws DeletedRowInaccessibleException, the same as any
            ''' other assignment through the indexer.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValGain_2Null()
                Me(Me.tablepPriceChangeCheck.ValGain_2Column) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsABFChangeNull() As Boolean
                ' For the Double change columns, a True result here means no change figure was
                ' supplied. It does not mean a change of 0.
                Return Me.IsNull(Me.tablepPriceChangeCheck.ABFChangeColumn)
            End Function
            
            ''' <summary>
            ''' After SetABFChangeNull, reading ABFChange throws StrongTypingException. It does not
            ''' return 0 or NaN.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetABFChangeNull()
                ' Example: with ABFChange = 0.5 stored, this line makes IsABFChangeNull return
                ' True. PriceChangeFC and PriceChangeSC keep their values.
                Me(Me.tablepPriceChangeCheck.ABFChangeColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceChangeFCNull() As Boolean
                ' Guards the PriceChangeFC getter, which throws StrongTypingException on DBNull
                ' like the other typed getters in this row.
                Return Me.IsNull(Me.tablepPriceChangeCheck.PriceChangeFCColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
