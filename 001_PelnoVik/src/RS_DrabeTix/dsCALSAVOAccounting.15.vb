' Typed row accessors for two result tables of the dsCALSAVOAccounting DataSet, fn_GetTrnAccGLCode
' and fn_GetMstAccGLCode. Each row reaches its columns through a cached reference to its own typed
' table, so no lookup by column name takes place. Nullable columns get a pair of helpers: an
' IsXNull test, and a SetXNull that stores Convert.DBNull. The fn_GetMstAccGLCode row also exposes
' String properties, and reading one of them on a DBNull value throws StrongTypingException.
' Callers therefore test IsXNull before reading, and use SetXNull rather than a typed setter when
' they want to clear a column.
Option Strict Off
Option Explicit On



Namespace RS_DrabeTix
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fn_GetTrnAccGLCodeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Clears the qAssestAccType column by storing Convert.DBNull, after which IsNull on that
        ''' column reports True. Like every DataRow write, this raises the table's ColumnChanging
        ''' and ColumnChanged events, and it moves an Unchanged attached row to Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetqAssestAccTypeNull()
            ' Indexing the row by the DataColumn object, not by its name, goes straight to the
            ' column and cannot fail on a misspelled or renamed column string.
            Me(Me.tablefn_GetTrnAccGLCode.qAssestAccTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when the current value of Acc_TranSCControl is DBNull. Test this before
        ''' converting the value to a typed value, because a DBNull value cannot be cast to String
        ''' or to a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_TranSCControlNull() As Boolean
            ' DataRow.IsNull checks the row's default version, so on an edited row it reflects the
            ' pending edit rather than the value first loaded.
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranSCControlColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Acc_TranSCControl, so IsAcc_TranSCControlNull returns True until
        ''' another value is written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_TranSCControlNull()
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCControlColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Acc_TranSCNetProceed. It pairs with SetAcc_TranSCNetProceedNull, which
        ''' writes the DBNull this method detects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_TranSCNetProceedNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranSCNetProceedColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_TranSCNetProceed. The write goes through the table's change events, so any
        ''' ColumnChanging handler on that table sees DBNull as the proposed value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_TranSCNetProceedNull()
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCNetProceedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Acc_TranProceed holds DBNull. The result flips to True right after
        ''' SetAcc_TranProceedNull, and back to False once any non-null value is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_TranProceedNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranProceedColumn)
        End Function
        
        ''' <summary>
        ''' Writes Convert.DBNull into Acc_TranProceed. Convert.DBNull is the same DBNull.Value
        ''' instance that IsNull compares against.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_TranProceedNull()
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranProceedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Acc_TranCapital, read through the table reference cached on the row, so it
        ''' costs no lookup by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_TranCapitalNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranCapitalColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_TranCapital. If the row has been deleted, the indexer raises
        ''' DeletedRowInaccessibleException instead of storing the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_TranCapitalNull()
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCapitalColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Acc_TranTI is DBNull. Use it as a guard before any conversion of the
        ''' column value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_TranTINull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranTIColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Acc_TranTI, so the column reads as absent rather than as an empty or
        ''' zero value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_TranTINull()
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranTIColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Acc_TranGain, following the same IsNull-on-cached-column pattern as the
        ''' other tests in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_TranGainNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranGainColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_TranGain. The row's RowState changes only when the row is attached to a
        ''' table; a detached row just holds the proposed value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_TranGainNull()
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranGainColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Acc_TranAmortAccre holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_TranAmortAccreNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranAmortAccreColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Acc_TranAmortAccre. Inside BeginEdit and EndEdit the value stays
        ''' proposed until EndEdit, and CancelEdit restores the old value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_TranAmortAccreNull()
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranAmortAccreColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Acc_TranPreAcq, answered from the row's default version of the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_TranPreAcqNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranPreAcqColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_TranPreAcq by writing Convert.DBNull through the column indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_TranPreAcqNull()
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranPreAcqColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Acc_TranExpenses is DBNull. Check it first, because code that converts
        ''' this value straight away fails on a null entry.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_TranExpensesNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranExpensesColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Acc_TranExpenses. If the column disallows nulls, the DataRow rejects
        ''' the write with an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_TranExpensesNull()
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranExpensesColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Acc_TranFXGnL.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_TranFXGnLNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranFXGnLColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_TranFXGnL, so IsAcc_TranFXGnLNull returns True afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_TranFXGnLNull()
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranFXGnLColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Acc_TranDbCust holds DBNull. It pairs with IsAcc_TranCrCustNull below,
        ''' which tests the matching Cr column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_TranDbCustNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranDbCustColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Acc_TranDbCust through the cached column reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_TranDbCustNull()
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranDbCustColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Acc_TranCrCust, the Cr counterpart of Acc_TranDbCust.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_TranCrCustNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranCrCustColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_TranCrCust. This is the last helper of this row, and it follows the same
        ''' DBNull-write pattern as the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_TranCrCustNull()
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCrCustColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fn_GetMstAccGLCodeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend constructor, because rows are created from a DataRowBuilder, which only the
        ''' DataTable machinery hands out. MyBase.New must run first, since it links the row to its
        ''' table; only then is Me.Table available to cast and cache.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table, cast to fn_GetMstAccGLCodeDataTable, so every accessor
            ' below can reach its column objects directly. If the row belongs to a table of
            ' another type, CType throws InvalidCastException here and no row is created.
            Me.tablefn_GetMstAccGLCode = CType(Me.Table,fn_GetMstAccGLCodeDataTable)
        End Sub
        
        ''' <summary>
        ''' String view of qAssetAccType. A stored string comes back as is, but a DBNull entry makes
        ''' the getter throw instead of returning Nothing or an empty string. For example, after
        ''' SetqAssetAccTypeNull, IsqAssetAccTypeNull returns True and reading this property raises
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                ' Only the cast is guarded. Other failures from the indexer, such as
                ' DeletedRowInaccessibleException on a deleted row, are not InvalidCastException
                ' and pass up unchanged.
                Try 
                    ' CType of a boxed DBNull to String raises InvalidCastException under Visual
                    ' Basic conversion rules, and that is the failure the Catch below expects.
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.qAssetAccTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Rewraps the cast failure as StrongTypingException, naming the column and
                    ' table and keeping the original as the inner exception. Callers can then
                    ' catch one exception type for null reads from typed rows.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the value through the DataRow indexer, which converts it to the column's
                ' DataType and raises ArgumentException if it cannot. The write also fires the
                ' table's column change events.
                Me(Me.tablefn_GetMstAccGLCode.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of the Dr AmortAccre code. It pairs with Acc_MstCrAmortAccre below, and both
        ''' follow the same read-throws-on-null rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrAmortAccre() As String
            Get
                Try 
                    ' Reads the boxed value through the cached column and converts it to String. A
                    ' DBNull entry fails here and is turned into StrongTypingException by the
                    ' Catch.
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split with & _ across two source lines, and the text
                    ' it produces has the same form as the single-line messages.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAmortAccre' in table 'fn_GetMstAccGLCode' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cr counterpart of Acc_MstDrAmortAccre. Guard a read with IsAcc_MstCrAmortAccreNull,
        ''' since a DBNull value throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrAmortAccre() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Wraps the cast failure for Acc_MstCrAmortAccre, keeping the
                    ' InvalidCastException as the inner exception for diagnosis.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAmortAccre' in table 'fn_GetMstAccGLCode' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of the Dr StockGain code. Clearing it goes through SetAcc_MstDrStockGainNull
        ''' rather than through this setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrStockGain() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrStockGainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrStockGain' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrStockGainColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cr StockGain code. As with the other getters, a null entry throws rather than yielding
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrStockGain() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrStockGainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrStockGain' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrStockGainColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of the Dr UnFXGain code. Its null state is tested with
        ''' IsAcc_MstDrUnFXGainNull and set with SetAcc_MstDrUnFXGainNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrUnFXGain() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrUnFXGainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrUnFXGain' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrUnFXGainColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cr UnFXGain code. IsAcc_MstCrUnFXGainNull tests it; a matching clear helper for this
        ''' column does not appear among the members here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrUnFXGain() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrUnFXGainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrUnFXGain' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrUnFXGainColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of the Dr AccInt code. No IsNull or SetNull helper for this column appears
        ''' among the row's members, so a null read surfaces only as the StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrAccInt() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Gives the same wrapping as the other getters. The inner InvalidCastException
                    ' carries the conversion detail.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAccInt' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cr AccInt code, read and written with the same pattern as Acc_MstDrAccInt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrAccInt() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAccInt' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of the Dr Diminution code. A read throws StrongTypingException when the
        ''' stored value is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrDiminution() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrDiminutionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrDiminution' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cr Diminution code. The setter passes the value straight to the DataRow, so any
        ''' conversion rules or constraints come from the column definition.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrDiminution() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrDiminutionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrDiminution' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of the Dr AccIntFx code, paired with Acc_MstCrAccIntFx.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrAccIntFx() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntFxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAccIntFx' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntFxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cr AccIntFx code, read with the same cast-and-rewrap getter as the other properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrAccIntFx() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntFxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAccIntFx' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntFxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of the Dr AmortAccreFX code. Its message literal is split across two lines
        ''' but reads as a single sentence.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrAmortAccreFX() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAmortAccreFX' in table 'fn_GetMstAccGLCode' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cr AmortAccreFX code, the counterpart of Acc_MstDrAmortAccreFX.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrAmortAccreFX() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAmortAccreFX' in table 'fn_GetMstAccGLCode' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of the Dr WTHTax code. Reading it on a DBNull entry throws, just as in every
        ''' other getter of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrWTHTax() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrWTHTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrWTHTax' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrWTHTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cr WTHTax code, the last typed property of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrWTHTax() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrWTHTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrWTHTax' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrWTHTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when qAssetAccType is DBNull. Call it before reading the qAssetAccType
        ''' property to avoid the StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetAccTypeNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.qAssetAccTypeColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in qAssetAccType. Use this to clear the column, because the typed property
        ''' only accepts a value to store.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetAccTypeNull()
            Me(Me.tablefn_GetMstAccGLCode.qAssetAccTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null guard for the Acc_MstDrAmortAccre property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrAmortAccreNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_MstDrAmortAccre. Afterwards, reading the property throws until a new value is
        ''' assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrAmortAccreNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null guard for the Acc_MstCrAmortAccre property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrAmortAccreNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_MstCrAmortAccre by writing Convert.DBNull through the cached column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrAmortAccreNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null guard for Acc_MstDrStockGain. Returns True after SetAcc_MstDrStockGainNull, or when
        ''' the loaded value was null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrStockGainNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrStockGainColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Acc_MstDrStockGain, which raises the table's change events and updates
        ''' RowState when the row is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrStockGainNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrStockGainColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null guard for Acc_MstCrStockGain.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrStockGainNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrStockGainColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_MstCrStockGain. A later read of the property throws StrongTypingException
        ''' until a value is written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrStockGainNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrStockGainColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null guard for Acc_MstDrUnFXGain, answered from the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrUnFXGainNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrUnFXGainColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Acc_MstDrUnFXGain, so IsAcc_MstDrUnFXGainNull then reports True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrUnFXGainNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrUnFXGainColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null guard for Acc_MstCrUnFXGain. Call it before reading the Acc_MstCrUnFXGain property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrUnFXGainNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrUnFXGainColumn)
        End Function
        
    End Class
    
End Class
End Namespace
