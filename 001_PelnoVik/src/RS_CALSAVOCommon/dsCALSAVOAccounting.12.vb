' Gives typed access to cells of two function-result tables in the accounting DataSet,
' fn_GetTrnAccGLCode and fn_GetMstAccGLCode. Each member reaches its cell through the row's typed
' table reference, which hands out one DataColumn object per column, so no lookup here goes by
' column name or ordinal. Nulls follow one pattern: an IsXNull function tests a cell for DBNull
' and a SetXNull sub stores DBNull. For fn_GetMstAccGLCode, a String property also reads or writes
' the value itself. Callers should test IsXNull before reading a property, because the getters
' turn a DBNull cell into a StrongTypingException rather than returning Nothing.
Namespace RS_CALSAVOCommon
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class fn_GetTrnAccGLCodeRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Row class for fn_GetTrnAccGLCode; the members here only test or clear nulls, one
            ''' pair per column, each fetching its DataColumn through the tablefn_GetTrnAccGLCode
            ''' reference. DebuggerNonUserCode makes the debugger step over these members under Just
            ''' My Code, and GeneratedCode marks them as typed DataSet generator output. The column
            ''' cleared here is spelled qAssestAccType, while the matching column in
            ''' fn_GetMstAccGLCode is qAssetAccType, so code moving values between the two tables
            ''' must use each spelling as it stands.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAssestAccTypeNull()
                ' Convert.DBNull is DBNull.Value, so this stores a database null through the
                ' normal row indexer. The table's ColumnChanging and ColumnChanged events fire,
                ' and an Unchanged row becomes Modified. A column whose AllowDBNull is False
                ' rejects the write with NoNullAllowedException.
                Me(Me.tablefn_GetTrnAccGLCode.qAssestAccTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Pairs with SetAcc_TranSCControlNull below; returns True only while the cell holds
            ''' DBNull, so it is the check to make before any typed read of Acc_TranSCControl.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranSCControlNull() As Boolean
                ' Only DBNull counts as null for DataRow.IsNull; any stored value, however blank
                ' it looks, makes this return False.
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranSCControlColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranSCControlNull()
                ' After this call IsAcc_TranSCControlNull returns True until a value is written
                ' again; for a row that was Unchanged before, RejectChanges brings back the value
                ' it held when changes were last accepted.
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCControlColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: a row filled with Acc_TranSCNetProceed as DBNull gives True here; once a
            ''' value is written to that column, the same call gives False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranSCNetProceedNull() As Boolean
                ' IsNull reads the row's default version, so inside a BeginEdit block it tests the
                ' proposed value rather than the committed one.
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranSCNetProceedColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranSCNetProceedNull()
                ' Calling AcceptChanges after this makes the null the committed value, and
                ' RowState goes back to Unchanged.
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCNetProceedColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Each column is tested on its own; a True here says nothing about the neighbouring
            ''' Acc_TranSCNetProceed or Acc_TranCapital cells.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranProceedNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranProceedColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranProceedNull()
                ' Changes only the Acc_TranProceed cell; every other column of the row keeps its
                ' value, and DataViews over the table see the change at once.
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranProceedColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Same DBNull test, applied to Acc_TranCapital.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranCapitalNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranCapitalColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranCapitalNull()
                ' Several SetXNull calls in a row each raise their own column events; wrapping
                ' them in BeginEdit and EndEdit defers constraint checks until EndEdit, so the row
                ' is validated once with all cells cleared.
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCapitalColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranTINull() As Boolean
                ' Returns False as soon as Acc_TranTI holds any value of its column type.
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranTIColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranTINull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranTIColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for Acc_TranGain, independent of the other Acc_Tran columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranGainNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranGainColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranGainNull()
                ' Clearing Acc_TranGain leaves the row in the table and in its current position;
                ' only the cell's content changes.
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranGainColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranAmortAccreNull() As Boolean
                ' True for a cell loaded as null and for one cleared by SetAcc_TranAmortAccreNull
                ' alike; the row does not record which of the two happened.
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranAmortAccreColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranAmortAccreNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranAmortAccreColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranPreAcqNull() As Boolean
                ' Tests Acc_TranPreAcq for DBNull the same way as the columns above.
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranPreAcqColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranPreAcqNull()
                ' A null stored here is sent back as a null by any adapter that saves the row,
                ' since the row keeps DBNull and not an empty value.
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranPreAcqColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranExpensesNull() As Boolean
                ' Null test for Acc_TranExpenses.
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranExpensesColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranExpensesNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranExpensesColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranFXGnLNull() As Boolean
                ' Acc_TranFXGnL is used as it stands; the check is the same DBNull test as for the
                ' other columns.
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranFXGnLColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranFXGnLNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranFXGnLColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranDbCustNull() As Boolean
                ' IsAcc_TranDbCustNull and IsAcc_TranCrCustNull below test two separate cells; a
                ' caller needing both must check each, since one being filled says nothing about
                ' the other.
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranDbCustColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranDbCustNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranDbCustColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranCrCustNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranCrCustColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranCrCustNull()
                ' Last null setter of this row class; as with the others, calling it twice is
                ' harmless, the second call stores DBNull again over DBNull.
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCrCustColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class fn_GetMstAccGLCodeRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend constructor taking a DataRowBuilder: outside code cannot create this row with
            ''' New. Rows come from the table, through NewRow or while it is filled, which supplies
            ''' the builder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' MyBase.New attaches the row to its table; Me.Table is set only after this call,
                ' so the cast on the next line must come after it.
                MyBase.New(rb)
                ' Caches the typed table once so every property and null helper below reaches its
                ' DataColumn without casting again; CType throws InvalidCastException if the row's
                ' table is of another type.
                Me.tablefn_GetMstAccGLCode = CType(Me.Table,fn_GetMstAccGLCodeDataTable)
            End Sub
            
            ''' <summary>
            ''' String view of qAssetAccType: a cell holding a string returns that string, while a
            ''' DBNull cell throws instead of giving Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    ' The Try exists only to translate the cast failure: reading a DBNull cell
                    ' hands DBNull.Value to CType, which cannot turn it into a String.
                    Try 
                        ' The indexer returns Object; CType succeeds for a stored String and fails
                        ' with InvalidCastException for DBNull.Value.
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.qAssetAccTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Rethrows as StrongTypingException with the InvalidCastException kept as
                        ' the inner exception; the message names column and table and takes the
                        ' failed cast to mean DBNull.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes through the same indexer as the null helpers, so column rules such as
                    ' ReadOnly, AllowDBNull and MaxLength are checked here and throw on violation.
                    Me(Me.tablefn_GetMstAccGLCode.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' From here the columns come in Dr and Cr pairs with matching suffixes; each side of a
            ''' pair is its own cell with its own property and null helpers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrAmortAccre() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message is one constant joined across two lines with & _; the break
                        ' falls inside the word DBNull, but the joined text is whole.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAmortAccre' in table 'fn_GetMstAccGLCode' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrAmortAccre() As String
                Get
                    Try 
                        ' Same read pattern as the Dr side above, against the Acc_MstCrAmortAccre
                        ' column.
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAmortAccre' in table 'fn_GetMstAccGLCode' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrStockGain() As String
                Get
                    Try 
                        ' Acc_MstDrStockGain is read with no default value, so a null cell always
                        ' ends in StrongTypingException.
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrStockGainColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrStockGain' in table 'fn_GetMstAccGLCode' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrStockGainColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrStockGain() As String
                Get
                    Try 
                        ' Reads Acc_MstCrStockGain; a null here does not affect reads of
                        ' Acc_MstDrStockGain.
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrStockGainColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrStockGain' in table 'fn_GetMstAccGLCode' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrStockGainColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The only way this getter throws is a cell value that does not cast to String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrUnFXGain() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrUnFXGainColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrUnFXGain' in table 'fn_GetMstAccGLCode' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrUnFXGainColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrUnFXGain() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrUnFXGainColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrUnFXGain' in table 'fn_GetMstAccGLCode' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrUnFXGainColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrAccInt() As String
                Get
                    Try 
                        ' Acc_MstDrAccInt reads like the other getters; test IsAcc_MstDrAccIntNull
                        ' first when the cell may be null.
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAccInt' in table 'fn_GetMstAccGLCode' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrAccInt() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAccInt' in table 'fn_GetMstAccGLCode' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrDiminution() As String
                Get
                    Try 
                        ' Reads Acc_MstDrDiminution; the cached table reference supplies the
                        ' column, so this works the same whatever position the column holds in the
                        ' table.
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrDiminutionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrDiminution' in table 'fn_GetMstAccGLCode' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrDiminutionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrDiminution() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrDiminutionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrDiminution' in table 'fn_GetMstAccGLCode' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrDiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Fx-suffixed pairs are separate columns from the plain AccInt and AmortAccre
            ''' pairs; reading one neither reads nor falls back to the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrAccIntFx() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntFxColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAccIntFx' in table 'fn_GetMstAccGLCode' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntFxColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrAccIntFx() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntFxColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAccIntFx' in table 'fn_GetMstAccGLCode' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntFxColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrAmortAccreFX() As String
                Get
                    Try 
                        ' Same cast and rethrow pattern, for Acc_MstDrAmortAccreFX.
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAmortAccreFX' in table 'fn_GetMstAccGLCode' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrAmortAccreFX() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAmortAccreFX' in table 'fn_GetMstAccGLCode' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Last Dr and Cr pair with a property; like the others, the getter has no fallback, so
            ''' a null cell throws rather than returning an empty string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrWTHTax() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrWTHTaxColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrWTHTax' in table 'fn_GetMstAccGLCode' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing through this setter is not the same call as
                    ' SetAcc_MstDrWTHTaxNull; use the null helper to store DBNull explicitly.
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrWTHTaxColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrWTHTax() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrWTHTaxColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrWTHTax' in table 'fn_GetMstAccGLCode' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrWTHTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Null helpers for the properties above start here; call IsqAssetAccTypeNull before
            ''' reading qAssetAccType, since that getter throws StrongTypingException on DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAssetAccTypeNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.qAssetAccTypeColumn)
            End Function
            
            ''' <summary>
            ''' Example: after SetqAssetAccTypeNull, IsqAssetAccTypeNull gives True and reading
            ''' qAssetAccType throws StrongTypingException; assigning a string through the property
            ''' makes both calls work normally again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAssetAccTypeNull()
                Me(Me.tablefn_GetMstAccGLCode.qAssetAccTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_MstDrAmortAccreNull() As Boolean
                ' Guards the Acc_MstDrAmortAccre getter, which throws on a null cell.
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_MstDrAmortAccreNull()
                ' Clears Acc_MstDrAmortAccre only; its Cr partner keeps whatever it holds.
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_MstCrAmortAccreNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_MstCrAmortAccreNull()
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_MstDrStockGainNull() As Boolean
                ' Test before reading Acc_MstDrStockGain; True means the property would throw.
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrStockGainColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_MstDrStockGainNull()
                ' Stores DBNull in Acc_MstDrStockGain, raising the same column events and RowState
                ' change as any write.
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrStockGainColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_MstCrStockGainNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrStockGainColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_MstCrStockGainNull()
                ' After this, Acc_MstCrStockGain throws on read until a string is assigned to it
                ' again.
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrStockGainColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_MstDrUnFXGainNull() As Boolean
                ' Guards the Acc_MstDrUnFXGain getter.
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrUnFXGainColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_MstDrUnFXGainNull()
                ' Clears the Dr side of the UnFXGain pair; IsAcc_MstDrUnFXGainNull then returns
                ' True.
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrUnFXGainColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_MstCrUnFXGainNull() As Boolean
                ' Tests the Cr side of the UnFXGain pair, independently of IsAcc_MstDrUnFXGainNull
                ' just above.
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrUnFXGainColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
