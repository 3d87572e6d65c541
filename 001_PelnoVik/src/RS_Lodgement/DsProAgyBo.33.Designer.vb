Option Strict Off
Option Explicit On

Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _AgentLicenseInfoCalsavoRow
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
    Public Class spGetAgentListingRow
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
    Partial Public Class _AgentLendingHstRow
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
        
    End Class
    
End Class
End Namespace
