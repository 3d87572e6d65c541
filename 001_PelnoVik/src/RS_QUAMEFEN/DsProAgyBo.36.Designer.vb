Option Strict Off
Option Explicit On

Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexPaymentSettlementTrnRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReferenceNo() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.ReferenceNoColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.ReferenceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BeneficiaryID() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.BeneficiaryIDColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.BeneficiaryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BeneficiaryName() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.BeneficiaryNameColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.BeneficiaryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BeneficiaryBankAcc() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.BeneficiaryBankAccColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.BeneficiaryBankAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BICCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.BICCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.BICCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.AmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentType() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.PaymentTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.PaymentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentNo() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.PaymentNoColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.PaymentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.StatusColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.UploadDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.UploadDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.PaymentDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.PaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebittingBankAcc() As String
            Get
                Return CType(Me(Me.tableLorvoVexPaymentSettlementTrn.DebittingBankAccColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPaymentSettlementTrn.DebittingBankAccColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentChargeCodeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentChargeCodeCalsavo As _AgentChargeCodeCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AgentChargeCodeCalsavo = CType(Me.Table,_AgentChargeCodeCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qChargeCode() As String
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.qChargeCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.qChargeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Maximum() As Double
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.MaximumColumn),Double)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.MaximumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Minimum() As Double
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.MinimumColumn),Double)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.MinimumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixAmt1() As Decimal
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.FixAmt1Column),Decimal)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.FixAmt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThresholdAmt1() As Decimal
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.ThresholdAmt1Column),Decimal)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.ThresholdAmt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ChargeRate1() As Double
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.ChargeRate1Column),Double)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.ChargeRate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixAmt2() As Decimal
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.FixAmt2Column),Decimal)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.FixAmt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThresholdAmt2() As Decimal
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.ThresholdAmt2Column),Decimal)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.ThresholdAmt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ChargeRate2() As Double
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.ChargeRate2Column),Double)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.ChargeRate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixAmt3() As Decimal
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.FixAmt3Column),Decimal)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.FixAmt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThresholdAmt3() As Decimal
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.ThresholdAmt3Column),Decimal)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.ThresholdAmt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ChargeRate3() As Double
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.ChargeRate3Column),Double)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.ChargeRate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixAmt4() As Decimal
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.FixAmt4Column),Decimal)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.FixAmt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThresholdAmt4() As Decimal
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.ThresholdAmt4Column),Decimal)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.ThresholdAmt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ChargeRate4() As Double
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.ChargeRate4Column),Double)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.ChargeRate4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentChargeCodeCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentChargeCodeCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Get_AgentTrailerCommCalsavoRows() As _AgentTrailerCommCalsavoRow()
            If (Me.Table.ChildRelations("FK__AgentTrailerCommCalsavo__AgentComCategoryCalsavo") Is Nothing) Then
                Return New _AgentTrailerCommCalsavoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__AgentTrailerCommCalsavo__AgentComCategoryCalsavo")),_AgentTrailerCommCalsavoRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spCalcCapitalInjSalesChargeRow
        Inherits Global.System.Data.DataRow
        
        Private tablespCalcCapitalInjSalesCharge As spCalcCapitalInjSalesChargeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespCalcCapitalInjSalesCharge = CType(Me.Table,spCalcCapitalInjSalesChargeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SalesCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespCalcCapitalInjSalesCharge.SalesChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesCharge' in table 'spCalcCapitalInjSalesCharge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCalcCapitalInjSalesCharge.SalesChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SalesChargeTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespCalcCapitalInjSalesCharge.SalesChargeTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesChargeTax' in table 'spCalcCapitalInjSalesCharge' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespCalcCapitalInjSalesCharge.SalesChargeTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSalesChargeNull() As Boolean
            Return Me.IsNull(Me.tablespCalcCapitalInjSalesCharge.SalesChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSalesChargeNull()
            Me(Me.tablespCalcCapitalInjSalesCharge.SalesChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSalesChargeTaxNull() As Boolean
            Return Me.IsNull(Me.tablespCalcCapitalInjSalesCharge.SalesChargeTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSalesChargeTaxNull()
            Me(Me.tablespCalcCapitalInjSalesCharge.SalesChargeTaxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentCampaignCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentCampaignCalsavo As _AgentCampaignCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AgentCampaignCalsavo = CType(Me.Table,_AgentCampaignCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCampaignCode() As String
            Get
                Return CType(Me(Me.table_AgentCampaignCalsavo.qCampaignCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentCampaignCalsavo.qCampaignCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.table_AgentCampaignCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.table_AgentCampaignCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.table_AgentCampaignCalsavo.StartDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentCampaignCalsavo.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EndDate() As Date
            Get
                Return CType(Me(Me.table_AgentCampaignCalsavo.EndDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentCampaignCalsavo.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentComCategory() As String
            Get
                Return CType(Me(Me.table_AgentCampaignCalsavo.qAgentComCategoryColumn),String)
            End Get
            Set
                Me(Me.table_AgentCampaignCalsavo.qAgentComCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontAdjRate() As Double
            Get
                Return CType(Me(Me.table_AgentCampaignCalsavo.UpfrontAdjRateColumn),Double)
            End Get
            Set
                Me(Me.table_AgentCampaignCalsavo.UpfrontAdjRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommAdjRate() As Double
            Get
                Return CType(Me(Me.table_AgentCampaignCalsavo.CommAdjRateColumn),Double)
            End Get
            Set
                Me(Me.table_AgentCampaignCalsavo.CommAdjRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommCalcBasis() As String
            Get
                Return CType(Me(Me.table_AgentCampaignCalsavo.CommCalcBasisColumn),String)
            End Get
            Set
                Me(Me.table_AgentCampaignCalsavo.CommCalcBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_AgentCampaignCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentCampaignCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentCampaignCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentCampaignCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pvAgencyClosingDateHstSortDescRow
        Inherits Global.System.Data.DataRow
        
        Private tablepvAgencyClosingDateHstSortDesc As pvAgencyClosingDateHstSortDescDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepvAgencyClosingDateHstSortDesc = CType(Me.Table,pvAgencyClosingDateHstSortDescDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClosingDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvAgencyClosingDateHstSortDesc.ClosingDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClosingDate' in table 'pvAgencyClosingDateHstSortDesc' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvAgencyClosingDateHstSortDesc.ClosingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsClosingDateNull() As Boolean
            Return Me.IsNull(Me.tablepvAgencyClosingDateHstSortDesc.ClosingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetClosingDateNull()
            Me(Me.tablepvAgencyClosingDateHstSortDesc.ClosingDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spReCalcAgentBaseCommTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tablespReCalcAgentBaseCommTrn As spReCalcAgentBaseCommTrnDataTable
        
    End Class
    
End Class
End Namespace
