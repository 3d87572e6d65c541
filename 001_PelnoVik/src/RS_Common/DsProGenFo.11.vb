' Gives typed read and write access to the columns of rows from three tables inside the DsProGenFo
' DataSet: SELDALIX_MstClntPrd2, FENNODEX_AIMS_CorpAction and SELDALIX_MstJointAcct. Each property
' and helper goes through the DataRow indexer, using a DataColumn object taken from the row's
' typed table reference, so reads and writes act on the row's current version. Getters wrapped in
' Try turn a failed cast, normally caused by DBNull, into StrongTypingException, while getters
' without Try let the conversion exception through unchanged. For nullable columns, callers call
' the Is...Null function before reading and the Set...Null sub to clear a value, because the typed
' properties can neither return nor accept DBNull.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_Common
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_MstClntPrd2Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads auto_deduct as Integer. With Option Strict Off, CType on an Object calls the
        ''' Visual Basic runtime conversion, so a boxed Int32 of 1 comes back as 1 and a numeric
        ''' value of another type is converted too. A value outside the Integer range raises
        ''' OverflowException, which the Catch below does not intercept.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property auto_deduct() As Integer
            Get
                ' Only InvalidCastException is translated. Other failures, such as
                ' DeletedRowInaccessibleException when the row has been deleted, reach the caller
                ' unchanged.
                Try 
                    ' The indexer returns DBNull.Value for a null column, and converting DBNull to
                    ' Integer throws InvalidCastException, which is what sends control to the
                    ' Catch.
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.auto_deductColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The message names DBNull as the cause for any InvalidCastException from the
                    ' cast, and the original exception is kept as InnerException for the real
                    ' detail.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'auto_deduct' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                ' The DataRow indexer converts value to the column's DataType and raises
                ' ColumnChanging and ColumnChanged. Inside a BeginEdit, the change stays proposed
                ' until EndEdit. An Integer can never carry DBNull, so clearing this column needs
                ' Setauto_deductNull.
                Me(Me.tableSELDALIX_MstClntPrd2.auto_deductColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The column is exposed as String, so the getter hands back stored text with no date
        ''' parsing. Comparing or sorting two values works on characters, not on dates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property date_close() As String
            Get
                Try 
                    ' CType to String fails on DBNull with InvalidCastException, so an empty
                    ' column lands in the Catch rather than returning Nothing.
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.date_closeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_close' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.date_closeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' isBond is typed Integer, not Boolean, so the getter returns whatever number is stored.
        ''' The property itself applies no 0-or-1 rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property isBond() As Integer
            Get
                Try 
                    ' CType to Integer on DBNull throws InvalidCastException. A non-numeric string
                    ' would throw the same exception and be reported with the same DBNull message.
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.isBondColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'isBond' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.isBondColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same read pattern as isBond: Integer conversion, DBNull mapped to
        ''' StrongTypingException, and overflow passed through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property isStructured() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.isStructuredColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'isStructured' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.isStructuredColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' custody_no is read as text. A DBNull value throws StrongTypingException, so guard reads
        ''' with Iscustody_noNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property custody_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.custody_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'custody_no' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.custody_noColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Lets a caller test acct_no for DBNull before reading its typed property, which would
        ''' otherwise throw on a null value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isacct_noNull() As Boolean
            ' DataRow.IsNull reads the current version of the row, so calling it on a deleted row
            ' throws DeletedRowInaccessibleException instead of returning a Boolean.
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.acct_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setacct_noNull()
            ' Convert.DBNull is the DBNull.Value singleton. Writing it goes through the same
            ' indexer checks as any set, so a column whose AllowDBNull is False can reject it with
            ' NoNullAllowedException.
            Me(Me.tableSELDALIX_MstClntPrd2.acct_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isprod_codeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.prod_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setprod_codeNull()
            Me(Me.tableSELDALIX_MstClntPrd2.prod_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isclient_codeNull() As Boolean
            ' client_code of this table has its own Is/Set pair. The SELDALIX_MstJointAcct row
            ' below has a separate client_code column with its own helpers, and the two do not
            ' share state.
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.client_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setclient_codeNull()
            Me(Me.tableSELDALIX_MstClntPrd2.client_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbranchNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.branchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbranchNull()
            ' SetbranchNull writes DBNull through the row indexer. Inside BeginEdit, the change
            ' stays proposed until EndEdit, or it is dropped by CancelEdit.
            Me(Me.tableSELDALIX_MstClntPrd2.branchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFECodeNull() As Boolean
            ' BFECode and BFESubCode each have their own null check. A row can have one set and
            ' the other null, so test both when both are needed.
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.BFECodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFECodeNull()
            ' BFECode and BFESubCode are cleared independently; setting one to DBNull leaves the
            ' other untouched.
            Me(Me.tableSELDALIX_MstClntPrd2.BFECodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFESubCodeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.BFESubCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFESubCodeNull()
            Me(Me.tableSELDALIX_MstClntPrd2.BFESubCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdate_openNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.date_openColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdate_openNull()
            ' Clearing date_open does not touch date_close, because each column's null state is
            ' independent.
            Me(Me.tableSELDALIX_MstClntPrd2.date_openColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iswrap_codeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.wrap_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setwrap_codeNull()
            ' Setwrap_codeNull writes DBNull through the indexer, so it raises the same
            ' ColumnChanging and ColumnChanged events as a normal value write.
            Me(Me.tableSELDALIX_MstClntPrd2.wrap_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ise_bankNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.e_bankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Sete_bankNull()
            Me(Me.tableSELDALIX_MstClntPrd2.e_bankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ise_bank_accNull() As Boolean
            ' e_bank and e_bank_acc are separate columns, so a caller that treats them as a pair
            ' must test both with Ise_bankNull and Ise_bank_accNull.
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.e_bank_accColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Sete_bank_accNull()
            Me(Me.tableSELDALIX_MstClntPrd2.e_bank_accColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOP_ipNull() As Boolean
            ' Like the other checks, this is a read with no side effect and does not mark the row
            ' as modified.
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.OP_ipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOP_ipNull()
            ' Unlike the Is...Null check, this write changes the row. A row in the Unchanged state
            ' becomes Modified and appears in GetChanges until AcceptChanges.
            Me(Me.tableSELDALIX_MstClntPrd2.OP_ipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isclient_nameNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.client_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setclient_nameNull()
            ' Clears client_name without touching client_code, so a row may keep its code while
            ' its name is null.
            Me(Me.tableSELDALIX_MstClntPrd2.client_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscurrencyNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.currencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcurrencyNull()
            ' Clearing currency uses the same DBNull write as the other Set...Null subs and leaves
            ' the rest of the row unchanged.
            Me(Me.tableSELDALIX_MstClntPrd2.currencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isauto_deductNull() As Boolean
            ' Returns True in exactly the case where the auto_deduct getter would throw
            ' StrongTypingException for DBNull, so testing this first avoids the exception path.
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.auto_deductColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setauto_deductNull()
            ' Because the auto_deduct property only accepts Integer, this is the one way through
            ' the typed members to put the column back to DBNull.
            Me(Me.tableSELDALIX_MstClntPrd2.auto_deductColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdate_closeNull() As Boolean
            ' Pairs with the date_close getter: when this returns True, the getter throws instead
            ' of giving text.
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.date_closeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdate_closeNull()
            Me(Me.tableSELDALIX_MstClntPrd2.date_closeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsisBondNull() As Boolean
            ' isBond is read as Integer, so this check is how a caller tells "no value" apart from
            ' a stored number, since the getter cannot return a null.
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.isBondColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetisBondNull()
            Me(Me.tableSELDALIX_MstClntPrd2.isBondColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsisStructuredNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.isStructuredColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetisStructuredNull()
            ' Pairs with IsisStructuredNull. After this call, that check returns True and the
            ' isStructured getter throws StrongTypingException.
            Me(Me.tableSELDALIX_MstClntPrd2.isStructuredColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscustody_noNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.custody_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcustody_noNull()
            ' After this call, Iscustody_noNull returns True and the custody_no getter throws
            ' until a new string is assigned.
            Me(Me.tableSELDALIX_MstClntPrd2.custody_noColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FENNODEX_AIMS_CorpActionRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the typed table the row belongs to and is set once in the constructor. Each
        ''' accessor takes its DataColumn objects from here rather than looking columns up by name.
        ''' </summary>
        Private tableFENNODEX_AIMS_CorpAction As FENNODEX_AIMS_CorpActionDataTable
        
        ''' <summary>
        ''' This constructor is Friend, so only code in this assembly can call it. Rows are made
        ''' through the table's row-creation path, which supplies the DataRowBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table. Me.Table only has a value after
            ' this call, so the cast must come after it.
            MyBase.New(rb)
            ' This CType cast succeeds only if the builder belongs to a
            ' FENNODEX_AIMS_CorpActionDataTable. Any other table type throws InvalidCastException
            ' here.
            Me.tableFENNODEX_AIMS_CorpAction = CType(Me.Table,FENNODEX_AIMS_CorpActionDataTable)
        End Sub
        
        ''' <summary>
        ''' TradeDate has no Try block, so a DBNull value surfaces as the InvalidCastException from
        ''' the Date conversion rather than as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                ' With Option Strict Off, converting an Object to Date also accepts a string and
                ' parses it with the current culture. When the stored value is text, the result
                ' can depend on the machine's settings.
                Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CorpAction.TradeDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qStockCode is the only column of this row class with Is/Set...Null helpers, and the only
        ''' getter here that wraps DBNull in StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'FENNODEX_AIMS_CorpAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CorpAction.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PayDate follows the TradeDate pattern: a Date conversion with no null translation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.PayDateColumn),Date)
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CorpAction.PayDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnitFaceValue is Decimal. The runtime conversion accepts other numeric types, so a
        ''' stored Double is converted, and a value too large for Decimal raises OverflowException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CorpAction.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qFundCode is read as String without a Try, so a DBNull value throws InvalidCastException
        ''' to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CorpAction.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranPrice is Double while UnitFaceValue is Decimal. In Visual Basic, an expression that
        ''' multiplies the two yields Double, so Decimal precision is lost in such arithmetic.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.TranPriceColumn),Double)
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CorpAction.TranPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqStockCodeNull() As Boolean
            ' Returns True when qStockCode holds DBNull. Read qStockCode only when this is False
            ' to avoid StrongTypingException.
            Return Me.IsNull(Me.tableFENNODEX_AIMS_CorpAction.qStockCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqStockCodeNull()
            ' Writing DBNull here marks the row Modified like any other set, and later reads of
            ' qStockCode throw until a string is stored again.
            Me(Me.tableFENNODEX_AIMS_CorpAction.qStockCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_MstJointAcctRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Like the FENNODEX row constructor, this runs only through the table's row-creation path,
        ''' with a DataRowBuilder from that table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast requires the row's table to be an SELDALIX_MstJointAcctDataTable. Any other
            ' table throws InvalidCastException.
            Me.tableSELDALIX_MstJointAcct = CType(Me.Table,SELDALIX_MstJointAcctDataTable)
        End Sub
        
        ''' <summary>
        ''' joint_client_code has no Try, so a DBNull value reaches the caller as
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property joint_client_code() As String
            Get
                Return CType(Me(Me.tableSELDALIX_MstJointAcct.joint_client_codeColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.joint_client_codeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' client_code here belongs to SELDALIX_MstJointAcct and is separate from the client_code
        ''' column of SELDALIX_MstClntPrd2. Isclient_codeNull below guards this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstJointAcct.client_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_code' in table 'SELDALIX_MstJointAcct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.client_codeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' approve_right is stored and returned as text, and the getter applies no check on its
        ''' content.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property approve_right() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstJointAcct.approve_rightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'approve_right' in table 'SELDALIX_MstJointAcct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.approve_rightColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' priority is Integer with no Try. If the column holds a non-Integer number, the runtime
        ''' conversion rounds half to even, so 2.5 becomes 2 and 3.5 becomes 4. DBNull throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property priority() As Integer
            Get
                Return CType(Me(Me.tableSELDALIX_MstJointAcct.priorityColumn),Integer)
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.priorityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' created_by has no Try block, so reading a DBNull value throws InvalidCastException
        ''' directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_by() As String
            Get
                Return CType(Me(Me.tableSELDALIX_MstJointAcct.created_byColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.created_byColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' created_at is a Date, but updated_at below is a String, so comparing the two needs an
        ''' explicit conversion of updated_at first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_at() As Date
            Get
                Return CType(Me(Me.tableSELDALIX_MstJointAcct.created_atColumn),Date)
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.created_atColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' created_ip translates DBNull to StrongTypingException, and Iscreated_ipNull lets a
        ''' caller check first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_ip() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstJointAcct.created_ipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_ip' in table 'SELDALIX_MstJointAcct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.created_ipColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' updated_by, updated_at and updated_ip each wrap DBNull separately, so a row can have any
        ''' mix of them null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstJointAcct.updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'updated_by' in table 'SELDALIX_MstJointAcct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.updated_byColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returned as String with no parsing, so any date-like content is compared and sorted as
        ''' text, not as a point in time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_at() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstJointAcct.updated_atColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'updated_at' in table 'SELDALIX_MstJointAcct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.updated_atColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_ip() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstJointAcct.updated_ipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'updated_ip' in table 'SELDALIX_MstJointAcct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.updated_ipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isclient_codeNull() As Boolean
            ' Tests the SELDALIX_MstJointAcct client_code column. True means the client_code
            ' getter would throw StrongTypingException.
            Return Me.IsNull(Me.tableSELDALIX_MstJointAcct.client_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setclient_codeNull()
            ' Clears client_code for this joint-account row only. The row's other columns and any
            ' SELDALIX_MstClntPrd2 row keep their values.
            Me(Me.tableSELDALIX_MstJointAcct.client_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isapprove_rightNull() As Boolean
            ' Check this before reading approve_right, because DBNull there makes the getter throw
            ' StrongTypingException.
            Return Me.IsNull(Me.tableSELDALIX_MstJointAcct.approve_rightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setapprove_rightNull()
            Me(Me.tableSELDALIX_MstJointAcct.approve_rightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscreated_ipNull() As Boolean
            ' Reads the current row version, so like the other checks it throws for a deleted row
            ' rather than returning False.
            Return Me.IsNull(Me.tableSELDALIX_MstJointAcct.created_ipColumn)
        End Function
        
    End Class
    
End Class
End Namespace
