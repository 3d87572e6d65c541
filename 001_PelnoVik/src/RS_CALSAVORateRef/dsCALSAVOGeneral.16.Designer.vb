Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paaDORDAVIORptTypeSelectByAssociateByRptTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaaDORDAVIORptTypeSelectByAssociateByRptType As paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescriptionNull()
            Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTableNameNull() As Boolean
            Return Me.IsNull(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.TableNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTableNameNull()
            Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.TableNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIORptWizardTemplateSaveRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIORptWizardTemplateSave As aaDORDAVIORptWizardTemplateSaveDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIORptWizardTemplateSave = CType(Me.Table,aaDORDAVIORptWizardTemplateSaveDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaRptName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.vaRptNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.vaRptNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.qRptTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.qRptTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaRptTitle() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.vaRptTitleColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.vaRptTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nvTableName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvTableNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvTableNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nvProcedure() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvProcedureColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvProcedureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nvDisplay() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvDisplayColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvDisplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nvLink() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvLinkColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nvParam() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvParamColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvParamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nvOperator() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvOperatorColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvOperatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nvVal() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvValColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property File() As String
            Get
                Try 
                    Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.FileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'File' in table 'aaDORDAVIORptWizardTemplateSave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.FileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditorList() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.EditorListColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.EditorListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ViewerList() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.ViewerListColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.ViewerListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UDParamList() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.UDParamListColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.UDParamListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UDParamControl() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.UDParamControlColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.UDParamControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UDParamDefVal() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.UDParamDefValColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.UDParamDefValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UDParamTag() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.UDParamTagColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.UDParamTagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtCreateOn() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.dtCreateOnColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.dtCreateOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtLastModified() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.dtLastModifiedColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.dtLastModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFileNull() As Boolean
            Return Me.IsNull(Me.tableaaDORDAVIORptWizardTemplateSave.FileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFileNull()
            Me(Me.tableaaDORDAVIORptWizardTemplateSave.FileColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIORptDataDependencyListRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIORptDataDependencyList As aaDORDAVIORptDataDependencyListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIORptDataDependencyList = CType(Me.Table,aaDORDAVIORptDataDependencyListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptDataDependencyList.qRptNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptDataDependencyList.qRptNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sp_Name() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptDataDependencyList.sp_NameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptDataDependencyList.sp_NameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOPriceChangeLimitCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOPriceChangeLimitCalsavo As aaDORDAVIOPriceChangeLimitCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOPriceChangeLimitCalsavo = CType(Me.Table,aaDORDAVIOPriceChangeLimitCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOPriceChangeLimitCalsavo.LimitTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPriceChangeLimitCalsavo.LimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ABFCorpEvent() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOPriceChangeLimitCalsavo.ABFCorpEventColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPriceChangeLimitCalsavo.ABFCorpEventColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitPercentage() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOPriceChangeLimitCalsavo.LimitPercentageColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPriceChangeLimitCalsavo.LimitPercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOPriceChangeLimitCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPriceChangeLimitCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOPriceChangeLimitCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOPriceChangeLimitCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _CollateParamRow
        Inherits Global.System.Data.DataRow
        
        Private table_CollateParam As _CollateParamDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_CollateParam = CType(Me.Table,_CollateParamDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Task_ID() As Integer
            Get
                Return CType(Me(Me.table_CollateParam.Task_IDColumn),Integer)
            End Get
            Set
                Me(Me.table_CollateParam.Task_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Report_ID() As String
            Get
                Return CType(Me(Me.table_CollateParam.Report_IDColumn),String)
            End Get
            Set
                Me(Me.table_CollateParam.Report_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Parameter() As String
            Get
                Return CType(Me(Me.table_CollateParam.ParameterColumn),String)
            End Get
            Set
                Me(Me.table_CollateParam.ParameterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.table_CollateParam.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.table_CollateParam.SequenceColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _CollateParamSettingRow
        Inherits Global.System.Data.DataRow
        
        Private table_CollateParamSetting As _CollateParamSettingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_CollateParamSetting = CType(Me.Table,_CollateParamSettingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property User_ID() As String
            Get
                Return CType(Me(Me.table_CollateParamSetting.User_IDColumn),String)
            End Get
            Set
                Me(Me.table_CollateParamSetting.User_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Task_ID() As Integer
            Get
                Return CType(Me(Me.table_CollateParamSetting.Task_IDColumn),Integer)
            End Get
            Set
                Me(Me.table_CollateParamSetting.Task_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaskName() As String
            Get
                Return CType(Me(Me.table_CollateParamSetting.TaskNameColumn),String)
            End Get
            Set
                Me(Me.table_CollateParamSetting.TaskNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Parameter() As String
            Get
                Return CType(Me(Me.table_CollateParamSetting.ParameterColumn),String)
            End Get
            Set
                Me(Me.table_CollateParamSetting.ParameterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property [Type]() As String
            Get
                Return CType(Me(Me.table_CollateParamSetting.TypeColumn),String)
            End Get
            Set
                Me(Me.table_CollateParamSetting.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubSearchInfo() As String
            Get
                Return CType(Me(Me.table_CollateParamSetting.SubSearchInfoColumn),String)
            End Get
            Set
                Me(Me.table_CollateParamSetting.SubSearchInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefValue() As String
            Get
                Return CType(Me(Me.table_CollateParamSetting.DefValueColumn),String)
            End Get
            Set
                Me(Me.table_CollateParamSetting.DefValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ArrCaption() As String
            Get
                Return CType(Me(Me.table_CollateParamSetting.ArrCaptionColumn),String)
            End Get
            Set
                Me(Me.table_CollateParamSetting.ArrCaptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailGroup() As String
            Get
                Return CType(Me(Me.table_CollateParamSetting.MailGroupColumn),String)
            End Get
            Set
                Me(Me.table_CollateParamSetting.MailGroupColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_CollateParamInsertUpdateRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_CollateParamInsertUpdate As sp_CollateParamInsertUpdateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_CollateParamInsertUpdate = CType(Me.Table,sp_CollateParamInsertUpdateDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaDORDAVIOSqlEnqCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOSqlEnqCalsavo As aaDORDAVIOSqlEnqCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOSqlEnqCalsavo = CType(Me.Table,aaDORDAVIOSqlEnqCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEnqScriptID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSqlEnqCalsavo.qEnqScriptIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSqlEnqCalsavo.qEnqScriptIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSqlEnqCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSqlEnqCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnqSelect() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSqlEnqCalsavo.EnqSelectColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSqlEnqCalsavo.EnqSelectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnqCondition() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSqlEnqCalsavo.EnqConditionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSqlEnqCalsavo.EnqConditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOSqlEnqCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSqlEnqCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSqlEnqCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSqlEnqCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PivotGridLayout() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableaaDORDAVIOSqlEnqCalsavo.PivotGridLayoutColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PivotGridLayout' in table 'aaDORDAVIOSqlEnqCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaaDORDAVIOSqlEnqCalsavo.PivotGridLayoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StoreProcParams() As String
            Get
                Try 
                    Return CType(Me(Me.tableaaDORDAVIOSqlEnqCalsavo.StoreProcParamsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoreProcParams' in table 'aaDORDAVIOSqlEnqCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaaDORDAVIOSqlEnqCalsavo.StoreProcParamsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPivotGridLayoutNull() As Boolean
            Return Me.IsNull(Me.tableaaDORDAVIOSqlEnqCalsavo.PivotGridLayoutColumn)
        End Function
    End Class
    
End Class
End Namespace
