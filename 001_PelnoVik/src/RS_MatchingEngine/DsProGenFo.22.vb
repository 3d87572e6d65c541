' Strongly typed accessors for rows of three tables in the DsProGenFo data set: each column is a
' .NET property that reads and writes the row's cell through the DataRow indexer, located by a
' column object on the row's typed table. Rows reach that table through a typed-table field, which
' the visible constructors assign once from the DataRowBuilder. Getters wrapped in Try turn the
' InvalidCastException raised by converting a DBNull cell into a StrongTypingException that names
' the column and table; getters without the wrapper let the InvalidCastException escape unchanged.
' For a column that can hold DBNull, callers test the matching IsXNull function before reading,
' and call SetXNull to store DBNull, because the typed setter cannot express it.
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenFo
        Inherits System.Data.DataSet
        
        Partial Public Class SELDALIX_MstClntPrd2Row
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Integer view of the auto_deduct cell. The getter and Isauto_deductNull further down
            ''' both use the same column object, so a maintainer who renames the column must keep
            ''' the two in step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property auto_deduct() As Integer
                Get
                    Try 
                        ' The indexer returns Object, and CType converts it to Integer. A cell
                        ' holding 1 returns 1, but a cell holding DBNull cannot become an Integer
                        ' and raises InvalidCastException, which the Catch below handles.
                        Return CType(Me(Me.tableSELDALIX_MstClntPrd2.auto_deductColumn),Integer)
                    Catch e As System.InvalidCastException
                        ' The original cast exception is passed as the inner exception, so its
                        ' detail is still reachable. The message names DBNull whatever actually
                        ' made the cast fail.
                        Throw New System.Data.StrongTypingException("The value for column 'auto_deduct' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning through the indexer makes DataRow check the value against the
                    ' column's DataType and raise the table's column-changing and column-changed
                    ' events. The row state moves from Unchanged to Modified, or the value becomes
                    ' the proposed version if BeginEdit is active.
                    Me(Me.tableSELDALIX_MstClntPrd2.auto_deductColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Exposed as String, so any formatting or parsing of the stored text is left to the
            ''' caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property date_close() As String
                Get
                    Try 
                        ' A DBNull cell fails this String conversion with InvalidCastException
                        ' rather than returning Nothing or an empty string. Check Isdate_closeNull
                        ' first when the value may be absent.
                        Return CType(Me(Me.tableSELDALIX_MstClntPrd2.date_closeColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'date_close' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The string is stored as given; the row does no trimming or date validation.
                    Me(Me.tableSELDALIX_MstClntPrd2.date_closeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer accessor. Reading it on a row where IsisBondNull returns True throws
            ''' StrongTypingException instead of returning 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property isBond() As Integer
                Get
                    Try 
                        ' Same conversion as auto_deduct: a stored 0 returns 0, and DBNull goes to
                        ' the Catch.
                        Return CType(Me(Me.tableSELDALIX_MstClntPrd2.isBondColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'isBond' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting a value here replaces any DBNull that SetisBondNull stored earlier,
                    ' and after that IsisBondNull returns False.
                    Me(Me.tableSELDALIX_MstClntPrd2.isBondColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer accessor guarded like isBond. Its null state is tested by IsisStructuredNull
            ''' and cleared by SetisStructuredNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property isStructured() As Integer
                Get
                    Try 
                        ' Converts the boxed cell value to Integer. A DBNull cell raises
                        ' InvalidCastException, handled below.
                        Return CType(Me(Me.tableSELDALIX_MstClntPrd2.isStructuredColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'isStructured' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assignment goes through DataRow, so a row detached or deleted from its table
                    ' throws here as DataRow does for any indexer write.
                    Me(Me.tableSELDALIX_MstClntPrd2.isStructuredColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor with the same DBNull guard as the other Try-wrapped getters in this
            ''' class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property custody_no() As String
                Get
                    Try 
                        ' Returns the stored text unchanged. DBNull does not convert to String and
                        ' is caught below.
                        Return CType(Me(Me.tableSELDALIX_MstClntPrd2.custody_noColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'custody_no' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Storing a String here is checked against the column's MaxLength, if one is
                    ' set, by DataRow itself.
                    Me(Me.tableSELDALIX_MstClntPrd2.custody_noColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DataRow.IsNull returns True only when the cell holds DBNull. An empty string or 0
            ''' counts as a value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isacct_noNull() As Boolean
                ' Uses the column object rather than a name lookup, so the check does not repeat a
                ' string search over the columns.
                Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.acct_noColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in acct_no. If the column disallows nulls, DataRow rejects this with
            ''' NoNullAllowedException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setacct_noNull()
                ' System.Convert.DBNull is the same singleton as DBNull.Value, so IsNull
                ' recognises it afterwards.
                Me(Me.tableSELDALIX_MstClntPrd2.acct_noColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when prod_code holds DBNull. Callers test this before reading the column
            ''' through its typed accessor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isprod_codeNull() As Boolean
                ' Reads the current version of the cell, so a value proposed inside BeginEdit
                ' counts once it has been set.
                Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.prod_codeColumn)
            End Function
            
            ''' <summary>
            ''' Clears prod_code to DBNull, marking the row Modified if it was Unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setprod_codeNull()
                ' Raises the same column-change events as any other assignment through the
                ' indexer.
                Me(Me.tableSELDALIX_MstClntPrd2.prod_codeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This check belongs to the client-product row. The joint-account row has its own
            ''' method of the same name that reads a different table's column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isclient_codeNull() As Boolean
                ' Returns True only for DBNull in client_code.
                Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.client_codeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in client_code, subject to the column's AllowDBNull setting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setclient_codeNull()
                ' After this, Isclient_codeNull on the same row returns True until a value is
                ' assigned again.
                Me(Me.tableSELDALIX_MstClntPrd2.client_codeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for branch. It follows the same pattern as the other IsXNull functions in
            ''' this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsbranchNull() As Boolean
                ' Delegates to DataRow.IsNull with the branch column object.
                Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.branchColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in branch.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetbranchNull()
                ' A rejected assignment, for example on a non-nullable column, leaves the previous
                ' value in place.
                Me(Me.tableSELDALIX_MstClntPrd2.branchColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for BFECode.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBFECodeNull() As Boolean
                ' Uses the typed table's BFECode column, so the check follows the column object
                ' rather than its name text.
                Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.BFECodeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in BFECode.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBFECodeNull()
                ' Assigning DBNull is the only way these helpers clear a cell; a typed setter
                ' would need a value of the column's type.
                Me(Me.tableSELDALIX_MstClntPrd2.BFECodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for BFESubCode, independent of BFECode: either can be DBNull while the
            ''' other holds a value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBFESubCodeNull() As Boolean
                ' Returns True only when the BFESubCode cell holds DBNull.
                Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.BFESubCodeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in BFESubCode without touching BFECode.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBFESubCodeNull()
                ' Fires the table's column-change events for BFESubCode only.
                Me(Me.tableSELDALIX_MstClntPrd2.BFESubCodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for date_open.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isdate_openNull() As Boolean
                ' An empty string stored in date_open is a value, so this returns False for it.
                Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.date_openColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in date_open.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setdate_openNull()
                ' Marks the row Modified if it was Unchanged, so a later adapter update would send
                ' the null.
                Me(Me.tableSELDALIX_MstClntPrd2.date_openColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for wrap_code.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Iswrap_codeNull() As Boolean
                ' Returns True only when wrap_code holds DBNull.
                Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.wrap_codeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in wrap_code.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setwrap_codeNull()
                ' Subject to the column's AllowDBNull setting, as with every SetXNull here.
                Me(Me.tableSELDALIX_MstClntPrd2.wrap_codeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for e_bank.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Ise_bankNull() As Boolean
                ' Checks e_bank alone; e_bank_acc has its own pair below.
                Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.e_bankColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in e_bank.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Sete_bankNull()
                ' Does not clear e_bank_acc; each null helper touches exactly one column.
                Me(Me.tableSELDALIX_MstClntPrd2.e_bankColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for e_bank_acc.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Ise_bank_accNull() As Boolean
                ' Returns True only for DBNull in e_bank_acc.
                Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.e_bank_accColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in e_bank_acc.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Sete_bank_accNull()
                ' Raises column-change events for e_bank_acc only.
                Me(Me.tableSELDALIX_MstClntPrd2.e_bank_accColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for OP_ip.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsOP_ipNull() As Boolean
                ' Returns True only when OP_ip holds DBNull.
                Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.OP_ipColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in OP_ip.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetOP_ipNull()
                ' Goes through the indexer like every other write, so the row's state and events
                ' update the same way.
                Me(Me.tableSELDALIX_MstClntPrd2.OP_ipColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for client_name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isclient_nameNull() As Boolean
                ' Returns True only for DBNull; a blank name still counts as present.
                Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.client_nameColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in client_name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setclient_nameNull()
                ' Rejected with NoNullAllowedException if client_name disallows nulls.
                Me(Me.tableSELDALIX_MstClntPrd2.client_nameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for currency.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IscurrencyNull() As Boolean
                ' Returns True only when currency holds DBNull.
                Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.currencyColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in currency.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetcurrencyNull()
                ' Leaves the other columns of the row unchanged.
                Me(Me.tableSELDALIX_MstClntPrd2.currencyColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the auto_deduct getter at the top of the class. If this returns True, that
            ''' getter throws StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isauto_deductNull() As Boolean
                ' Reads the same column object the auto_deduct getter and setter use.
                Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.auto_deductColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in auto_deduct. The auto_deduct setter cannot do this because it only
            ''' accepts Integer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setauto_deductNull()
                ' Afterwards, reading auto_deduct throws until an Integer is assigned again.
                Me(Me.tableSELDALIX_MstClntPrd2.auto_deductColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the date_close String getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isdate_closeNull() As Boolean
                ' Returns True only when date_close holds DBNull.
                Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.date_closeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in date_close. Assigning an empty string through the property would
            ''' store a value instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setdate_closeNull()
                ' Raises column-change events like the typed setter does.
                Me(Me.tableSELDALIX_MstClntPrd2.date_closeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the isBond getter; True means reading isBond would throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsisBondNull() As Boolean
                ' Checks for DBNull only; a stored 0 returns False.
                Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.isBondColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in isBond, which the Integer setter cannot represent.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetisBondNull()
                ' After this, IsisBondNull returns True until isBond is assigned again.
                Me(Me.tableSELDALIX_MstClntPrd2.isBondColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the isStructured getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsisStructuredNull() As Boolean
                ' Returns True only when isStructured holds DBNull.
                Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.isStructuredColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in isStructured.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetisStructuredNull()
                ' Subject to the column's AllowDBNull setting.
                Me(Me.tableSELDALIX_MstClntPrd2.isStructuredColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the custody_no getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Iscustody_noNull() As Boolean
                ' Returns True only when custody_no holds DBNull.
                Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.custody_noColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in custody_no.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setcustody_noNull()
                ' Same indexer write as the typed setter, but with DBNull as the value.
                Me(Me.tableSELDALIX_MstClntPrd2.custody_noColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class FENNODEX_AIMS_CorpActionRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Typed table that owns this row. It is cached in the constructor so that each
            ''' accessor can reach its column objects without casting Me.Table again.
            ''' </summary>
            Private tableFENNODEX_AIMS_CorpAction As FENNODEX_AIMS_CorpActionDataTable
            
            ''' <summary>
            ''' Friend, so only code in this assembly builds these rows; DataTable supplies the
            ''' DataRowBuilder when it creates a row, for example through NewRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Throws InvalidCastException if the builder belongs to a table that is not a
                ' FENNODEX_AIMS_CorpActionDataTable.
                Me.tableFENNODEX_AIMS_CorpAction = CType(Me.Table,FENNODEX_AIMS_CorpActionDataTable)
            End Sub
            
            ''' <summary>
            ''' This getter has no Try. A DBNull TradeDate raises a plain InvalidCastException, not
            ''' the StrongTypingException the other wrapped getters produce.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    ' CType converts the boxed cell value to Date and returns it unchanged.
                    Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.TradeDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFENNODEX_AIMS_CorpAction.TradeDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The only getter in this class wrapped against DBNull. Check IsqStockCodeNull before
            ''' reading the value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        ' Converts the boxed value to String. A DBNull cell fails here and is
                        ' caught below.
                        Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.qStockCodeColumn),String)
                    Catch e As System.InvalidCastException
                        ' Keeps the cast exception as the inner exception. The message text names
                        ' the column and table.
                        Throw New System.Data.StrongTypingException("The value for column 'qStockCode' in table 'FENNODEX_AIMS_CorpAction' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Storing a String replaces a DBNull set earlier by SetqStockCodeNull.
                    Me(Me.tableFENNODEX_AIMS_CorpAction.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This getter has no DBNull guard, so a DBNull cell surfaces as InvalidCastException
            ''' to the caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayDate() As Date
                Get
                    ' Returns the stored Date exactly as held in the row.
                    Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.PayDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFENNODEX_AIMS_CorpAction.PayDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal holds the face value exactly; for example, 0.1 stays 0.1, unlike the Double
            ''' TranPrice.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    ' A DBNull cell is not caught here, so the cast exception reaches the caller.
                    Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    ' DataRow converts or rejects the assigned Decimal according to the column's
                    ' DataType.
                    Me(Me.tableFENNODEX_AIMS_CorpAction.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This String getter has no Try, so a DBNull cell propagates InvalidCastException
            ''' directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' Returns the stored text as it is held in the row.
                    Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableFENNODEX_AIMS_CorpAction.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Double, so a price such as 0.1 is held as the nearest binary fraction. Combining
            ''' it with the Decimal UnitFaceValue in VB yields a Double.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    ' Unwrapped cast: a DBNull cell raises InvalidCastException here.
                    Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.TranPriceColumn),Double)
                End Get
                Set
                    ' Stores the Double through the indexer, raising the usual column-change
                    ' events.
                    Me(Me.tableFENNODEX_AIMS_CorpAction.TranPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The only null test in this row class. It pairs with the Try-wrapped qStockCode
            ''' getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                ' Returns True only when qStockCode holds DBNull.
                Return Me.IsNull(Me.tableFENNODEX_AIMS_CorpAction.qStockCodeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in qStockCode; the String setter would store an actual value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                ' Rejected with NoNullAllowedException if the column disallows nulls.
                Me(Me.tableFENNODEX_AIMS_CorpAction.qStockCodeColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class SELDALIX_MstJointAcctRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Friend constructor called with the builder that the owning table passes in when it
            ''' creates a joint-account row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                ' The base DataRow constructor must run first, because Me.Table is read from the
                ' builder it consumes.
                MyBase.New(rb)
                ' The row is bound to SELDALIX_MstJointAcctDataTable here. A builder for another
                ' table type fails the cast.
                Me.tableSELDALIX_MstJointAcct = CType(Me.Table,SELDALIX_MstJointAcctDataTable)
            End Sub
            
            ''' <summary>
            ''' No Try here, so a DBNull joint_client_code surfaces as InvalidCastException rather
            ''' than StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property joint_client_code() As String
                Get
                    ' Returns the stored text through a plain CType to String.
                    Return CType(Me(Me.tableSELDALIX_MstJointAcct.joint_client_codeColumn),String)
                End Get
                Set
                    ' Write goes through DataRow, which enforces the column's type and
                    ' constraints.
                    Me(Me.tableSELDALIX_MstJointAcct.joint_client_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Try-wrapped; test Isclient_codeNull on this row before reading.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property client_code() As String
                Get
                    Try 
                        ' DBNull fails this String conversion and is handled below.
                        Return CType(Me(Me.tableSELDALIX_MstJointAcct.client_codeColumn),String)
                    Catch e As System.InvalidCastException
                        ' Wraps the cast failure, keeping it as the inner exception.
                        Throw New System.Data.StrongTypingException("The value for column 'client_code' in table 'SELDALIX_MstJointAcct' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Storing a value makes Isclient_codeNull return False.
                    Me(Me.tableSELDALIX_MstJointAcct.client_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Try-wrapped String accessor; Isapprove_rightNull and Setapprove_rightNull manage its
            ''' null state.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property approve_right() As String
                Get
                    Try 
                        ' A DBNull cell raises InvalidCastException here, which the Catch rewraps.
                        Return CType(Me(Me.tableSELDALIX_MstJointAcct.approve_rightColumn),String)
                    Catch e As System.InvalidCastException
                        ' The message names approve_right and SELDALIX_MstJointAcct so the caller
                        ' can identify the column.
                        Throw New System.Data.StrongTypingException("The value for column 'approve_right' in table 'SELDALIX_MstJointAcct' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the given String through the indexer.
                    Me(Me.tableSELDALIX_MstJointAcct.approve_rightColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer getter without a Try: a DBNull priority throws InvalidCastException
            ''' directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property priority() As Integer
                Get
                    ' CType converts the boxed cell value to Integer; a stored 2 returns 2.
                    Return CType(Me(Me.tableSELDALIX_MstJointAcct.priorityColumn),Integer)
                End Get
                Set
                    ' DataRow checks the value against the column's DataType when it is stored.
                    Me(Me.tableSELDALIX_MstJointAcct.priorityColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' No DBNull guard on this getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property created_by() As String
                Get
                    ' A DBNull created_by fails this cast and reaches the caller as
                    ' InvalidCastException.
                    Return CType(Me(Me.tableSELDALIX_MstJointAcct.created_byColumn),String)
                End Get
                Set
                    ' Stores the String as given.
                    Me(Me.tableSELDALIX_MstJointAcct.created_byColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor without a Try, unlike the String updated_at below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property created_at() As Date
                Get
                    ' A DBNull created_at raises InvalidCastException from this cast.
                    Return CType(Me(Me.tableSELDALIX_MstJointAcct.created_atColumn),Date)
                End Get
                Set
                    ' DataRow stores the Date and raises the usual column-change events.
                    Me(Me.tableSELDALIX_MstJointAcct.created_atColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Try-wrapped; its null state is tested by Iscreated_ipNull at the end of the class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property created_ip() As String
                Get
                    Try 
                        ' DBNull fails this String conversion and goes to the Catch.
                        Return CType(Me(Me.tableSELDALIX_MstJointAcct.created_ipColumn),String)
                    Catch e As System.InvalidCastException
                        ' Rewraps the cast failure with the column and table named in the message.
                        Throw New System.Data.StrongTypingException("The value for column 'created_ip' in table 'SELDALIX_MstJointAcct' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Storing a String makes Iscreated_ipNull return False.
                    Me(Me.tableSELDALIX_MstJointAcct.created_ipColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Try-wrapped String accessor, guarded like created_ip.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property updated_by() As String
                Get
                    Try 
                        ' A DBNull updated_by is caught below instead of escaping as
                        ' InvalidCastException.
                        Return CType(Me(Me.tableSELDALIX_MstJointAcct.updated_byColumn),String)
                    Catch e As System.InvalidCastException
                        ' Keeps the cast exception as the inner exception.
                        Throw New System.Data.StrongTypingException("The value for column 'updated_by' in table 'SELDALIX_MstJointAcct' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the String through the indexer.
                    Me(Me.tableSELDALIX_MstJointAcct.updated_byColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Exposed as String, while created_at is a Date; compare the two only after converting
            ''' one of them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property updated_at() As String
                Get
                    Try 
                        ' DBNull fails this cast and is rewrapped below.
                        Return CType(Me(Me.tableSELDALIX_MstJointAcct.updated_atColumn),String)
                    Catch e As System.InvalidCastException
                        ' The message names updated_at and the joint-account table.
                        Throw New System.Data.StrongTypingException("The value for column 'updated_at' in table 'SELDALIX_MstJointAcct' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the String as given, with no date parsing.
                    Me(Me.tableSELDALIX_MstJointAcct.updated_atColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Try-wrapped String accessor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property updated_ip() As String
                Get
                    Try 
                        ' Converts the cell to String. DBNull goes to the Catch.
                        Return CType(Me(Me.tableSELDALIX_MstJointAcct.updated_ipColumn),String)
                    Catch e As System.InvalidCastException
                        ' Rewraps the cast failure as StrongTypingException.
                        Throw New System.Data.StrongTypingException("The value for column 'updated_ip' in table 'SELDALIX_MstJointAcct' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the String through the indexer.
                    Me(Me.tableSELDALIX_MstJointAcct.updated_ipColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same name as the check on the client-product row, but this one reads the
            ''' joint-account table's client_code column through this row's own table field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isclient_codeNull() As Boolean
                ' Returns True only when client_code on this row holds DBNull.
                Return Me.IsNull(Me.tableSELDALIX_MstJointAcct.client_codeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in client_code on this joint-account row only.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setclient_codeNull()
                ' Subject to the column's AllowDBNull setting.
                Me(Me.tableSELDALIX_MstJointAcct.client_codeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the approve_right getter. True means reading approve_right would throw
            ''' StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isapprove_rightNull() As Boolean
                ' Returns True only for DBNull; an empty string counts as a value.
                Return Me.IsNull(Me.tableSELDALIX_MstJointAcct.approve_rightColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in approve_right.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setapprove_rightNull()
                ' Marks the row Modified if it was Unchanged and raises the column-change events.
                Me(Me.tableSELDALIX_MstJointAcct.approve_rightColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the created_ip getter; call it before reading created_ip when the value
            ''' may be absent.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Iscreated_ipNull() As Boolean
                ' Returns True only when created_ip holds DBNull.
                Return Me.IsNull(Me.tableSELDALIX_MstJointAcct.created_ipColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
