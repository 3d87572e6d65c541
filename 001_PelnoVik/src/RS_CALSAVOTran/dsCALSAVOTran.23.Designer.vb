Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOFundCalsavoExtDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFundCalsavoExtRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property RiskAppetiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiskAppetite
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CashflowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashflow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property EPFFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPFFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property WrapFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrapFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property WrapFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWrapFee
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property PRSFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRSFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property PRSMainFundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRSMainFund
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property PPAAccountNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPAAccountNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property DiscretionaryFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscretionaryFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CommissionCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommissionCat
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ForceSellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForceSell
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property TINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property RegistrationNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistrationNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property SSTNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSTNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property MSICCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSICCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ClassficationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClassficationCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property TaxTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property IdentityTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentityType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property EinvoiceFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEinvoiceFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property AuthorizationToSignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuthorizationToSign
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Default Public ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFundCalsavoExtRow
            Get
                Return CType(Me.Rows(index), aaDORDAVIOFundCalsavoExtRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event aaDORDAVIOFundCalsavoExtRowChanging As aaDORDAVIOFundCalsavoExtRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event aaDORDAVIOFundCalsavoExtRowChanged As aaDORDAVIOFundCalsavoExtRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event aaDORDAVIOFundCalsavoExtRowDeleting As aaDORDAVIOFundCalsavoExtRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event aaDORDAVIOFundCalsavoExtRowDeleted As aaDORDAVIOFundCalsavoExtRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Sub AddaaDORDAVIOFundCalsavoExtRow(ByVal row As aaDORDAVIOFundCalsavoExtRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Function AddaaDORDAVIOFundCalsavoExtRow(ByVal qFundCode As String, ByVal AccountCAT As String, ByVal AccountRegDate As Date, ByVal IndividualInstitutionRank As String, ByVal DistributionChannel As String, ByVal WholesaleFlag As Boolean, ByVal DormantAlert As String, ByVal EPFInvestmentCode As String, ByVal NetWorthMillion As String, ByVal TimeHorizon As String, ByVal RiskAppetite As String, ByVal Cashflow As String, ByVal EPFFlag As Boolean, ByVal WrapFlag As Boolean, ByVal WrapFee As String, ByVal PRSFlag As Boolean, ByVal PRSMainFund As String, ByVal PPAAccountNo As String, ByVal DiscretionaryFlag As Short, ByVal CommissionCat As String, ByVal ForceSell As Boolean, ByVal TIN As String, ByVal RegistrationNo As String, ByVal SSTNo As String, ByVal MSICCode As String, ByVal ClassficationCode As String, ByVal TaxType As String, ByVal IdentityType As String, ByVal EinvoiceFlag As Integer, ByVal AuthorizationToSign As String) As aaDORDAVIOFundCalsavoExtRow
            Dim rowaaDORDAVIOFundCalsavoExtRow As aaDORDAVIOFundCalsavoExtRow = CType(Me.NewRow, aaDORDAVIOFundCalsavoExtRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, AccountCAT, AccountRegDate, IndividualInstitutionRank, DistributionChannel, WholesaleFlag, DormantAlert, EPFInvestmentCode, NetWorthMillion, TimeHorizon, RiskAppetite, Cashflow, EPFFlag, WrapFlag, WrapFee, PRSFlag, PRSMainFund, PPAAccountNo, DiscretionaryFlag, CommissionCat, ForceSell, TIN, RegistrationNo, SSTNo, MSICCode, ClassficationCode, TaxType, IdentityType, EinvoiceFlag, AuthorizationToSign}
            rowaaDORDAVIOFundCalsavoExtRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOFundCalsavoExtRow)
            Return rowaaDORDAVIOFundCalsavoExtRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function FindByqFundCode(ByVal qFundCode As String) As aaDORDAVIOFundCalsavoExtRow
            Return CType(Me.Rows.Find(New Object() {qFundCode}), aaDORDAVIOFundCalsavoExtRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOFundCalsavoExtDataTable = CType(MyBase.Clone, aaDORDAVIOFundCalsavoExtDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOFundCalsavoExtDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnAccountCAT = MyBase.Columns("AccountCAT")
            Me.columnAccountRegDate = MyBase.Columns("AccountRegDate")
            Me.columnIndividualInstitutionRank = MyBase.Columns("IndividualInstitutionRank")
            Me.columnDistributionChannel = MyBase.Columns("DistributionChannel")
            Me.columnWholesaleFlag = MyBase.Columns("WholesaleFlag")
            Me.columnDormantAlert = MyBase.Columns("DormantAlert")
            Me.columnEPFInvestmentCode = MyBase.Columns("EPFInvestmentCode")
            Me.columnNetWorthMillion = MyBase.Columns("NetWorthMillion")
            Me.columnTimeHorizon = MyBase.Columns("TimeHorizon")
            Me.columnRiskAppetite = MyBase.Columns("RiskAppetite")
            Me.columnCashflow = MyBase.Columns("Cashflow")
            Me.columnEPFFlag = MyBase.Columns("EPFFlag")
            Me.columnWrapFlag = MyBase.Columns("WrapFlag")
            Me.columnWrapFee = MyBase.Columns("WrapFee")
            Me.columnPRSFlag = MyBase.Columns("PRSFlag")
            Me.columnPRSMainFund = MyBase.Columns("PRSMainFund")
            Me.columnPPAAccountNo = MyBase.Columns("PPAAccountNo")
            Me.columnDiscretionaryFlag = MyBase.Columns("DiscretionaryFlag")
            Me.columnCommissionCat = MyBase.Columns("CommissionCat")
            Me.columnForceSell = MyBase.Columns("ForceSell")
            Me.columnTIN = MyBase.Columns("TIN")
            Me.columnRegistrationNo = MyBase.Columns("RegistrationNo")
            Me.columnSSTNo = MyBase.Columns("SSTNo")
            Me.columnMSICCode = MyBase.Columns("MSICCode")
            Me.columnClassficationCode = MyBase.Columns("ClassficationCode")
            Me.columnTaxType = MyBase.Columns("TaxType")
            Me.columnIdentityType = MyBase.Columns("IdentityType")
            Me.columnEinvoiceFlag = MyBase.Columns("EinvoiceFlag")
            Me.columnAuthorizationToSign = MyBase.Columns("AuthorizationToSign")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnAccountCAT = New Global.System.Data.DataColumn("AccountCAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountCAT)
            Me.columnAccountRegDate = New Global.System.Data.DataColumn("AccountRegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountRegDate)
            Me.columnIndividualInstitutionRank = New Global.System.Data.DataColumn("IndividualInstitutionRank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndividualInstitutionRank)
            Me.columnDistributionChannel = New Global.System.Data.DataColumn("DistributionChannel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistributionChannel)
            Me.columnWholesaleFlag = New Global.System.Data.DataColumn("WholesaleFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWholesaleFlag)
            Me.columnDormantAlert = New Global.System.Data.DataColumn("DormantAlert", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDormantAlert)
            Me.columnEPFInvestmentCode = New Global.System.Data.DataColumn("EPFInvestmentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFInvestmentCode)
            Me.columnNetWorthMillion = New Global.System.Data.DataColumn("NetWorthMillion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetWorthMillion)
            Me.columnTimeHorizon = New Global.System.Data.DataColumn("TimeHorizon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeHorizon)
            Me.columnRiskAppetite = New Global.System.Data.DataColumn("RiskAppetite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskAppetite)
            Me.columnCashflow = New Global.System.Data.DataColumn("Cashflow", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashflow)
            Me.columnEPFFlag = New Global.System.Data.DataColumn("EPFFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFFlag)
            Me.columnWrapFlag = New Global.System.Data.DataColumn("WrapFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFlag)
            Me.columnWrapFee = New Global.System.Data.DataColumn("WrapFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWrapFee)
            Me.columnPRSFlag = New Global.System.Data.DataColumn("PRSFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRSFlag)
            Me.columnPRSMainFund = New Global.System.Data.DataColumn("PRSMainFund", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRSMainFund)
            Me.columnPPAAccountNo = New Global.System.Data.DataColumn("PPAAccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPAAccountNo)
            Me.columnDiscretionaryFlag = New Global.System.Data.DataColumn("DiscretionaryFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscretionaryFlag)
            Me.columnCommissionCat = New Global.System.Data.DataColumn("CommissionCat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissionCat)
            Me.columnForceSell = New Global.System.Data.DataColumn("ForceSell", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForceSell)
            Me.columnTIN = New Global.System.Data.DataColumn("TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIN)
            Me.columnRegistrationNo = New Global.System.Data.DataColumn("RegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrationNo)
            Me.columnSSTNo = New Global.System.Data.DataColumn("SSTNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSTNo)
            Me.columnMSICCode = New Global.System.Data.DataColumn("MSICCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSICCode)
            Me.columnClassficationCode = New Global.System.Data.DataColumn("ClassficationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassficationCode)
            Me.columnTaxType = New Global.System.Data.DataColumn("TaxType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxType)
            Me.columnIdentityType = New Global.System.Data.DataColumn("IdentityType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentityType)
            Me.columnEinvoiceFlag = New Global.System.Data.DataColumn("EinvoiceFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEinvoiceFlag)
            Me.columnAuthorizationToSign = New Global.System.Data.DataColumn("AuthorizationToSign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthorizationToSign)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode}, True))
            Me.columnqFundCode.AllowDBNull = False
            Me.columnqFundCode.Unique = True
            Me.columnqFundCode.MaxLength = 15
            Me.columnAccountCAT.AllowDBNull = False
            Me.columnAccountCAT.MaxLength = 8
            Me.columnAccountRegDate.AllowDBNull = False
            Me.columnIndividualInstitutionRank.AllowDBNull = False
            Me.columnIndividualInstitutionRank.MaxLength = 25
            Me.columnDistributionChannel.AllowDBNull = False
            Me.columnDistributionChannel.MaxLength = 25
            Me.columnWholesaleFlag.AllowDBNull = False
            Me.columnDormantAlert.AllowDBNull = False
            Me.columnDormantAlert.MaxLength = 2
            Me.columnEPFInvestmentCode.AllowDBNull = False
            Me.columnEPFInvestmentCode.MaxLength = 15
            Me.columnNetWorthMillion.AllowDBNull = False
            Me.columnNetWorthMillion.MaxLength = 15
            Me.columnTimeHorizon.AllowDBNull = False
            Me.columnTimeHorizon.MaxLength = 30
            Me.columnRiskAppetite.AllowDBNull = False
            Me.columnRiskAppetite.MaxLength = 15
            Me.columnCashflow.AllowDBNull = False
            Me.columnCashflow.MaxLength = 25
            Me.columnEPFFlag.AllowDBNull = False
            Me.columnWrapFlag.AllowDBNull = False
            Me.columnWrapFee.AllowDBNull = False
            Me.columnWrapFee.MaxLength = 5
            Me.columnPRSFlag.AllowDBNull = False
            Me.columnPRSMainFund.AllowDBNull = False
            Me.columnPRSMainFund.MaxLength = 15
            Me.columnPPAAccountNo.AllowDBNull = False
            Me.columnPPAAccountNo.MaxLength = 50
            Me.columnDiscretionaryFlag.AllowDBNull = False
            Me.columnCommissionCat.AllowDBNull = False
            Me.columnCommissionCat.MaxLength = 100
            Me.columnForceSell.AllowDBNull = False
            Me.columnTIN.AllowDBNull = False
            Me.columnTIN.MaxLength = 50
            Me.columnRegistrationNo.AllowDBNull = False
            Me.columnRegistrationNo.MaxLength = 50
            Me.columnSSTNo.AllowDBNull = False
            Me.columnSSTNo.MaxLength = 50
            Me.columnMSICCode.AllowDBNull = False
            Me.columnMSICCode.MaxLength = 10
            Me.columnClassficationCode.AllowDBNull = False
            Me.columnClassficationCode.MaxLength = 10
            Me.columnTaxType.AllowDBNull = False
            Me.columnTaxType.MaxLength = 10
            Me.columnIdentityType.AllowDBNull = False
            Me.columnIdentityType.MaxLength = 20
            Me.columnEinvoiceFlag.AllowDBNull = False
            Me.columnAuthorizationToSign.AllowDBNull = False
            Me.columnAuthorizationToSign.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function NewaaDORDAVIOFundCalsavoExtRow() As aaDORDAVIOFundCalsavoExtRow
            Return CType(Me.NewRow, aaDORDAVIOFundCalsavoExtRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOFundCalsavoExtRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOFundCalsavoExtRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOFundCalsavoExtRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFundCalsavoExtRowChanged(Me, New aaDORDAVIOFundCalsavoExtRowChangeEvent(CType(e.Row, aaDORDAVIOFundCalsavoExtRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOFundCalsavoExtRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFundCalsavoExtRowChanging(Me, New aaDORDAVIOFundCalsavoExtRowChangeEvent(CType(e.Row, aaDORDAVIOFundCalsavoExtRow), e.Action))
            End If
        End Sub

    End Class

End Class
End Namespace
