Option Strict Off
Option Explicit On

Namespace RS_RadarReport
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOEmailAddCalsavoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailAdd() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEmailAddCalsavo.EmailAddColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEmailAddCalsavo.EmailAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOEmailAddCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEmailAddCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEmailAddCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEmailAddCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOGrpValidationCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOGrpValidationCalsavo As aaDORDAVIOGrpValidationCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOGrpValidationCalsavo = CType(Me.Table,aaDORDAVIOGrpValidationCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFieldName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.qFieldNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGrpValidationCalsavo.qFieldNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qValidGroup() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.qValidGroupColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGrpValidationCalsavo.qValidGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sequence() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.SequenceColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGrpValidationCalsavo.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGrpValidationCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGrpValidationCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGrpValidationCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGrpValidationCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOSendTrusteeRepCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOSendTrusteeRepCalsavo As aaDORDAVIOSendTrusteeRepCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOSendTrusteeRepCalsavo = CType(Me.Table,aaDORDAVIOSendTrusteeRepCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRepID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.qRepIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.qRepIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrusteeCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.qTrusteeCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.qTrusteeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RepParaneter() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.RepParaneterColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.RepParaneterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.FileNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.FileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOSendTrusteeRepCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOTrusteeEmailCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOTrusteeEmailCalsavo As aaDORDAVIOTrusteeEmailCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOTrusteeEmailCalsavo = CType(Me.Table,aaDORDAVIOTrusteeEmailCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrusteeCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.qTrusteeCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.qTrusteeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.TrusteeNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.TrusteeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.TrusteeDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.TrusteeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeEmail() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.TrusteeEmailColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.TrusteeEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Recipients() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.RecipientsColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.RecipientsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTrusteeEmailCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GeneralLookUpRow
        Inherits Global.System.Data.DataRow
        
        Private tableGeneralLookUp As GeneralLookUpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGeneralLookUp = CType(Me.Table,GeneralLookUpDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paaDORDAVIORepWizLookUpRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaaDORDAVIORepWizLookUp As paaDORDAVIORepWizLookUpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaaDORDAVIORepWizLookUp = CType(Me.Table,paaDORDAVIORepWizLookUpDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID = CType(Me.Table,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRepID() As String
            Get
                Return CType(Me(Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID.qRepIDColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID.qRepIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RepDesc() As String
            Get
                Return CType(Me(Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID.RepDescColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIORepWizCALSAVOSelectUngroupReportID.RepDescColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _ReportWizardTreeRow
        Inherits Global.System.Data.DataRow
        
        Private table_ReportWizardTree As _ReportWizardTreeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_ReportWizardTree = CType(Me.Table,_ReportWizardTreeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWT_ID() As Integer
            Get
                Return CType(Me(Me.table_ReportWizardTree.AWT_IDColumn),Integer)
            End Get
            Set
                Me(Me.table_ReportWizardTree.AWT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AWT_Title() As String
            Get
                Try 
                    Return CType(Me(Me.table_ReportWizardTree.AWT_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AWT_Title' in table '_ReportWizardTree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_ReportWizardTree.AWT_TitleColumn) = value
            End Set
        End Property
        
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
    Partial Public Class paaDORDAVIORptTypeSelectByAssociateByRptTypeRow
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qRptType' in table 'paaDORDAVIORptTypeSelectByAssociateByRptType'"& _ 
                            " is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'paaDORDAVIORptTypeSelectByAssociateByRptTy"& _ 
                            "pe' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TableName' in table 'paaDORDAVIORptTypeSelectByAssociateByRptType'"& _ 
                            " is DBNull.", e)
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
        
    End Class
    
End Class
End Namespace
