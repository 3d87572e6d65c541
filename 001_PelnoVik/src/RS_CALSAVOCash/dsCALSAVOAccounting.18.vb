' Strongly typed DataRow classes for ledger-code lookup tables, each exposing String properties
' and IsXxxNull/SetXxxNull pairs over the row's columns. Each row's constructor caches its owning
' typed table, and every accessor reaches its column through that cached table, so columns are
' addressed by DataColumn object rather than by name lookup. Property getters convert the stored
' value to String and turn a DBNull into a StrongTypingException, so callers should test IsXxxNull
' before reading a column that may be empty. SetXxxNull writes DBNull through the row indexer,
' after which the matching IsXxxNull returns True until a new value is assigned.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System.Data
Namespace RS_CALSAVOCash
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet

    Partial Public Class fn_GetMstAccGLCodeRow
        Inherits DataRow

        ''' <summary>
        ''' DebuggerNonUserCodeAttribute makes the debugger step over this member under Just My
        ''' Code, so a breakpoint here is usually more useful than stepping in from a caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_MstCrUnFXGainNull()
            ' Convert.DBNull is the DBNull.Value singleton, so this stores the same marker that
            ' IsNull checks for. If the column has AllowDBNull set to False, this assignment
            ' throws NoNullAllowedException instead of clearing the value.
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrUnFXGainColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_MstDrAccIntNull() As Boolean
            ' DataRow.IsNull reads the row's current value for the column and returns True only
            ' for DBNull; an empty string "" stored in the column returns False.
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_MstDrAccIntNull()
            ' Clearing through the indexer raises the table's ColumnChanging and ColumnChanged
            ' events like any other assignment, so handlers see a DBNull proposed value.
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_MstCrAccIntNull() As Boolean
            ' Pairs with SetAcc_MstCrAccIntNull below: after that call this returns True, and it
            ' returns False again as soon as any non-DBNull value is written to the column.
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_MstCrAccIntNull()
            ' For a row that was Unchanged, this write moves its RowState to Modified, so clearing
            ' a column counts as a change when the table is later saved or when GetChanges is
            ' called.
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_MstDrDiminutionNull() As Boolean
            ' Checks the debit diminution column; the credit diminution column is tested
            ' separately below, so a row can have one side empty and the other set.
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrDiminutionColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_MstDrDiminutionNull()
            ' Inside a BeginEdit/EndEdit block the DBNull is held as the proposed value and can be
            ' undone with CancelEdit; outside one it is committed immediately.
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrDiminutionColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_MstCrDiminutionNull() As Boolean
            ' Returns True, for example, after SetAcc_MstCrDiminutionNull has run or when the
            ' loaded source supplied no value for this column.
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrDiminutionColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_MstCrDiminutionNull()
            ' Clears only the credit diminution column; the debit diminution column is left
            ' untouched.
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrDiminutionColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_MstDrAccIntFxNull() As Boolean
            ' Guard to call before reading the debit FX accrued-interest column, since a typed
            ' read of a DBNull cell fails rather than returning Nothing.
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntFxColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_MstDrAccIntFxNull()
            ' The column object comes from the cached typed table, so no name lookup happens on
            ' each call.
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntFxColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_MstCrAccIntFxNull() As Boolean
            ' Same null test as the debit FX column above, but against the credit column; the two
            ' are independent.
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntFxColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_MstCrAccIntFxNull()
            ' Writes DBNull to the credit FX accrued-interest column; any row-level column
            ' constraint still applies to this write.
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntFxColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_MstDrAmortAccreFXNull() As Boolean
            ' Both the Dr and Cr amortisation/accretion FX columns have their own test; a caller
            ' that needs both must check both.
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_MstDrAmortAccreFXNull()
            ' After this call, IsAcc_MstDrAmortAccreFXNull on the same row returns True.
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_MstCrAmortAccreFXNull() As Boolean
            ' Reads the current row version, so a value changed but not yet accepted is what gets
            ' tested, not the originally loaded one.
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_MstCrAmortAccreFXNull()
            ' Clears the credit amortisation/accretion FX column; as with every Set...Null here,
            ' no type conversion is involved because DBNull is stored directly.
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_MstDrWTHTaxNull() As Boolean
            ' Null test for the debit withholding-tax column; the credit counterpart follows.
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrWTHTaxColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_MstDrWTHTaxNull()
            ' Writes DBNull to the debit withholding-tax column through the same indexer that the
            ' typed setters use.
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrWTHTaxColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_MstCrWTHTaxNull() As Boolean
            ' Returns True when the credit withholding-tax column holds DBNull; a blank string is
            ' a value and gives False.
            Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrWTHTaxColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_MstCrWTHTaxNull()
            ' Last of the Set...Null helpers for this row type; each one touches exactly one
            ' column.
            Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrWTHTaxColumn) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fn_GetSettAccGLCodeRow
        Inherits DataRow

        ''' <summary>
        ''' Cached typed table, assigned once in the constructor and used by every accessor below to
        ''' find its DataColumn; every property and null helper depends on it being set before use.
        ''' </summary>
        Private tablefn_GetSettAccGLCode As fn_GetSettAccGLCodeDataTable

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor must run first because it attaches the row to its table, which
            ' is what makes Me.Table available on the next line.
            MyBase.New(rb)
            ' The cast succeeds only when the builder belongs to an fn_GetSettAccGLCodeDataTable;
            ' a row built for another table type would throw InvalidCastException here. Friend
            ' scope keeps construction within this assembly, where rows are created through the
            ' table's builder.
            Me.tablefn_GetSettAccGLCode = CType(Me.Table, fn_GetSettAccGLCodeDataTable)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property qAssetAccType() As String
            Get
                ' Converts the stored Object to String; a stored "FA" comes back as "FA", while a
                ' DBNull cell raises InvalidCastException inside this Try.
                Try
                    Return CType(Me(Me.tablefn_GetSettAccGLCode.qAssetAccTypeColumn), String)
                Catch e As InvalidCastException
                    ' Only InvalidCastException is translated; the original is kept as the inner
                    ' exception so the underlying conversion failure stays visible, and any other
                    ' exception passes through unchanged.
                    Throw New StrongTypingException("The value for column 'qAssetAccType' in table 'fn_GetSettAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Assignment goes through the DataRow indexer, so column constraints such as
                ' ReadOnly or MaxLength apply and the row's RowState and change events update as
                ' with any edit.
                Me(Me.tablefn_GetSettAccGLCode.qAssetAccTypeColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Acc_SettBankGL() As String
            Get
                Try
                    ' Reading this property on a row where IsAcc_SettBankGLNull returns True
                    ' always ends in the StrongTypingException below rather than returning
                    ' Nothing.
                    Return CType(Me(Me.tablefn_GetSettAccGLCode.Acc_SettBankGLColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_SettBankGL' in table 'fn_GetSettAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Assigning a new code replaces the current value; the original value remains
                ' available through the row's Original version until AcceptChanges is called.
                Me(Me.tablefn_GetSettAccGLCode.Acc_SettBankGLColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Acc_SettFXGainsGL() As String
            Get
                Try
                    ' Example: a cell holding "7200" returns "7200"; a DBNull cell is caught as
                    ' InvalidCastException and rethrown with the column and table named in the
                    ' message.
                    Return CType(Me(Me.tablefn_GetSettAccGLCode.Acc_SettFXGainsGLColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_SettFXGainsGL' in table 'fn_GetSettAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes to the FX-gains column only; to clear it use SetAcc_SettFXGainsGLNull
                ' rather than relying on this setter.
                Me(Me.tablefn_GetSettAccGLCode.Acc_SettFXGainsGLColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Acc_SettGL() As String
            Get
                Try
                    ' Same read pattern as the other properties: convert, and translate a failed
                    ' DBNull conversion into StrongTypingException.
                    Return CType(Me(Me.tablefn_GetSettAccGLCode.Acc_SettGLColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_SettGL' in table 'fn_GetSettAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Because the indexer is used, a ColumnChanging handler on the table can inspect
                ' or reject this value before it is stored.
                Me(Me.tablefn_GetSettAccGLCode.Acc_SettGLColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Acc_SettCostGL() As String
            Get
                Try
                    ' Callers that tolerate a missing cost code should test IsAcc_SettCostGLNull
                    ' first instead of catching the exception from this getter.
                    Return CType(Me(Me.tablefn_GetSettAccGLCode.Acc_SettCostGLColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_SettCostGL' in table 'fn_GetSettAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the given string as the cost ledger code; the row is marked Modified if
                ' it was Unchanged.
                Me(Me.tablefn_GetSettAccGLCode.Acc_SettCostGLColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsqAssetAccTypeNull() As Boolean
            ' Returns True when the qAssetAccType cell holds DBNull, which is exactly when the
            ' qAssetAccType getter would throw.
            Return Me.IsNull(Me.tablefn_GetSettAccGLCode.qAssetAccTypeColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetqAssetAccTypeNull()
            ' Clears qAssetAccType; afterwards reading the property throws until a new value is
            ' set.
            Me(Me.tablefn_GetSettAccGLCode.qAssetAccTypeColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_SettBankGLNull() As Boolean
            ' Test used to avoid the StrongTypingException from the Acc_SettBankGL getter.
            Return Me.IsNull(Me.tablefn_GetSettAccGLCode.Acc_SettBankGLColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_SettBankGLNull()
            ' Writes DBNull to the bank ledger column; NoNullAllowedException results if that
            ' column disallows nulls.
            Me(Me.tablefn_GetSettAccGLCode.Acc_SettBankGLColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_SettFXGainsGLNull() As Boolean
            ' Checks the FX-gains column, independent of the other settlement columns.
            Return Me.IsNull(Me.tablefn_GetSettAccGLCode.Acc_SettFXGainsGLColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_SettFXGainsGLNull()
            ' After this call IsAcc_SettFXGainsGLNull returns True and the property getter throws.
            Me(Me.tablefn_GetSettAccGLCode.Acc_SettFXGainsGLColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_SettGLNull() As Boolean
            ' True only for DBNull in the settlement ledger column.
            Return Me.IsNull(Me.tablefn_GetSettAccGLCode.Acc_SettGLColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_SettGLNull()
            ' Clears the settlement ledger column through the indexer, raising the usual
            ' column-change events.
            Me(Me.tablefn_GetSettAccGLCode.Acc_SettGLColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAcc_SettCostGLNull() As Boolean
            ' Null test for the cost ledger column, matching the Acc_SettCostGL property above.
            Return Me.IsNull(Me.tablefn_GetSettAccGLCode.Acc_SettCostGLColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAcc_SettCostGLNull()
            ' Clears the cost ledger column; as elsewhere, the write lands in the current version
            ' and is undone by RejectChanges before AcceptChanges.
            Me(Me.tablefn_GetSettAccGLCode.Acc_SettCostGLColumn) = System.Convert.DBNull
        End Sub
    End Class

    Partial Public Class sp_GetMstAccGLCodeRow
        Inherits DataRow

        ''' <summary>
        ''' Typed table reference used by every accessor of this row type; it is set in the
        ''' constructor and not reassigned within this class.
        ''' </summary>
        Private tablesp_GetMstAccGLCode As sp_GetMstAccGLCodeDataTable

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast requires that this row's table is an sp_GetMstAccGLCodeDataTable; otherwise
            ' construction fails with InvalidCastException before any accessor can run.
            Me.tablesp_GetMstAccGLCode = CType(Me.Table, sp_GetMstAccGLCodeDataTable)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property qAssetAccType() As String
            Get
                Try
                    ' Returns the asset account type as a String, or throws StrongTypingException
                    ' when the cell is DBNull.
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.qAssetAccTypeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qAssetAccType' in table 'sp_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Setter for the asset account type column; writes pass through the DataRow
                ' indexer and its constraint checks.
                Me(Me.tablesp_GetMstAccGLCode.qAssetAccTypeColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Acc_MstDrAmortAccre() As String
            Get
                Try
                    ' Debit amortisation/accretion code read; the credit counterpart is a separate
                    ' column with its own property below.
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAmortAccreColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_MstDrAmortAccre' in table 'sp_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writing the debit code leaves the credit code unchanged; both must be set when a
                ' row needs both sides.
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAmortAccreColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Acc_MstCrAmortAccre() As String
            Get
                Try
                    ' Conversion failure on a DBNull cell is reported with this column and table
                    ' named in the exception message.
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAmortAccreColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_MstCrAmortAccre' in table 'sp_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the credit amortisation/accretion code.
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAmortAccreColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Acc_MstDrStockGain() As String
            Get
                Try
                    ' Debit stock-gain code; a DBNull cell results in StrongTypingException, not
                    ' an empty string.
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrStockGainColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_MstDrStockGain' in table 'sp_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Assigning here updates only the debit stock-gain column.
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrStockGainColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Acc_MstCrStockGain() As String
            Get
                Try
                    ' Credit stock-gain code, read through the same convert-or-throw pattern.
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrStockGainColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_MstCrStockGain' in table 'sp_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the credit stock-gain code; the row becomes Modified if it was Unchanged.
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrStockGainColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Acc_MstDrUnFXGain() As String
            Get
                Try
                    ' Debit unrealised FX gain code; the table exposes matching Dr/Cr pairs for
                    ' each posting type.
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrUnFXGainColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_MstDrUnFXGain' in table 'sp_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes the debit unrealised FX gain code.
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrUnFXGainColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Acc_MstCrUnFXGain() As String
            Get
                Try
                    ' Credit unrealised FX gain code; a DBNull cell makes this getter throw.
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrUnFXGainColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_MstCrUnFXGain' in table 'sp_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes the credit unrealised FX gain code.
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrUnFXGainColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Acc_MstDrAccInt() As String
            Get
                Try
                    ' Debit accrued-interest code read from the cached table's column.
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAccIntColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_MstDrAccInt' in table 'sp_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the debit accrued-interest code.
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAccIntColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Acc_MstCrAccInt() As String
            Get
                Try
                    ' Credit accrued-interest code; same DBNull handling as the debit column.
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAccIntColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_MstCrAccInt' in table 'sp_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the credit accrued-interest code.
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAccIntColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Acc_MstDrDiminution() As String
            Get
                Try
                    ' Debit diminution code; a DBNull cell ends in StrongTypingException.
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrDiminutionColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_MstDrDiminution' in table 'sp_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes the debit diminution code through the indexer.
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrDiminutionColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Acc_MstCrDiminution() As String
            Get
                Try
                    ' Credit diminution code read.
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrDiminutionColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_MstCrDiminution' in table 'sp_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the credit diminution code.
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrDiminutionColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Acc_MstDrAccIntFx() As String
            Get
                Try
                    ' Debit FX accrued-interest code; separate from the non-FX accrued-interest
                    ' column above.
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAccIntFxColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_MstDrAccIntFx' in table 'sp_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes the debit FX accrued-interest code.
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAccIntFxColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Acc_MstCrAccIntFx() As String
            Get
                Try
                    ' Credit FX accrued-interest code; a DBNull cell makes this getter throw.
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAccIntFxColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acc_MstCrAccIntFx' in table 'sp_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the credit FX accrued-interest code.
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAccIntFxColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Acc_MstDrAmortAccreFX() As String
            Get
                Try
                    ' Debit amortisation/accretion FX code, separate from the non-FX
                    ' Acc_MstDrAmortAccre column.
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn), String)
                Catch e As InvalidCastException
                    ' The two string pieces join into one message ending in "is DBNull.",
                    ' identical in form to the other properties' messages.
                    Throw New StrongTypingException("The value for column 'Acc_MstDrAmortAccreFX' in table 'sp_GetMstAccGLCode' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes the debit amortisation/accretion FX code; constraint checks and change
                ' tracking apply as with every setter here.
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn) = value
            End Set
        End Property
    End Class

End Class
End Namespace
