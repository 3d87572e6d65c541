' Typed row classes for one DataSet, each wrapping a single table: email notifications with their
' attachments, an email setting, a report definition, a blocked back-dated log, a number-to-letter
' lookup and a cash counterparty mapping. Each row caches its owning typed table, and every
' property reads or writes the row's indexer through a column object on that table, so the column
' definitions on the table decide types and null rules. Getters cast the stored Object straight to
' the property type, so a DBNull value throws unless an Is...Null helper is checked first.
' Notification and attachment rows are joined through the relation
' "fk_EmailNotificationAttachments_Id", which can be navigated from either side.
Option Strict Off
Option Explicit On


Namespace RS_UtilityService
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _EmailNotificationRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads the fund code column of the notification row. Reading a DBNull value throws, so
        ''' call IsqFundCodeNull before reading when the column may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' The Try exists only to catch the failed cast of DBNull to String. Any other
                ' exception from the indexer passes through unchanged.
                Try 
                    ' CType turns the boxed column value into String. When the stored value is
                    ' DBNull, this cast raises InvalidCastException.
                    Return CType(Me(Me.table_EmailNotification.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Rethrows as StrongTypingException and keeps the original
                    ' InvalidCastException as the inner exception. Callers can catch the
                    ' DataSet-specific type and still see the cause.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table '_EmailNotification' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the DataRow indexer applies the column's type and constraint
                ' checks. A value the column cannot hold is rejected there, not in this property.
                Me(Me.table_EmailNotification.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGroupIdentifierNull() As Boolean
            ' Tests the stored value rather than reading it through a property, so it never throws
            ' on DBNull. It is the guard to use before reading a group identifier property that
            ' casts the value.
            Return Me.IsNull(Me.table_EmailNotification.GroupIdentifierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGroupIdentifierNull()
            ' Stores DBNull rather than Nothing, which is what IsGroupIdentifierNull tests for. If
            ' the column does not allow nulls, the DataRow raises its no-null exception here.
            Me(Me.table_EmailNotification.GroupIdentifierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEmailCcNull() As Boolean
            ' Reports whether the CC column holds DBNull. An empty string is a stored value, so it
            ' returns False for that case.
            Return Me.IsNull(Me.table_EmailNotification.EmailCcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEmailCcNull()
            ' Clears the CC column by writing DBNull, so IsEmailCcNull returns True afterwards.
            Me(Me.table_EmailNotification.EmailCcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMsgIdNull() As Boolean
            ' Null test for the message id column. Use it to tell a row with no message id apart
            ' from one that has a value.
            Return Me.IsNull(Me.table_EmailNotification.MsgIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMsgIdNull()
            ' Writes DBNull into the message id column. The change goes through the indexer, so
            ' the row's state and change events follow the usual DataRow rules.
            Me(Me.table_EmailNotification.MsgIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStatusReasonNull() As Boolean
            ' Null test for the status reason column, read from the stored value so it cannot
            ' throw a cast error.
            Return Me.IsNull(Me.table_EmailNotification.StatusReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStatusReasonNull()
            ' Resets the status reason to DBNull. A later IsStatusReasonNull call reflects this
            ' until a new value is assigned.
            Me(Me.table_EmailNotification.StatusReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            ' Guard for the qFundCode getter above. When this returns True, that getter throws
            ' StrongTypingException.
            Return Me.IsNull(Me.table_EmailNotification.qFundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            ' Puts DBNull in the fund code column. Reading qFundCode afterwards throws until the
            ' column is given a value again.
            Me(Me.table_EmailNotification.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns the attachment rows whose key matches this notification through the relation
        ''' "fk_EmailNotificationAttachments_Id". An empty array means either no attachments or no
        ''' such relation on the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Get_EmailNotificationAttachmentsRows() As _EmailNotificationAttachmentsRow()
            ' The relation is looked up by name on each call. A DataRelationCollection returns
            ' Nothing for an unknown name, which this branch handles instead of letting
            ' GetChildRows fail.
            If (Me.Table.ChildRelations("fk_EmailNotificationAttachments_Id") Is Nothing) Then
                ' Upper bound -1 creates a zero-length typed array. Callers can loop over the
                ' result without a Nothing check. For example, a table with no child relations
                ' gives Length 0.
                Return New _EmailNotificationAttachmentsRow(-1) {}
            Else
                ' GetChildRows returns a DataRow array. The CType to the typed array succeeds only
                ' when that array's element type is _EmailNotificationAttachmentsRow.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_EmailNotificationAttachments_Id")),_EmailNotificationAttachmentsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOMngExtMapCashCPPdfRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table that owns this row, captured once in the constructor. Each property uses its
        ''' column objects instead of looking columns up by name.
        ''' </summary>
        Private tableaaDORDAVIOMngExtMapCashCPPdf As aaDORDAVIOMngExtMapCashCPPdfDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast assumes the row is built by an aaDORDAVIOMngExtMapCashCPPdfDataTable. A
            ' DataRowBuilder from any other table makes it throw InvalidCastException. Friend
            ' keeps construction inside this assembly.
            Me.tableaaDORDAVIOMngExtMapCashCPPdf = CType(Me.Table,aaDORDAVIOMngExtMapCashCPPdfDataTable)
        End Sub
        
        ''' <summary>
        ''' No Try or Is...Null helper wraps these mapping getters. A DBNull value surfaces as a raw
        ''' InvalidCastException, not as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' Casts the stock code column value to String. This fails only when the column
                ' holds DBNull or a value that cannot convert.
                Return CType(Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qExtMgrCPCode() As String
            Get
                ' Reads the qExtMgrCPCode column with the same direct cast as the other mapping
                ' columns.
                Return CType(Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.qExtMgrCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.qExtMgrCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                ' Direct String cast of the qCPCode column. No null guard exists for it in this
                ' class.
                Return CType(Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FullCPName() As String
            Get
                ' Returns the full counterparty name column as stored, without trimming or
                ' formatting.
                Return CType(Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.FullCPNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.FullCPNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BBGTicker() As String
            Get
                ' Reads the BBGTicker column. A missing value throws on the cast, as with the
                ' other columns here.
                Return CType(Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.BBGTickerColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.BBGTickerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' Unboxes the KeyInDate column to Date. DBNull cannot convert to a value type, so
                ' an empty date throws InvalidCastException rather than returning a default date.
                Return CType(Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.KeyInDateColumn),Date)
            End Get
            Set
                ' The Date is boxed into the row. The column's DataType decides whether the value
                ' is accepted as stored.
                Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' Reads the KeyInBy column of the mapping row as String.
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
    Public Class _EmailNotificationAttachmentsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed attachments table. The constructor sets it, and every column accessor and
        ''' null helper in this row reads through it.
        ''' </summary>
        Private table_EmailNotificationAttachments As _EmailNotificationAttachmentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails unless the row is built by an _EmailNotificationAttachmentsDataTable.
            ' The constructor is Friend, so only code in this assembly can create the row this
            ' way.
            Me.table_EmailNotificationAttachments = CType(Me.Table,_EmailNotificationAttachmentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Id() As Integer
            Get
                ' Unboxes the Id column to Integer. This column also serves as the row's side of
                ' the notification relation, so changing it can move the attachment to another
                ' parent.
                Return CType(Me(Me.table_EmailNotificationAttachments.IdColumn),Integer)
            End Get
            Set
                ' Setting Id rewrites the child key value, and with it which notification
                ' GetParentRow finds for this row.
                Me(Me.table_EmailNotificationAttachments.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Filename() As String
            Get
                ' Reads the attachment file name as String. No null helper exists for this column,
                ' so DBNull throws InvalidCastException.
                Return CType(Me(Me.table_EmailNotificationAttachments.FilenameColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotificationAttachments.FilenameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attachment content as a byte array. It is the one column of this row with a
        ''' StrongTypingException wrapper and an Is...Null pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Attachment() As Byte()
            Get
                ' Catches only the cast failure that DBNull causes. Call IsAttachmentNull first to
                ' avoid the exception.
                Try 
                    ' Casts the stored value to Byte(). The array is returned as the row holds it.
                    Return CType(Me(Me.table_EmailNotificationAttachments.AttachmentColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    ' The message is built from two string pieces joined with a line continuation.
                    ' It reads as one sentence naming the column and table.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Attachment' in table '_EmailNotificationAttachments' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' Stores the array given by the caller through the indexer. Assigning DBNull
                ' through SetAttachmentNull is the way to mark the content as absent.
                Me(Me.table_EmailNotificationAttachments.AttachmentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Navigates from the attachment to its owning notification through the same named relation
        ''' that Get_EmailNotificationAttachmentsRows uses from the parent side.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _EmailNotificationRow() As _EmailNotificationRow
            Get
                ' GetParentRow finds the parent whose key matches this row's key values. The
                ' result is Nothing when no notification matches.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fk_EmailNotificationAttachments_Id")),_EmailNotificationRow)
            End Get
            Set
                ' SetParentRow copies the parent's key values into this row's key columns.
                ' Assigning a notification therefore changes Id as well.
                Me.SetParentRow(value, Me.Table.ParentRelations("fk_EmailNotificationAttachments_Id"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAttachmentNull() As Boolean
            ' Null test for the attachment content, done without the cast. It keeps the Attachment
            ' getter from throwing.
            Return Me.IsNull(Me.table_EmailNotificationAttachments.AttachmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAttachmentNull()
            ' Marks the attachment content as absent by writing DBNull, after which
            ' IsAttachmentNull returns True.
            Me(Me.table_EmailNotificationAttachments.AttachmentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pConvertNoToLetterRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference for the number-to-letter row. It is set once in the constructor
        ''' below.
        ''' </summary>
        Private tablepConvertNoToLetter As pConvertNoToLetterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast binds the row to a pConvertNoToLetterDataTable. Rows from any other table
            ' fail here, before any property is used.
            Me.tablepConvertNoToLetter = CType(Me.Table,pConvertNoToLetterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Letter() As String
            Get
                ' Only Letter is exposed on this row. Its getter converts a DBNull failure into
                ' StrongTypingException.
                Try 
                    ' Casts the Letter column to String. An empty string is returned as is, while
                    ' DBNull throws and is rewrapped below.
                    Return CType(Me(Me.tablepConvertNoToLetter.LetterColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Keeps the InvalidCastException as the inner exception so the cause is not
                    ' lost.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Letter' in table 'pConvertNoToLetter' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigns the letter through the indexer, which enforces the column's type and
                ' constraints.
                Me(Me.tablepConvertNoToLetter.LetterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLetterNull() As Boolean
            ' Reports whether Letter holds DBNull. Callers use it to skip the getter's exception
            ' path.
            Return Me.IsNull(Me.tablepConvertNoToLetter.LetterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLetterNull()
            ' Resets Letter to DBNull. The column must allow nulls for this write to succeed.
            Me(Me.tablepConvertNoToLetter.LetterColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _EmailSettingRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached _EmailSettingDataTable for this row. All getters and setters below use its column
        ''' objects.
        ''' </summary>
        Private table_EmailSetting As _EmailSettingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Fails with InvalidCastException unless the row is built by an
            ' _EmailSettingDataTable.
            Me.table_EmailSetting = CType(Me.Table,_EmailSettingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEmailSettingID() As String
            Get
                ' None of the email setting getters catches the cast or has an Is...Null helper.
                ' Any DBNull column throws InvalidCastException when read.
                Return CType(Me(Me.table_EmailSetting.qEmailSettingIDColumn),String)
            End Get
            Set
                Me(Me.table_EmailSetting.qEmailSettingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailSubject() As String
            Get
                ' Returns the subject column as stored.
                Return CType(Me(Me.table_EmailSetting.EmailSubjectColumn),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailLine1() As String
            Get
                ' EmailLine1 through EmailLine5 are five separate String columns with identical
                ' accessors. Each can be read or set alone.
                Return CType(Me(Me.table_EmailSetting.EmailLine1Column),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailLine2() As String
            Get
                Return CType(Me(Me.table_EmailSetting.EmailLine2Column),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailLine3() As String
            Get
                Return CType(Me(Me.table_EmailSetting.EmailLine3Column),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailLine3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailLine4() As String
            Get
                Return CType(Me(Me.table_EmailSetting.EmailLine4Column),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailLine4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailLine5() As String
            Get
                Return CType(Me(Me.table_EmailSetting.EmailLine5Column),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailLine5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailFilePath() As String
            Get
                ' Reads the EmailFilePath column as a plain String. No path checks happen here.
                Return CType(Me(Me.table_EmailSetting.EmailFilePathColumn),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailFilePathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailUser() As String
            Get
                ' Reads the EmailUser column as a String, with the same direct cast as the other
                ' settings.
                Return CType(Me(Me.table_EmailSetting.EmailUserColumn),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailPassword() As String
            Get
                ' Returns the EmailPassword column as a plain String, unchanged.
                Return CType(Me(Me.table_EmailSetting.EmailPasswordColumn),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailAddress() As String
            Get
                ' Reads the EmailAddress column. The value is returned without any format check.
                Return CType(Me(Me.table_EmailSetting.EmailAddressColumn),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailPort() As Integer
            Get
                ' Unboxes the port column to Integer. DBNull cannot become an Integer, so a
                ' missing port throws instead of returning 0.
                Return CType(Me(Me.table_EmailSetting.EmailPortColumn),Integer)
            End Get
            Set
                ' The Integer is boxed into the row. The column's DataType decides whether it is
                ' accepted.
                Me(Me.table_EmailSetting.EmailPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailHost() As String
            Get
                ' Reads the EmailHost column as stored.
                Return CType(Me(Me.table_EmailSetting.EmailHostColumn),String)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailHostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AttachmentPassword() As String
            Get
                ' Reads the AttachmentPassword column with the same direct String cast.
                Return CType(Me(Me.table_EmailSetting.AttachmentPasswordColumn),String)
            End Get
            Set
                Me(Me.table_EmailSetting.AttachmentPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailCc() As String
            Get
                ' This CC column belongs to the setting table and has no null helper. The
                ' notification row's EmailCc column does have IsEmailCcNull and SetEmailCcNull.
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
    Public Class aaDORDAVIORepWizCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached table reference for the report definition row. The constructor assigns it, and
        ''' every property needs it.
        ''' </summary>
        Private tableaaDORDAVIORepWizCalsavo As aaDORDAVIORepWizCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast only succeeds when the owning table is an aaDORDAVIORepWizCalsavoDataTable. Every
            ' accessor below relies on this cached reference.
            Me.tableaaDORDAVIORepWizCalsavo = CType(Me.Table,aaDORDAVIORepWizCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRepID() As String
            Get
                ' None of the aaDORDAVIORepWizCalsavo columns has an IsNull helper. A DBNull value in any
                ' of them throws InvalidCastException on read.
                Return CType(Me(Me.tableaaDORDAVIORepWizCalsavo.qRepIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORepWizCalsavo.qRepIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RepDesc() As String
            Get
                ' Returns RepDesc through the cached column object. The cast fails on DBNull, like
                ' the other columns of this table.
                Return CType(Me(Me.tableaaDORDAVIORepWizCalsavo.RepDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORepWizCalsavo.RepDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ArrCaption() As String
            Get
                ' The Arr... columns are read and written as plain strings. These accessors do no
                ' splitting or parsing.
                Return CType(Me(Me.tableaaDORDAVIORepWizCalsavo.ArrCaptionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORepWizCalsavo.ArrCaptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ArrCtlType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORepWizCalsavo.ArrCtlTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORepWizCalsavo.ArrCtlTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ArrDefValue() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORepWizCalsavo.ArrDefValueColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORepWizCalsavo.ArrDefValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ArrParamName() As String
            Get
                ' Reads ArrParamName as a single String, as stored.
                Return CType(Me(Me.tableaaDORDAVIORepWizCalsavo.ArrParamNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORepWizCalsavo.ArrParamNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RptPath() As String
            Get
                ' Reads RptPath as a String, without checking or resolving the path.
                Return CType(Me(Me.tableaaDORDAVIORepWizCalsavo.RptPathColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORepWizCalsavo.RptPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubSearchInfo() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORepWizCalsavo.SubSearchInfoColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORepWizCalsavo.SubSearchInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Visible() As String
            Get
                ' Visible is typed String, not Boolean, so callers compare the stored text
                ' themselves.
                Return CType(Me(Me.tableaaDORDAVIORepWizCalsavo.VisibleColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORepWizCalsavo.VisibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' Unboxes KeyInDate to Date. DBNull throws rather than giving a default date.
                Return CType(Me(Me.tableaaDORDAVIORepWizCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIORepWizCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORepWizCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORepWizCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaDORDAVIOBlockedBackDatedLogRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Only the caching of the table reference happens here. The row's values come from the
        ''' DataRowBuilder and the table's column defaults.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast only succeeds when the owning table is an
            ' aaDORDAVIOBlockedBackDatedLogDataTable. Every accessor below relies on this cached
            ' reference.
            Me.tableaaDORDAVIOBlockedBackDatedLog = CType(Me.Table,aaDORDAVIOBlockedBackDatedLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LogID() As Integer
            Get
                ' Unboxes LogID to Integer. Like every column of this log row, it has no null
                ' helper, so DBNull throws on read.
                Return CType(Me(Me.tableaaDORDAVIOBlockedBackDatedLog.LogIDColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBlockedBackDatedLog.LogIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LogDateTime() As Date
            Get
                ' Reads the log timestamp as Date, with no time-zone conversion.
                Return CType(Me(Me.tableaaDORDAVIOBlockedBackDatedLog.LogDateTimeColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBlockedBackDatedLog.LogDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' Reads the fund code of the log entry as String.
                Return CType(Me(Me.tableaaDORDAVIOBlockedBackDatedLog.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOBlockedBackDatedLog.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCloseDate() As Date
            Get
                ' Unboxes FundCloseDate to Date. An empty value throws InvalidCastException.
                Return CType(Me(Me.tableaaDORDAVIOBlockedBackDatedLog.FundCloseDateColumn),Date)
            End Get
            Set
                ' Stores the close date boxed through the indexer, where the column's type and
                ' constraint checks apply.
                Me(Me.tableaaDORDAVIOBlockedBackDatedLog.FundCloseDateColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
