' Gives typed String access to rows of the SELDALIX_MstClient2, SELDALIX_MstClntFBank and
' SELDALIX_TrnTrust tables of a DataSet subclass, so callers use named properties instead of the
' Object indexer of DataRow. Each property reaches its cell through a DataColumn object held by
' the row's own typed table. In SELDALIX_MstClntFBankRow and SELDALIX_TrnTrustRow, the constructor
' casts Me.Table to that table type and stores it. Getters turn the InvalidCastException that a
' DBNull cell raises on the String cast into a StrongTypingException. Callers are expected to test
' the matching IsXNull function before reading. The SetXNull subs store DBNull in a cell.
Namespace RS_WelneRio
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_MstClient2Row
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' IsOP_ipNull and SetOP_ipNull read and write OP_ip through tableSELDALIX_MstClient2,
            ''' the typed table this row belongs to. The DebuggerNonUserCode attribute on these
            ''' members makes the debugger step over them when Just My Code is on, so an exception
            ''' surfaces at the caller's line.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsOP_ipNull() As Boolean
                ' DataRow.IsNull returns True only when the stored value is DBNull. An empty
                ' string counts as a value and gives False. It reads the row's current version, so
                ' it throws DeletedRowInaccessibleException on a row marked Deleted.
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.OP_ipColumn)
            End Function
            
            ''' <summary>
            ''' This is the typed way to clear OP_ip. After this call IsOP_ipNull returns True until
            ''' a value is written again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetOP_ipNull()
                ' Assigning DBNull goes through the same DataRow indexer as any other write, so
                ' the table's ColumnChanging and ColumnChanged events fire. If the column has
                ' AllowDBNull set to False, the write fails with NoNullAllowedException.
                Me(Me.tableSELDALIX_MstClient2.OP_ipColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class SELDALIX_MstClntFBankRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' One row of SELDALIX_MstClntFBank. Each column is read and written as a String, and
            ''' each has an IsXNull/SetXNull pair, because a missing value is stored as DBNull and
            ''' no String can hold it.
            ''' </summary>
            Private tableSELDALIX_MstClntFBank As SELDALIX_MstClntFBankDataTable
            
            ''' <summary>
            ''' The constructor is Friend and takes the DataRowBuilder that the table passes in when
            ''' it makes a new row, so code outside this assembly obtains rows from the table rather
            ''' than with New.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor binds the row to its table. Me.Table is only set once it
                ' returns, so the cast on the next line has to come after this call.
                MyBase.New(rb)
                ' The typed table is cached once here so every property and null pair below can
                ' name its column objects, such as client_codeColumn, without casting Me.Table on
                ' each access. The cast throws InvalidCastException if the builder belongs to a
                ' table of any other type.
                Me.tableSELDALIX_MstClntFBank = CType(Me.Table,SELDALIX_MstClntFBankDataTable)
            End Sub
            
            ''' <summary>
            ''' client_code maps one column of SELDALIX_MstClntFBank to a String. Read it only after
            ''' Isclient_codeNull returns False. Writing a String replaces the cell's current value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property client_code() As String
                Get
                    ' The Try covers only the read and cast. A DBNull cell makes CType to String
                    ' throw InvalidCastException, and that is the only exception this Catch
                    ' handles. Anything else, such as a deleted-row error, passes through
                    ' unchanged.
                    Try 
                        ' The indexer is given the DataColumn object rather than the column name,
                        ' so no lookup by string happens on each read.
                        Return CType(Me(Me.tableSELDALIX_MstClntFBank.client_codeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The caught exception becomes the InnerException, and the message names
                        ' both column and table. A failure here can therefore be told apart from
                        ' one on any of the other String columns that share this pattern.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'client_code' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing through the indexer changes RowState from Unchanged to Modified for
                    ' a row attached to its table and raises the column change events. If the
                    ' column has a MaxLength, a longer string throws ArgumentException.
                    Me(Me.tableSELDALIX_MstClntFBank.client_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' client_name uses the same get and set pattern as client_code. Its getter throws
            ''' StrongTypingException for DBNull, so test Isclient_nameNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property client_name() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntFBank.client_nameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Example: a row whose client_name was cleared with Setclient_nameNull
                        ' reaches this line when read. The exception names client_name and
                        ' SELDALIX_MstClntFBank.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'client_name' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntFBank.client_nameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' currency is held as text, not as a number or enumeration. Whatever String the caller
            ''' assigns is stored without being checked against any list of codes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property currency() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntFBank.currencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Example: after SetcurrencyNull, reading currency ends here with a
                        ' StrongTypingException that names currency. IscurrencyNull would have
                        ' returned True just before the read.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'currency' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntFBank.currencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' bank_code and bank_subcode are separate columns, and nothing in this row ties them
            ''' together. Changing one leaves the other as it was.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property bank_code() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_codeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'bank_code' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntFBank.bank_codeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property bank_subcode() As String
                Get
                    Try 
                        ' As with every getter here, an empty string is a stored value and is
                        ' returned as is. Only DBNull makes the getter throw.
                        Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_subcodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'bank_subcode' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntFBank.bank_subcodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' bank_name is read and written independently of bank_code. Setting one does not fill
            ''' in or clear the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property bank_name() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_nameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'bank_name' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntFBank.bank_nameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' bank_acc is kept as a String, so leading zeros and separators in the stored text are
            ''' returned exactly as written. Nothing here parses or checks the account text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property bank_acc() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_accColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'bank_acc' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntFBank.bank_accColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' bank_addr1 through bank_addr5 are five independent columns with identical accessors.
            ''' Each may be DBNull on its own, so code that joins them must test each matching
            ''' Isbank_addrNull before reading that line.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property bank_addr1() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_addr1Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'bank_addr1' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntFBank.bank_addr1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property bank_addr2() As String
                Get
                    Try 
                        ' Reading bank_addr2 does not depend on bank_addr1. A row can hold DBNull
                        ' in bank_addr1 and text in bank_addr2, and this getter then still returns
                        ' the text.
                        Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_addr2Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'bank_addr2' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntFBank.bank_addr2Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property bank_addr3() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_addr3Column),String)
                    Catch e As Global.System.InvalidCastException
                        ' The error for bank_addr3 names only that column. When several address
                        ' lines are DBNull, the first getter called is the one that throws.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'bank_addr3' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntFBank.bank_addr3Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property bank_addr4() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_addr4Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'bank_addr4' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntFBank.bank_addr4Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' bank_addr5 is the last address column in this row. Text beyond it has no column
            ''' here, and nothing splits or wraps longer text across the five lines.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property bank_addr5() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntFBank.bank_addr5Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'bank_addr5' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntFBank.bank_addr5Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' int_bank_code, int_bank_name and int_bank_acc form a second set of bank columns
            ''' beside bank_code, bank_name and bank_acc. The row keeps both sets and never copies
            ''' one into the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property int_bank_code() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntFBank.int_bank_codeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'int_bank_code' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntFBank.int_bank_codeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property int_bank_name() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntFBank.int_bank_nameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'int_bank_name' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntFBank.int_bank_nameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' int_bank_acc stores its text unchanged, like bank_acc. Comparing the two accounts is
            ''' left to the caller, and either may be DBNull while the other holds a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property int_bank_acc() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntFBank.int_bank_accColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'int_bank_acc' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntFBank.int_bank_accColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' OP_ip is read and written like the other text columns. SELDALIX_MstClient2Row above
            ''' also has OP_ip members, but each row class reads OP_ip through its own table's
            ''' column object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OP_ip() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClntFBank.OP_ipColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' This message names SELDALIX_MstClntFBank. A DBNull OP_ip on a
                        ' SELDALIX_MstClient2 row is detected through that class's IsOP_ipNull
                        ' instead.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OP_ip' in table 'SELDALIX_MstClntFBank' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClntFBank.OP_ipColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Isclient_codeNull guards the client_code getter. When it returns True the getter
            ''' would throw, and when it returns False the getter returns the stored String, which
            ''' may be empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isclient_codeNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.client_codeColumn)
            End Function
            
            ''' <summary>
            ''' Setclient_codeNull clears the cell through the typed row. Assigning an empty string
            ''' to client_code stores a non-null value instead, and Isclient_codeNull then returns
            ''' False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setclient_codeNull()
                Me(Me.tableSELDALIX_MstClntFBank.client_codeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isclient_nameNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.client_nameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setclient_nameNull()
                Me(Me.tableSELDALIX_MstClntFBank.client_nameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IscurrencyNull is the check to make before reading currency. It uses the same
            ''' currencyColumn object as the property, so both always look at the same cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IscurrencyNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.currencyColumn)
            End Function
            
            ''' <summary>
            ''' After SetcurrencyNull, IscurrencyNull returns True and the currency getter throws
            ''' until a String is assigned. RowState changes as for any other write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetcurrencyNull()
                Me(Me.tableSELDALIX_MstClntFBank.currencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Each bank column has its own null pair. Isbank_codeNull says nothing about
            ''' bank_subcode, which needs Isbank_subcodeNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isbank_codeNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_codeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setbank_codeNull()
                Me(Me.tableSELDALIX_MstClntFBank.bank_codeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isbank_subcodeNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_subcodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setbank_subcodeNull()
                Me(Me.tableSELDALIX_MstClntFBank.bank_subcodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Isbank_nameNull and Setbank_nameNull act only on bank_name. Clearing bank_code
            ''' leaves this cell as it was.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isbank_nameNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_nameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setbank_nameNull()
                Me(Me.tableSELDALIX_MstClntFBank.bank_nameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Isbank_accNull returns False for an empty string. Code that treats blank accounts as
            ''' missing must test for both DBNull and an empty string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isbank_accNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_accColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setbank_accNull()
                Me(Me.tableSELDALIX_MstClntFBank.bank_accColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The five bank_addr null pairs below all work alike. Clearing one address line never
            ''' touches the others.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isbank_addr1Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_addr1Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setbank_addr1Null()
                Me(Me.tableSELDALIX_MstClntFBank.bank_addr1Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isbank_addr2Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_addr2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setbank_addr2Null()
                Me(Me.tableSELDALIX_MstClntFBank.bank_addr2Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isbank_addr3Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_addr3Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setbank_addr3Null()
                ' Setbank_addr3Null stores DBNull in only the third address line. Any text in
                ' bank_addr4 and bank_addr5 stays in place.
                Me(Me.tableSELDALIX_MstClntFBank.bank_addr3Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isbank_addr4Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_addr4Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setbank_addr4Null()
                Me(Me.tableSELDALIX_MstClntFBank.bank_addr4Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isbank_addr5Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.bank_addr5Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setbank_addr5Null()
                ' After Setbank_addr5Null, Isbank_addr5Null returns True. A reader that loops over
                ' the address lines has to skip this one rather than call its getter.
                Me(Me.tableSELDALIX_MstClntFBank.bank_addr5Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Isint_bank_codeNull checks the int_bank_code cell only. Its answer is independent of
            ''' Isbank_codeNull for the same row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isint_bank_codeNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.int_bank_codeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setint_bank_codeNull()
                Me(Me.tableSELDALIX_MstClntFBank.int_bank_codeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isint_bank_nameNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.int_bank_nameColumn)
            End Function
            
            ''' <summary>
            ''' Setint_bank_nameNull clears only int_bank_name. int_bank_code and int_bank_acc keep
            ''' their values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setint_bank_nameNull()
                Me(Me.tableSELDALIX_MstClntFBank.int_bank_nameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isint_bank_accNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.int_bank_accColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setint_bank_accNull()
                Me(Me.tableSELDALIX_MstClntFBank.int_bank_accColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsOP_ipNull here checks tableSELDALIX_MstClntFBank.OP_ipColumn. The method of the
            ''' same name in SELDALIX_MstClient2Row checks a column of a different table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsOP_ipNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClntFBank.OP_ipColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetOP_ipNull()
                ' After SetOP_ipNull, reading OP_ip on this row throws StrongTypingException until
                ' a String is assigned again.
                Me(Me.tableSELDALIX_MstClntFBank.OP_ipColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class SELDALIX_TrnTrustRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This row class exposes String properties for SELDALIX_TrnTrust columns.
            ''' DataRow.IsNull with the matching column from tableSELDALIX_TrnTrust tests for DBNull
            ''' before a getter is called.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' As in SELDALIX_MstClntFBankRow, the base constructor must run first so that
                ' Me.Table is set before the typed table is cast and stored.
                MyBase.New(rb)
                ' The cast throws InvalidCastException unless the row belongs to an
                ' SELDALIX_TrnTrustDataTable.
                Me.tableSELDALIX_TrnTrust = CType(Me.Table,SELDALIX_TrnTrustDataTable)
            End Sub
            
            ''' <summary>
            ''' trust_no is stored and returned as text. Its getter throws StrongTypingException for
            ''' a DBNull cell, like the other properties of this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property trust_no() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_TrnTrust.trust_noColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The InvalidCastException is kept as InnerException. The message names
                        ' trust_no and SELDALIX_TrnTrust.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'trust_no' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_TrnTrust.trust_noColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' client_code here is a column of SELDALIX_TrnTrust, separate from client_code on
            ''' SELDALIX_MstClntFBankRow. The two share a name and the String type, but nothing in
            ''' these row classes links the two cells.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property client_code() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_TrnTrust.client_codeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'client_code' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_TrnTrust.client_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' branch is a plain String column. Assigning a value stores it exactly as given, with
            ''' no lookup or check against any other table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property branch() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_TrnTrust.branchColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_TrnTrust.branchColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BFECode and BFESubCode are two independent String columns, like bank_code and
            ''' bank_subcode. Each is set and read on its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BFECode() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_TrnTrust.BFECodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BFECode' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_TrnTrust.BFECodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BFESubCode can hold a value while BFECode is DBNull, or the other way round. Its
            ''' getter fails only when its own cell is DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BFESubCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_TrnTrust.BFESubCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BFESubCode' in table 'SELDALIX_TrnTrust' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Inside BeginEdit and EndEdit, this write is kept as the proposed version
                    ' until EndEdit. Outside an edit block it takes effect at once.
                    Me(Me.tableSELDALIX_TrnTrust.BFESubCodeColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
