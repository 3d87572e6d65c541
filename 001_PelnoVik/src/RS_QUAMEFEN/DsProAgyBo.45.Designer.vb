Option Strict Off
Option Explicit On

Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _AgentOverrideHistoryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReferenceNo() As String
            Get
                Return CType(Me(Me.table_AgentOverrideHistory.ReferenceNoColumn),String)
            End Get
            Set
                Me(Me.table_AgentOverrideHistory.ReferenceNoColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _AgentCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentCalsavo As _AgentCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AgentCalsavo = CType(Me.Table,_AgentCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentComCategory() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.qAgentComCategoryColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.qAgentComCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentType() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.qAgentTypeColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.qAgentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgencyCode() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.qAgencyCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.qAgencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBranchCode() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.qBranchCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.qBranchCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAccessAgent() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.qAccessAgentColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.qAccessAgentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentGroup() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.qAgentGroupColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.qAgentGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Salutation() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.SalutationColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.SalutationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentName() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.AgentNameColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.AgentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.table_AgentCalsavo.StartDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentCalsavo.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TerminationDate() As Date
            Get
                Return CType(Me(Me.table_AgentCalsavo.TerminationDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentCalsavo.TerminationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.StatusColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReferralType() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.ReferralTypeColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.ReferralTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Leader() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.LeaderColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.LeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncorporationNo() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.IncorporationNoColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.IncorporationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IndTINNo() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.IndTINNoColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.IndTINNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompTINNo() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.CompTINNoColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.CompTINNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContactPerson() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.ContactPersonColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.ContactPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Designation() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.DesignationColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.DesignationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerName() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.EmployerNameColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.EmployerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerBusinessAddress() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.EmployerBusinessAddressColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.EmployerBusinessAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerBusinessAddress2() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.EmployerBusinessAddress2Column),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.EmployerBusinessAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerBusinessAddress3() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.EmployerBusinessAddress3Column),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.EmployerBusinessAddress3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerBusinessAddress4() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.EmployerBusinessAddress4Column),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.EmployerBusinessAddress4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployerContact() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.EmployerContactColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.EmployerContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ICNumber() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.ICNumberColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.ICNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DOB() As Date
            Get
                Return CType(Me(Me.table_AgentCalsavo.DOBColumn),Date)
            End Get
            Set
                Me(Me.table_AgentCalsavo.DOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Race() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.RaceColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.RaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Bumi() As Boolean
            Get
                Return CType(Me(Me.table_AgentCalsavo.BumiColumn),Boolean)
            End Get
            Set
                Me(Me.table_AgentCalsavo.BumiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sex() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.SexColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.SexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fax() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.FaxColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tel() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.TelColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mobile() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.MobileColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.MobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.EmailColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecContactPerson() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.SecContactPersonColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.SecContactPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecDesignation() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.SecDesignationColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.SecDesignationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecICNumber() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.SecICNumberColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.SecICNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecTel() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.SecTelColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.SecTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecMobile() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.SecMobileColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.SecMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecEmail() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.SecEmailColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.SecEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.AddressColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailAddress() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.MailAddressColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.MailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address2() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.Address2Column),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address3() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.Address3Column),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.Address3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address4() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.Address4Column),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.Address4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address5() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.Address5Column),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.Address5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailAddress2() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.MailAddress2Column),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.MailAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailAddress3() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.MailAddress3Column),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.MailAddress3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailAddress4() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.MailAddress4Column),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.MailAddress4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailAddress5() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.MailAddress5Column),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.MailAddress5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Recruiter() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.RecruiterColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.RecruiterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Upline() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.UplineColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.UplineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rank() As Integer
            Get
                Return CType(Me(Me.table_AgentCalsavo.RankColumn),Integer)
            End Get
            Set
                Me(Me.table_AgentCalsavo.RankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrailerFlag() As Short
            Get
                Return CType(Me(Me.table_AgentCalsavo.TrailerFlagColumn),Short)
            End Get
            Set
                Me(Me.table_AgentCalsavo.TrailerFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAccount1() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.BankAccount1Column),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.BankAccount1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAccount2() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.BankAccount2Column),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.BankAccount2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRegNo() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.GSTRegNoColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.GSTRegNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRegDate() As Date
            Get
                Return CType(Me(Me.table_AgentCalsavo.GSTRegDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentCalsavo.GSTRegDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrSettlementLag() As Integer
            Get
                Return CType(Me(Me.table_AgentCalsavo.CrSettlementLagColumn),Integer)
            End Get
            Set
                Me(Me.table_AgentCalsavo.CrSettlementLagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentType() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.SubAgentTypeColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.SubAgentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCompanyID() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.qCompanyIDColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.qCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXSource() As Integer
            Get
                Return CType(Me(Me.table_AgentCalsavo.FXSourceColumn),Integer)
            End Get
            Set
                Me(Me.table_AgentCalsavo.FXSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SuspendPaymentFlag() As Short
            Get
                Return CType(Me(Me.table_AgentCalsavo.SuspendPaymentFlagColumn),Short)
            End Get
            Set
                Me(Me.table_AgentCalsavo.SuspendPaymentFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WithholdingTaxFlag() As Short
            Get
                Return CType(Me(Me.table_AgentCalsavo.WithholdingTaxFlagColumn),Short)
            End Get
            Set
                Me(Me.table_AgentCalsavo.WithholdingTaxFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_AgentCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
