Namespace RS_Setting
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _EmailNotificationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailTo() As String
            Get
                Return CType(Me(Me.table_EmailNotification.EmailToColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.EmailToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailCc() As String
            Get
                Try 
                    Return CType(Me(Me.table_EmailNotification.EmailCcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailCc' in table '_EmailNotification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_EmailNotification.EmailCcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailSubject() As String
            Get
                Return CType(Me(Me.table_EmailNotification.EmailSubjectColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.EmailSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailBody() As String
            Get
                Return CType(Me(Me.table_EmailNotification.EmailBodyColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.EmailBodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.table_EmailNotification.StatusColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInDate() As Date
            Get
                Return CType(Me(Me.table_EmailNotification.LastKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_EmailNotification.LastKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInBy() As String
            Get
                Return CType(Me(Me.table_EmailNotification.LastKeyInByColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.LastKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MsgId() As String
            Get
                Try 
                    Return CType(Me(Me.table_EmailNotification.MsgIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsgId' in table '_EmailNotification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_EmailNotification.MsgIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatusReason() As String
            Get
                Try 
                    Return CType(Me(Me.table_EmailNotification.StatusReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusReason' in table '_EmailNotification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_EmailNotification.StatusReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReportType() As String
            Get
                Return CType(Me(Me.table_EmailNotification.ReportTypeColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.ReportTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.table_EmailNotification.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table '_EmailNotification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_EmailNotification.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGroupIdentifierNull() As Boolean
            Return Me.IsNull(Me.table_EmailNotification.GroupIdentifierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGroupIdentifierNull()
            Me(Me.table_EmailNotification.GroupIdentifierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEmailCcNull() As Boolean
            Return Me.IsNull(Me.table_EmailNotification.EmailCcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEmailCcNull()
            Me(Me.table_EmailNotification.EmailCcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMsgIdNull() As Boolean
            Return Me.IsNull(Me.table_EmailNotification.MsgIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMsgIdNull()
            Me(Me.table_EmailNotification.MsgIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStatusReasonNull() As Boolean
            Return Me.IsNull(Me.table_EmailNotification.StatusReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStatusReasonNull()
            Me(Me.table_EmailNotification.StatusReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.table_EmailNotification.qFundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            Me(Me.table_EmailNotification.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Get_EmailNotificationAttachmentsRows() As _EmailNotificationAttachmentsRow()
            If (Me.Table.ChildRelations("fk_EmailNotificationAttachments_Id") Is Nothing) Then
                Return New _EmailNotificationAttachmentsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_EmailNotificationAttachments_Id")),_EmailNotificationAttachmentsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaDORDAVIOMngExtMapCashCPPdfRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOMngExtMapCashCPPdf As aaDORDAVIOMngExtMapCashCPPdfDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOMngExtMapCashCPPdf = CType(Me.Table,aaDORDAVIOMngExtMapCashCPPdfDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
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
                Return CType(Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngExtMapCashCPPdf.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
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
        Inherits Global.System.Data.DataRow
        
        Private table_EmailNotificationAttachments As _EmailNotificationAttachmentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_EmailNotificationAttachments = CType(Me.Table,_EmailNotificationAttachmentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.table_EmailNotificationAttachments.IdColumn),Integer)
            End Get
            Set
                Me(Me.table_EmailNotificationAttachments.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Filename() As String
            Get
                Return CType(Me(Me.table_EmailNotificationAttachments.FilenameColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotificationAttachments.FilenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Attachment() As Byte()
            Get
                Try 
                    Return CType(Me(Me.table_EmailNotificationAttachments.AttachmentColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Attachment' in table '_EmailNotificationAttachments' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.table_EmailNotificationAttachments.AttachmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _EmailNotificationRow() As _EmailNotificationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fk_EmailNotificationAttachments_Id")),_EmailNotificationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("fk_EmailNotificationAttachments_Id"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAttachmentNull() As Boolean
            Return Me.IsNull(Me.table_EmailNotificationAttachments.AttachmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAttachmentNull()
            Me(Me.table_EmailNotificationAttachments.AttachmentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pConvertNoToLetterRow
        Inherits Global.System.Data.DataRow
        
        Private tablepConvertNoToLetter As pConvertNoToLetterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepConvertNoToLetter = CType(Me.Table,pConvertNoToLetterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Letter() As String
            Get
                Try 
                    Return CType(Me(Me.tablepConvertNoToLetter.LetterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Letter' in table 'pConvertNoToLetter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepConvertNoToLetter.LetterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLetterNull() As Boolean
            Return Me.IsNull(Me.tablepConvertNoToLetter.LetterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLetterNull()
            Me(Me.tablepConvertNoToLetter.LetterColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _EmailSettingRow
        Inherits Global.System.Data.DataRow
        
        Private table_EmailSetting As _EmailSettingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_EmailSetting = CType(Me.Table,_EmailSettingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEmailSettingID() As String
            Get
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
                Return CType(Me(Me.table_EmailSetting.EmailPortColumn),Integer)
            End Get
            Set
                Me(Me.table_EmailSetting.EmailPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailHost() As String
            Get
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
    Partial Public Class aaDORDAVIORepWizCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIORepWizCalsavo As aaDORDAVIORepWizCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIORepWizCalsavo = CType(Me.Table,aaDORDAVIORepWizCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRepID() As String
            Get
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
    End Class
    
End Class
End Namespace
