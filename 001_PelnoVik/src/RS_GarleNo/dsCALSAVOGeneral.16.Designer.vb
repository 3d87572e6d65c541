Option Strict Off
Option Explicit On

Namespace RS_GarleNo
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _ReportWizardTreeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWT_Icon() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_ReportWizardTree.AWT_IconColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_Icon' in table '_ReportWizardTree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_ReportWizardTree.AWT_IconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWT_ToolTip() As String
            Get
                Try 
                    Return CType(Me(Me.table_ReportWizardTree.AWT_ToolTipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_ToolTip' in table '_ReportWizardTree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_ReportWizardTree.AWT_ToolTipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWT_AWT_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_ReportWizardTree.AWT_AWT_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_AWT_ID' in table '_ReportWizardTree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_ReportWizardTree.AWT_AWT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWT_AW_ID() As String
            Get
                Try 
                    Return CType(Me(Me.table_ReportWizardTree.AWT_AW_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_AW_ID' in table '_ReportWizardTree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_ReportWizardTree.AWT_AW_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAWT_TitleNull() As Boolean
            Return Me.IsNull(Me.table_ReportWizardTree.AWT_TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAWT_TitleNull()
            Me(Me.table_ReportWizardTree.AWT_TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAWT_IconNull() As Boolean
            Return Me.IsNull(Me.table_ReportWizardTree.AWT_IconColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAWT_IconNull()
            Me(Me.table_ReportWizardTree.AWT_IconColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAWT_ToolTipNull() As Boolean
            Return Me.IsNull(Me.table_ReportWizardTree.AWT_ToolTipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAWT_ToolTipNull()
            Me(Me.table_ReportWizardTree.AWT_ToolTipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAWT_AWT_IDNull() As Boolean
            Return Me.IsNull(Me.table_ReportWizardTree.AWT_AWT_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAWT_AWT_IDNull()
            Me(Me.table_ReportWizardTree.AWT_AWT_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAWT_AW_IDNull() As Boolean
            Return Me.IsNull(Me.table_ReportWizardTree.AWT_AW_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAWT_AW_IDNull()
            Me(Me.table_ReportWizardTree.AWT_AW_IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIORptTypeCALSAVORow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIORptTypeCALSAVO As aaDORDAVIORptTypeCALSAVODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIORptTypeCALSAVO = CType(Me.Table,aaDORDAVIORptTypeCALSAVODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptTypeCALSAVO.qRptTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptTypeCALSAVO.qRptTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptTypeCALSAVO.vaDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptTypeCALSAVO.vaDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaAssociate() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIORptTypeCALSAVO.vaAssociateColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIORptTypeCALSAVO.vaAssociateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paaDORDAVIORptTypeSelectByAssociateByRptTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaaDORDAVIORptTypeSelectByAssociateByRptType As paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType = CType(Me.Table,paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.qRptTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qRptType' in table 'paaDORDAVIORptTypeSelectByAssociateByRptType' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.qRptTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'paaDORDAVIORptTypeSelectByAssociateByRptType"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TableName() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.TableNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TableName' in table 'paaDORDAVIORptTypeSelectByAssociateByRptType"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.TableNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqRptTypeNull() As Boolean
            Return Me.IsNull(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.qRptTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqRptTypeNull()
            Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.qRptTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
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
    Partial Public Class aaDORDAVIOPriceChangeLimitCalsavoRow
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
        
    End Class
    
End Class
End Namespace
