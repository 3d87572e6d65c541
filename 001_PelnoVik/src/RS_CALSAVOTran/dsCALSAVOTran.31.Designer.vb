Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_aaDORDAVIOSecurityCALSAVOAllRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRiskFactorNull() As Boolean
            Return Me.IsNull(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.RiskFactorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRiskFactorNull()
            Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.RiskFactorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLOAdmitedAssetNull() As Boolean
            Return Me.IsNull(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.LOAdmitedAssetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLOAdmitedAssetNull()
            Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.LOAdmitedAssetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEqtCustAddDescNull() As Boolean
            Return Me.IsNull(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.EqtCustAddDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEqtCustAddDescNull()
            Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.EqtCustAddDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEqtCustAdd1Null() As Boolean
            Return Me.IsNull(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.EqtCustAdd1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEqtCustAdd1Null()
            Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.EqtCustAdd1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEqtCustAdd2Null() As Boolean
            Return Me.IsNull(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.EqtCustAdd2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEqtCustAdd2Null()
            Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.EqtCustAdd2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEqtCustAdd3Null() As Boolean
            Return Me.IsNull(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.EqtCustAdd3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEqtCustAdd3Null()
            Me(Me.tabletbl_aaDORDAVIOSecurityCALSAVOAll.EqtCustAdd3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOAddressCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOAddressCalsavo As aaDORDAVIOAddressCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOAddressCalsavo = CType(Me.Table,aaDORDAVIOAddressCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Principal() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.PrincipalColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.PrincipalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContactPerson() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.ContactPersonColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.ContactPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.AddressColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PostCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.PostCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.PostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Country() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.CountryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property State() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.StateColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property City() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.CityColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailingAddress() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.MailingAddressColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.MailingAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailingPostCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.MailingPostCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.MailingPostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailingCountry() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.MailingCountryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.MailingCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailingState() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.MailingStateColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.MailingStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailingCity() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.MailingCityColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.MailingCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.EmailColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Website() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.WebsiteColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.WebsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tel() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.TelColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fax() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.FaxColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IC() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.ICColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.ICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KWSPCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.KWSPCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.KWSPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HiddenName1() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.HiddenName1Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.HiddenName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HiddenName2() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.HiddenName2Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.HiddenName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HiddenAdd1() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.HiddenAdd1Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.HiddenAdd1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HiddenAdd2() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.HiddenAdd2Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.HiddenAdd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HiddenAdd3() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAddressCalsavo.HiddenAdd3Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAddressCalsavo.HiddenAdd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property aaDORDAVIOFundCalsavoRow() As aaDORDAVIOFundCalsavoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_aaDORDAVIOAddressCalsavo_aaDORDAVIOFundCalsavo1")),aaDORDAVIOFundCalsavoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_aaDORDAVIOAddressCalsavo_aaDORDAVIOFundCalsavo1"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOAmlaInvestmentCriteriaCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo As aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo = CType(Me.Table,aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InvestmentMandate() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.InvestmentMandateColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.InvestmentMandateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InvestmentAmount() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.InvestmentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.InvestmentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashInvestment() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.CashInvestmentColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.CashInvestmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BondInvestment() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.BondInvestmentColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.BondInvestmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockInvestment() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.StockInvestmentColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.StockInvestmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitTrustInvestment() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.UnitTrustInvestmentColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.UnitTrustInvestmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForeignSecInvestment() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.ForeignSecInvestmentColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.ForeignSecInvestmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EthicalFundInvestment() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.EthicalFundInvestmentColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.EthicalFundInvestmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SyariahStockInvestment() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.SyariahStockInvestmentColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.SyariahStockInvestmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IPOInvestment() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.IPOInvestmentColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.IPOInvestmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthersInvestment() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.OthersInvestmentColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOAmlaInvestmentCriteriaCalsavo.OthersInvestmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property aaDORDAVIOFundCalsavoRow() As aaDORDAVIOFundCalsavoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_aaDORDAVIOAmlaInvestmentCriteriaCalsavo_aaDORDAVIOFundCalsavo1")),aaDORDAVIOFundCalsavoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_aaDORDAVIOAmlaInvestmentCriteriaCalsavo_aaDORDAVIOFundCalsavo1"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TmpSecurityCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableTmpSecurityCalsavo As TmpSecurityCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTmpSecurityCalsavo = CType(Me.Table,TmpSecurityCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EXT_SEC_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.EXT_SEC_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXT_SEC_ID' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.EXT_SEC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEC_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.SEC_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEC_NAME' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.SEC_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEC_TYP_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.SEC_TYP_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEC_TYP_CD' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.SEC_TYP_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CUSIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.CUSIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSIP' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.CUSIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISSUER_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.ISSUER_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISSUER_CD' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.ISSUER_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISSUE_CNTRY_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpSecurityCalsavo.ISSUE_CNTRY_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISSUE_CNTRY_CD' in table 'TmpSecurityCalsavo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpSecurityCalsavo.ISSUE_CNTRY_CDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
