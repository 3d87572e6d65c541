Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                ' This getter has no DBNull guard. A null cell gives a raw InvalidCastException
                ' here, not the StrongTypingException raised by the guarded getters further down.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.TestValueColumn),Decimal)
            End Get
            Set
                ' The stored value goes through the DataRow indexer. That makes the change part of
                ' the row's pending edit and row state, not a write to a plain field.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.TestValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors under Just My Code. To
        ''' stop inside one, set a breakpoint in it or turn that option off.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                ' Reading a DBNull cell as String throws InvalidCastException under VB conversion
                ' rules; it does not return Nothing or an empty string.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.vaHedgeTagKeyColumn),String)
            End Get
            Set
                ' The DataRow indexer converts the assigned value to the column's DataType before
                ' storing it. A value it cannot convert is rejected with ArgumentException, and
                ' the cell keeps its old content.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType on an Object goes through the VB runtime conversion. A stored value of another
        ''' numeric type is converted rather than rejected. For example, a boxed 2.5 would come back
        ''' as 2 under round-half-to-even, and 3.5 as 4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                ' On a deleted row, this read throws DeletedRowInaccessibleException from the
                ' indexer before any cast is attempted.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                ' Each assignment raises the table's ColumnChanging event before the store and
                ' ColumnChanged after it. A handler on ColumnChanging can throw to refuse the new
                ' value.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is no range check on read or write. Zero, a negative number or NaN held in the
        ''' cell reaches the caller as it is, and any division by this multiple must be guarded by
        ''' the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                ' Reading does not begin an edit and does not change RowState. Calling getters
                ' while looping over the table's rows leaves every row as it was.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.fPriceMultipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                ' The cast unboxes directly when the column's DataType is Double. A column of
                ' another numeric type is converted by the VB runtime on each read instead.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.fRefPriceColumn),Double)
            End Get
            Set
                ' The setter writes even when the new value equals the old one. An Unchanged row
                ' becomes Modified after any assignment, so writing back the same price still
                ' marks it for update.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.fRefPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                ' The cell is converted to Short. If the stored value is outside -32768 to 32767,
                ' the conversion throws OverflowException instead of truncating.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.iDeltaColumn),Short)
            End Get
            Set
                ' The setter takes a Short. With Option Strict Off, an Integer passed by a caller
                ' is narrowed implicitly at the call site. That narrowing can throw
                ' OverflowException there, for example for 40000, before this setter runs.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.iDeltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValFlag() As Integer
            Get
                ' Like TestValue, this getter throws a bare InvalidCastException on DBNull, so
                ' callers cannot tell a null cell from a type mismatch by the exception type.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValFlagColumn),Integer)
            End Get
            Set
                ' Writing to a row that is not yet in a table's Rows collection still stores into
                ' the row's own record. The table sees the value once the row is added.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Duration() As Double
            Get
                ' This is read straight as Double, with no null fallback to zero, so a null
                ' Duration stops the caller rather than feeding 0 into later arithmetic.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DurationColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityProfit() As Decimal
            Get
                ' This is read as Decimal, like TestValue, so its precision is kept and it is not
                ' rounded through Double.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.MaturityProfitColumn),Decimal)
            End Get
            Set
                ' The Decimal is stored in the column's DataType. If that type is not Decimal, any
                ' loss of digits happens here at the store, not at the later read.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.MaturityProfitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockCurrency opens the group of guarded getters. Each property from here on has an
        ''' IsXxxNull and SetXxxNull method further down that works on the same column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                ' The Try covers only the indexer read and the cast. Only InvalidCastException is
                ' caught, so DeletedRowInaccessibleException or any other error from the read
                ' passes out unwrapped.
                Try 
                    ' This and the getters below it treat null as an expected state. Callers
                    ' should test IsStockCurrencyNull (or the matching IsXxxNull) before reading.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' This wraps the cast failure so the message names the column and table, and
                    ' keeps the original exception as InnerException. Code that catches
                    ' StrongTypingException depends on this wrapping.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMat"& _ 
                            "urity' is DBNull.", e)
                End Try
            End Get
            Set
                ' If the column defines a MaxLength, a longer String is refused by the DataColumn
                ' with ArgumentException instead of being cut short.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCPCode keeps the same check-then-read rule as StockCurrency. A caller either tests
        ''' IsqCPCodeNull first or handles StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is split only to keep the line short. The two literals join into
                    ' one constant string at compile time, so the table name reads whole at run
                    ' time.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMaturi"& _ 
                            "ty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyPair() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyPairColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCurrencyPair' in table 'pvLorvoVexPositionMstHstGetDCIHoldingFo"& _ 
                            "rMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' After SetqCurrencyPairNull, assigning a String here puts a value back in the
                ' cell, and IsqCurrencyPairNull returns False again.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyPairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qDerType() As String
            Get
                Try 
                    ' With a String target, CType turns non-null cell contents of other types into
                    ' text instead of failing. For this getter the catch is reached mainly through
                    ' DBNull.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qDerTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qDerType' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMatur"& _ 
                            "ity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qDerTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnderlyingAsset() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.UnderlyingAssetColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The column and table names in this message are fixed text. Renaming the
                    ' column or table in the schema changes neither, so the message must be edited
                    ' along with it.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnderlyingAsset' in table 'pvLorvoVexPositionMstHstGetDCIHolding"& _ 
                            "ForMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.UnderlyingAssetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DayCountBasis() As Integer
            Get
                Try 
                    ' Like the string getters, this throws StrongTypingException on DBNull. No
                    ' default day-count basis is assumed.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DayCountBasisColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The catch wraps any InvalidCastException from the read, so the message names
                    ' DBNull whatever the cast failure was. The InnerException keeps the actual
                    ' cause.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DayCountBasis' in table 'pvLorvoVexPositionMstHstGetDCIHoldingFo"& _ 
                            "rMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DayCountBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValCode' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMatur"& _ 
                            "ity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCurrencyCode' in table 'pvLorvoVexPositionMstHstGetDCIHolding"& _ 
                            "ForMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qFloatCurrency and qCurrencyCode are separate columns with separate null states.
        ''' Clearing one through its SetNull method leaves the other as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFloatCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qFloatCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFloatCurrency' in table 'pvLorvoVexPositionMstHstGetDCIHolding"& _ 
                            "ForMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qFloatCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapValue() As Double
            Get
                Try 
                    ' CapValue is optional. Test IsCapValueNull first, because a missing cap is
                    ' not read back as 0.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CapValueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapValue' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMatur"& _ 
                            "ity' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning 0 stores a real zero, not a null. SetCapValueNull is the typed way to
                ' put the cell back to DBNull so that IsCapValueNull returns True.
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CapValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecondPrincipal() As Decimal
            Get
                Try 
                    ' Both IsSecondPrincipalNull and this getter must agree on
                    ' SecondPrincipalColumn. Renaming one column reference without the other
                    ' breaks the check-then-read pattern.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.SecondPrincipalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecondPrincipal' in table 'pvLorvoVexPositionMstHstGetDCIHolding"& _ 
                            "ForMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.SecondPrincipalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull reads the row's default version. During an open edit it sees the proposed value,
        ''' and otherwise the current one. On a deleted row it throws
        ''' DeletedRowInaccessibleException instead of returning False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccruedInterestNull() As Boolean
            ' This is the only way shown in this row to test AccruedInterest for null. It reads
            ' the null state and makes no type conversion, so it never throws for a null cell.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AccruedInterestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccruedInterestNull()
            ' Writing DBNull marks the cell as null. If the column does not allow DBNull, the
            ' DataColumn rejects the write with NoNullAllowedException.
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AccruedInterestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmortAccreationNull() As Boolean
            ' This tests AmortAccreationColumn by its own name. Keep the spelling in step with the
            ' table's column property, or this will not compile.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AmortAccreationColumn)
        End Function
        
        ''' <summary>
        ''' Clearing a cell this way goes through the same DataRow indexer as a setter. It raises
        ''' the same column-change events and moves an Unchanged row to Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmortAccreationNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AmortAccreationColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This returns True for DBNull alone. An empty string stored in StockCurrency counts as a
        ''' value, so this returns False and the getter returns the empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.StockCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            ' After this call, the StockCurrency getter throws StrongTypingException until a
            ' non-null value is assigned again.
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.StockCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCPCodeNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCPCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCPCodeNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCPCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCurrencyPairNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyPairColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCurrencyPairNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyPairColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqDerTypeNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qDerTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqDerTypeNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qDerTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnderlyingAssetNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.UnderlyingAssetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnderlyingAssetNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.UnderlyingAssetColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Call this before the DayCountBasis getter to tell a missing basis from a stored number.
        ''' The getter throws on the null case rather than falling back to any number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDayCountBasisNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DayCountBasisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDayCountBasisNull()
            ' Setting DayCountBasis to null is different from setting it to 0. Only the null case
            ' makes IsDayCountBasisNull return True.
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DayCountBasisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValCodeNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValCodeNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCurrencyCodeNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFloatCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qFloatCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFloatCurrencyNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qFloatCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCapValueNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CapValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCapValueNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CapValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecondPrincipalNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.SecondPrincipalColumn)
        End Function
        
        ''' <summary>
        ''' Once SecondPrincipal is cleared here, its getter throws StrongTypingException until a
        ''' Decimal is assigned again. IsSecondPrincipalNull returns True in between.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecondPrincipalNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.SecondPrincipalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_EodPriceCheckIRSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend limits construction to this assembly. The DataRowBuilder argument is produced by
        ''' the DataTable when it creates rows, so rows of this class come from the table's own row
        ''' creation, such as NewRow or loading, and not from New in caller code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first. It attaches the row to its table through the
            ' builder, and Me.Table is only valid after that.
            MyBase.New(rb)
            ' This cast requires the owning table to be an sp_EodPriceCheckIRSDataTable. Any other
            ' table type throws InvalidCastException here, so rows of this class can only come
            ' from that table.
            Me.tablesp_EodPriceCheckIRS = CType(Me.Table,sp_EodPriceCheckIRSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' qStockCode has no DBNull guard, so a null cell throws a bare
                ' InvalidCastException.
                Return CType(Me(Me.tablesp_EodPriceCheckIRS.qStockCodeColumn),String)
            End Get
            Set
                ' The stored key goes through the DataRow indexer like every setter here. It is
                ' subject to the column's type conversion, any MaxLength, and the table's
                ' column-change events.
                Me(Me.tablesp_EodPriceCheckIRS.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EQTSource() As Short
            Get
                Try 
                    ' EQTSource is read as Short. A null cell is reported as
                    ' StrongTypingException. Test IsEQTSourceNull first.
                    Return CType(Me(Me.tablesp_EodPriceCheckIRS.EQTSourceColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EQTSource' in table 'sp_EodPriceCheckIRS' is DBNull.", e)
                End Try
            End Get
            Set
                ' Under Option Strict Off, an Integer assigned here from caller code is narrowed
                ' to Short at the call. A value outside the Short range can throw there before the
                ' row is touched.
                Me(Me.tablesp_EodPriceCheckIRS.EQTSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PassFlag() As Integer
            Get
                Try 
                    ' PassFlag is an Integer, not a Boolean. Callers compare the number
                    ' themselves, and a null flag throws here rather than reading as failed or
                    ' passed.
                    Return CType(Me(Me.tablesp_EodPriceCheckIRS.PassFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassFlag' in table 'sp_EodPriceCheckIRS' is DBNull.", e)
                End Try
            End Get
            Set
                ' Storing the flag as Integer keeps any number the caller supplies. This setter
                ' does not limit it to 0 and 1, so readers must not assume only two values appear.
                Me(Me.tablesp_EodPriceCheckIRS.PassFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message() As String
            Get
                Try 
                    ' Message may be null when there is nothing to report. Reading it then throws,
                    ' so check for null before display.
                    Return CType(Me(Me.tablesp_EodPriceCheckIRS.MessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Message' in table 'sp_EodPriceCheckIRS' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning an empty string stores a value rather than a null. The getter then
                ' returns the empty string instead of throwing StrongTypingException.
                Me(Me.tablesp_EodPriceCheckIRS.MessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEQTSourceNull() As Boolean
            ' This reports the null state of EQTSource without converting it, so it is the safe
            ' probe before the Short getter.
            Return Me.IsNull(Me.tablesp_EodPriceCheckIRS.EQTSourceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEQTSourceNull()
            ' This clears EQTSource to DBNull. The column must allow nulls, or the DataColumn
            ' rejects the write.
            Me(Me.tablesp_EodPriceCheckIRS.EQTSourceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull reads the default row version, like the other IsXxxNull methods. On a deleted row
        ''' it throws DeletedRowInaccessibleException rather than reporting the flag as null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPassFlagNull() As Boolean
            ' This is the only null probe shown for PassFlag. Use it before reading the Integer
            ' getter to tell "no result" apart from a stored flag.
            Return Me.IsNull(Me.tablesp_EodPriceCheckIRS.PassFlagColumn)
        End Function
        
    End Class
    
End Class
End Namespace
