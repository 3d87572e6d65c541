Option Strict Off
Option Explicit On

Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvGetLodTranUploadPaidStatusRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepvGetLodTranUploadPaidStatus.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepvGetLodTranUploadPaidStatus.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepvGetLodTranUploadPaidStatus.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvGetLodTranUploadPaidStatus.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadFileName() As String
            Get
                Return CType(Me(Me.tablepvGetLodTranUploadPaidStatus.UploadFileNameColumn),String)
            End Get
            Set
                Me(Me.tablepvGetLodTranUploadPaidStatus.UploadFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubProductID() As String
            Get
                Return CType(Me(Me.tablepvGetLodTranUploadPaidStatus.SubProductIDColumn),String)
            End Get
            Set
                Me(Me.tablepvGetLodTranUploadPaidStatus.SubProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rematch() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepvGetLodTranUploadPaidStatus.RematchColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rematch' in table 'pvGetLodTranUploadPaidStatus' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvGetLodTranUploadPaidStatus.RematchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContributionAmount() As Decimal
            Get
                Return CType(Me(Me.tablepvGetLodTranUploadPaidStatus.ContributionAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvGetLodTranUploadPaidStatus.ContributionAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordType() As String
            Get
                Return CType(Me(Me.tablepvGetLodTranUploadPaidStatus.RecordTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvGetLodTranUploadPaidStatus.RecordTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPaidStatusNull() As Boolean
            Return Me.IsNull(Me.tablepvGetLodTranUploadPaidStatus.PaidStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPaidStatusNull()
            Me(Me.tablepvGetLodTranUploadPaidStatus.PaidStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqEventTrxIDNull() As Boolean
            Return Me.IsNull(Me.tablepvGetLodTranUploadPaidStatus.qEventTrxIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqEventTrxIDNull()
            Me(Me.tablepvGetLodTranUploadPaidStatus.qEventTrxIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEffectiveDateNull() As Boolean
            Return Me.IsNull(Me.tablepvGetLodTranUploadPaidStatus.EffectiveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEffectiveDateNull()
            Me(Me.tablepvGetLodTranUploadPaidStatus.EffectiveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMatchDateNull() As Boolean
            Return Me.IsNull(Me.tablepvGetLodTranUploadPaidStatus.MatchDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMatchDateNull()
            Me(Me.tablepvGetLodTranUploadPaidStatus.MatchDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRematchNull() As Boolean
            Return Me.IsNull(Me.tablepvGetLodTranUploadPaidStatus.RematchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRematchNull()
            Me(Me.tablepvGetLodTranUploadPaidStatus.RematchColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pvGetAgentPaymentTrnDataRow
        Inherits Global.System.Data.DataRow
        
        Private tablepvGetAgentPaymentTrnData As pvGetAgentPaymentTrnDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepvGetAgentPaymentTrnData = CType(Me.Table,pvGetAgentPaymentTrnDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTranID() As String
            Get
                Return CType(Me(Me.tablepvGetAgentPaymentTrnData.qTranIDColumn),String)
            End Get
            Set
                Me(Me.tablepvGetAgentPaymentTrnData.qTranIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProcessDate() As Date
            Get
                Return CType(Me(Me.tablepvGetAgentPaymentTrnData.qProcessDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvGetAgentPaymentTrnData.qProcessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tablepvGetAgentPaymentTrnData.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvGetAgentPaymentTrnData.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseDate() As Date
            Get
                Return CType(Me(Me.tablepvGetAgentPaymentTrnData.CloseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvGetAgentPaymentTrnData.CloseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                Return CType(Me(Me.tablepvGetAgentPaymentTrnData.AmountColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvGetAgentPaymentTrnData.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tax() As Decimal
            Get
                Return CType(Me(Me.tablepvGetAgentPaymentTrnData.TaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvGetAgentPaymentTrnData.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxRate() As Double
            Get
                Return CType(Me(Me.tablepvGetAgentPaymentTrnData.TaxRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvGetAgentPaymentTrnData.TaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetAmount() As Decimal
            Get
                Return CType(Me(Me.tablepvGetAgentPaymentTrnData.NetAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvGetAgentPaymentTrnData.NetAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentDate() As Date
            Get
                Return CType(Me(Me.tablepvGetAgentPaymentTrnData.PaymentDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvGetAgentPaymentTrnData.PaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReversalDate() As Date
            Get
                Return CType(Me(Me.tablepvGetAgentPaymentTrnData.ReversalDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvGetAgentPaymentTrnData.ReversalDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentRef() As String
            Get
                Return CType(Me(Me.tablepvGetAgentPaymentTrnData.PaymentRefColumn),String)
            End Get
            Set
                Me(Me.tablepvGetAgentPaymentTrnData.PaymentRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherNo() As String
            Get
                Return CType(Me(Me.tablepvGetAgentPaymentTrnData.VoucherNoColumn),String)
            End Get
            Set
                Me(Me.tablepvGetAgentPaymentTrnData.VoucherNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                Return CType(Me(Me.tablepvGetAgentPaymentTrnData.CurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepvGetAgentPaymentTrnData.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CoBankAccount() As String
            Get
                Return CType(Me(Me.tablepvGetAgentPaymentTrnData.CoBankAccountColumn),String)
            End Get
            Set
                Me(Me.tablepvGetAgentPaymentTrnData.CoBankAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccount() As String
            Get
                Return CType(Me(Me.tablepvGetAgentPaymentTrnData.qBankAccountColumn),String)
            End Get
            Set
                Me(Me.tablepvGetAgentPaymentTrnData.qBankAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReversalFlag() As Short
            Get
                Return CType(Me(Me.tablepvGetAgentPaymentTrnData.ReversalFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvGetAgentPaymentTrnData.ReversalFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepvGetAgentPaymentTrnData.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepvGetAgentPaymentTrnData.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepvGetAgentPaymentTrnData.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvGetAgentPaymentTrnData.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentName() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvGetAgentPaymentTrnData.AgentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgentName' in table 'pvGetAgentPaymentTrnData' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvGetAgentPaymentTrnData.AgentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAgentNameNull() As Boolean
            Return Me.IsNull(Me.tablepvGetAgentPaymentTrnData.AgentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAgentNameNull()
            Me(Me.tablepvGetAgentPaymentTrnData.AgentNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spGetAgentOvrPaymentDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tablespGetAgentOvrPaymentDetails As spGetAgentOvrPaymentDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespGetAgentOvrPaymentDetails = CType(Me.Table,spGetAgentOvrPaymentDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qOverrideID() As String
            Get
                Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.qOverrideIDColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentOvrPaymentDetails.qOverrideIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseDate() As Date
            Get
                Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.CloseDateColumn),Date)
            End Get
            Set
                Me(Me.tablespGetAgentOvrPaymentDetails.CloseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentOvrPaymentDetails.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentOvrPaymentDetails.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentName() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.AgentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgentName' in table 'spGetAgentOvrPaymentDetails' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentOvrPaymentDetails.AgentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSubAgentcode() As String
            Get
                Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.qSubAgentcodeColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentOvrPaymentDetails.qSubAgentcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentName() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubAgentName' in table 'spGetAgentOvrPaymentDetails' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCommAssetClass() As String
            Get
                Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.qCommAssetClassColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentOvrPaymentDetails.qCommAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountCAT() As String
            Get
                Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.AccountCATColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentOvrPaymentDetails.AccountCATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentOvrPaymentDetails.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CovenantCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.CovenantCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CovenantCode' in table 'spGetAgentOvrPaymentDetails' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentOvrPaymentDetails.CovenantCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentSales() As Decimal
            Get
                Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentSalesColumn),Decimal)
            End Get
            Set
                Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalSalesComm() As Decimal
            Get
                Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.TotalSalesCommColumn),Decimal)
            End Get
            Set
                Me(Me.tablespGetAgentOvrPaymentDetails.TotalSalesCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalSalesCommTax() As Decimal
            Get
                Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.TotalSalesCommTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablespGetAgentOvrPaymentDetails.TotalSalesCommTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalSalesCommIncTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.TotalSalesCommIncTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalSalesCommIncTax' in table 'spGetAgentOvrPaymentDetai"& _ 
                            "ls' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentOvrPaymentDetails.TotalSalesCommIncTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentSalesComm() As Decimal
            Get
                Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentSalesCommColumn),Decimal)
            End Get
            Set
                Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentSalesCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentSalesCommTax() As Decimal
            Get
                Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentSalesCommTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentSalesCommTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentSalesCommIncTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentSalesCommIncTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubAgentSalesCommIncTax' in table 'spGetAgentOvrPaymentDet"& _ 
                            "ails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentOvrPaymentDetails.SubAgentSalesCommIncTaxColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
