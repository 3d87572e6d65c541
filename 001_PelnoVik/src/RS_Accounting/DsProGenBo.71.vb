Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_Accounting
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pv_LorvoVexDailyTBMstEndOfYearRolloverRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The DebuggerNonUserCode attribute makes the debugger step over this accessor when
            ''' Just My Code is on, so a failed read is reported at the caller's line. Indexing by
            ''' the column object rather than by its name avoids a name lookup on every access.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLCode() As String
                Get
                    Try 
                        ' A DBNull in this column makes the CType fail with InvalidCastException.
                        ' The catch below turns that into a StrongTypingException. Callers that
                        ' can meet a missing GL code should test IsGLCodeNull first rather than
                        ' catch.
                        Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.GLCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The inner exception is kept so the original cast failure stays visible.
                        ' The message names only the column and table, not the row.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GLCode' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover" & _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning through the row indexer lets the DataColumn validate the value. A
                    ' row that is already in a table moves to Modified state unless it was Added.
                    Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.GLCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qFundCode follows the GLCode pattern. The getter wraps a DBNull cast failure in
            ''' StrongTypingException, and the setter writes through the row indexer, so a later
            ''' read returns what was last assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' A read through the indexer returns the row's default version. That is the
                    ' proposed value while a BeginEdit is open and the current value otherwise, so
                    ' an uncommitted edit is already visible here.
                    Try 
                        ' On a row whose RowState is Deleted, the indexer throws
                        ' DeletedRowInaccessibleException. That is not an InvalidCastException, so
                        ' it passes through this Try unwrapped and reaches the caller as it is.
                        Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qFundCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message is two string literals joined with &. Between these
                        ' accessors only the column name in the text changes, so the message is
                        ' what tells a log reader which column was empty.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'pv_LorvoVexDailyTBMstEndOfYearRollove"& _ 
                                "r' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Each write raises the table's ColumnChanging event before the value is
                    ' stored and ColumnChanged after it. A handler on the table can therefore
                    ' inspect the new fund code or reject it by throwing.
                    Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qCurrencyCode sits on the same row as qFundCode but is tested separately through
            ''' IsqCurrencyCodeNull. One of them can hold a value while the other is DBNull, so
            ''' checking one says nothing about the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyCode() As String
                Get
                    ' Only InvalidCastException is caught. Any other failure from the indexer,
                    ' such as an ArgumentException for a column that does not belong to this row's
                    ' table, reaches the caller as it is.
                    Try 
                        Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qCurrencyCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The table name in this text is split mid-word across the two literals.
                        ' Joined, they give the full table name, so searching logs for the whole
                        ' name still finds the message.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCurrencyCode' in table 'pv_LorvoVexDailyTBMstEndOfYearRol"& _ 
                                "lover' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' If the column is marked ReadOnly, this assignment throws ReadOnlyException
                    ' once the row belongs to the table. Otherwise any string is stored, subject
                    ' to the column's own MaxLength if one is set.
                    Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qCurrencyCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TBType is read and written like the other string columns here. The setter does no
            ''' check of its own on the text, so what is allowed is settled only by the DataColumn's
            ''' settings.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TBType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Unlike the other messages in this class, the break between the two
                        ' literals falls after the closing quote of the table name. The joined
                        ' text has the same shape as the others.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TBType' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover'" & _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' An assignment made inside a BeginEdit block stays proposed until EndEdit,
                    ' and CancelEdit throws it away. Outside an edit block, the indexer commits
                    ' the change at once.
                    Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qRptGrpID is held as a String, so any comparison or grouping on it is by text. It
            ''' has its own IsqRptGrpIDNull check, like each other string column in this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptGrpID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qRptGrpIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The wrapped exception keeps the cast failure as InnerException. A
                        ' handler that needs to tell a DBNull read apart from other errors can
                        ' test for StrongTypingException alone.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qRptGrpID' in table 'pv_LorvoVexDailyTBMstEndOfYearRollover"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning to this column marks an unchanged row as Modified. A row that is
                    ' still Added stays Added, so in both cases GetChanges picks up the new group
                    ' value.
                    Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qRptGrpIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DebitAmount is Decimal, so base-10 fractions stay exact. For example, 0.10 added to
            ''' 0.20 gives exactly 0.30 here, which the Double amounts on the movement rows cannot
            ''' promise.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DebitAmount() As Decimal
                Get
                    Try 
                        ' A DBNull here raises StrongTypingException rather than reading as zero.
                        ' Totals built from DebitAmount need IsDebitAmountNull checked first, or
                        ' one blank row stops the whole sum.
                        Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.DebitAmountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' This message text is fixed. The row's key values are not part of it, so
                        ' the row that failed has to be identified from the calling code.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DebitAmount' in table 'pv_LorvoVexDailyTBMstEndOfYearRollo"& _ 
                                "ver' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Decimal cannot hold DBNull, so this setter can only write a number. To
                    ' clear the amount, call SetDebitAmountNull.
                    Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.DebitAmountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nothing in this property relates CreditAmount to DebitAmount. Each is read and
            ''' written on its own, and any check that the two agree has to be made by the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CreditAmount() As Decimal
                Get
                    Try 
                        ' Same rule as DebitAmount: a missing credit is an exception, not 0. A row
                        ' may carry a debit with a null credit, so each side must be checked on
                        ' its own.
                        Return CType(Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.CreditAmountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CreditAmount' in table 'pv_LorvoVexDailyTBMstEndOfYearRoll"& _ 
                                "over' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Decimal keeps the scale it was given. Assigning 10.50 stores 10.50, and it
                    ' prints with two decimals, while 10.5 compares equal but prints as 10.5.
                    Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.CreditAmountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IsNull with a column object reads the same default version as the indexer. Inside an
            ''' open edit, it therefore reports on the proposed value rather than on the stored one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTBDateNull() As Boolean
                ' This is the only way to learn whether TBDate is empty without risking an
                ' exception.
                Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBDateColumn)
            End Function
            
            ''' <summary>
            ''' If the column has AllowDBNull set to False, this assignment throws
            ''' NoNullAllowedException and the date keeps its old value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTBDateNull()
                ' Convert.DBNull is the same value as DBNull.Value. Storing it is what makes
                ' IsTBDateNull return True afterwards.
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsNull throws ArgumentException when given a column that is not from this row's
            ''' table. Using the typed table's column object keeps that from happening in normal
            ''' use.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGLCodeNull() As Boolean
                ' Use this before reading GLCode. The getter throws on DBNull rather than
                ' returning Nothing or an empty string.
                Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.GLCodeColumn)
            End Function
            
            ''' <summary>
            ''' After this call, reading GLCode throws StrongTypingException until a new string is
            ''' assigned. IsGLCodeNull is the matching check for callers that may read the row
            ''' afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGLCodeNull()
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.GLCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This is the same test as IsGLCodeNull, applied to the fund code column. Call it
            ''' before reading qFundCode whenever the row's fund code may not have been filled.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qFundCodeColumn)
            End Function
            
            ''' <summary>
            ''' Storing DBNull counts as an edit like any other. An unchanged row becomes Modified,
            ''' so the cleared fund code shows up in GetChanges.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qFundCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' It returns True only when the stored value is DBNull. Any string that has been
            ''' assigned makes it return False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCurrencyCodeNull() As Boolean
                Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qCurrencyCodeColumn)
            End Function
            
            ''' <summary>
            ''' If the column does not allow DBNull, this call throws NoNullAllowedException. The
            ''' row keeps the currency code it had.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCurrencyCodeNull()
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qCurrencyCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This pairs with the TBType getter. Testing first means a row with no type can be
            ''' skipped instead of raising StrongTypingException partway through a loop.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTBTypeNull() As Boolean
                Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBTypeColumn)
            End Function
            
            ''' <summary>
            ''' After this call, the TBType getter throws until a new value is set. IsTBTypeNull
            ''' returns True in the meantime.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTBTypeNull()
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.TBTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Test this before reading qRptGrpID in any grouping loop. One row with a DBNull group
            ''' would otherwise throw and stop the loop.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqRptGrpIDNull() As Boolean
                Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qRptGrpIDColumn)
            End Function
            
            ''' <summary>
            ''' This clears the group value to DBNull. Like every other assignment, it raises the
            ''' table's column-change events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqRptGrpIDNull()
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.qRptGrpIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: for a row with DebitAmount 150.00 and a DBNull CreditAmount, this returns
            ''' False and IsCreditAmountNull returns True. Only the debit can be read without an
            ''' exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDebitAmountNull() As Boolean
                ' Check this together with IsCreditAmountNull before summing or comparing the two
                ' sides of a trial balance row.
                Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.DebitAmountColumn)
            End Function
            
            ''' <summary>
            ''' This is the only way on this row to clear the debit to DBNull. Afterwards
            ''' DebitAmount throws rather than returning zero, until a number is assigned again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDebitAmountNull()
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.DebitAmountColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This is the credit-side counterpart of IsDebitAmountNull. A row can return True here
            ''' and False there, or the other way round.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCreditAmountNull() As Boolean
                Return Me.IsNull(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.CreditAmountColumn)
            End Function
            
            ''' <summary>
            ''' This clears only the credit. DebitAmount keeps its value, so a row can end up with
            ''' one side filled and the other DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCreditAmountNull()
                Me(Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover.CreditAmountColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class BoAAACPExpoHstRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The history row repeats the master row's columns and adds ArchieveDate and TranType.
            ''' Code that copies a master row into history has to supply those two columns itself.
            ''' </summary>
            Private tableBoAAACPExpoHst As BoAAACPExpoHstDataTable
            
            ''' <summary>
            ''' Rows are created through the table's NewRow, which supplies the DataRowBuilder. A
            ''' new row stays Detached until it is added to the table's Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor ties the row to its table through the builder. Me.Table is
                ' only set once it has run, so the cast on the next line depends on this order.
                MyBase.New(rb)
                ' The cast fails if the row was built for any table other than a
                ' BoAAACPExpoHstDataTable. The constructor is Friend, so rows come from the
                ' table's own row builder. Caching the typed table here spares every property the
                ' cast.
                Me.tableBoAAACPExpoHst = CType(Me.Table,BoAAACPExpoHstDataTable)
            End Sub
            
            ''' <summary>
            ''' The full Date is stored, time of day included. Two archive rows from the same day
            ''' but different times compare unequal unless both sides are cut to .Date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ArchieveDate() As Date
                Get
                    ' There is no Try/Catch around this read. A DBNull in ArchieveDate surfaces as
                    ' a plain InvalidCastException, not a StrongTypingException, so handlers
                    ' written for the rollover rows will not catch it.
                    Return CType(Me(Me.tableBoAAACPExpoHst.ArchieveDateColumn),Date)
                End Get
                Set
                    ' A Date can never hold DBNull. Assigning Nothing stores DateTime.MinValue,
                    ' which is a real value, so a column cleared this way no longer reads as
                    ' DBNull.
                    Me(Me.tableBoAAACPExpoHst.ArchieveDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qFundCode, qCPCode, qProductType, CummAmount, CummBrokerage, KeyInBy and KeyInDate
            ''' have the same names and types on both the history and master rows. Values can be
            ''' copied across one column at a time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' Same as ArchieveDate: a null fund code gives InvalidCastException straight
                    ' from CType.
                    Return CType(Me(Me.tableBoAAACPExpoHst.qFundCodeColumn),String)
                End Get
                Set
                    ' This assignment triggers the table's ColumnChanging and ColumnChanged
                    ' events. It also moves an unchanged row to Modified.
                    Me(Me.tableBoAAACPExpoHst.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter is a bare cast, as is every getter in this class. A DBNull here fails
            ''' with InvalidCastException, with no column name in the message.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tableBoAAACPExpoHst.qCPCodeColumn),String)
                End Get
                Set
                    ' An assignment stays proposed while the row is inside BeginEdit. It becomes
                    ' current only at EndEdit.
                    Me(Me.tableBoAAACPExpoHst.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranType exists only on the history row. A value copied from a master row leaves it
            ''' unset, and reading it then fails at the cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranType() As String
                Get
                    Return CType(Me(Me.tableBoAAACPExpoHst.TranTypeColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAACPExpoHst.TranTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qProductType is text compared as a String. Its getter has the same unwrapped cast as
            ''' the other columns here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tableBoAAACPExpoHst.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAACPExpoHst.qProductTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummAmount() As Decimal
                Get
                    ' CummAmount and CummBrokerage are Decimal, so a DBNull cannot be read as
                    ' zero. The cast throws, and the caller decides how a missing figure is
                    ' treated.
                    Return CType(Me(Me.tableBoAAACPExpoHst.CummAmountColumn),Decimal)
                End Get
                Set
                    ' Decimal keeps its exact scale. A value copied from the master row, such as
                    ' 1200.50, is stored here unchanged.
                    Me(Me.tableBoAAACPExpoHst.CummAmountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nothing on this row computes CummBrokerage from CummAmount or the other way round.
            ''' Each is stored exactly as assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummBrokerage() As Decimal
                Get
                    Return CType(Me(Me.tableBoAAACPExpoHst.CummBrokerageColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAACPExpoHst.CummBrokerageColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DBNull user name throws InvalidCastException at this cast rather than giving back
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableBoAAACPExpoHst.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAACPExpoHst.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Date read here comes straight from the stored value, with no change to its kind or
            ''' time zone. Comparisons with other dates see the time of day as well.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' KeyInDate is cast to Date with no catch. An unset value fails at the cast,
                    ' not at some later use.
                    Return CType(Me(Me.tableBoAAACPExpoHst.KeyInDateColumn),Date)
                End Get
                Set
                    ' Assigning Nothing stores DateTime.MinValue rather than DBNull. The
                    ' ArchieveDate setter behaves the same way.
                    Me(Me.tableBoAAACPExpoHst.KeyInDateColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class BoAAACPExpoMstRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This master row uses the same cast-without-catch pattern as the history row. Any
            ''' column holding DBNull throws InvalidCastException when read.
            ''' </summary>
            Private tableBoAAACPExpoMst As BoAAACPExpoMstDataTable
            
            ''' <summary>
            ''' Construction follows the history row: the base constructor runs first, then the
            ''' typed table is cast and kept. A builder from any other table type makes that cast
            ''' throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast fails unless the owning table is a BoAAACPExpoMstDataTable. The typed
                ' table is stored once so the property accessors can use its column objects
                ' directly.
                Me.tableBoAAACPExpoMst = CType(Me.Table,BoAAACPExpoMstDataTable)
            End Sub
            
            ''' <summary>
            ''' The master row has no TranType or ArchieveDate. Those two columns are the only
            ''' difference between the master row and the history row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' An InvalidCastException from this read carries no column name, unlike the
                    ' StrongTypingException messages on the other rows. The stack trace is the
                    ' only pointer to which column was empty.
                    Return CType(Me(Me.tableBoAAACPExpoMst.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAACPExpoMst.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    ' This is read with the same bare cast as qFundCode. Its failure on DBNull
                    ' cannot be told apart from the other columns by exception type alone.
                    Return CType(Me(Me.tableBoAAACPExpoMst.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAACPExpoMst.qCPCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tableBoAAACPExpoMst.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAACPExpoMst.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A straight Decimal assignment moves this value into a history row with no rounding.
            ''' For example, 1200.50 arrives as 1200.50.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummAmount() As Decimal
                Get
                    Return CType(Me(Me.tableBoAAACPExpoMst.CummAmountColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAACPExpoMst.CummAmountColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummBrokerage() As Decimal
                Get
                    ' A DBNull brokerage throws at this cast. Code that totals brokerage across
                    ' many master rows stops at the first empty one.
                    Return CType(Me(Me.tableBoAAACPExpoMst.CummBrokerageColumn),Decimal)
                End Get
                Set
                    Me(Me.tableBoAAACPExpoMst.CummBrokerageColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' The value is returned as stored, with no trimming or case change.
                    ' Comparisons against it are therefore exact string matches.
                    Return CType(Me(Me.tableBoAAACPExpoMst.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableBoAAACPExpoMst.KeyInByColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' As on the history row, there is no catch here. A DBNull date fails as
                    ' InvalidCastException at this line.
                    Return CType(Me(Me.tableBoAAACPExpoMst.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableBoAAACPExpoMst.KeyInDateColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_GenAccountMovementRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Being Friend, this constructor cannot be called from outside the assembly. Callers
            ''' obtain rows from the typed table instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor must run before the cast below, because Me.Table is not set
                ' until it has linked the row to its table.
                MyBase.New(rb)
                ' The cast fails unless the row belongs to an sp_GenAccountMovementDataTable. All
                ' of this row's accessors depend on the field set here.
                Me.tablesp_GenAccountMovement = CType(Me.Table,sp_GenAccountMovementDataTable)
            End Sub
            
            ''' <summary>
            ''' TrnDate is the only column on this row with a matching IsXNull method. It is the one
            ''' field that can be tested without catching an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrnDate() As Date
                Get
                    Try 
                        ' A DBNull TrnDate becomes StrongTypingException, with the
                        ' InvalidCastException kept as the inner exception. IsTrnDateNull is the
                        ' way to test for it beforehand.
                        Return CType(Me(Me.tablesp_GenAccountMovement.TrnDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        ' This message is a single literal, unlike the rollover messages, which
                        ' are split in two. The resulting text follows the same pattern.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TrnDate' in table 'sp_GenAccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter accepts any Date. Assigning Nothing stores DateTime.MinValue,
                    ' after which IsTrnDateNull returns False.
                    Me(Me.tablesp_GenAccountMovement.TrnDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranID is a String. Two movement rows are not forced to differ here, and any
            ''' uniqueness comes only from the table's own constraints.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenAccountMovement.TranIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The wrapping keeps the cast failure as InnerException. A handler can
                        ' catch StrongTypingException for every column on this row.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TranID' in table 'sp_GenAccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenAccountMovement.TranIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This column is named FundCode here but qFundCode on the trial balance and exposure
            ''' rows. Code that joins movements to those rows has to map the names by hand.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenAccountMovement.FundCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundCode' in table 'sp_GenAccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenAccountMovement.FundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This has the same name as GLCode on the rollover row but belongs to a different
            ''' table. The two are separate columns, reached through different typed tables.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenAccountMovement.GLCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GLCode' in table 'sp_GenAccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenAccountMovement.GLCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmountDR() As Double
                Get
                    Try 
                        ' Movement amounts are Double, while the trial balance and exposure rows
                        ' use Decimal. Binary floating point cannot hold most decimal fractions
                        ' exactly; for example 0.1 + 0.2 gives 0.30000000000000004. Comparing or
                        ' netting these against Decimal figures needs an explicit rounding step.
                        Return CType(Me(Me.tablesp_GenAccountMovement.AmountDRColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' The wrapped message names AmountDR. A handler can read it to tell a
                        ' missing debit from a missing credit.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AmountDR' in table 'sp_GenAccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' With Option Strict Off, a Decimal passed here is narrowed to Double without
                    ' a compile error. Any precision beyond Double's roughly 15–17 significant
                    ' digits is lost silently.
                    Me(Me.tablesp_GenAccountMovement.AmountDRColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AmountCR is a Double, like AmountDR. Summing many rows adds up small binary rounding
            ''' errors, so totals are usually rounded before display or comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmountCR() As Double
                Get
                    Try 
                        ' Like AmountDR, a DBNull credit raises StrongTypingException rather than
                        ' reading as 0.0.
                        Return CType(Me(Me.tablesp_GenAccountMovement.AmountCRColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AmountCR' in table 'sp_GenAccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' As with AmountDR, a Decimal value passed here is narrowed to Double without
                    ' a compile error, because Option Strict is Off.
                    Me(Me.tablesp_GenAccountMovement.AmountCRColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Amount goes through the same Try and wrap as the two side columns. A DBNull in any
            ''' one of the three fails only when that one is read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Amount() As Double
                Get
                    Try 
                        ' Amount is held in its own column and is not derived from AmountDR and
                        ' AmountCR in this row. Setting one does not update the others.
                        Return CType(Me(Me.tablesp_GenAccountMovement.AmountColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'sp_GenAccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenAccountMovement.AmountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranDesc is returned exactly as stored, with no trimming. Its setter accepts any
            ''' string the column allows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranDesc() As String
                Get
                    Try 
                        ' A blank description stored as DBNull throws here. An empty string reads
                        ' back normally.
                        Return CType(Me(Me.tablesp_GenAccountMovement.TranDescColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TranDesc' in table 'sp_GenAccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenAccountMovement.TranDescColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This reads the user name for the movement row. On DBNull it throws
            ''' StrongTypingException rather than the bare InvalidCastException the exposure rows
            ''' raise.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GenAccountMovement.KeyInByColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'sp_GenAccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GenAccountMovement.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The key-in date and the movement date are separate columns. Nothing here checks
            ''' whether one comes before the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Try 
                        ' Both the movement date and the key-in date throw on DBNull. A row with
                        ' only TrnDate filled still fails when KeyInDate is read.
                        Return CType(Me(Me.tablesp_GenAccountMovement.KeyInDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'sp_GenAccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing stores DateTime.MinValue rather than DBNull. After that,
                    ' the getter returns that value without throwing.
                    Me(Me.tablesp_GenAccountMovement.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTrnDateNull() As Boolean
                ' This row class offers only this null check. Its other columns can only be tested
                ' through the row indexer and IsNull with the table's column objects.
                Return Me.IsNull(Me.tablesp_GenAccountMovement.TrnDateColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
