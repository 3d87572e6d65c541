' Typed row classes for the dsCALSAVOGeneral DataSet, one per typed table, each exposing that
' table's columns as typed properties. Each row gets its DataRowBuilder from its owning table,
' runs the base DataRow constructor, and then casts and caches its table so that every property
' can reach the table's column objects. Every property reads and writes through the DataRow
' indexer, so DataRow's type conversion, change events and constraints apply on each access.
' _EmailNotificationRow is the only class with null helpers and a relation lookup, and it reaches
' its attachment rows by a relation name. Option Strict Off permits implicit narrowing elsewhere,
' but every read here still uses an explicit CType.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_GarleNo
Partial Public Class dsCALSAVOGeneral
    Inherits DataSet
    
    Partial Public Class aaDORDAVIOFileUploadOptionCalsavoRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed row over aaDORDAVIOFileUploadOptionCalsavoDataTable. All four string columns are read with
        ''' a plain cast and have no null helpers, so each must hold a value before its getter is
        ''' used.
        ''' </summary>
        Private tableaaDORDAVIOFileUploadOptionCalsavo As aaDORDAVIOFileUploadOptionCalsavoDataTable
        
        ''' <summary>
        ''' A DataRow can only be built from a DataRowBuilder, which the owning DataTable supplies
        ''' when it creates a row; Friend keeps code outside this assembly from constructing rows
        ''' directly.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor has to run first because it is what attaches the row to its
            ' table; Me.Table has no value before this call returns.
            MyBase.New(rb)
            ' Caching the typed table here lets each property reach its DataColumn without
            ' recasting; if this row's table were not an
            ' aaDORDAVIOFileUploadOptionCalsavoDataTable, the cast would throw
            ' InvalidCastException during construction.
            Me.tableaaDORDAVIOFileUploadOptionCalsavo = CType(Me.Table,aaDORDAVIOFileUploadOptionCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads and writes the OptionCode cell through the cached table's column object rather
        ''' than by column name, so a column rename cannot break it silently.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OptionCode As String
            Get
                ' The indexer returns Object, and CType converts it; when the cell holds
                ' DBNull.Value the conversion raises InvalidCastException, and with no Try block
                ' here that exception reaches the caller unchanged.
                Return CType(Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.OptionCodeColumn),String)
            End Get
            Set
                ' The setter uses the DataRow indexer, so the value goes through column type
                ' conversion, ColumnChanging and ColumnChanged events and any constraints on the
                ' table, and those can reject it with an exception.
                Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.OptionCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OptionName As String
            Get
                ' Behaves like OptionCode: a DBNull cell ends in an uncaught InvalidCastException
                ' rather than Nothing or an empty string.
                Return CType(Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.OptionNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.OptionNameColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadPath As String
            Get
                ' The path is returned exactly as stored; nothing here trims it, checks that it
                ' exists, or joins it with any other value.
                Return CType(Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.UploadPathColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.UploadPathColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileFilter As String
            Get
                ' FileFilter is passed back as the raw stored string, and nothing here parses or
                ' validates its contents.
                Return CType(Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.FileFilterColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.FileFilterColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaDORDAVIOFileUploadHstRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed row over aaDORDAVIOFileUploadHstDataTable. Every column, including the Integer Id and
        ''' the Date UploadedDate, is read without a null check.
        ''' </summary>
        Private tableaaDORDAVIOFileUploadHst As aaDORDAVIOFileUploadHstDataTable
        
        ''' <summary>
        ''' Same construction order as the other rows: the base constructor attaches the row to its
        ''' table, and then the typed table is cached for the properties.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Fails with InvalidCastException if the row's table is not an
            ' aaDORDAVIOFileUploadHstDataTable.
            Me.tableaaDORDAVIOFileUploadHst = CType(Me.Table,aaDORDAVIOFileUploadHstDataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Id As Integer
            Get
                ' Boxed Integer cells unbox directly; a DBNull cell throws InvalidCastException
                ' instead of reading as 0, so an unset Id cannot be told apart from a value by
                ' this getter.
                Return CType(Me(Me.tableaaDORDAVIOFileUploadHst.IdColumn),Integer)
            End Get
            Set
                ' Assignment happens through the indexer, so any uniqueness or key constraint the
                ' table places on this column is checked at this point and can throw.
                Me(Me.tableaaDORDAVIOFileUploadHst.IdColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OptionCode As String
            Get
                ' OptionCode here is stored independently of OptionCode in the upload option
                ' table; nothing in this class relates the two rows.
                Return CType(Me(Me.tableaaDORDAVIOFileUploadHst.OptionCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadHst.OptionCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadedFilePath As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadHst.UploadedFilePathColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadHst.UploadedFilePathColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadedBy As String
            Get
                ' As with every getter in this class, reading UploadedBy when the cell is DBNull
                ' throws InvalidCastException.
                Return CType(Me(Me.tableaaDORDAVIOFileUploadHst.UploadedByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadHst.UploadedByColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadedDate As Date
            Get
                ' Date is a value type, so there is no Nothing to fall back on; a DBNull cell
                ' makes this cast throw InvalidCastException.
                Return CType(Me(Me.tableaaDORDAVIOFileUploadHst.UploadedDateColumn),Date)
            End Get
            Set
                ' The Date is stored as given, with no time zone or precision adjustment made
                ' here.
                Me(Me.tableaaDORDAVIOFileUploadHst.UploadedDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _EmailNotificationRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached in the constructor and used by every property, null helper and the child-row
        ''' lookup below to reach this table's columns.
        ''' </summary>
        Private table_EmailNotification As _EmailNotificationDataTable
        
        ''' <summary>
        ''' Builds the row from the table-supplied DataRowBuilder, then caches the typed table for
        ''' the members that follow.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the row's table is not an
            ' _EmailNotificationDataTable.
            Me.table_EmailNotification = CType(Me.Table,_EmailNotificationDataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Id As Integer
            Get
                ' Id has no null helper, so a DBNull cell throws a plain InvalidCastException
                ' rather than the StrongTypingException used by the nullable columns.
                Return CType(Me(Me.table_EmailNotification.IdColumn),Integer)
            End Get
            Set
                Me(Me.table_EmailNotification.IdColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GroupIdentifier As Global.System.Guid
            Get
                ' GroupIdentifier is one of five columns in this class whose getter catches
                ' InvalidCastException; the other four are EmailCc, MsgId, StatusReason and
                ' qFundCode, and each of the five also has an IsNull and SetNull pair.
                Try 
                    ' Unboxing DBNull.Value to Guid raises InvalidCastException, which is the case
                    ' the catch below handles.
                    Return CType(Me(Me.table_EmailNotification.GroupIdentifierColumn),Global.System.Guid)
                Catch e As InvalidCastException
                    ' The original exception is kept as the inner exception, and the message names
                    ' the column and table; IsGroupIdentifierNull is the check to make before
                    ' reading so that this path is not taken.
                    Throw New StrongTypingException("The value for column 'GroupIdentifier' in table '_EmailNotification' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Guid always stores a value; only SetGroupIdentifierNull puts DBNull
                ' back into this column.
                Me(Me.table_EmailNotification.GroupIdentifierColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailTo As String
            Get
                ' EmailTo has no null helper, so a DBNull cell surfaces as InvalidCastException
                ' from CType.
                Return CType(Me(Me.table_EmailNotification.EmailToColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.EmailToColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailCc As String
            Get
                Try 
                    ' Unlike the EmailCc column of _EmailSettingRow, a DBNull cell here is
                    ' reported as StrongTypingException, and IsEmailCcNull can test for it first.
                    Return CType(Me(Me.table_EmailNotification.EmailCcColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EmailCc' in table '_EmailNotification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_EmailNotification.EmailCcColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailSubject As String
            Get
                ' EmailSubject, EmailBody, Status, LastKeyInDate, LastKeyInBy and ReportType
                ' follow the same pattern: no catch and no null helper, so each cell must hold a
                ' value before it is read.
                Return CType(Me(Me.table_EmailNotification.EmailSubjectColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.EmailSubjectColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailBody As String
            Get
                ' The body is returned as stored; nothing here formats it or expands any
                ' placeholders.
                Return CType(Me(Me.table_EmailNotification.EmailBodyColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.EmailBodyColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status As String
            Get
                ' Status is a free string in this class; no set of allowed values is enforced
                ' here.
                Return CType(Me(Me.table_EmailNotification.StatusColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.StatusColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInDate As Date
            Get
                ' A DBNull cell cannot become a Date and throws InvalidCastException from this
                ' getter.
                Return CType(Me(Me.table_EmailNotification.LastKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_EmailNotification.LastKeyInDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInBy As String
            Get
                Return CType(Me(Me.table_EmailNotification.LastKeyInByColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.LastKeyInByColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MsgId As String
            Get
                Try 
                    ' MsgId gets the same wrapping as GroupIdentifier; read IsMsgIdNull first when
                    ' the cell may be empty.
                    Return CType(Me(Me.table_EmailNotification.MsgIdColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MsgId' in table '_EmailNotification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_EmailNotification.MsgIdColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatusReason As String
            Get
                Try 
                    ' A missing StatusReason is reported as StrongTypingException;
                    ' IsStatusReasonNull tells callers whether one was recorded.
                    Return CType(Me(Me.table_EmailNotification.StatusReasonColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StatusReason' in table '_EmailNotification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_EmailNotification.StatusReasonColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReportType As String
            Get
                Return CType(Me(Me.table_EmailNotification.ReportTypeColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.ReportTypeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode As String
            Get
                Try 
                    ' qFundCode is wrapped in the same way, and IsqFundCodeNull is its guard.
                    Return CType(Me(Me.table_EmailNotification.qFundCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qFundCode' in table '_EmailNotification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_EmailNotification.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is...Null helper asks DataRow.IsNull about the current value of one column, which
        ''' is how callers avoid the exceptions thrown by the wrapped getters.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGroupIdentifierNull() As Boolean
            ' Returns True only for DBNull; an empty Guid stored as a real value counts as not
            ' null.
            Return Me.IsNull(Me.table_EmailNotification.GroupIdentifierColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGroupIdentifierNull()
            ' System.Convert.DBNull is DBNull.Value, so once this runs IsGroupIdentifierNull
            ' returns True and the getter throws StrongTypingException until a new Guid is
            ' assigned.
            Me(Me.table_EmailNotification.GroupIdentifierColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEmailCcNull() As Boolean
            ' Example: after SetEmailCcNull this returns True and reading EmailCc throws; after
            ' EmailCc is assigned any string it returns False.
            Return Me.IsNull(Me.table_EmailNotification.EmailCcColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEmailCcNull()
            ' Clearing goes through the indexer like any other assignment, so a column that
            ' disallows DBNull rejects it with an exception at this point.
            Me(Me.table_EmailNotification.EmailCcColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMsgIdNull() As Boolean
            Return Me.IsNull(Me.table_EmailNotification.MsgIdColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMsgIdNull()
            Me(Me.table_EmailNotification.MsgIdColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStatusReasonNull() As Boolean
            ' Pairs with SetStatusReasonNull below and with the catch in the StatusReason getter.
            Return Me.IsNull(Me.table_EmailNotification.StatusReasonColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStatusReasonNull()
            Me(Me.table_EmailNotification.StatusReasonColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.table_EmailNotification.qFundCodeColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            ' Stores DBNull in qFundCode; the typed setter cannot do this because it only accepts
            ' a String.
            Me(Me.table_EmailNotification.qFundCodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns the attachment rows linked to this notification through the relation named
        ''' fk_EmailNotificationAttachments_Id, found by name in the table's ChildRelations.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Get_EmailNotificationAttachmentsRows() As _EmailNotificationAttachmentsRow()
            ' DataRelationCollection returns Nothing for a name it does not hold, so this check
            ' stops the missing-relation case from reaching GetChildRows.
            If (Me.Table.ChildRelations("fk_EmailNotificationAttachments_Id") Is Nothing) Then
                ' An upper bound of -1 creates a zero-length array, so when the relation is absent
                ' callers receive an empty array rather than Nothing and a For Each over it runs
                ' zero times.
                Return New _EmailNotificationAttachmentsRow(-1) {}
            Else
                ' The relation is looked up by name again. The cast to the typed array succeeds
                ' only if the array returned by GetChildRows has _EmailNotificationAttachmentsRow
                ' as its element type; an array of plain DataRow would make it throw
                ' InvalidCastException.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_EmailNotificationAttachments_Id")),_EmailNotificationAttachmentsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _EmailSettingRow
        Inherits DataRow
        
        ''' <summary>
        ''' Holds the typed email-setting table cast once in the constructor; every property in this
        ''' class reads its column through it.
        ''' </summary>
        Private table_EmailSetting As _EmailSettingDataTable
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the row's table is not an _EmailSettingDataTable.
            Me.table_EmailSetting = CType(Me.Table,_EmailSettingDataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEmailSettingID As String
            Get
                ' None of the columns in this class has a null helper, so every getter here,
                ' qEmailSettingID included, throws InvalidCastException on a DBNull cell.
                Return CType(Me(Me.table_EmailSetting.qEmailSettingIDColumn),String)
            End Get
            Set
                Me(Me.table_EmailSetting.qEmailSettingIDColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailSubject As String
            Get
                Return CType(Me(Me.table_EmailSetting.EmailSubjectColumn),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailSubjectColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailLine1 As String
            Get
                ' EmailLine1 through EmailLine5 are five separate columns, each read and written
                ' on its own; nothing here joins them into a single body.
                Return CType(Me(Me.table_EmailSetting.EmailLine1Column),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailLine1Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailLine2 As String
            Get
                Return CType(Me(Me.table_EmailSetting.EmailLine2Column),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailLine2Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailLine3 As String
            Get
                Return CType(Me(Me.table_EmailSetting.EmailLine3Column),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailLine3Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailLine4 As String
            Get
                Return CType(Me(Me.table_EmailSetting.EmailLine4Column),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailLine4Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailLine5 As String
            Get
                Return CType(Me(Me.table_EmailSetting.EmailLine5Column),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailLine5Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailFilePath As String
            Get
                ' The file path is returned as stored, and nothing here checks it against the file
                ' system.
                Return CType(Me(Me.table_EmailSetting.EmailFilePathColumn),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailFilePathColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailUser As String
            Get
                Return CType(Me(Me.table_EmailSetting.EmailUserColumn),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailUserColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailPassword As String
            Get
                ' Returned as the stored string with no decoding or transformation.
                Return CType(Me(Me.table_EmailSetting.EmailPasswordColumn),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailPasswordColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailAddress As String
            Get
                Return CType(Me(Me.table_EmailSetting.EmailAddressColumn),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailAddressColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailPort As Integer
            Get
                ' A DBNull port throws InvalidCastException instead of reading as 0.
                Return CType(Me(Me.table_EmailSetting.EmailPortColumn),Integer)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailPortColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailHost As String
            Get
                Return CType(Me(Me.table_EmailSetting.EmailHostColumn),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailHostColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AttachmentPassword As String
            Get
                Return CType(Me(Me.table_EmailSetting.AttachmentPasswordColumn),String)
            End Get
            Set
                Me(Me.table_EmailSetting.AttachmentPasswordColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailCc As String
            Get
                ' In this class EmailCc is read with a plain cast and has no IsEmailCcNull, so an
                ' empty cell throws InvalidCastException, unlike the EmailCc column of
                ' _EmailNotificationRow.
                Return CType(Me(Me.table_EmailSetting.EmailCcColumn),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailCcColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaDORDAVIOMngExtMapCashCPPdfRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed row over aaDORDAVIOMngExtMapCashCPPdfDataTable. All seven columns are read without a
        ''' null check.
        ''' </summary>
        Private tableaaDORDAVIOMngExtMapCashCPPdf As aaDORDAVIOMngExtMapCashCPPdfDataTable
        
        ''' <summary>
        ''' Same construction order: the base constructor attaches the row, and then the typed table
        ''' is cached.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the row's table is not an
            ' aaDORDAVIOMngExtMapCashCPPdfDataTable.
            Me.tableaaDORDAVIOMngExtMapCashCPPdf = CType(Me.Table,aaDORDAVIOMngExtMapCashCPPdfDataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode As String
            Get
                ' qStockCode, qExtMgrCPCode and qCPCode are independent string columns; nothing in
                ' this row checks that they match each other or rows in other tables.
                Return CType(Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.qStockCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qExtMgrCPCode As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.qExtMgrCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.qExtMgrCPCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.qCPCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FullCPName As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.FullCPNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.FullCPNameColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BBGTicker As String
            Get
                ' BBGTicker is returned as stored; no formatting or lookup is applied here.
                Return CType(Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.BBGTickerColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.BBGTickerColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate As Date
            Get
                ' KeyInDate must hold a value before it is read, because a DBNull cell cannot be
                ' cast to Date.
                Return CType(Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.KeyInDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy As String
            Get
                ' Like the other getters in this class, a DBNull KeyInBy throws
                ' InvalidCastException.
                Return CType(Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _EmailNotificationAttachmentsRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached typed table for this row; the Id property uses it to reach IdColumn.
        ''' </summary>
        Private table_EmailNotificationAttachments As _EmailNotificationAttachmentsDataTable
        
        ''' <summary>
        ''' Rows of this type are what Get_EmailNotificationAttachmentsRows returns once the typed
        ''' child rows have been cast.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the row's table is not an
            ' _EmailNotificationAttachmentsDataTable.
            Me.table_EmailNotificationAttachments = CType(Me.Table,_EmailNotificationAttachmentsDataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Id As Integer
            Get
                ' Id is this class's only typed property, and a DBNull cell throws
                ' InvalidCastException here.
                Return CType(Me(Me.table_EmailNotificationAttachments.IdColumn),Integer)
            End Get
            Set
                ' Changing Id goes through the indexer, so any relation or constraint that uses
                ' this column is checked on assignment and can reject the new value.
                Me(Me.table_EmailNotificationAttachments.IdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
