Option Strict Off
Option Explicit On

Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    
    Partial Public Class TrnImportFileRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImportFileType() As String
            Get
                Return CType(Me(Me.tableTrnImportFile.ImportFileTypeColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFile.ImportFileTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImportFileContent() As String
            Get
                Return CType(Me(Me.tableTrnImportFile.ImportFileContentColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFile.ImportFileContentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cre_ID() As String
            Get
                Return CType(Me(Me.tableTrnImportFile.Cre_IDColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFile.Cre_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ame_ID() As String
            Get
                Return CType(Me(Me.tableTrnImportFile.Ame_IDColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFile.Ame_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateCreate() As Date
            Get
                Return CType(Me(Me.tableTrnImportFile.DateCreateColumn),Date)
            End Get
            Set
                Me(Me.tableTrnImportFile.DateCreateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateUpdate() As String
            Get
                Return CType(Me(Me.tableTrnImportFile.DateUpdateColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFile.DateUpdateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TrnClientBankRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrnClientBank As TrnClientBankDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrnClientBank = CType(Me.Table,TrnClientBankDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Client_Bank_No() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Client_Bank_NoColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Client_Bank_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Client_Code() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Client_CodeColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Client_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Branch() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.BranchColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.BranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Bank_Acct_No() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Bank_Acct_NoColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Bank_Acct_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FPX_Bank_Code() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.FPX_Bank_CodeColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.FPX_Bank_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Payment_Mode_Code() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Payment_Mode_CodeColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Payment_Mode_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Payment_Curr_Code() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Payment_Curr_CodeColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Payment_Curr_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property New_IC() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.New_ICColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.New_ICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Old_IC() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Old_ICColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Old_ICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.EmailColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mobile() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.MobileColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.MobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Old_IC_type() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Old_IC_typeColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Old_IC_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Client_Bank_Details_No() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Client_Bank_Details_NoColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Client_Bank_Details_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Max_Limit() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Max_LimitColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Max_LimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Workflow_Code() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Workflow_CodeColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Workflow_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Max_Frequency() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Max_FrequencyColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Max_FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Frequency_Type() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Frequency_TypeColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Frequency_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Payment_No() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Payment_NoColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Payment_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_By() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Created_ByColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Created_ByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_At() As Date
            Get
                Return CType(Me(Me.tableTrnClientBank.Created_AtColumn),Date)
            End Get
            Set
                Me(Me.tableTrnClientBank.Created_AtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_IP() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Created_IPColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Created_IPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Updated_By() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Updated_ByColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Updated_ByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Updated_At() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Updated_AtColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Updated_AtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Updated_IP() As String
            Get
                Return CType(Me(Me.tableTrnClientBank.Updated_IPColumn),String)
            End Get
            Set
                Me(Me.tableTrnClientBank.Updated_IPColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TrnImportFileMapRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrnImportFileMap As TrnImportFileMapDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrnImportFileMap = CType(Me.Table,TrnImportFileMapDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImpFileGroupMapping() As String
            Get
                Return CType(Me(Me.tableTrnImportFileMap.ImpFileGroupMappingColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFileMap.ImpFileGroupMappingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImportFileGroup() As String
            Get
                Return CType(Me(Me.tableTrnImportFileMap.ImportFileGroupColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFileMap.ImportFileGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableTrnImportFileMap.StatusColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFileMap.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImportFileType() As String
            Get
                Return CType(Me(Me.tableTrnImportFileMap.ImportFileTypeColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFileMap.ImportFileTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cre_ID() As String
            Get
                Return CType(Me(Me.tableTrnImportFileMap.Cre_IDColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFileMap.Cre_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ame_ID() As String
            Get
                Return CType(Me(Me.tableTrnImportFileMap.Ame_IDColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFileMap.Ame_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateCreate() As Date
            Get
                Return CType(Me(Me.tableTrnImportFileMap.DateCreateColumn),Date)
            End Get
            Set
                Me(Me.tableTrnImportFileMap.DateCreateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateUpdate() As String
            Get
                Return CType(Me(Me.tableTrnImportFileMap.DateUpdateColumn),String)
            End Get
            Set
                Me(Me.tableTrnImportFileMap.DateUpdateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TrnMessageRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrnMessage As TrnMessageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrnMessage = CType(Me.Table,TrnMessageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message_No() As String
            Get
                Return CType(Me(Me.tableTrnMessage.Message_NoColumn),String)
            End Get
            Set
                Me(Me.tableTrnMessage.Message_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message_Type() As String
            Get
                Return CType(Me(Me.tableTrnMessage.Message_TypeColumn),String)
            End Get
            Set
                Me(Me.tableTrnMessage.Message_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message_Content() As String
            Get
                Return CType(Me(Me.tableTrnMessage.Message_ContentColumn),String)
            End Get
            Set
                Me(Me.tableTrnMessage.Message_ContentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Payment_No() As String
            Get
                Return CType(Me(Me.tableTrnMessage.Payment_NoColumn),String)
            End Get
            Set
                Me(Me.tableTrnMessage.Payment_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Payment_Gateway_Code() As String
            Get
                Return CType(Me(Me.tableTrnMessage.Payment_Gateway_CodeColumn),String)
            End Get
            Set
                Me(Me.tableTrnMessage.Payment_Gateway_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Reference_No() As String
            Get
                Return CType(Me(Me.tableTrnMessage.Reference_NoColumn),String)
            End Get
            Set
                Me(Me.tableTrnMessage.Reference_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_By() As String
            Get
                Return CType(Me(Me.tableTrnMessage.Created_ByColumn),String)
            End Get
            Set
                Me(Me.tableTrnMessage.Created_ByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_At() As Date
            Get
                Return CType(Me(Me.tableTrnMessage.Created_AtColumn),Date)
            End Get
            Set
                Me(Me.tableTrnMessage.Created_AtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_IP() As String
            Get
                Return CType(Me(Me.tableTrnMessage.Created_IPColumn),String)
            End Get
            Set
                Me(Me.tableTrnMessage.Created_IPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Update_By() As String
            Get
                Return CType(Me(Me.tableTrnMessage.Update_ByColumn),String)
            End Get
            Set
                Me(Me.tableTrnMessage.Update_ByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Update_At() As Date
            Get
                Return CType(Me(Me.tableTrnMessage.Update_AtColumn),Date)
            End Get
            Set
                Me(Me.tableTrnMessage.Update_AtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Update_IP() As String
            Get
                Return CType(Me(Me.tableTrnMessage.Update_IPColumn),String)
            End Get
            Set
                Me(Me.tableTrnMessage.Update_IPColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TempVVMappingRow
        Inherits Global.System.Data.DataRow
        
        Private tableTempVVMapping As TempVVMappingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTempVVMapping = CType(Me.Table,TempVVMappingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Map_Code() As String
            Get
                Return CType(Me(Me.tableTempVVMapping.Map_CodeColumn),String)
            End Get
            Set
                Me(Me.tableTempVVMapping.Map_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Map_Section() As String
            Get
                Return CType(Me(Me.tableTempVVMapping.Map_SectionColumn),String)
            End Get
            Set
                Me(Me.tableTempVVMapping.Map_SectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Source_Table_Name() As String
            Get
                Return CType(Me(Me.tableTempVVMapping.Source_Table_NameColumn),String)
            End Get
            Set
                Me(Me.tableTempVVMapping.Source_Table_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Source_Column_Name() As String
            Get
                Return CType(Me(Me.tableTempVVMapping.Source_Column_NameColumn),String)
            End Get
            Set
                Me(Me.tableTempVVMapping.Source_Column_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Source_Column_Value() As String
            Get
                Return CType(Me(Me.tableTempVVMapping.Source_Column_ValueColumn),String)
            End Get
            Set
                Me(Me.tableTempVVMapping.Source_Column_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Destination_Table_Name() As String
            Get
                Return CType(Me(Me.tableTempVVMapping.Destination_Table_NameColumn),String)
            End Get
            Set
                Me(Me.tableTempVVMapping.Destination_Table_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Destination_Column_Name() As String
            Get
                Return CType(Me(Me.tableTempVVMapping.Destination_Column_NameColumn),String)
            End Get
            Set
                Me(Me.tableTempVVMapping.Destination_Column_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Destination_Column_Value() As String
            Get
                Return CType(Me(Me.tableTempVVMapping.Destination_Column_ValueColumn),String)
            End Get
            Set
                Me(Me.tableTempVVMapping.Destination_Column_ValueColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaUTFCorporateEventRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaUTFCorporateEvent As aaUTFCorporateEventDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaUTFCorporateEvent = CType(Me.Table,aaUTFCorporateEventDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFDeclareID() As String
            Get
                Return CType(Me(Me.tableaaUTFCorporateEvent.qUTFDeclareIDColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFCorporateEvent.qUTFDeclareIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableaaUTFCorporateEvent.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFCorporateEvent.qStockCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
