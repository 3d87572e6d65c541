' Gives typed access to the cells of rows in two tables of the dsCALSAVOAccounting DataSet.
' fn_GetTrnAccGLCode rows get Is...Null checks and Set...Null writers. fn_GetMstAccGLCode rows
' also get String properties and the matching null checks. Each accessor takes a DataColumn object
' from the row's cached typed table field and passes it to the DataRow indexer or to
' DataRow.IsNull, so no column is looked up by its name string. Reading a String property throws
' StrongTypingException when the cell holds DBNull, so callers should call the matching Is...Null
' function first and read the property only when it returns False. Writes go through the ordinary
' DataRow indexer, so row states, edit buffering and column events apply to them as they would to
' any DataRow.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RenvaNor
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fn_GetTrnAccGLCodeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Clears the qAssestAccType cell of this fn_GetTrnAccGLCode row by storing DBNull.Value,
        ''' after which DataRow.IsNull on that column reports True until a real value is written.
        ''' The DebuggerNonUserCode attribute on this and every other member here makes the debugger
        ''' step over them when Just My Code is enabled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssestAccTypeNull()
            ' The indexer receives the DataColumn object itself, so there is no name lookup at run
            ' time. If the row is inside BeginEdit, the DBNull goes into the proposed version and
            ' becomes current only at EndEdit.
            Me(Me.tablefn_GetTrnAccGLCode.qAssestAccTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when Acc_TranSCControl holds DBNull in the row's default version. A
        ''' stored zero or empty value still returns False, because only DBNull counts as null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_TranSCControlNull() As Boolean
            ' On a row that was deleted but not yet accepted, reading the default version throws
            ' DeletedRowInaccessibleException instead of returning a Boolean.
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranSCControlColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull.Value into Acc_TranSCControl. If that column has AllowDBNull set to False
        ''' and the row is already in its table, the DataRow rejects the write with
        ''' NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_TranSCControlNull()
            ' For an attached row outside an edit, this assignment raises the table's
            ' ColumnChanging and ColumnChanged events and moves RowState from Unchanged to
            ' Modified, so GetChanges would then include the row.
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCControlColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs with SetAcc_TranSCNetProceedNull: after that setter runs, this function returns
        ''' True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_TranSCNetProceedNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranSCNetProceedColumn)
        End Function
        
        ''' <summary>
        ''' Calling this twice writes the same DBNull again. The second call still raises the column
        ''' events and leaves RowState where the first call put it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_TranSCNetProceedNull()
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCNetProceedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the default version only. Example: after SetAcc_TranProceedNull on an Unchanged
        ''' row, this returns True even though the original version still holds the earlier value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_TranProceedNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranProceedColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_TranProceed. If RejectChanges is called on the row before AcceptChanges, the
        ''' earlier value comes back and IsAcc_TranProceedNull returns False again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_TranProceedNull()
            ' After AcceptChanges the DBNull also becomes the original value, so a later
            ' RejectChanges no longer restores what was there before.
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranProceedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Acc_TranCapital is DBNull. Nothing here throws for a null cell, which
        ''' makes this the safe probe to call before reading the cell through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_TranCapitalNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranCapitalColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_TranCapital. If the column is marked ReadOnly and the row belongs to its
        ''' table, the indexer throws ReadOnlyException instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_TranCapitalNull()
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCapitalColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Acc_TranTI holds DBNull. A row created by NewRow, on a column whose
        ''' DefaultValue is left unset, starts as DBNull, so this returns True until a value is
        ''' assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_TranTINull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranTIColumn)
        End Function
        
        ''' <summary>
        ''' For a detached row the DBNull is stored without a null check. Any AllowDBNull rule on
        ''' Acc_TranTI is enforced only when the row is added to its table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_TranTINull()
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranTIColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null probe for Acc_TranGain. It uses the same cached column object as
        ''' SetAcc_TranGainNull, so the two always refer to the same cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_TranGainNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranGainColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_TranGain. Handlers of the table's ColumnChanging event see DBNull as the
        ''' proposed value and may cancel the change by throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_TranGainNull()
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranGainColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Acc_TranAmortAccre is DBNull in the default version. Inside an open edit, the
        ''' default version is the proposed one, so a DBNull just written by the setter is already
        ''' visible here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_TranAmortAccreNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranAmortAccreColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_TranAmortAccre through the same indexer path as ordinary value assignments,
        ''' so it takes part in BeginEdit, CancelEdit and EndEdit in the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_TranAmortAccreNull()
            ' If CancelEdit follows this write inside an edit, the proposed DBNull is discarded
            ' and the cell keeps its previous current value.
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranAmortAccreColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks Acc_TranPreAcq for DBNull. The result depends only on that one cell; other
        ''' columns of the row play no part.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_TranPreAcqNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranPreAcqColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_TranPreAcq. When the row's table is in a DataSet with EnforceConstraints on,
        ''' any constraint covering this column is checked against the new DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_TranPreAcqNull()
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranPreAcqColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Acc_TranExpenses holds DBNull for the row's current or proposed value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_TranExpensesNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranExpensesColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Acc_TranExpenses and leaves every other column of the row untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_TranExpensesNull()
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranExpensesColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for Acc_TranFXGnL, following the same pattern as the other Is...Null
        ''' functions of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_TranFXGnLNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranFXGnLColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_TranFXGnL. A row whose RowState was Added stays Added after this write, and a
        ''' Modified row stays Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_TranFXGnLNull()
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranFXGnLColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Acc_TranDbCust is DBNull. It is paired with IsAcc_TranCrCustNull below, which
        ''' probes the second column of that pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_TranDbCustNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranDbCustColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_TranDbCust only. Acc_TranCrCust is a separate column with its own setter and
        ''' is not changed here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_TranDbCustNull()
            Me(Me.tablefn_GetTrnAccGLCode.Acc_TranDbCustColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for Acc_TranCrCust through the cached column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_TranCrCustNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranCrCustColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Acc_TranCrCust. This is the last of the Set...Null writers for
        ''' fn_GetTrnAccGLCode rows here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        ''' Rows of fn_GetMstAccGLCode are built only from a DataRowBuilder, which the DataTable
        ''' row-creation path supplies. Being Friend, this constructor cannot be called from outside
        ''' the assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Runs first because the base constructor binds the row to its table, and Me.Table is
            ' needed on the next line.
            MyBase.New(rb)
            ' Caches the owning table as fn_GetMstAccGLCodeDataTable, and every property and null
            ' method below reads its column objects through this field. If the table is not of
            ' that type, CType throws InvalidCastException and the row is not created.
            Me.tablefn_GetMstAccGLCode = CType(Me.Table,fn_GetMstAccGLCodeDataTable)
        End Sub
        
        ''' <summary>
        ''' String view of qAssetAccType. Example: when the cell holds DBNull, IsqAssetAccTypeNull
        ''' returns True and this getter throws; after assigning a string s, the getter returns s.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Try 
                    ' CType on a DBNull cell raises InvalidCastException, and the Catch below
                    ' handles that case.
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.qAssetAccTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Wraps the cast failure in StrongTypingException with the original as inner
                    ' exception. The message names the column and table and blames DBNull for any
                    ' InvalidCastException from this cast.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                ' The indexer converts the assigned value to the column's DataType, and it raises
                ' ColumnChanging and ColumnChanged for an attached row.
                Me(Me.tablefn_GetMstAccGLCode.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets Acc_MstDrAmortAccre as a String. Check IsAcc_MstDrAmortAccreNull before
        ''' reading, because a DBNull cell makes the getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrAmortAccre() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAmortAccre' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing here and calling SetAcc_MstDrAmortAccreNull both go through the same
                ' indexer, so either one marks an Unchanged attached row as Modified.
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Credit counterpart of Acc_MstDrAmortAccre, held in its own column with its own null
        ''' check and null setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrAmortAccre() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAmortAccre' in table 'fn_GetMstAccGLCode' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets Acc_MstDrStockGain. A DBNull cell makes the getter throw
        ''' StrongTypingException rather than returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrStockGain() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrStockGainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrStockGain' in table 'fn_GetMstAccGLCode' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrStockGainColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets Acc_MstCrStockGain, which is independent of the Dr column above it.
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
        ''' Gets or sets Acc_MstDrUnFXGain. The getter follows the same try, cast and wrap pattern
        ''' as the other properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrUnFXGain() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrUnFXGainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrUnFXGain' in table 'fn_GetMstAccGLCode' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrUnFXGainColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets Acc_MstCrUnFXGain. Reading it is guarded by IsAcc_MstCrUnFXGainNull, the
        ''' last null check in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrUnFXGain() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrUnFXGainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrUnFXGain' in table 'fn_GetMstAccGLCode' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrUnFXGainColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets Acc_MstDrAccInt. The Fx-suffixed Acc_MstDrAccIntFx further down is a
        ''' different column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrAccInt() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAccInt' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets Acc_MstCrAccInt, with the same DBNull behaviour as its Dr counterpart.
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
        ''' Gets or sets Acc_MstDrDiminution. When the cell is DBNull, reading throws
        ''' StrongTypingException that carries the InvalidCastException inside it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrDiminution() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrDiminutionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrDiminution' in table 'fn_GetMstAccGLCode' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets Acc_MstCrDiminution.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrDiminution() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrDiminutionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrDiminution' in table 'fn_GetMstAccGLCode' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets Acc_MstDrAccIntFx, which is stored separately from Acc_MstDrAccInt, so
        ''' writing one never changes the other.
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
        ''' Gets or sets Acc_MstCrAccIntFx.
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
        ''' Gets or sets Acc_MstDrAmortAccreFX, a separate column from Acc_MstDrAmortAccre.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrAmortAccreFX() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAmortAccreFX' in table 'fn_GetMstAccGLCode' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets Acc_MstCrAmortAccreFX.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrAmortAccreFX() As String
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAmortAccreFX' in table 'fn_GetMstAccGLCode' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gets or sets Acc_MstDrWTHTax. A DBNull cell throws on read, so probe it with
        ''' DataRow.IsNull on the same column first.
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
        ''' Gets or sets Acc_MstCrWTHTax, the last String property of this row.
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
        ''' Returns True when qAssetAccType is DBNull, and it never throws for a null cell. Call it
        ''' before reading the qAssetAccType property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetAccTypeNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.qAssetAccTypeColumn)
        End Function
        
        ''' <summary>
        ''' Clears qAssetAccType. Afterwards IsqAssetAccTypeNull returns True and the qAssetAccType
        ''' getter throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetAccTypeNull()
            Me(Me.tablefn_GetMstAccGLCode.qAssetAccTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the Acc_MstDrAmortAccre getter: it returns True exactly in the case where that
        ''' getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrAmortAccreNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_MstDrAmortAccre. RejectChanges on an Unchanged-then-cleared row brings back
        ''' the earlier string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrAmortAccreNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the Acc_MstCrAmortAccre getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrAmortAccreNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_MstCrAmortAccre and leaves the Dr column as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrAmortAccreNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the Acc_MstDrStockGain getter. It checks the default version, so inside an
        ''' edit it sees the proposed value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrStockGainNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrStockGainColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_MstDrStockGain. The column must allow DBNull for this to succeed on a row
        ''' already in its table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrStockGainNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrStockGainColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the Acc_MstCrStockGain getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrStockGainNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrStockGainColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_MstCrStockGain through the cached column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrStockGainNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrStockGainColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the Acc_MstDrUnFXGain getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrUnFXGainNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrUnFXGainColumn)
        End Function
        
        ''' <summary>
        ''' Clears Acc_MstDrUnFXGain. The column events fire with DBNull as the proposed value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrUnFXGainNull()
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrUnFXGainColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the Acc_MstCrUnFXGain getter. It returns True exactly when reading
        ''' Acc_MstCrUnFXGain would throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrUnFXGainNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrUnFXGainColumn)
        End Function
        
    End Class
    
End Class
End Namespace
