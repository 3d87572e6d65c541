Option Strict Off
Option Explicit On

Namespace RS_AutoWizard
Partial Public Class dsClAutoWizard
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _AutoWizardTreeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWT_Title() As String
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizardTree.AWT_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_Title' in table '_AutoWizardTree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizardTree.AWT_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWT_Icon() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizardTree.AWT_IconColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_Icon' in table '_AutoWizardTree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizardTree.AWT_IconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWT_ToolTip() As String
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizardTree.AWT_ToolTipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_ToolTip' in table '_AutoWizardTree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizardTree.AWT_ToolTipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWT_AWT_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizardTree.AWT_AWT_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_AWT_ID' in table '_AutoWizardTree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizardTree.AWT_AWT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWT_AW_ID() As String
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizardTree.AWT_AW_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_AW_ID' in table '_AutoWizardTree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizardTree.AWT_AW_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAWT_TitleNull() As Boolean
            Return Me.IsNull(Me.table_AutoWizardTree.AWT_TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAWT_TitleNull()
            Me(Me.table_AutoWizardTree.AWT_TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAWT_IconNull() As Boolean
            Return Me.IsNull(Me.table_AutoWizardTree.AWT_IconColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAWT_IconNull()
            Me(Me.table_AutoWizardTree.AWT_IconColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAWT_ToolTipNull() As Boolean
            Return Me.IsNull(Me.table_AutoWizardTree.AWT_ToolTipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAWT_ToolTipNull()
            Me(Me.table_AutoWizardTree.AWT_ToolTipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAWT_AWT_IDNull() As Boolean
            Return Me.IsNull(Me.table_AutoWizardTree.AWT_AWT_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAWT_AWT_IDNull()
            Me(Me.table_AutoWizardTree.AWT_AWT_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAWT_AW_IDNull() As Boolean
            Return Me.IsNull(Me.table_AutoWizardTree.AWT_AW_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAWT_AW_IDNull()
            Me(Me.table_AutoWizardTree.AWT_AW_IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AutoWizardRow
        Inherits Global.System.Data.DataRow
        
        Private table_AutoWizard As _AutoWizardDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AutoWizard = CType(Me.Table,_AutoWizardDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AW_ID() As String
            Get
                Return CType(Me(Me.table_AutoWizard.AW_IDColumn),String)
            End Get
            Set
                Me(Me.table_AutoWizard.AW_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AW_Title() As String
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizard.AW_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AW_Title' in table '_AutoWizard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizard.AW_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AW_TableName() As String
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizard.AW_TableNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AW_TableName' in table '_AutoWizard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizard.AW_TableNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AW_SearchField() As String
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizard.AW_SearchFieldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AW_SearchField' in table '_AutoWizard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizard.AW_SearchFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AW_Description() As String
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizard.AW_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AW_Description' in table '_AutoWizard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizard.AW_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AW_Icon() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizard.AW_IconColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AW_Icon' in table '_AutoWizard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizard.AW_IconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AW_PrimaryKey() As String
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizard.AW_PrimaryKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AW_PrimaryKey' in table '_AutoWizard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizard.AW_PrimaryKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAW_TitleNull() As Boolean
            Return Me.IsNull(Me.table_AutoWizard.AW_TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAW_TitleNull()
            Me(Me.table_AutoWizard.AW_TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAW_TableNameNull() As Boolean
            Return Me.IsNull(Me.table_AutoWizard.AW_TableNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAW_TableNameNull()
            Me(Me.table_AutoWizard.AW_TableNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAW_SearchFieldNull() As Boolean
            Return Me.IsNull(Me.table_AutoWizard.AW_SearchFieldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAW_SearchFieldNull()
            Me(Me.table_AutoWizard.AW_SearchFieldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAW_DescriptionNull() As Boolean
            Return Me.IsNull(Me.table_AutoWizard.AW_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAW_DescriptionNull()
            Me(Me.table_AutoWizard.AW_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAW_IconNull() As Boolean
            Return Me.IsNull(Me.table_AutoWizard.AW_IconColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAW_IconNull()
            Me(Me.table_AutoWizard.AW_IconColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAW_PrimaryKeyNull() As Boolean
            Return Me.IsNull(Me.table_AutoWizard.AW_PrimaryKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAW_PrimaryKeyNull()
            Me(Me.table_AutoWizard.AW_PrimaryKeyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AutoWizardGroupRow
        Inherits Global.System.Data.DataRow
        
        Private table_AutoWizardGroup As _AutoWizardGroupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AutoWizardGroup = CType(Me.Table,_AutoWizardGroupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWG_ID() As Integer
            Get
                Return CType(Me(Me.table_AutoWizardGroup.AWG_IDColumn),Integer)
            End Get
            Set
                Me(Me.table_AutoWizardGroup.AWG_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWG_Title() As String
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizardGroup.AWG_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWG_Title' in table '_AutoWizardGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizardGroup.AWG_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWG_AW_ID() As String
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizardGroup.AWG_AW_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWG_AW_ID' in table '_AutoWizardGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizardGroup.AWG_AW_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWG_TwoColumn() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizardGroup.AWG_TwoColumnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWG_TwoColumn' in table '_AutoWizardGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizardGroup.AWG_TwoColumnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAWG_TitleNull() As Boolean
            Return Me.IsNull(Me.table_AutoWizardGroup.AWG_TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAWG_TitleNull()
            Me(Me.table_AutoWizardGroup.AWG_TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAWG_AW_IDNull() As Boolean
            Return Me.IsNull(Me.table_AutoWizardGroup.AWG_AW_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAWG_AW_IDNull()
            Me(Me.table_AutoWizardGroup.AWG_AW_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAWG_TwoColumnNull() As Boolean
            Return Me.IsNull(Me.table_AutoWizardGroup.AWG_TwoColumnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAWG_TwoColumnNull()
            Me(Me.table_AutoWizardGroup.AWG_TwoColumnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _AutoWizardFieldRow
        Inherits Global.System.Data.DataRow
        
        Private table_AutoWizardField As _AutoWizardFieldDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AutoWizardField = CType(Me.Table,_AutoWizardFieldDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWF_ID() As Integer
            Get
                Return CType(Me(Me.table_AutoWizardField.AWF_IDColumn),Integer)
            End Get
            Set
                Me(Me.table_AutoWizardField.AWF_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWF_Title() As String
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizardField.AWF_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWF_Title' in table '_AutoWizardField' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizardField.AWF_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWF_FieldName() As String
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizardField.AWF_FieldNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWF_FieldName' in table '_AutoWizardField' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizardField.AWF_FieldNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWF_AWFT_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizardField.AWF_AWFT_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWF_AWFT_ID' in table '_AutoWizardField' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizardField.AWF_AWFT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWF_Editable() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizardField.AWF_EditableColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWF_Editable' in table '_AutoWizardField' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizardField.AWF_EditableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWF_Viewable() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizardField.AWF_ViewableColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWF_Viewable' in table '_AutoWizardField' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizardField.AWF_ViewableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWF_Insertable() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizardField.AWF_InsertableColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWF_Insertable' in table '_AutoWizardField' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizardField.AWF_InsertableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWF_Required() As Integer
            Get
                Try 
                    Return CType(Me(Me.table_AutoWizardField.AWF_RequiredColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWF_Required' in table '_AutoWizardField' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AutoWizardField.AWF_RequiredColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
