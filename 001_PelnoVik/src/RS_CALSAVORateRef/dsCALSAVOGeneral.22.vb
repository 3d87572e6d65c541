' Gives typed, per-column access to rows of several tables in the dsCALSAVOGeneral DataSet, with
' one nested row class per table. Each row class casts its owning DataTable once in its
' constructor and keeps it in a private field, and every property reads or writes the row's
' indexer through a DataColumn taken from that table. Getters turn the stored object into the
' property type with CType, so a DBNull in a column throws InvalidCastException, except where a
' Try block rethrows it as StrongTypingException. Columns that may be empty come with an Is…Null
' check and a Set…Null writer, and callers should test the check before reading such a property.
' Option Strict Off lets each CType use VB's runtime conversions rather than a plain unbox.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOSqlEnqCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Stores DBNull rather than Nothing, which is how a DataRow marks a value as missing.
        ''' Afterwards a CType read of the PivotGridLayout column as String would throw
        ''' InvalidCastException, so readers must test the column for null first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPivotGridLayoutNull()
            ' Convert.DBNull is the same object as DBNull.Value; the column is addressed through
            ' the row's cached table reference, so no lookup by name takes place.
            Me(Me.tableaaDORDAVIOSqlEnqCalsavo.PivotGridLayoutColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Delegates to DataRow.IsNull for the current value of the column. Call it before any
        ''' typed read of StoreProcParams, because a cast of DBNull to String throws rather than
        ''' returning an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStoreProcParamsNull() As Boolean
            Return Me.IsNull(Me.tableaaDORDAVIOSqlEnqCalsavo.StoreProcParamsColumn)
        End Function
        
        ''' <summary>
        ''' Counterpart of IsStoreProcParamsNull: after this call that check returns True until a
        ''' non-null value is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStoreProcParamsNull()
            Me(Me.tableaaDORDAVIOSqlEnqCalsavo.StoreProcParamsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _RptMailListRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, cast once in the constructor and then reused by every accessor to fetch
        ''' its DataColumn, so columns are found by object and not by name or position. Of this
        ''' row's four columns only sType has a null check and a null writer; MailGroup, vaDesc and
        ''' Email have neither, and a DBNull in any of them fails when read.
        ''' </summary>
        Private table_RptMailList As _RptMailListDataTable
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build the row; DataTable.NewRow and row
        ''' loading supply the DataRowBuilder that ties it to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table, so Me.Table is only valid after
            ' this call.
            MyBase.New(rb)
            ' The cast must follow MyBase.New; it throws InvalidCastException if the builder came
            ' from a table of any other type, so a row of this class can only belong to a
            ' _RptMailListDataTable.
            Me.table_RptMailList = CType(Me.Table,_RptMailListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailGroup() As String
            Get
                ' No DBNull guard: an empty MailGroup makes CType throw InvalidCastException here,
                ' not StrongTypingException, so a caller cannot tell an empty column from a bad
                ' value by the exception type.
                Return CType(Me(Me.table_RptMailList.MailGroupColumn),String)
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events, and an Unchanged row becomes Modified, so the new value is picked up by
                ' a later update of changed rows.
                Me(Me.table_RptMailList.MailGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaDesc() As String
            Get
                ' Like MailGroup, vaDesc has no null check, so any read of an empty column throws.
                Return CType(Me(Me.table_RptMailList.vaDescColumn),String)
            End Get
            Set
                Me(Me.table_RptMailList.vaDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                ' Email is returned exactly as stored; nothing here checks or normalises its
                ' format.
                Return CType(Me(Me.table_RptMailList.EmailColumn),String)
            End Get
            Set
                Me(Me.table_RptMailList.EmailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' sType is the only column of this row whose getter catches the cast failure: the
        ''' InvalidCastException from CType becomes a StrongTypingException that names the column
        ''' and table and keeps the original as InnerException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sType() As String
            Get
                Try 
                    ' Example: if the column holds "A", "A" is returned unchanged; if it holds
                    ' DBNull, IssTypeNull returns True and this line throws, so the check must
                    ' come first.
                    Return CType(Me(Me.table_RptMailList.sTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sType' in table '_RptMailList' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a string here clears the null state, so IssTypeNull then returns
                ' False.
                Me(Me.table_RptMailList.sTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Use this before reading sType; it returns True right after SetsTypeNull and for a new
        ''' row whose sType was never given a value, unless the column has a non-null default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssTypeNull() As Boolean
            Return Me.IsNull(Me.table_RptMailList.sTypeColumn)
        End Function
        
        ''' <summary>
        ''' The only way through this class to empty sType again once a string has been assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsTypeNull()
            Me(Me.table_RptMailList.sTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _RptWidgetUserRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, cast once in the constructor. None of this row's three columns has a null
        ''' check, so a DBNull in U_ID, qWidgetType or dtCreate makes the matching getter throw
        ''' InvalidCastException.
        ''' </summary>
        Private table_RptWidgetUser As _RptWidgetUserDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Fails with InvalidCastException unless the row was built by a
            ' _RptWidgetUserDataTable; Me.Table is only set once MyBase.New has run.
            Me.table_RptWidgetUser = CType(Me.Table,_RptWidgetUserDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property U_ID() As String
            Get
                ' U_ID is kept as a String, so keys such as "007" and "7" are different values to
                ' any comparison made on this property.
                Return CType(Me(Me.table_RptWidgetUser.U_IDColumn),String)
            End Get
            Set
                Me(Me.table_RptWidgetUser.U_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qWidgetType() As String
            Get
                ' The widget type is passed through as text; this row neither checks it against a
                ' list nor maps it to anything.
                Return CType(Me(Me.table_RptWidgetUser.qWidgetTypeColumn),String)
            End Get
            Set
                Me(Me.table_RptWidgetUser.qWidgetTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtCreate() As Date
            Get
                ' CType to Date unboxes a stored DateTime; there is no fallback date, so an empty
                ' dtCreate throws instead of returning Date.MinValue.
                Return CType(Me(Me.table_RptWidgetUser.dtCreateColumn),Date)
            End Get
            Set
                ' The Date is stored through the indexer; the column's DataType decides whether it
                ' is kept as is or converted.
                Me(Me.table_RptWidgetUser.dtCreateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _RptWidgetRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, cast once in the constructor. Its six columns have no null checks: a
        ''' DBNull in any of them throws InvalidCastException from the matching getter.
        ''' </summary>
        Private table_RptWidget As _RptWidgetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException unless the builder belonged to a _RptWidgetDataTable.
            Me.table_RptWidget = CType(Me.Table,_RptWidgetDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRepID() As String
            Get
                ' qRepID together with U_ID and qWidgetType are plain strings here; no uniqueness
                ' or key rule is enforced by this row.
                Return CType(Me(Me.table_RptWidget.qRepIDColumn),String)
            End Get
            Set
                Me(Me.table_RptWidget.qRepIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property U_ID() As String
            Get
                Return CType(Me(Me.table_RptWidget.U_IDColumn),String)
            End Get
            Set
                Me(Me.table_RptWidget.U_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qWidgetType() As String
            Get
                Return CType(Me(Me.table_RptWidget.qWidgetTypeColumn),String)
            End Get
            Set
                Me(Me.table_RptWidget.qWidgetTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ArrDefValue() As String
            Get
                ' ArrDefValue is returned as one string; this row does no splitting or parsing of
                ' its contents.
                Return CType(Me(Me.table_RptWidget.ArrDefValueColumn),String)
            End Get
            Set
                Me(Me.table_RptWidget.ArrDefValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' Same Date rule as dtCreate in _RptWidgetUserRow: DBNull throws rather than
                ' giving a default.
                Return CType(Me(Me.table_RptWidget.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_RptWidget.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' KeyInBy is returned as stored; no check ties it to U_ID.
                Return CType(Me(Me.table_RptWidget.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_RptWidget.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _BudgetRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, cast once in the constructor. Value is the only Decimal column; the others
        ''' are String or Date, and none has a null check, so every getter throws
        ''' InvalidCastException on DBNull.
        ''' </summary>
        Private table_Budget As _BudgetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Fails with InvalidCastException unless the row belongs to a _BudgetDataTable.
            Me.table_Budget = CType(Me.Table,_BudgetDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBudgetCode() As String
            Get
                Return CType(Me(Me.table_Budget.qBudgetCodeColumn),String)
            End Get
            Set
                Me(Me.table_Budget.qBudgetCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Year() As String
            Get
                ' Year is a String, so VB comparisons on it are text comparisons: "9" compares
                ' greater than "10", and numeric order needs a conversion first.
                Return CType(Me(Me.table_Budget.YearColumn),String)
            End Get
            Set
                Me(Me.table_Budget.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GroupTitle() As String
            Get
                Return CType(Me(Me.table_Budget.GroupTitleColumn),String)
            End Get
            Set
                Me(Me.table_Budget.GroupTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                ' Currency is only a label here; no arithmetic in this row uses it to convert
                ' Value.
                Return CType(Me(Me.table_Budget.CurrencyColumn),String)
            End Get
            Set
                Me(Me.table_Budget.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Return CType(Me(Me.table_Budget.qAssetClassColumn),String)
            End Get
            Set
                Me(Me.table_Budget.qAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.table_Budget.DescriptionColumn),String)
            End Get
            Set
                Me(Me.table_Budget.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Value() As Decimal
            Get
                ' CType under Option Strict Off goes through VB's Decimal conversion: a boxed
                ' Decimal 1250.75 comes back as 1250.75 with no rounding, while DBNull throws
                ' InvalidCastException.
                Return CType(Me(Me.table_Budget.ValueColumn),Decimal)
            End Get
            Set
                ' The Decimal is written through the indexer; the column's DataType decides how it
                ' is stored, and the row does no range or sign check.
                Me(Me.table_Budget.ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_Budget.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_Budget.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' Same rule as the other date getters: an empty KeyInDate throws rather than
                ' returning a default date.
                Return CType(Me(Me.table_Budget.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_Budget.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOAuditLogRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Row of aaDORDAVIOAuditLogDataTable. StatementValues, remark and IPAddress may be empty and
        ''' have Is/Set…Null helpers. The other six columns throw InvalidCastException on DBNull.
        ''' </summary>
        Private tableaaDORDAVIOAuditLog As aaDORDAVIOAuditLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails unless the builder came from an aaDORDAVIOAuditLogDataTable.
            Me.tableaaDORDAVIOAuditLog = CType(Me.Table,aaDORDAVIOAuditLogDataTable)
        End Sub
        
        ''' <summary>
        ''' CType to Integer under Option Strict Off converts rather than only unboxing, so a boxed
        ''' 42 and a numeric string "42" both give 42, while DBNull throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property A_ID() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOAuditLog.A_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAuditLog.A_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ActionDate() As Date
            Get
                ' Unguarded Date read: an empty ActionDate throws InvalidCastException.
                Return CType(Me(Me.tableaaDORDAVIOAuditLog.ActionDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAuditLog.ActionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ActionType() As String
            Get
                ' ActionType is free text here; the row does not limit it to any set of values.
                Return CType(Me(Me.tableaaDORDAVIOAuditLog.ActionTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAuditLog.ActionTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatementQuery() As String
            Get
                ' No null check exists for StatementQuery, unlike StatementValues, so a row with
                ' an empty query throws on read.
                Return CType(Me(Me.tableaaDORDAVIOAuditLog.StatementQueryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAuditLog.StatementQueryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatementValues() As String
            Get
                ' The Try turns a failed cast into a StrongTypingException naming the column; test
                ' IsStatementValuesNull first to avoid the exception.
                Try 
                    Return CType(Me(Me.tableaaDORDAVIOAuditLog.StatementValuesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatementValues' in table 'aaDORDAVIOAuditLog' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any string assigned here, including an empty one, makes IsStatementValuesNull
                ' return False, since only DBNull counts as null.
                Me(Me.tableaaDORDAVIOAuditLog.StatementValuesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Category() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAuditLog.CategoryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAuditLog.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TableName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAuditLog.TableNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAuditLog.TableNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UserID() As String
            Get
                ' UserID is unguarded: DBNull throws InvalidCastException rather than
                ' StrongTypingException.
                Return CType(Me(Me.tableaaDORDAVIOAuditLog.UserIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAuditLog.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property remark() As String
            Get
                ' Same rewrap as StatementValues: a DBNull remark ends in StrongTypingException
                ' with the cast failure as InnerException.
                Try 
                    Return CType(Me(Me.tableaaDORDAVIOAuditLog.remarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'remark' in table 'aaDORDAVIOAuditLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaaDORDAVIOAuditLog.remarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IPAddress() As String
            Get
                ' IPAddress is returned as stored text; nothing here checks its format.
                Try 
                    Return CType(Me(Me.tableaaDORDAVIOAuditLog.IPAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IPAddress' in table 'aaDORDAVIOAuditLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaaDORDAVIOAuditLog.IPAddressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when StatementValues holds DBNull; pair it with the property read to avoid
        ''' the StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStatementValuesNull() As Boolean
            Return Me.IsNull(Me.tableaaDORDAVIOAuditLog.StatementValuesColumn)
        End Function
        
        ''' <summary>
        ''' After this call IsStatementValuesNull returns True and reading StatementValues throws
        ''' until a string is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStatementValuesNull()
            Me(Me.tableaaDORDAVIOAuditLog.StatementValuesColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading remark.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsremarkNull() As Boolean
            Return Me.IsNull(Me.tableaaDORDAVIOAuditLog.remarkColumn)
        End Function
        
        ''' <summary>
        ''' Empties remark by storing DBNull; IsremarkNull then returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetremarkNull()
            Me(Me.tableaaDORDAVIOAuditLog.remarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading IPAddress.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIPAddressNull() As Boolean
            Return Me.IsNull(Me.tableaaDORDAVIOAuditLog.IPAddressColumn)
        End Function
        
        ''' <summary>
        ''' Empties IPAddress by storing DBNull; IsIPAddressNull then returns True and the IPAddress
        ''' getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIPAddressNull()
            Me(Me.tableaaDORDAVIOAuditLog.IPAddressColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FoDORDAVIOQuotationTrnRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Row of FoDORDAVIOQuotationTrnDataTable. It has no null helpers, so any empty column throws
        ''' InvalidCastException on read.
        ''' </summary>
        Private tableFoDORDAVIOQuotationTrn As FoDORDAVIOQuotationTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails unless this row was built by a FoDORDAVIOQuotationTrnDataTable.
            Me.tableFoDORDAVIOQuotationTrn = CType(Me.Table,FoDORDAVIOQuotationTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qQuotationID() As String
            Get
                ' Like every getter in this row, a DBNull qQuotationID throws InvalidCastException
                ' with no column name in the message.
                Return CType(Me(Me.tableFoDORDAVIOQuotationTrn.qQuotationIDColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOQuotationTrn.qQuotationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuotationDate() As Date
            Get
                ' CType to Date unboxes a stored DateTime; an empty QuotationDate throws.
                Return CType(Me(Me.tableFoDORDAVIOQuotationTrn.QuotationDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOQuotationTrn.QuotationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOQuotationTrn.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOQuotationTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOQuotationTrn.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOQuotationTrn.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                ' qCPCode together with qStockCode and qProductType are plain strings; this row
                ' does not check them against any list.
                Return CType(Me(Me.tableFoDORDAVIOQuotationTrn.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOQuotationTrn.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Price() As Double
            Get
                ' CType to Double under Option Strict Off converts a boxed Decimal or a numeric
                ' string as well as a Double: a stored 3.25 returns 3.25, while DBNull throws
                ' InvalidCastException.
                Return CType(Me(Me.tableFoDORDAVIOQuotationTrn.PriceColumn),Double)
            End Get
            Set
                ' The Double is written through the indexer; no range or sign check is made here.
                Me(Me.tableFoDORDAVIOQuotationTrn.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' Empty KeyInDate throws, as with the other unguarded dates.
                Return CType(Me(Me.tableFoDORDAVIOQuotationTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOQuotationTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOQuotationTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOQuotationTrn.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaDORDAVIOMngCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Row of aaDORDAVIOMngCalsavoDataTable. None of the shown accessors guard against DBNull, so each
        ''' throws InvalidCastException on an empty column.
        ''' </summary>
        Private tableaaDORDAVIOMngCalsavo As aaDORDAVIOMngCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails unless the builder came from an aaDORDAVIOMngCalsavoDataTable.
            Me.tableaaDORDAVIOMngCalsavo = CType(Me.Table,aaDORDAVIOMngCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qManagerCode() As String
            Get
                ' qManagerCode is unguarded: a DBNull value throws InvalidCastException on read.
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.qManagerCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.qManagerCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ManagerName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.ManagerNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.ManagerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ICNoPassportNo() As String
            Get
                ' ICNoPassportNo is kept as one string, and this row does not split it into its
                ' two possible kinds of number.
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.ICNoPassportNoColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.ICNoPassportNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CMSRLNo() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.CMSRLNoColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.CMSRLNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InternalExternal() As Integer
            Get
                ' CType to Integer converts rather than only unboxing: a boxed 1 gives 1, a
                ' numeric string "2" gives 2, and DBNull throws.
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.InternalExternalColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.InternalExternalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Active() As Boolean
            Get
                ' CType to Boolean under Option Strict Off also accepts numbers, where 0 gives
                ' False and any other number True, and the strings "True" and "False"; DBNull
                ' throws InvalidCastException.
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Path() As String
            Get
                ' Path is returned as stored text; this row does not check or resolve it against
                ' the file system.
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.PathColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.PathColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
