Option Strict Off
Option Explicit On

Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _AgentCalsavoRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spGetTotalAgentOutstandingPmtByCommClassRow
        Inherits Global.System.Data.DataRow
        
        Private tablespGetTotalAgentOutstandingPmtByCommClass As spGetTotalAgentOutstandingPmtByCommClassDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespGetTotalAgentOutstandingPmtByCommClass = CType(Me.Table,spGetTotalAgentOutstandingPmtByCommClassDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.PayFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayFlag' in table 'spGetTotalAgentOutstandingPmtByCommClas"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.PayFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SelectFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.SelectFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SelectFlag' in table 'spGetTotalAgentOutstandingPmtByComm"& _ 
                            "Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.SelectFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.PaymentStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentStatus' in table 'spGetTotalAgentOutstandingPmtByCom"& _ 
                            "mClass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.PaymentStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentName() As String
            Get
                Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.AgentNameColumn),String)
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.AgentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgencyCode() As String
            Get
                Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.qAgencyCodeColumn),String)
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.qAgencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.CurrencyColumn),String)
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossAmtPayable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.GrossAmtPayableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrossAmtPayable' in table 'spGetTotalAgentOutstandingPmtBy"& _ 
                            "CommClass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.GrossAmtPayableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WTHRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.WTHRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WTHRate' in table 'spGetTotalAgentOutstandingPmtByCommClas"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.WTHRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.TaxAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxAmt' in table 'spGetTotalAgentOutstandingPmtByCommClass"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.TaxAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetAmtPayable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.NetAmtPayableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetAmtPayable' in table 'spGetTotalAgentOutstandingPmtByCo"& _ 
                            "mmClass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.NetAmtPayableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAccNo1() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.BankAccNo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAccNo1' in table 'spGetTotalAgentOutstandingPmtByComm"& _ 
                            "Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.BankAccNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.Ratio1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ratio1' in table 'spGetTotalAgentOutstandingPmtByCommCla"& _ 
                            "ss' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.Ratio1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAccNo2() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.BankAccNo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAccNo2' in table 'spGetTotalAgentOutstandingPmtByComm"& _ 
                            "Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.BankAccNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.Ratio2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ratio2' in table 'spGetTotalAgentOutstandingPmtByCommCla"& _ 
                            "ss' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.Ratio2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAccNo3() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.BankAccNo3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAccNo3' in table 'spGetTotalAgentOutstandingPmtByComm"& _ 
                            "Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetTotalAgentOutstandingPmtByCommClass.BankAccNo3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
