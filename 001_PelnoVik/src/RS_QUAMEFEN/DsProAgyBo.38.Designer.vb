Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetAgentListingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecContactPerson() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.SecContactPersonColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.SecContactPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecDesignation() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.SecDesignationColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.SecDesignationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecICNumber() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.SecICNumberColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.SecICNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecMobile() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.SecMobileColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.SecMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecEmail() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.SecEmailColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.SecEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.AddressColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailAddress() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.MailAddressColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.MailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Recruiter() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.RecruiterColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.RecruiterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Upline() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.UplineColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.UplineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rank() As Integer
            Get
                Return CType(Me(Me.tablespGetAgentListing.RankColumn),Integer)
            End Get
            Set
                Me(Me.tablespGetAgentListing.RankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrailerFlag() As Short
            Get
                Return CType(Me(Me.tablespGetAgentListing.TrailerFlagColumn),Short)
            End Get
            Set
                Me(Me.tablespGetAgentListing.TrailerFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAccount1() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.BankAccount1Column),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.BankAccount1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAccount2() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.BankAccount2Column),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.BankAccount2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRegNo() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.GSTRegNoColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.GSTRegNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRegDate() As Date
            Get
                Return CType(Me(Me.tablespGetAgentListing.GSTRegDateColumn),Date)
            End Get
            Set
                Me(Me.tablespGetAgentListing.GSTRegDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrSettlementLag() As Integer
            Get
                Return CType(Me(Me.tablespGetAgentListing.CrSettlementLagColumn),Integer)
            End Get
            Set
                Me(Me.tablespGetAgentListing.CrSettlementLagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentType() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.SubAgentTypeColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.SubAgentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCompanyID() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.qCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.qCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablespGetAgentListing.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentListing.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablespGetAgentListing.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablespGetAgentListing.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAgencyNameNull() As Boolean
            Return Me.IsNull(Me.tablespGetAgentListing.AgencyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAgencyNameNull()
            Me(Me.tablespGetAgentListing.AgencyNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentLendingHstRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentLendingHst As _AgentLendingHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AgentLendingHst = CType(Me.Table,_AgentLendingHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseDate() As Date
            Get
                Return CType(Me(Me.table_AgentLendingHst.CloseDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentLendingHst.CloseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qLicenseAgent() As String
            Get
                Return CType(Me(Me.table_AgentLendingHst.qLicenseAgentColumn),String)
            End Get
            Set
                Me(Me.table_AgentLendingHst.qLicenseAgentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Return CType(Me(Me.table_AgentLendingHst.qAssetClassColumn),String)
            End Get
            Set
                Me(Me.table_AgentLendingHst.qAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.table_AgentLendingHst.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentLendingHst.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCommAssetClass() As String
            Get
                Return CType(Me(Me.table_AgentLendingHst.qCommAssetClassColumn),String)
            End Get
            Set
                Me(Me.table_AgentLendingHst.qCommAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSubAgentCode() As String
            Get
                Return CType(Me(Me.table_AgentLendingHst.qSubAgentCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentLendingHst.qSubAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentSales() As Decimal
            Get
                Return CType(Me(Me.table_AgentLendingHst.SubAgentSalesColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentLendingHst.SubAgentSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentSalesComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentLendingHst.SubAgentSalesCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentLendingHst.SubAgentSalesCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LendingRate() As Double
            Get
                Return CType(Me(Me.table_AgentLendingHst.LendingRateColumn),Double)
            End Get
            Set
                Me(Me.table_AgentLendingHst.LendingRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LendingComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentLendingHst.LendingCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentLendingHst.LendingCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_AgentLendingHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentLendingHst.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentLendingHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentLendingHst.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GenerateAgentLendingHstRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GenerateAgentLendingHst As sp_GenerateAgentLendingHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GenerateAgentLendingHst = CType(Me.Table,sp_GenerateAgentLendingHstDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentTrailerHstRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentTrailerHst As _AgentTrailerHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AgentTrailerHst = CType(Me.Table,_AgentTrailerHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseDate() As Date
            Get
                Return CType(Me(Me.table_AgentTrailerHst.CloseDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentTrailerHst.CloseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.table_AgentTrailerHst.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentTrailerHst.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.table_AgentTrailerHst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentTrailerHst.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.table_AgentTrailerHst.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentTrailerHst.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.table_AgentTrailerHst.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentTrailerHst.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentRank() As Integer
            Get
                Return CType(Me(Me.table_AgentTrailerHst.AgentRankColumn),Integer)
            End Get
            Set
                Me(Me.table_AgentTrailerHst.AgentRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrailerComType() As String
            Get
                Return CType(Me(Me.table_AgentTrailerHst.qTrailerComTypeColumn),String)
            End Get
            Set
                Me(Me.table_AgentTrailerHst.qTrailerComTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrailerRate() As Double
            Get
                Return CType(Me(Me.table_AgentTrailerHst.TrailerRateColumn),Double)
            End Get
            Set
                Me(Me.table_AgentTrailerHst.TrailerRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrailerFixAmt() As Decimal
            Get
                Return CType(Me(Me.table_AgentTrailerHst.TrailerFixAmtColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentTrailerHst.TrailerFixAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Period() As Integer
            Get
                Return CType(Me(Me.table_AgentTrailerHst.PeriodColumn),Integer)
            End Get
            Set
                Me(Me.table_AgentTrailerHst.PeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Units() As Decimal
            Get
                Return CType(Me(Me.table_AgentTrailerHst.UnitsColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentTrailerHst.UnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentAUM() As Decimal
            Get
                Return CType(Me(Me.table_AgentTrailerHst.AgentAUMColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentTrailerHst.AgentAUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrailerComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentTrailerHst.TrailerCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentTrailerHst.TrailerCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentTrailerComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentTrailerHst.AgentTrailerCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentTrailerHst.AgentTrailerCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_AgentTrailerHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentTrailerHst.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentTrailerHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentTrailerHst.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentAssetClassCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentAssetClassCalsavo As _AgentAssetClassCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AgentAssetClassCalsavo = CType(Me.Table,_AgentAssetClassCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.table_AgentAssetClassCalsavo.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentAssetClassCalsavo.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qComAssetClass() As String
            Get
                Return CType(Me(Me.table_AgentAssetClassCalsavo.qComAssetClassColumn),String)
            End Get
            Set
                Me(Me.table_AgentAssetClassCalsavo.qComAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentAssetClassCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentAssetClassCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_AgentAssetClassCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentAssetClassCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentOthCodeMapCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentOthCodeMapCalsavo As _AgentOthCodeMapCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AgentOthCodeMapCalsavo = CType(Me.Table,_AgentOthCodeMapCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceType() As String
            Get
                Return CType(Me(Me.table_AgentOthCodeMapCalsavo.SourceTypeColumn),String)
            End Get
            Set
                Me(Me.table_AgentOthCodeMapCalsavo.SourceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.table_AgentOthCodeMapCalsavo.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentOthCodeMapCalsavo.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCodeMap() As String
            Get
                Return CType(Me(Me.table_AgentOthCodeMapCalsavo.qAgentCodeMapColumn),String)
            End Get
            Set
                Me(Me.table_AgentOthCodeMapCalsavo.qAgentCodeMapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentOthCodeMapCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentOthCodeMapCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_AgentOthCodeMapCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentOthCodeMapCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class spGetAgentAssetClassByAgentRow
        Inherits Global.System.Data.DataRow
        
        Private tablespGetAgentAssetClassByAgent As spGetAgentAssetClassByAgentDataTable
        
    End Class
    
End Class
End Namespace
