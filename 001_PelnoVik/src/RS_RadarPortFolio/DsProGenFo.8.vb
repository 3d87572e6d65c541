Option Strict Off
Option Explicit On

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_MstJointAcctRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This is the typed table that owns the row. It is used to reach the column objects,
            ''' so lookups go by DataColumn instead of by column name.
            ''' </summary>
            Private tableSELDALIX_MstJointAcct As SELDALIX_MstJointAcctDataTable
            
            ''' <summary>
            ''' The DebuggerNonUserCode attribute makes the debugger step over these members when
            ''' Just My Code is on. The GeneratedCode attribute marks this as TypedDataSetGenerator
            ''' output, so a schema change regenerates the file and hand edits belong in another
            ''' partial class file.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Setupdated_atNull()
                ' The column is cleared with DBNull, the value ADO.NET uses for a database null.
                ' The DataRow records this like any other edit, so an Unchanged row becomes
                ' Modified.
                Me(Me.tableSELDALIX_MstJointAcct.updated_atColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reads the updated_ip column through the same DataColumn object that
            ''' Setupdated_ipNull below writes to, so after that method runs this returns True until
            ''' a non-null value is stored again. An empty string is not DBNull, so a column holding
            ''' "" makes this return False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Isupdated_ipNull() As Boolean
                ' This returns True when the current value is DBNull. Check it before a typed read
                ' of the column, because that read throws on null.
                Return Me.IsNull(Me.tableSELDALIX_MstJointAcct.updated_ipColumn)
            End Function
            
            ''' <summary>
            ''' If the updated_ip column has AllowDBNull set to False, the indexer write below
            ''' throws NoNullAllowedException and the row keeps its old value. A null stored here
            ''' can be undone with RejectChanges until AcceptChanges is called on the row, its table
            ''' or the dataset.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Setupdated_ipNull()
                ' This clears the column the same way as updated_at. The two columns are
                ' independent, so clearing one leaves the other as it was.
                Me(Me.tableSELDALIX_MstJointAcct.updated_ipColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class SELDALIX_MstClient2Row
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The constructor is Friend because rows are built by the table through a
            ''' DataRowBuilder. Callers get rows from the table's NewRow or from its row collection,
            ''' not by constructing them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor attaches the row to the table that created the builder.
                ' Me.Table, which the next line reads and casts, comes from that call, so the cast
                ' can only run after it.
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder comes from any table other
                ' than SELDALIX_MstClient2DataTable. A row therefore cannot be bound to another
                ' column set.
                Me.tableSELDALIX_MstClient2 = CType(Me.Table,SELDALIX_MstClient2DataTable)
            End Sub
            
            ''' <summary>
            ''' Every property in this class has the same shape as code. The getter casts the
            ''' indexer result inside a Try and turns an InvalidCastException into a
            ''' StrongTypingException, and the setter writes through the indexer. Only the column
            ''' and the .NET type change from one property to the next.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property code() As String
                Get
                    ' The Try covers only the read and cast, so a failure here never leaves the
                    ' row changed.
                    Try 
                        ' This reads the current version of the value. On a Deleted row the read
                        ' throws before any cast happens. DBNull cannot be cast to String, so a
                        ' null column raises InvalidCastException and ends up in the Catch below.
                        ' An empty string is returned as it is.
                        Return CType(Me(Me.tableSELDALIX_MstClient2.codeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Every InvalidCastException gets this DBNull message. When the stored
                        ' value is not null but is of another type, the inner exception holds the
                        ' real cause.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'code' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The write goes through the DataRow indexer, so column checks, constraints
                    ' and the ColumnChanging and ColumnChanged events all apply. Inside BeginEdit
                    ' the value stays proposed until EndEdit.
                    Me(Me.tableSELDALIX_MstClient2.codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Because the value is text, comparing two incomes as Strings orders them by
            ''' character, not by amount. For example, "90000" sorts after "120000" because "9" is
            ''' greater than "1". Callers that need arithmetic or numeric ordering must convert the
            ''' text themselves.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property AnnualIncm() As String
                Get
                    ' The indexer returns the row's Default version. Between BeginEdit and EndEdit
                    ' that is the proposed value, and at other times it is the current one. A read
                    ' straight after a setter inside an edit therefore sees the new value before
                    ' it is committed.
                    Try 
                        ' Income is held as a String, not a number, so nothing here parses it or
                        ' checks its range.
                        Return CType(Me(Me.tableSELDALIX_MstClient2.AnnualIncmColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The caught InvalidCastException is passed as the inner exception, so its
                        ' own message and stack trace stay available to whoever catches the
                        ' StrongTypingException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AnnualIncm' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value is stored as given. An empty string stays an empty string, which
                    ' is distinct from DBNull, so storing "" lets the getter return "" instead of
                    ' throwing.
                    Me(Me.tableSELDALIX_MstClient2.AnnualIncmColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' OthIncmDes and OthIncmAmt are separate columns, and this row enforces no link
            ''' between them. Either one can be set or left null without the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property OthIncmDes() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.OthIncmDesColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OthIncmDes' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' If a ColumnChanging handler on the table changes e.ProposedValue, the value
                    ' that ends up stored is the handler's, not necessarily the one passed to this
                    ' setter.
                    Me(Me.tableSELDALIX_MstClient2.OthIncmDesColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' With Option Strict Off a caller may pass a String to this setter, and VB converts it
            ''' at the call site. "2500" is stored as 2500, while "abc" throws InvalidCastException
            ''' before the row is touched.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property OthIncmAmt() As Integer
                Get
                    Try 
                        ' With Option Strict Off, CType converts the stored object at run time.
                        ' Both DBNull and a value that does not convert to Int32 throw
                        ' InvalidCastException, and the Catch reports them the same way.
                        Return CType(Me(Me.tableSELDALIX_MstClient2.OthIncmAmtColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        ' The Catch handles only InvalidCastException. If the stored object were a
                        ' Long outside the Int32 range, the conversion would raise
                        ' OverflowException instead, and that exception leaves the getter without
                        ' being wrapped.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OthIncmAmt' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter takes an Integer, so any conversion from a wider type happens at
                    ' the call site. An overflow is raised there, before the row is touched.
                    Me(Me.tableSELDALIX_MstClient2.OthIncmAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Constitutional is returned exactly as stored, with no trimming or case change, so "
            ''' X" and "X" are different values to any caller that compares them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Constitutional() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.ConstitutionalColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Constitutional' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' If the column has a MaxLength set, a longer string makes this write throw
                    ' ArgumentException and the row keeps its previous value. The row does not
                    ' truncate the text to fit.
                    Me(Me.tableSELDALIX_MstClient2.ConstitutionalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Because the date is text, the same day written in two layouts, such as
            ''' day-month-year and year-month-day, is stored as two different strings, and the row
            ''' treats them as unequal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property DateIncorp() As String
                Get
                    Try 
                        ' Dates in this row are Strings. Nothing here parses them, checks their
                        ' format or handles time zones, so whatever text the column holds is what
                        ' is returned.
                        Return CType(Me(Me.tableSELDALIX_MstClient2.DateIncorpColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DateIncorp' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Nothing here checks that DateIncorp comes before AuthDate, PaidupDate or
                    ' RetainDate. Each date column is set on its own.
                    Me(Me.tableSELDALIX_MstClient2.DateIncorpColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PlaceIncorp throws when its column is null rather than returning Nothing. Callers
            ''' that allow a missing value must either catch StrongTypingException or test the
            ''' column for DBNull before reading it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property PlaceIncorp() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.PlaceIncorpColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PlaceIncorp' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.PlaceIncorpColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property BizNature() As String
                Get
                    ' A Deleted row has no default version, so the indexer throws
                    ' DeletedRowInaccessibleException. That is not an InvalidCastException, so it
                    ' passes through the Catch unchanged.
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.BizNatureColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BizNature' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' On a Deleted row this write also throws DeletedRowInaccessibleException.
                    ' RejectChanges has to restore the row before BizNature can be set again.
                    Me(Me.tableSELDALIX_MstClient2.BizNatureColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The column holds no fractional part. Under Option Strict Off a Decimal amount such
            ''' as 1,500,000.75 is rounded at the call site to 1,500,001. VB uses banker's rounding
            ''' for halves, so 2.5 becomes 2 and 3.5 becomes 4.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property AuthCap() As Integer
                Get
                    Try 
                        ' Capital figures are Int32, so the largest amount this property can hold
                        ' is 2,147,483,647.
                        Return CType(Me(Me.tableSELDALIX_MstClient2.AuthCapColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AuthCap' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Negative values are accepted, because Int32 allows them and nothing here
                    ' checks the sign.
                    Me(Me.tableSELDALIX_MstClient2.AuthCapColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property PaidupCap() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.PaidupCapColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PaidupCap' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Paid-up capital is stored apart from authorised capital. Nothing here
                    ' requires the paid-up figure to stay at or below the authorised one.
                    Me(Me.tableSELDALIX_MstClient2.PaidupCapColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property RetainEarn() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.RetainEarnColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RetainEarn' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Retained earnings are an Int32, so negative values are accepted and the same
                    ' upper limit applies as for capital.
                    Me(Me.tableSELDALIX_MstClient2.RetainEarnColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Compared as Strings, a text beginning with "10" sorts before one beginning with "9".
            ''' Ordering these dates without parsing them gives character order, not calendar order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property AuthDate() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.AuthDateColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AuthDate' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' AuthDate and AuthCap are separate columns. Writing either one never updates
                    ' the other.
                    Me(Me.tableSELDALIX_MstClient2.AuthDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property PaidupDate() As String
                Get
                    Try 
                        ' The paid-up date is a separate String column. Setting PaidupCap does not
                        ' update it, and setting it does not update PaidupCap.
                        Return CType(Me(Me.tableSELDALIX_MstClient2.PaidupDateColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PaidupDate' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.PaidupDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property RetainDate() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.RetainDateColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RetainDate' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing RetainDate does not touch RetainEarn, and writing RetainEarn does
                    ' not touch RetainDate.
                    Me(Me.tableSELDALIX_MstClient2.RetainDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ECOSID is held as text, so leading zeros survive: "00123" comes back as "00123",
            ''' whereas an Integer column would return 123.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ECOSID() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.ECOSIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ECOSID' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.ECOSIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A stored 0 is returned as 0, which is not the same as DBNull. A flag that was never
            ''' set throws StrongTypingException instead of reading as 0, unless the column has a
            ''' DefaultValue.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ECOSLmtChk() As Integer
                Get
                    Try 
                        ' Flag-style columns from here on are plain Integers. The row accepts any
                        ' Int32 and does not limit them to 0 or 1.
                        Return CType(Me(Me.tableSELDALIX_MstClient2.ECOSLmtChkColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ECOSLmtChk' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.ECOSLmtChkColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ECOSShChk() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.ECOSShChkColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ECOSShChk' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' ECOSShChk and ECOSLmtChk are independent columns. Setting one leaves the
                    ' other as it was.
                    Me(Me.tableSELDALIX_MstClient2.ECOSShChkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' In a loop over rows, reading this property throws on the first row whose column is
            ''' DBNull. That ends the loop unless the caller catches StrongTypingException for each
            ''' row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ECOSTrd() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.ECOSTrdColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ECOSTrd' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.ECOSTrdColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' With Option Strict Off a caller can assign True here. VB converts True to -1, not 1,
            ''' so a later test for LiveQuote = 1 would then fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property LiveQuote() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.LiveQuoteColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LiveQuote' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.LiveQuoteColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Active() As Integer
                Get
                    Try 
                        ' Each status flag is a separate column, so a client can have several of
                        ' them set at once. Nothing here makes them exclusive.
                        Return CType(Me(Me.tableSELDALIX_MstClient2.ActiveColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Active' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting Active on a row whose state is Added leaves it Added. Only an
                    ' Unchanged row moves to Modified.
                    Me(Me.tableSELDALIX_MstClient2.ActiveColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Dormant() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.DormantColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Dormant' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.DormantColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Defaulter() As Integer
                Get
                    Try 
                        ' Inside an edit, a value just set on Defaulter is seen here before
                        ' EndEdit. CancelEdit throws the proposed value away and restores the
                        ' earlier one.
                        Return CType(Me(Me.tableSELDALIX_MstClient2.DefaulterColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Defaulter' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.DefaulterColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Bankruptcy() As Integer
                Get
                    Try 
                        ' The getter returns the raw Integer and does not convert it to Boolean.
                        ' Under Option Strict Off, a test such as If row.Bankruptcy Then treats
                        ' any non-zero value, including -1 and 2, as True.
                        Return CType(Me(Me.tableSELDALIX_MstClient2.BankruptcyColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Bankruptcy' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.BankruptcyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Other() As Integer
                Get
                    Try 
                        ' Other is an Integer like the flags above, and it is read and written
                        ' separately from OtherDesc.
                        Return CType(Me(Me.tableSELDALIX_MstClient2.OtherColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Other' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.OtherColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' OtherDesc is an Integer column, not text. Under Option Strict Off, assigning "12"
            ''' stores 12, and assigning a non-numeric string throws InvalidCastException at the
            ''' call site before the row changes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property OtherDesc() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.OtherDescColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDesc' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.OtherDescColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property StopPayment() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.StopPaymentColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StopPayment' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Outside BeginEdit, this write is committed at once and raises RowChanging
                    ' and RowChanged on the table as well as the column events.
                    Me(Me.tableSELDALIX_MstClient2.StopPaymentColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Suspend() As Integer
                Get
                    Try 
                        ' Suspend is stored on its own like the other flags. Setting it does not
                        ' change Active or any other status column.
                        Return CType(Me(Me.tableSELDALIX_MstClient2.SuspendColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Suspend' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.SuspendColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Legal() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.LegalColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Legal' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.LegalColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property SettleProposal() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.SettleProposalColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SettleProposal' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The row's Original version keeps the value loaded from the source until
                    ' AcceptChanges, so a write here makes the row appear in GetChanges and lets
                    ' RejectChanges restore the loaded value.
                    Me(Me.tableSELDALIX_MstClient2.SettleProposalColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property RiskStatus() As String
                Get
                    Try 
                        ' Risk status is free text. Any value that is set is stored without being
                        ' checked against a list of allowed values.
                        Return CType(Me(Me.tableSELDALIX_MstClient2.RiskStatusColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RiskStatus' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Casing and spacing are kept as given, so "A" and "a" are stored as two
                    ' different risk statuses.
                    Me(Me.tableSELDALIX_MstClient2.RiskStatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NetWorth is a stored column, not computed from AuthCap, PaidupCap or RetainEarn.
            ''' With PaidupCap at 500,000 and RetainEarn at 200,000, NetWorth still returns whatever
            ''' was last written to it, not 700,000.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property NetWorth() As Integer
                Get
                    Try 
                        ' Net worth is an Int32 and shares the capital range limit. Negative
                        ' values are accepted.
                        Return CType(Me(Me.tableSELDALIX_MstClient2.NetWorthColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NetWorth' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.NetWorthColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MrktDepBill is text even when it holds a figure, so "1,000" and "1000" are stored
            ''' and compared as different strings.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property MrktDepBill() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.MrktDepBillColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MrktDepBill' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.MrktDepBillColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property RelName1() As String
                Get
                    Try 
                        ' The related-party name and code are separate columns with no link
                        ' enforced between them, so setting one leaves the other unchanged.
                        Return CType(Me(Me.tableSELDALIX_MstClient2.RelName1Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RelName1' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.RelName1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RelCode1 is only a stored string. This property does not look the code up or check
            ''' that it refers to an existing row; any such check would come from constraints set on
            ''' the table or dataset.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property RelCode1() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.RelCode1Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RelCode1' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.RelCode1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RelName2 does not depend on RelName1. The row does not require the first slot to be
            ''' filled before the second, so RelName2 can hold a name while RelName1 is DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property RelName2() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSELDALIX_MstClient2.RelName2Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RelName2' in table 'SELDALIX_MstClient2' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSELDALIX_MstClient2.RelName2Column) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
