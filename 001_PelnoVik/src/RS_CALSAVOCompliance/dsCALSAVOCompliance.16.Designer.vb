Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCompliance
Partial Public Class dsCALSAVOCompliance
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _Limit_FundGrpLimitTypeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Limit_MIN() As Double
            Get
                Return CType(Me(Me.table_Limit_FundGrpLimitType.Limit_MINColumn),Double)
            End Get
            Set
                Me(Me.table_Limit_FundGrpLimitType.Limit_MINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThresHold() As Double
            Get
                Return CType(Me(Me.table_Limit_FundGrpLimitType.ThresHoldColumn),Double)
            End Get
            Set
                Me(Me.table_Limit_FundGrpLimitType.ThresHoldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueField() As String
            Get
                Return CType(Me(Me.table_Limit_FundGrpLimitType.ValueFieldColumn),String)
            End Get
            Set
                Me(Me.table_Limit_FundGrpLimitType.ValueFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Denominator() As String
            Get
                Return CType(Me(Me.table_Limit_FundGrpLimitType.DenominatorColumn),String)
            End Get
            Set
                Me(Me.table_Limit_FundGrpLimitType.DenominatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DenoUDV() As Double
            Get
                Try 
                    Return CType(Me(Me.table_Limit_FundGrpLimitType.DenoUDVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DenoUDV' in table '_Limit_FundGrpLimitType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_Limit_FundGrpLimitType.DenoUDVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ActiveFlag() As Boolean
            Get
                Return CType(Me(Me.table_Limit_FundGrpLimitType.ActiveFlagColumn),Boolean)
            End Get
            Set
                Me(Me.table_Limit_FundGrpLimitType.ActiveFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NonStandardFlag() As Boolean
            Get
                Return CType(Me(Me.table_Limit_FundGrpLimitType.NonStandardFlagColumn),Boolean)
            End Get
            Set
                Me(Me.table_Limit_FundGrpLimitType.NonStandardFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitClass() As Integer
            Get
                Return CType(Me(Me.table_Limit_FundGrpLimitType.LimitClassColumn),Integer)
            End Get
            Set
                Me(Me.table_Limit_FundGrpLimitType.LimitClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEcoViewCode() As String
            Get
                Return CType(Me(Me.table_Limit_FundGrpLimitType.qEcoViewCodeColumn),String)
            End Get
            Set
                Me(Me.table_Limit_FundGrpLimitType.qEcoViewCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_Limit_FundGrpLimitType.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_Limit_FundGrpLimitType.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_Limit_FundGrpLimitType.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_Limit_FundGrpLimitType.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDenoUDVNull() As Boolean
            Return Me.IsNull(Me.table_Limit_FundGrpLimitType.DenoUDVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDenoUDVNull()
            Me(Me.table_Limit_FundGrpLimitType.DenoUDVColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _Limit_FundLimitTypeRow
        Inherits Global.System.Data.DataRow
        
        Private table_Limit_FundLimitType As _Limit_FundLimitTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Limit_FundLimitType = CType(Me.Table,_Limit_FundLimitTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.table_Limit_FundLimitType.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.table_Limit_FundLimitType.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitType() As String
            Get
                Return CType(Me(Me.table_Limit_FundLimitType.LimitTypeColumn),String)
            End Get
            Set
                Me(Me.table_Limit_FundLimitType.LimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Limit_MAX() As Double
            Get
                Return CType(Me(Me.table_Limit_FundLimitType.Limit_MAXColumn),Double)
            End Get
            Set
                Me(Me.table_Limit_FundLimitType.Limit_MAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Limit_MIN() As Double
            Get
                Return CType(Me(Me.table_Limit_FundLimitType.Limit_MINColumn),Double)
            End Get
            Set
                Me(Me.table_Limit_FundLimitType.Limit_MINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThresHold() As Double
            Get
                Return CType(Me(Me.table_Limit_FundLimitType.ThresHoldColumn),Double)
            End Get
            Set
                Me(Me.table_Limit_FundLimitType.ThresHoldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueField() As String
            Get
                Return CType(Me(Me.table_Limit_FundLimitType.ValueFieldColumn),String)
            End Get
            Set
                Me(Me.table_Limit_FundLimitType.ValueFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Denominator() As String
            Get
                Return CType(Me(Me.table_Limit_FundLimitType.DenominatorColumn),String)
            End Get
            Set
                Me(Me.table_Limit_FundLimitType.DenominatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DenoUDV() As Double
            Get
                Return CType(Me(Me.table_Limit_FundLimitType.DenoUDVColumn),Double)
            End Get
            Set
                Me(Me.table_Limit_FundLimitType.DenoUDVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ActiveFlag() As Boolean
            Get
                Return CType(Me(Me.table_Limit_FundLimitType.ActiveFlagColumn),Boolean)
            End Get
            Set
                Me(Me.table_Limit_FundLimitType.ActiveFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NonStandardFlag() As Boolean
            Get
                Return CType(Me(Me.table_Limit_FundLimitType.NonStandardFlagColumn),Boolean)
            End Get
            Set
                Me(Me.table_Limit_FundLimitType.NonStandardFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitClass() As Integer
            Get
                Return CType(Me(Me.table_Limit_FundLimitType.LimitClassColumn),Integer)
            End Get
            Set
                Me(Me.table_Limit_FundLimitType.LimitClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEcoViewCode() As String
            Get
                Return CType(Me(Me.table_Limit_FundLimitType.qEcoViewCodeColumn),String)
            End Get
            Set
                Me(Me.table_Limit_FundLimitType.qEcoViewCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_Limit_FundLimitType.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_Limit_FundLimitType.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_Limit_FundLimitType.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_Limit_FundLimitType.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _Limit_EmailAlertListCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private table_Limit_EmailAlertListCalsavo As _Limit_EmailAlertListCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Limit_EmailAlertListCalsavo = CType(Me.Table,_Limit_EmailAlertListCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.table_Limit_EmailAlertListCalsavo.EmailColumn),String)
            End Get
            Set
                Me(Me.table_Limit_EmailAlertListCalsavo.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AlertType() As String
            Get
                Return CType(Me(Me.table_Limit_EmailAlertListCalsavo.AlertTypeColumn),String)
            End Get
            Set
                Me(Me.table_Limit_EmailAlertListCalsavo.AlertTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Recipient() As String
            Get
                Return CType(Me(Me.table_Limit_EmailAlertListCalsavo.RecipientColumn),String)
            End Get
            Set
                Me(Me.table_Limit_EmailAlertListCalsavo.RecipientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Department() As String
            Get
                Return CType(Me(Me.table_Limit_EmailAlertListCalsavo.DepartmentColumn),String)
            End Get
            Set
                Me(Me.table_Limit_EmailAlertListCalsavo.DepartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_Limit_EmailAlertListCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_Limit_EmailAlertListCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_Limit_EmailAlertListCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_Limit_EmailAlertListCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AML_ClientStatusListRow
        Inherits Global.System.Data.DataRow
        
        Private tableAML_ClientStatusList As AML_ClientStatusListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAML_ClientStatusList = CType(Me.Table,AML_ClientStatusListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableAML_ClientStatusList.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableAML_ClientStatusList.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatusType() As String
            Get
                Return CType(Me(Me.tableAML_ClientStatusList.StatusTypeColumn),String)
            End Get
            Set
                Me(Me.tableAML_ClientStatusList.StatusTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceType() As String
            Get
                Return CType(Me(Me.tableAML_ClientStatusList.SourceTypeColumn),String)
            End Get
            Set
                Me(Me.tableAML_ClientStatusList.SourceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Reason() As String
            Get
                Try 
                    Return CType(Me(Me.tableAML_ClientStatusList.ReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reason' in table 'AML_ClientStatusList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAML_ClientStatusList.ReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tableAML_ClientStatusList.StartDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_ClientStatusList.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAML_ClientStatusList.EndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDate' in table 'AML_ClientStatusList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAML_ClientStatusList.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableAML_ClientStatusList.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_ClientStatusList.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableAML_ClientStatusList.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableAML_ClientStatusList.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReasonNull() As Boolean
            Return Me.IsNull(Me.tableAML_ClientStatusList.ReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReasonNull()
            Me(Me.tableAML_ClientStatusList.ReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEndDateNull() As Boolean
            Return Me.IsNull(Me.tableAML_ClientStatusList.EndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEndDateNull()
            Me(Me.tableAML_ClientStatusList.EndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AML_RiskyRegionRow
        Inherits Global.System.Data.DataRow
        
        Private tableAML_RiskyRegion As AML_RiskyRegionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAML_RiskyRegion = CType(Me.Table,AML_RiskyRegionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tableAML_RiskyRegion.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableAML_RiskyRegion.qCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CountryName() As String
            Get
                Return CType(Me(Me.tableAML_RiskyRegion.CountryNameColumn),String)
            End Get
            Set
                Me(Me.tableAML_RiskyRegion.CountryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableAML_RiskyRegion.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_RiskyRegion.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableAML_RiskyRegion.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableAML_RiskyRegion.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AML_AlgoParamRow
        Inherits Global.System.Data.DataRow
        
        Private tableAML_AlgoParam As AML_AlgoParamDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAML_AlgoParam = CType(Me.Table,AML_AlgoParamDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AlgoParamID() As Integer
            Get
                Return CType(Me(Me.tableAML_AlgoParam.AlgoParamIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAML_AlgoParam.AlgoParamIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductGroup() As String
            Get
                Return CType(Me(Me.tableAML_AlgoParam.qProductGroupColumn),String)
            End Get
            Set
                Me(Me.tableAML_AlgoParam.qProductGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBreachCode() As String
            Get
                Return CType(Me(Me.tableAML_AlgoParam.qBreachCodeColumn),String)
            End Get
            Set
                Me(Me.tableAML_AlgoParam.qBreachCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Score() As Integer
            Get
                Return CType(Me(Me.tableAML_AlgoParam.ScoreColumn),Integer)
            End Get
            Set
                Me(Me.tableAML_AlgoParam.ScoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LookbackMonths() As Integer
            Get
                Return CType(Me(Me.tableAML_AlgoParam.LookbackMonthsColumn),Integer)
            End Get
            Set
                Me(Me.tableAML_AlgoParam.LookbackMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CountLimit() As Integer
            Get
                Return CType(Me(Me.tableAML_AlgoParam.CountLimitColumn),Integer)
            End Get
            Set
                Me(Me.tableAML_AlgoParam.CountLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueLimit() As Decimal
            Get
                Return CType(Me(Me.tableAML_AlgoParam.ValueLimitColumn),Decimal)
            End Get
            Set
                Me(Me.tableAML_AlgoParam.ValueLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ScoreCap() As Integer
            Get
                Return CType(Me(Me.tableAML_AlgoParam.ScoreCapColumn),Integer)
            End Get
            Set
                Me(Me.tableAML_AlgoParam.ScoreCapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                Return CType(Me(Me.tableAML_AlgoParam.EffectiveDateColumn),Date)
            End Get
            Set
                Me(Me.tableAML_AlgoParam.EffectiveDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
