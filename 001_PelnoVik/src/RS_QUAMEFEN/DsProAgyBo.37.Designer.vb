Option Strict Off
Option Explicit On

Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spReCalcAgentBaseCommTrnRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespReCalcAgentBaseCommTrn = CType(Me.Table,spReCalcAgentBaseCommTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotRecords() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespReCalcAgentBaseCommTrn.TotRecordsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotRecords' in table 'spReCalcAgentBaseCommTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespReCalcAgentBaseCommTrn.TotRecordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotRecordsNull() As Boolean
            Return Me.IsNull(Me.tablespReCalcAgentBaseCommTrn.TotRecordsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotRecordsNull()
            Me(Me.tablespReCalcAgentBaseCommTrn.TotRecordsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentTrailerCommCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentTrailerCommCalsavo As _AgentTrailerCommCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AgentTrailerCommCalsavo = CType(Me.Table,_AgentTrailerCommCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                Return CType(Me(Me.table_AgentTrailerCommCalsavo.EffectiveDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentTrailerCommCalsavo.EffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentComCategory() As String
            Get
                Return CType(Me(Me.table_AgentTrailerCommCalsavo.qAgentComCategoryColumn),String)
            End Get
            Set
                Me(Me.table_AgentTrailerCommCalsavo.qAgentComCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rank() As Integer
            Get
                Return CType(Me(Me.table_AgentTrailerCommCalsavo.RankColumn),Integer)
            End Get
            Set
                Me(Me.table_AgentTrailerCommCalsavo.RankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.table_AgentTrailerCommCalsavo.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentTrailerCommCalsavo.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrailerComType() As String
            Get
                Return CType(Me(Me.table_AgentTrailerCommCalsavo.qTrailerComTypeColumn),String)
            End Get
            Set
                Me(Me.table_AgentTrailerCommCalsavo.qTrailerComTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseFlag() As Short
            Get
                Return CType(Me(Me.table_AgentTrailerCommCalsavo.BaseFlagColumn),Short)
            End Get
            Set
                Me(Me.table_AgentTrailerCommCalsavo.BaseFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrailerRate() As Decimal
            Get
                Return CType(Me(Me.table_AgentTrailerCommCalsavo.TrailerRateColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentTrailerCommCalsavo.TrailerRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThChargeCode() As String
            Get
                Return CType(Me(Me.table_AgentTrailerCommCalsavo.ThChargeCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentTrailerCommCalsavo.ThChargeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrTrailerRate() As Decimal
            Get
                Return CType(Me(Me.table_AgentTrailerCommCalsavo.OvrTrailerRateColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentTrailerCommCalsavo.OvrTrailerRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_AgentTrailerCommCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentTrailerCommCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentTrailerCommCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentTrailerCommCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _AgentChargeCodeCalsavoRow() As _AgentChargeCodeCalsavoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__AgentTrailerCommCalsavo__AgentComCategoryCalsavo")),_AgentChargeCodeCalsavoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK__AgentTrailerCommCalsavo__AgentComCategoryCalsavo"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GenerateAgentUTFTrailerHistRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GenerateAgentUTFTrailerHist As sp_GenerateAgentUTFTrailerHistDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GenerateAgentUTFTrailerHist = CType(Me.Table,sp_GenerateAgentUTFTrailerHistDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentFundHstRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentFundHst As _AgentFundHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AgentFundHst = CType(Me.Table,_AgentFundHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.table_AgentFundHst.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentFundHst.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.table_AgentFundHst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentFundHst.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.table_AgentFundHst.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentFundHst.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentFundHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentFundHst.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_AgentFundHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentFundHst.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pGetTranAgentCodeRow
        Inherits Global.System.Data.DataRow
        
        Private tablepGetTranAgentCode As pGetTranAgentCodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepGetTranAgentCode = CType(Me.Table,pGetTranAgentCodeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepGetTranAgentCode.qAgentCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAgentCode' in table 'pGetTranAgentCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetTranAgentCode.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAgentCodeNull() As Boolean
            Return Me.IsNull(Me.tablepGetTranAgentCode.qAgentCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAgentCodeNull()
            Me(Me.tablepGetTranAgentCode.qAgentCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_ChangeAgentCodeRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_ChangeAgentCode As sp_ChangeAgentCodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_ChangeAgentCode = CType(Me.Table,sp_ChangeAgentCodeDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentLicenseInfoCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentLicenseInfoCalsavo As _AgentLicenseInfoCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AgentLicenseInfoCalsavo = CType(Me.Table,_AgentLicenseInfoCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.table_AgentLicenseInfoCalsavo.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentLicenseInfoCalsavo.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicenseType() As String
            Get
                Return CType(Me(Me.table_AgentLicenseInfoCalsavo.LicenseTypeColumn),String)
            End Get
            Set
                Me(Me.table_AgentLicenseInfoCalsavo.LicenseTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicenseNo() As String
            Get
                Return CType(Me(Me.table_AgentLicenseInfoCalsavo.LicenseNoColumn),String)
            End Get
            Set
                Me(Me.table_AgentLicenseInfoCalsavo.LicenseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                Return CType(Me(Me.table_AgentLicenseInfoCalsavo.EffectiveDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentLicenseInfoCalsavo.EffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SuspendedDate() As Date
            Get
                Return CType(Me(Me.table_AgentLicenseInfoCalsavo.SuspendedDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentLicenseInfoCalsavo.SuspendedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RenewalDate() As Date
            Get
                Return CType(Me(Me.table_AgentLicenseInfoCalsavo.RenewalDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentLicenseInfoCalsavo.RenewalDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TerminationDate() As Date
            Get
                Return CType(Me(Me.table_AgentLicenseInfoCalsavo.TerminationDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentLicenseInfoCalsavo.TerminationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_AgentLicenseInfoCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentLicenseInfoCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentLicenseInfoCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentLicenseInfoCalsavo.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentAttributeCodeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentAttributeCodeCalsavo As _AgentAttributeCodeCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AgentAttributeCodeCalsavo = CType(Me.Table,_AgentAttributeCodeCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentAttributeCode() As String
            Get
                Return CType(Me(Me.table_AgentAttributeCodeCalsavo.AgentAttributeCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentAttributeCodeCalsavo.AgentAttributeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AttributeCodeType() As String
            Get
                Return CType(Me(Me.table_AgentAttributeCodeCalsavo.AttributeCodeTypeColumn),String)
            End Get
            Set
                Me(Me.table_AgentAttributeCodeCalsavo.AttributeCodeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.table_AgentAttributeCodeCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.table_AgentAttributeCodeCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_AgentAttributeCodeCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentAttributeCodeCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentAttributeCodeCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentAttributeCodeCalsavo.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spGetAgentListingRow
        Inherits Global.System.Data.DataRow
        
        Private tablespGetAgentListing As spGetAgentListingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespGetAgentListing = CType(Me.Table,spGetAgentListingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentName() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.AgentNameColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.AgentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentComCategory() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.qAgentComCategoryColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.qAgentComCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentType() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.qAgentTypeColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.qAgentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgencyCode() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.qAgencyCodeColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.qAgencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgencyName() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentListing.AgencyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgencyName' in table 'spGetAgentListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentListing.AgencyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tablespGetAgentListing.StartDateColumn),Date)
            End Get
            Set
                Me(Me.tablespGetAgentListing.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.StatusColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncorporationNo() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.IncorporationNoColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.IncorporationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContactPerson() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.ContactPersonColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.ContactPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Designation() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.DesignationColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.DesignationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ICNumber() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.ICNumberColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.ICNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tel() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.TelColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mobile() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.MobileColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.MobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.EmailColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.EmailColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
