Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCompliance
Partial Public Class dsCALSAVOCompliance
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AML_BreachActionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableAML_BreachAction.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachAction.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ArchiveFlag() As Boolean
            Get
                Return CType(Me(Me.tableAML_BreachAction.ArchiveFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableAML_BreachAction.ArchiveFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ArchiveDate() As Date
            Get
                Return CType(Me(Me.tableAML_BreachAction.ArchiveDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_BreachAction.ArchiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustomerID() As String
            Get
                Return CType(Me(Me.tableAML_BreachAction.CustomerIDColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachAction.CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBreachCode() As String
            Get
                Return CType(Me(Me.tableAML_BreachAction.qBreachCodeColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachAction.qBreachCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientName() As String
            Get
                Return CType(Me(Me.tableAML_BreachAction.ClientNameColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachAction.ClientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetAML_BreachAttachmentsRows() As AML_BreachAttachmentsRow()
            If (Me.Table.ChildRelations("fk_AML_BreachAttachments_qActionId") Is Nothing) Then
                Return New AML_BreachAttachmentsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_AML_BreachAttachments_qActionId")),AML_BreachAttachmentsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AML_BreachAttachmentsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAML_BreachAttachments As AML_BreachAttachmentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAML_BreachAttachments = CType(Me.Table,AML_BreachAttachmentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qActionId() As Integer
            Get
                Return CType(Me(Me.tableAML_BreachAttachments.qActionIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAML_BreachAttachments.qActionIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileName() As String
            Get
                Return CType(Me(Me.tableAML_BreachAttachments.FileNameColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachAttachments.FileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileData() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAML_BreachAttachments.FileDataColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileData' in table 'AML_BreachAttachments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAML_BreachAttachments.FileDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableAML_BreachAttachments.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableAML_BreachAttachments.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableAML_BreachAttachments.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_BreachAttachments.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AML_BreachActionRow() As AML_BreachActionRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fk_AML_BreachAttachments_qActionId")),AML_BreachActionRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("fk_AML_BreachAttachments_qActionId"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFileDataNull() As Boolean
            Return Me.IsNull(Me.tableAML_BreachAttachments.FileDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFileDataNull()
            Me(Me.tableAML_BreachAttachments.FileDataColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_AML_RunRulesDynamicRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_AML_RunRulesDynamic As sp_AML_RunRulesDynamicDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_AML_RunRulesDynamic = CType(Me.Table,sp_AML_RunRulesDynamicDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SuccessFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesp_AML_RunRulesDynamic.SuccessFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SuccessFlag' in table 'sp_AML_RunRulesDynamic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AML_RunRulesDynamic.SuccessFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalNewCases() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_AML_RunRulesDynamic.TotalNewCasesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalNewCases' in table 'sp_AML_RunRulesDynamic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AML_RunRulesDynamic.TotalNewCasesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSuccessFlagNull() As Boolean
            Return Me.IsNull(Me.tablesp_AML_RunRulesDynamic.SuccessFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSuccessFlagNull()
            Me(Me.tablesp_AML_RunRulesDynamic.SuccessFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalNewCasesNull() As Boolean
            Return Me.IsNull(Me.tablesp_AML_RunRulesDynamic.TotalNewCasesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalNewCasesNull()
            Me(Me.tablesp_AML_RunRulesDynamic.TotalNewCasesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AML_TransactionCodeMappingRow
        Inherits Global.System.Data.DataRow
        
        Private tableAML_TransactionCodeMapping As AML_TransactionCodeMappingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAML_TransactionCodeMapping = CType(Me.Table,AML_TransactionCodeMappingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qID() As Integer
            Get
                Return CType(Me(Me.tableAML_TransactionCodeMapping.qIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAML_TransactionCodeMapping.qIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qExtCode() As String
            Get
                Return CType(Me(Me.tableAML_TransactionCodeMapping.qExtCodeColumn),String)
            End Get
            Set
                Me(Me.tableAML_TransactionCodeMapping.qExtCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableAML_TransactionCodeMapping.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableAML_TransactionCodeMapping.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceType() As String
            Get
                Return CType(Me(Me.tableAML_TransactionCodeMapping.SourceTypeColumn),String)
            End Get
            Set
                Me(Me.tableAML_TransactionCodeMapping.SourceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableAML_TransactionCodeMapping.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_TransactionCodeMapping.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableAML_TransactionCodeMapping.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableAML_TransactionCodeMapping.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AML_AttributeCodeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableAML_AttributeCodeCalsavo As AML_AttributeCodeCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAML_AttributeCodeCalsavo = CType(Me.Table,AML_AttributeCodeCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAttributeCode() As String
            Get
                Return CType(Me(Me.tableAML_AttributeCodeCalsavo.qAttributeCodeColumn),String)
            End Get
            Set
                Me(Me.tableAML_AttributeCodeCalsavo.qAttributeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AttributeCodeType() As String
            Get
                Return CType(Me(Me.tableAML_AttributeCodeCalsavo.AttributeCodeTypeColumn),String)
            End Get
            Set
                Me(Me.tableAML_AttributeCodeCalsavo.AttributeCodeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableAML_AttributeCodeCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableAML_AttributeCodeCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableAML_AttributeCodeCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_AttributeCodeCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableAML_AttributeCodeCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableAML_AttributeCodeCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AML_AttributeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableAML_AttributeCalsavo As AML_AttributeCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAML_AttributeCalsavo = CType(Me.Table,AML_AttributeCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAttributeCode() As String
            Get
                Return CType(Me(Me.tableAML_AttributeCalsavo.qAttributeCodeColumn),String)
            End Get
            Set
                Me(Me.tableAML_AttributeCalsavo.qAttributeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Attribute() As String
            Get
                Return CType(Me(Me.tableAML_AttributeCalsavo.AttributeColumn),String)
            End Get
            Set
                Me(Me.tableAML_AttributeCalsavo.AttributeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableAML_AttributeCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableAML_AttributeCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableAML_AttributeCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_AttributeCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableAML_AttributeCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableAML_AttributeCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AML_CompositeRuleRow
        Inherits Global.System.Data.DataRow
        
        Private tableAML_CompositeRule As AML_CompositeRuleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAML_CompositeRule = CType(Me.Table,AML_CompositeRuleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompositeRuleCode() As String
            Get
                Return CType(Me(Me.tableAML_CompositeRule.CompositeRuleCodeColumn),String)
            End Get
            Set
                Me(Me.tableAML_CompositeRule.CompositeRuleCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompositeRuleName() As String
            Get
                Return CType(Me(Me.tableAML_CompositeRule.CompositeRuleNameColumn),String)
            End Get
            Set
                Me(Me.tableAML_CompositeRule.CompositeRuleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableAML_CompositeRule.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableAML_CompositeRule.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tableAML_CompositeRule.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableAML_CompositeRule.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableAML_CompositeRule.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_CompositeRule.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableAML_CompositeRule.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableAML_CompositeRule.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetAML_CompositeRuleDetailRows() As AML_CompositeRuleDetailRow()
            If (Me.Table.ChildRelations("FK_AML_CompositeRuleDetail_CompositeRule") Is Nothing) Then
                Return New AML_CompositeRuleDetailRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AML_CompositeRuleDetail_CompositeRule")),AML_CompositeRuleDetailRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AML_CompositeRuleDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableAML_CompositeRuleDetail As AML_CompositeRuleDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAML_CompositeRuleDetail = CType(Me.Table,AML_CompositeRuleDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompositeRuleCode() As String
            Get
                Return CType(Me(Me.tableAML_CompositeRuleDetail.CompositeRuleCodeColumn),String)
            End Get
            Set
                Me(Me.tableAML_CompositeRuleDetail.CompositeRuleCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductGroup() As String
            Get
                Return CType(Me(Me.tableAML_CompositeRuleDetail.qProductGroupColumn),String)
            End Get
            Set
                Me(Me.tableAML_CompositeRuleDetail.qProductGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBreachCode() As String
            Get
                Return CType(Me(Me.tableAML_CompositeRuleDetail.qBreachCodeColumn),String)
            End Get
            Set
                Me(Me.tableAML_CompositeRuleDetail.qBreachCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConditionGroup() As String
            Get
                Return CType(Me(Me.tableAML_CompositeRuleDetail.ConditionGroupColumn),String)
            End Get
            Set
                Me(Me.tableAML_CompositeRuleDetail.ConditionGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableAML_CompositeRuleDetail.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_CompositeRuleDetail.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableAML_CompositeRuleDetail.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableAML_CompositeRuleDetail.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AML_RuleRowParent() As AML_RuleRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AML_CompositeRuleDetail_AML_Rule")),AML_RuleRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AML_CompositeRuleDetail_AML_Rule"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AML_CompositeRuleRow() As AML_CompositeRuleRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AML_CompositeRuleDetail_CompositeRule")),AML_CompositeRuleRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AML_CompositeRuleDetail_CompositeRule"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TmpAMLTOMSImportRow
        Inherits Global.System.Data.DataRow
        
        Private tableTmpAMLTOMSImport As TmpAMLTOMSImportDataTable
        
    End Class
    
End Class
End Namespace
