' Exposes the accounting service contract ISDFAccountingService as a WCF client proxy, so each
' call becomes a message sent over the channel that ClientBase manages. Most operations come in
' pairs: a message-level member implements the interface and hands its request object straight to
' MyBase.Channel, and a public overload takes plain arguments, copies them into a new request,
' calls the first member through the interface and unwraps the response's single result field. The
' Sub overloads drop the response. Four operations take a request but have no plain-argument
' overload, and AutoWrapFeeBalSetOff uses no message types. Every member shares the one channel
' and endpoint chosen by the constructor.
Imports System.ServiceModel


Namespace RS_CALSAVOCash
''' <summary>
''' DebuggerStepThrough makes the debugger step over these members rather than into them, so
''' stepping from calling code lands past the call. The class inherits ClientBase for the channel
''' and endpoint handling and also implements the contract itself, which is what lets the overloads
''' below reach the message-level members through a cast to the interface.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class CALSAVOAccountingServiceClient
    Inherits System.ServiceModel.ClientBase(Of RS_CALSAVOCash.ISDFAccountingService)
    Implements RS_CALSAVOCash.ISDFAccountingService

    ''' <summary>
    ''' With no arguments ClientBase looks in the application configuration for a client endpoint
    ''' for this contract; it throws if there is none, or if more than one matches and it cannot
    ''' choose.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Picks the configured client endpoint whose name attribute equals endpointConfigurationName,
    ''' for when the configuration holds several endpoints for this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub

    ''' <summary>
    ''' Takes binding and behaviors from the named configured endpoint but sends to remoteAddress,
    ''' so one configuration entry can serve servers at different addresses.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, _
            ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Same as the string form, but an EndpointAddress can also carry an identity and headers along
    ''' with the URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, _
            ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Builds the client from code alone, with no configuration entry; the caller supplies both the
    ''' binding and the address.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, _
            ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub

    ''' <summary>
    ''' Message-level member that the public GetGLChart overload routes through. EditorBrowsable
    ''' Advanced hides it from IntelliSense in editors that honor that setting. It adds no behavior
    ''' of its own: the request goes to the channel as given and the response comes back unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetGLChart(ByVal request As RS_CALSAVOCash.GetGLChartRequest) As RS_CALSAVOCash.GetGLChartResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetGLChart
        Return MyBase.Channel.GetGLChart(request)
    End Function

    ''' <summary>
    ''' No fields are set on the request, so the service receives an empty GetGLChartRequest and
    ''' returns the full chart table as GetGLChartResult.
    ''' </summary>
    Public Function GetGLChart() As RS_CALSAVOCash.dsCALSAVOAccounting.BoAAAGLChartCalsavoDataTable
        Dim inValue As RS_CALSAVOCash.GetGLChartRequest = New RS_CALSAVOCash.GetGLChartRequest()
        ' The cast to the interface sends the call to whichever member carries the Implements
        ' clause, whatever its name, so every overload in this class works the same way even where
        ' the message-level member has been renamed.
        Dim retVal As RS_CALSAVOCash.GetGLChartResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetGLChart(inValue)
        Return retVal.GetGLChartResult
    End Function

    ''' <summary>
    ''' The member name differs from the interface member, but the Implements clause binds it to
    ''' GetGLChartByGLMapCode, so it is reached through the interface; that is how the public
    ''' overload below calls it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_CALSAVOCash_ISDFAccountingService_GetGLChartByGLMapCode(ByVal request As RS_CALSAVOCash.GetGLChartByGLMapCodeRequest) As RS_CALSAVOCash.GetGLChartByGLMapCodeResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetGLChartByGLMapCode
        Return MyBase.Channel.GetGLChartByGLMapCode(request)
    End Function

    ''' <summary>
    ''' Copies the map code into the request unchanged; Nothing or an empty string is sent as it is,
    ''' because nothing here checks it. Returns the same table type as GetGLChart.
    ''' </summary>
    Public Function GetGLChartByGLMapCode(ByVal v_sGLMapCode As String) As RS_CALSAVOCash.dsCALSAVOAccounting.BoAAAGLChartCalsavoDataTable
        Dim inValue As RS_CALSAVOCash.GetGLChartByGLMapCodeRequest = New RS_CALSAVOCash.GetGLChartByGLMapCodeRequest()
        inValue.v_sGLMapCode = v_sGLMapCode
        Dim retVal As RS_CALSAVOCash.GetGLChartByGLMapCodeResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetGLChartByGLMapCode(inValue)
        Return retVal.GetGLChartByGLMapCodeResult
    End Function

    ''' <summary>
    ''' Message-level update. The public overload returns the Boolean that the service puts in
    ''' UpDateGLChartResult, so its meaning is decided by the service, not by this class.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function UpDateGLChart(ByVal request As RS_CALSAVOCash.UpDateGLChartRequest) As RS_CALSAVOCash.UpDateGLChartResponse Implements RS_CALSAVOCash.ISDFAccountingService.UpDateGLChart
        Return MyBase.Channel.UpDateGLChart(request)
    End Function

    ''' <summary>
    ''' Copies all eleven arguments one for one into same-named request fields, with no validation
    ''' or conversion. The three Short flags go over as given, so passing 1 for v_CashFlag puts 1 in
    ''' the request. Despite its name, v_sValGL is a Boolean. Because the parameters are positional
    ''' and several are Strings, swapping two String arguments still compiles but fills the wrong
    ''' fields.
    ''' </summary>
    Public Function UpDateGLChart(ByVal v_sqGLCode As String, ByVal v_sMapGL As String, ByVal v_sDescription As String, ByVal v_sValGL As Boolean, ByVal v_sTBType As String, ByVal v_sqRptGrpID As String, ByVal v_sqRptGrp1ID As String, ByVal v_sqRptGrp2ID As String, ByVal v_CashFlag As Short, ByVal v_BlockFlag As Short, ByVal v_ExpFlag As Short) As Boolean
        Dim inValue As RS_CALSAVOCash.UpDateGLChartRequest = New RS_CALSAVOCash.UpDateGLChartRequest()
        inValue.v_sqGLCode = v_sqGLCode
        inValue.v_sMapGL = v_sMapGL
        inValue.v_sDescription = v_sDescription
        inValue.v_sValGL = v_sValGL
        inValue.v_sTBType = v_sTBType
        inValue.v_sqRptGrpID = v_sqRptGrpID
        inValue.v_sqRptGrp1ID = v_sqRptGrp1ID
        inValue.v_sqRptGrp2ID = v_sqRptGrp2ID
        inValue.v_CashFlag = v_CashFlag
        inValue.v_BlockFlag = v_BlockFlag
        inValue.v_ExpFlag = v_ExpFlag
        Dim retVal As RS_CALSAVOCash.UpDateGLChartResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).UpDateGLChart(inValue)
        Return retVal.UpDateGLChartResult
    End Function

    ''' <summary>
    ''' Message-level member that the public GetGLChartForMJ overload routes through.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetGLChartForMJ(ByVal request As RS_CALSAVOCash.GetGLChartForMJRequest) As RS_CALSAVOCash.GetGLChartForMJResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetGLChartForMJ
        Return MyBase.Channel.GetGLChartForMJ(request)
    End Function

    ''' <summary>
    ''' Both filters, fund code and currency, go in the one request. The result is the
    ''' pBoAAAGLChartCalsavoSelectForMJ table, a different type from the plain GL chart calls above.
    ''' </summary>
    Public Function GetGLChartForMJ(ByVal v_strFundCode As String, ByVal v_strCurrency As String) As RS_CALSAVOCash.dsCALSAVOAccounting.pBoAAAGLChartCalsavoSelectForMJDataTable
        Dim inValue As RS_CALSAVOCash.GetGLChartForMJRequest = New RS_CALSAVOCash.GetGLChartForMJRequest()
        inValue.v_strFundCode = v_strFundCode
        inValue.v_strCurrency = v_strCurrency
        Dim retVal As RS_CALSAVOCash.GetGLChartForMJResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetGLChartForMJ(inValue)
        Return retVal.GetGLChartForMJResult
    End Function

    ''' <summary>
    ''' Message-level member for the keyed variant of GetGLChartForMJ.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetGLChartForMJ_Search(ByVal request As RS_CALSAVOCash.GetGLChartForMJ_SearchRequest) As RS_CALSAVOCash.GetGLChartForMJ_SearchResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetGLChartForMJ_Search
        Return MyBase.Channel.GetGLChartForMJ_Search(request)
    End Function

    ''' <summary>
    ''' Adds v_strKey to the same fund-code and currency filters. It returns the same table type as
    ''' GetGLChartForMJ, so code that binds to one result can take the other unchanged.
    ''' </summary>
    Public Function GetGLChartForMJ_Search(ByVal v_strFundCode As String, ByVal v_strCurrency As String, ByVal v_strKey As String) As RS_CALSAVOCash.dsCALSAVOAccounting.pBoAAAGLChartCalsavoSelectForMJDataTable
        Dim inValue As RS_CALSAVOCash.GetGLChartForMJ_SearchRequest = New RS_CALSAVOCash.GetGLChartForMJ_SearchRequest()
        inValue.v_strFundCode = v_strFundCode
        inValue.v_strCurrency = v_strCurrency
        inValue.v_strKey = v_strKey
        Dim retVal As RS_CALSAVOCash.GetGLChartForMJ_SearchResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetGLChartForMJ_Search(inValue)
        Return retVal.GetGLChartForMJ_SearchResult
    End Function

    ''' <summary>
    ''' Renamed member, bound by Implements to GetGLMapLibCode on the contract.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_CALSAVOCash_ISDFAccountingService_GetGLMapLibCode(ByVal request As RS_CALSAVOCash.GetGLMapLibCodeRequest) As RS_CALSAVOCash.GetGLMapLibCodeResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetGLMapLibCode
        Return MyBase.Channel.GetGLMapLibCode(request)
    End Function

    ''' <summary>
    ''' Unlike GetGLChartByGLMapCode, which returns GL chart rows, this uses the map code to fetch
    ''' rows of the GL map library table.
    ''' </summary>
    Public Function GetGLMapLibCode(ByVal GLMapCode As String) As RS_CALSAVOCash.dsCALSAVOAccounting.BoAAAGLMapLibraryCalsavoDataTable
        Dim inValue As RS_CALSAVOCash.GetGLMapLibCodeRequest = New RS_CALSAVOCash.GetGLMapLibCodeRequest()
        inValue.GLMapCode = GLMapCode
        Dim retVal As RS_CALSAVOCash.GetGLMapLibCodeResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetGLMapLibCode(inValue)
        Return retVal.GetGLMapLibCodeResult
    End Function

    ''' <summary>
    ''' Renamed member, bound by Implements to GetDataByPrefix on the contract.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_CALSAVOCash_ISDFAccountingService_GetDataByPrefix(ByVal request As RS_CALSAVOCash.GetDataByPrefixRequest) As RS_CALSAVOCash.GetDataByPrefixResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetDataByPrefix
        Return MyBase.Channel.GetDataByPrefix(request)
    End Function

    ''' <summary>
    ''' The prefix string is copied as given. The result has the same map library table type as
    ''' GetGLMapLibCode, so a caller can swap between the exact lookup and the prefix lookup without
    ''' changing how it reads the rows.
    ''' </summary>
    Public Function GetDataByPrefix(ByVal prefix As String) As RS_CALSAVOCash.dsCALSAVOAccounting.BoAAAGLMapLibraryCalsavoDataTable
        Dim inValue As RS_CALSAVOCash.GetDataByPrefixRequest = New RS_CALSAVOCash.GetDataByPrefixRequest()
        inValue.prefix = prefix
        Dim retVal As RS_CALSAVOCash.GetDataByPrefixResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetDataByPrefix(inValue)
        Return retVal.GetDataByPrefixResult
    End Function

    ''' <summary>
    ''' Message-level member for the payment mode list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetPaymentMode(ByVal request As RS_CALSAVOCash.GetPaymentModeRequest) As RS_CALSAVOCash.GetPaymentModeResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetPaymentMode
        Return MyBase.Channel.GetPaymentMode(request)
    End Function

    ''' <summary>
    ''' Parameterless lookup: the request carries no fields, so every call sends the same empty
    ''' message.
    ''' </summary>
    Public Function GetPaymentMode() As RS_CALSAVOCash.dsCALSAVOAccounting.aaDORDAVIOPaymentModeCalsavoDataTable
        Dim inValue As RS_CALSAVOCash.GetPaymentModeRequest = New RS_CALSAVOCash.GetPaymentModeRequest()
        Dim retVal As RS_CALSAVOCash.GetPaymentModeResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetPaymentMode(inValue)
        Return retVal.GetPaymentModeResult
    End Function

    ''' <summary>
    ''' Message-level member for the payment mode lookup.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetPaymentModeLookUp(ByVal request As RS_CALSAVOCash.GetPaymentModeLookUpRequest) As RS_CALSAVOCash.GetPaymentModeLookUpResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetPaymentModeLookUp
        Return MyBase.Channel.GetPaymentModeLookUp(request)
    End Function

    ''' <summary>
    ''' v_sTop is a String, not a number, and is copied without parsing, so whatever text the caller
    ''' passes reaches the service as it is.
    ''' </summary>
    Public Function GetPaymentModeLookUp(ByVal v_sPayMode As String, ByVal v_sTop As String) As RS_CALSAVOCash.dsCALSAVOAccounting.paaDORDAVIOPaymentModeCalsavoLookUpDataTable
        Dim inValue As RS_CALSAVOCash.GetPaymentModeLookUpRequest = New RS_CALSAVOCash.GetPaymentModeLookUpRequest()
        inValue.v_sPayMode = v_sPayMode
        inValue.v_sTop = v_sTop
        Dim retVal As RS_CALSAVOCash.GetPaymentModeLookUpResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetPaymentModeLookUp(inValue)
        Return retVal.GetPaymentModeLookUpResult
    End Function

    ''' <summary>
    ''' Message-level member for the financial institution list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetFinancialInstitution(ByVal request As RS_CALSAVOCash.GetFinancialInstitutionRequest) As RS_CALSAVOCash.GetFinancialInstitutionResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetFinancialInstitution
        Return MyBase.Channel.GetFinancialInstitution(request)
    End Function

    ''' <summary>
    ''' Parameterless lookup that sends an empty request, like GetPaymentMode.
    ''' </summary>
    Public Function GetFinancialInstitution() As RS_CALSAVOCash.dsCALSAVOAccounting.aaDORDAVIOFinancialInstCalsavoDataTable
        Dim inValue As RS_CALSAVOCash.GetFinancialInstitutionRequest = New RS_CALSAVOCash.GetFinancialInstitutionRequest()
        Dim retVal As RS_CALSAVOCash.GetFinancialInstitutionResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetFinancialInstitution(inValue)
        Return retVal.GetFinancialInstitutionResult
    End Function

    ''' <summary>
    ''' Message-level member for the settlement code list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetSettlementCode(ByVal request As RS_CALSAVOCash.GetSettlementCodeRequest) As RS_CALSAVOCash.GetSettlementCodeResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetSettlementCode
        Return MyBase.Channel.GetSettlementCode(request)
    End Function

    ''' <summary>
    ''' Parameterless lookup that sends an empty request and returns the settlement code table.
    ''' </summary>
    Public Function GetSettlementCode() As RS_CALSAVOCash.dsCALSAVOAccounting.aaDORDAVIOSettlementCodeCalsavoDataTable
        Dim inValue As RS_CALSAVOCash.GetSettlementCodeRequest = New RS_CALSAVOCash.GetSettlementCodeRequest()
        Dim retVal As RS_CALSAVOCash.GetSettlementCodeResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetSettlementCode(inValue)
        Return retVal.GetSettlementCodeResult
    End Function

    ''' <summary>
    ''' Message-level member for the asset class list.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetAssetClass(ByVal request As RS_CALSAVOCash.GetAssetClassRequest) As RS_CALSAVOCash.GetAssetClassResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetAssetClass
        Return MyBase.Channel.GetAssetClass(request)
    End Function

    ''' <summary>
    ''' Parameterless lookup that sends an empty request and returns the asset class table.
    ''' </summary>
    Public Function GetAssetClass() As RS_CALSAVOCash.dsCALSAVOAccounting.aaDORDAVIOAssetClassCalsavoDataTable
        Dim inValue As RS_CALSAVOCash.GetAssetClassRequest = New RS_CALSAVOCash.GetAssetClassRequest()
        Dim retVal As RS_CALSAVOCash.GetAssetClassResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetAssetClass(inValue)
        Return retVal.GetAssetClassResult
    End Function

    ''' <summary>
    ''' Message-level member for the bank account search by payment entity.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetBankAccByPaymentEntity(ByVal request As RS_CALSAVOCash.GetBankAccByPaymentEntityRequest) As RS_CALSAVOCash.GetBankAccByPaymentEntityResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetBankAccByPaymentEntity
        Return MyBase.Channel.GetBankAccByPaymentEntity(request)
    End Function

    ''' <summary>
    ''' Sends the two payment entity arguments in their own fields, v_sPaymentEntityLoc and
    ''' v_sPaymentEntityFor; they are not combined or reordered here.
    ''' </summary>
    Public Function GetBankAccByPaymentEntity(ByVal v_sPaymentEntityLoc As String, ByVal v_sPaymentEntityFor As String) As RS_CALSAVOCash.dsCALSAVOAccounting.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable
        Dim inValue As RS_CALSAVOCash.GetBankAccByPaymentEntityRequest = New RS_CALSAVOCash.GetBankAccByPaymentEntityRequest()
        inValue.v_sPaymentEntityLoc = v_sPaymentEntityLoc
        inValue.v_sPaymentEntityFor = v_sPaymentEntityFor
        Dim retVal As RS_CALSAVOCash.GetBankAccByPaymentEntityResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetBankAccByPaymentEntity(inValue)
        Return retVal.GetBankAccByPaymentEntityResult
    End Function

    ''' <summary>
    ''' Message-level member for the bank account lookup by payment entity.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetBankAccLookupByPaymentEntity(ByVal request As RS_CALSAVOCash.GetBankAccLookupByPaymentEntityRequest) As RS_CALSAVOCash.GetBankAccLookupByPaymentEntityResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetBankAccLookupByPaymentEntity
        Return MyBase.Channel.GetBankAccLookupByPaymentEntity(request)
    End Function

    ''' <summary>
    ''' Four String filters, including v_sSelectTop, which is sent as text like v_sTop in
    ''' GetPaymentModeLookUp. Note that the payment entity parameter here is v_sPaymentEntity, not
    ''' v_sPaymentEntityLoc as in GetBankAccByPaymentEntity.
    ''' </summary>
    Public Function GetBankAccLookupByPaymentEntity(ByVal v_sBankAccCode As String, ByVal v_sPaymentEntity As String, ByVal v_sPaymentEntityFor As String, ByVal v_sSelectTop As String) As RS_CALSAVOCash.dsCALSAVOAccounting.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable
        Dim inValue As RS_CALSAVOCash.GetBankAccLookupByPaymentEntityRequest = New RS_CALSAVOCash.GetBankAccLookupByPaymentEntityRequest()
        inValue.v_sBankAccCode = v_sBankAccCode
        inValue.v_sPaymentEntity = v_sPaymentEntity
        inValue.v_sPaymentEntityFor = v_sPaymentEntityFor
        inValue.v_sSelectTop = v_sSelectTop
        Dim retVal As RS_CALSAVOCash.GetBankAccLookupByPaymentEntityResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetBankAccLookupByPaymentEntity(inValue)
        Return retVal.GetBankAccLookupByPaymentEntityResult
    End Function

    ''' <summary>
    ''' Message-level member for bank account details.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetBankAccountDetails(ByVal request As RS_CALSAVOCash.GetBankAccountDetailsRequest) As RS_CALSAVOCash.GetBankAccountDetailsResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetBankAccountDetails
        Return MyBase.Channel.GetBankAccountDetails(request)
    End Function

    ''' <summary>
    ''' Filters by payment entity and settlement currency and returns the
    ''' aaDORDAVIOBankAccountCalsavo table. That differs from the Sql table that GetDataByBankAcc
    ''' returns and UpdateBankAcc takes.
    ''' </summary>
    Public Function GetBankAccountDetails(ByVal v_sPaymentEntity As String, ByVal v_sSettCurr As String) As RS_CALSAVOCash.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoDataTable
        Dim inValue As RS_CALSAVOCash.GetBankAccountDetailsRequest = New RS_CALSAVOCash.GetBankAccountDetailsRequest()
        inValue.v_sPaymentEntity = v_sPaymentEntity
        inValue.v_sSettCurr = v_sSettCurr
        Dim retVal As RS_CALSAVOCash.GetBankAccountDetailsResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetBankAccountDetails(inValue)
        Return retVal.GetBankAccountDetailsResult
    End Function

    ''' <summary>
    ''' Renamed member, bound by Implements to GetDataByBankAcc on the contract.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_CALSAVOCash_ISDFAccountingService_GetDataByBankAcc(ByVal request As RS_CALSAVOCash.GetDataByBankAccRequest) As RS_CALSAVOCash.GetDataByBankAccResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetDataByBankAcc
        Return MyBase.Channel.GetDataByBankAcc(request)
    End Function

    ''' <summary>
    ''' Returns the aaDORDAVIOBankAccountCalsavoSql table, the same type UpdateBankAcc accepts, so a
    ''' caller can fetch rows here, edit them and pass the table back for saving.
    ''' </summary>
    Public Function GetDataByBankAcc(ByVal BankAcc As String) As RS_CALSAVOCash.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoSqlDataTable
        Dim inValue As RS_CALSAVOCash.GetDataByBankAccRequest = New RS_CALSAVOCash.GetDataByBankAccRequest()
        inValue.BankAcc = BankAcc
        Dim retVal As RS_CALSAVOCash.GetDataByBankAccResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetDataByBankAcc(inValue)
        Return retVal.GetDataByBankAccResult
    End Function

    ''' <summary>
    ''' Renamed member, bound by Implements to UpdateBankAcc. It still returns the response message,
    ''' although the public Sub ignores it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_CALSAVOCash_ISDFAccountingService_UpdateBankAcc(ByVal request As RS_CALSAVOCash.UpdateBankAccRequest) As RS_CALSAVOCash.UpdateBankAccResponse Implements RS_CALSAVOCash.ISDFAccountingService.UpdateBankAcc
        Return MyBase.Channel.UpdateBankAcc(request)
    End Function

    ''' <summary>
    ''' Sends the whole table in one request. As a Sub it discards UpdateBankAccResponse, so the
    ''' caller gets no result value; a failed call shows up only as an exception from the channel.
    ''' </summary>
    Public Sub UpdateBankAcc(ByVal v_DT As RS_CALSAVOCash.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoSqlDataTable)
        Dim inValue As RS_CALSAVOCash.UpdateBankAccRequest = New RS_CALSAVOCash.UpdateBankAccRequest()
        inValue.v_DT = v_DT
        CType(Me, RS_CALSAVOCash.ISDFAccountingService).UpdateBankAcc(inValue)
    End Sub

    ''' <summary>
    ''' Renamed member, bound by Implements to GetFeeAccrualListByFund.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_CALSAVOCash_ISDFAccountingService_GetFeeAccrualListByFund(ByVal request As RS_CALSAVOCash.GetFeeAccrualListByFundRequest) As RS_CALSAVOCash.GetFeeAccrualListByFundResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetFeeAccrualListByFund
        Return MyBase.Channel.GetFeeAccrualListByFund(request)
    End Function

    ''' <summary>
    ''' Returns the LorvoVexFeeAccrualCalsavo table for one fund code. UpdateFeeAccrualList takes
    ''' the same table type, so fetched rows can be edited and sent back.
    ''' </summary>
    Public Function GetFeeAccrualListByFund(ByVal v_sFundCode As String) As RS_CALSAVOCash.dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable
        Dim inValue As RS_CALSAVOCash.GetFeeAccrualListByFundRequest = New RS_CALSAVOCash.GetFeeAccrualListByFundRequest()
        inValue.v_sFundCode = v_sFundCode
        Dim retVal As RS_CALSAVOCash.GetFeeAccrualListByFundResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetFeeAccrualListByFund(inValue)
        Return retVal.GetFeeAccrualListByFundResult
    End Function

    ''' <summary>
    ''' Renamed member, bound by Implements to UpdateFeeAccrualList.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_CALSAVOCash_ISDFAccountingService_UpdateFeeAccrualList(ByVal request As RS_CALSAVOCash.UpdateFeeAccrualListRequest) As RS_CALSAVOCash.UpdateFeeAccrualListResponse Implements RS_CALSAVOCash.ISDFAccountingService.UpdateFeeAccrualList
        Return MyBase.Channel.UpdateFeeAccrualList(request)
    End Function

    ''' <summary>
    ''' Like UpdateBankAcc, this sends the table and drops the response, so nothing is returned to
    ''' the caller.
    ''' </summary>
    Public Sub UpdateFeeAccrualList(ByVal v_DT As RS_CALSAVOCash.dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable)
        Dim inValue As RS_CALSAVOCash.UpdateFeeAccrualListRequest = New RS_CALSAVOCash.UpdateFeeAccrualListRequest()
        inValue.v_DT = v_DT
        CType(Me, RS_CALSAVOCash.ISDFAccountingService).UpdateFeeAccrualList(inValue)
    End Sub

    ''' <summary>
    ''' Message-level member for adding to the fee accrual table.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function AddToFeeAccrualTable(ByVal request As RS_CALSAVOCash.AddToFeeAccrualTableRequest) As RS_CALSAVOCash.AddToFeeAccrualTableResponse Implements RS_CALSAVOCash.ISDFAccountingService.AddToFeeAccrualTable
        Return MyBase.Channel.AddToFeeAccrualTable(request)
    End Function

    ''' <summary>
    ''' The two fund codes go into separate fields, v_sOriFundCode and v_sFundCode. Both are
    ''' Strings, so passing them in the wrong order still compiles but changes what the service
    ''' receives. No result comes back.
    ''' </summary>
    Public Sub AddToFeeAccrualTable(ByVal v_sOriFundCode As String, ByVal v_sFundCode As String)
        Dim inValue As RS_CALSAVOCash.AddToFeeAccrualTableRequest = New RS_CALSAVOCash.AddToFeeAccrualTableRequest()
        inValue.v_sOriFundCode = v_sOriFundCode
        inValue.v_sFundCode = v_sFundCode
        CType(Me, RS_CALSAVOCash.ISDFAccountingService).AddToFeeAccrualTable(inValue)
    End Sub

    ''' <summary>
    ''' Message-level member for the fee accrual lookup by fund and fee type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetFeeAccrualDetByFundNFeeType(ByVal request As RS_CALSAVOCash.GetFeeAccrualDetByFundNFeeTypeRequest) As RS_CALSAVOCash.GetFeeAccrualDetByFundNFeeTypeResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetFeeAccrualDetByFundNFeeType
        Return MyBase.Channel.GetFeeAccrualDetByFundNFeeType(request)
    End Function

    ''' <summary>
    ''' Adds a fee type filter to GetFeeAccrualListByFund's fund code and returns the same
    ''' LorvoVexFeeAccrualCalsavo table type.
    ''' </summary>
    Public Function GetFeeAccrualDetByFundNFeeType(ByVal v_sFundCode As String, ByVal v_sFeeType As String) As RS_CALSAVOCash.dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable
        Dim inValue As RS_CALSAVOCash.GetFeeAccrualDetByFundNFeeTypeRequest = New RS_CALSAVOCash.GetFeeAccrualDetByFundNFeeTypeRequest()
        inValue.v_sFundCode = v_sFundCode
        inValue.v_sFeeType = v_sFeeType
        Dim retVal As RS_CALSAVOCash.GetFeeAccrualDetByFundNFeeTypeResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetFeeAccrualDetByFundNFeeType(inValue)
        Return retVal.GetFeeAccrualDetByFundNFeeTypeResult
    End Function

    ''' <summary>
    ''' Message-level member for the four-filter fee accrual lookup.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(ByVal request As RS_CALSAVOCash.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest) As RS_CALSAVOCash.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetFeeAccrualDetByFundNFeeTypeNBAseNCurr
        Return MyBase.Channel.GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(request)
    End Function

    ''' <summary>
    ''' Narrows GetFeeAccrualDetByFundNFeeType with v_sBase and v_sCurr, still returning
    ''' LorvoVexFeeAccrualCalsavo rows. All four Strings are positional, so their order matters.
    ''' </summary>
    Public Function GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(ByVal v_sFundCode As String, ByVal v_sFeeType As String, ByVal v_sBase As String, ByVal v_sCurr As String) As RS_CALSAVOCash.dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable
        Dim inValue As RS_CALSAVOCash.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest = New RS_CALSAVOCash.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest()
        inValue.v_sFundCode = v_sFundCode
        inValue.v_sFeeType = v_sFeeType
        inValue.v_sBase = v_sBase
        inValue.v_sCurr = v_sCurr
        Dim retVal As RS_CALSAVOCash.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(inValue)
        Return retVal.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResult
    End Function

    ''' <summary>
    ''' Message-level member for the accrual history lookup.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetAccrualDateByFundGrpFeeNDate(ByVal request As RS_CALSAVOCash.GetAccrualDateByFundGrpFeeNDateRequest) As RS_CALSAVOCash.GetAccrualDateByFundGrpFeeNDateResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetAccrualDateByFundGrpFeeNDate
        Return MyBase.Channel.GetAccrualDateByFundGrpFeeNDate(request)
    End Function

    ''' <summary>
    ''' Date is a value type, so neither date can be Nothing; an unset Date variable goes over as
    ''' Date.MinValue. Nothing here checks that v_dtStartDate is on or before v_dtEndDate, so a
    ''' reversed range reaches the service as given. The result is the LorvoVexFeeAccrualTrnHst
    ''' table.
    ''' </summary>
    Public Function GetAccrualDateByFundGrpFeeNDate(ByVal v_sFundGrpCode As String, ByVal v_sFeeType As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As RS_CALSAVOCash.dsCALSAVOAccounting.LorvoVexFeeAccrualTrnHstDataTable
        Dim inValue As RS_CALSAVOCash.GetAccrualDateByFundGrpFeeNDateRequest = New RS_CALSAVOCash.GetAccrualDateByFundGrpFeeNDateRequest()
        inValue.v_sFundGrpCode = v_sFundGrpCode
        inValue.v_sFeeType = v_sFeeType
        inValue.v_dtStartDate = v_dtStartDate
        inValue.v_dtEndDate = v_dtEndDate
        Dim retVal As RS_CALSAVOCash.GetAccrualDateByFundGrpFeeNDateResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetAccrualDateByFundGrpFeeNDate(inValue)
        Return retVal.GetAccrualDateByFundGrpFeeNDateResult
    End Function

    ''' <summary>
    ''' Message-level member for the temporary accrual lookup.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetTempAccrualDateByFundGrpFeeNDate(ByVal request As RS_CALSAVOCash.GetTempAccrualDateByFundGrpFeeNDateRequest) As RS_CALSAVOCash.GetTempAccrualDateByFundGrpFeeNDateResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetTempAccrualDateByFundGrpFeeNDate
        Return MyBase.Channel.GetTempAccrualDateByFundGrpFeeNDate(request)
    End Function

    ''' <summary>
    ''' Same arguments as GetAccrualDateByFundGrpFeeNDate, but the result is a
    ''' LorvoVexFeeAccrualTempTrn table, not a LorvoVexFeeAccrualTrnHst table.
    ''' </summary>
    Public Function GetTempAccrualDateByFundGrpFeeNDate(ByVal v_sFundGrpCode As String, ByVal v_sFeeType As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As RS_CALSAVOCash.dsCALSAVOAccounting.LorvoVexFeeAccrualTempTrnDataTable
        ' The fields are filled in exactly the order and manner of
        ' GetAccrualDateByFundGrpFeeNDate, so any change to one request layout usually needs
        ' matching in the other.
        Dim inValue As RS_CALSAVOCash.GetTempAccrualDateByFundGrpFeeNDateRequest = New RS_CALSAVOCash.GetTempAccrualDateByFundGrpFeeNDateRequest()
        inValue.v_sFundGrpCode = v_sFundGrpCode
        inValue.v_sFeeType = v_sFeeType
        inValue.v_dtStartDate = v_dtStartDate
        inValue.v_dtEndDate = v_dtEndDate
        Dim retVal As RS_CALSAVOCash.GetTempAccrualDateByFundGrpFeeNDateResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetTempAccrualDateByFundGrpFeeNDate(inValue)
        Return retVal.GetTempAccrualDateByFundGrpFeeNDateResult
    End Function

    ''' <summary>
    ''' Message-level member for the GL asset financial group lookup.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetGLAssetFinGrpData(ByVal request As RS_CALSAVOCash.GetGLAssetFinGrpDataRequest) As RS_CALSAVOCash.GetGLAssetFinGrpDataResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetGLAssetFinGrpData
        Return MyBase.Channel.GetGLAssetFinGrpData(request)
    End Function

    ''' <summary>
    ''' Three filters: GL code, asset account type and report group 3 ID. The result has the same
    ''' table type that UpdateGLAssetFinGrpCalsavo accepts.
    ''' </summary>
    Public Function GetGLAssetFinGrpData(ByVal v_sGLCode As String, ByVal v_sAssetAccType As String, ByVal v_sRptGrp3ID As String) As RS_CALSAVOCash.dsCALSAVOAccounting.BoAAAGLAssetFinGrpCalsavoDataTable
        Dim inValue As RS_CALSAVOCash.GetGLAssetFinGrpDataRequest = New RS_CALSAVOCash.GetGLAssetFinGrpDataRequest()
        inValue.v_sGLCode = v_sGLCode
        inValue.v_sAssetAccType = v_sAssetAccType
        inValue.v_sRptGrp3ID = v_sRptGrp3ID
        Dim retVal As RS_CALSAVOCash.GetGLAssetFinGrpDataResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetGLAssetFinGrpData(inValue)
        Return retVal.GetGLAssetFinGrpDataResult
    End Function

    ''' <summary>
    ''' Message-level member for the two-filter variant.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetGLAssetFinGrpByGLNRptGrp(ByVal request As RS_CALSAVOCash.GetGLAssetFinGrpByGLNRptGrpRequest) As RS_CALSAVOCash.GetGLAssetFinGrpByGLNRptGrpResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetGLAssetFinGrpByGLNRptGrp
        Return MyBase.Channel.GetGLAssetFinGrpByGLNRptGrp(request)
    End Function

    ''' <summary>
    ''' Same result type as GetGLAssetFinGrpData but without the asset account type filter; the
    ''' request has no field for it at all.
    ''' </summary>
    Public Function GetGLAssetFinGrpByGLNRptGrp(ByVal v_sGLCode As String, ByVal v_sRptGrp3ID As String) As RS_CALSAVOCash.dsCALSAVOAccounting.BoAAAGLAssetFinGrpCalsavoDataTable
        Dim inValue As RS_CALSAVOCash.GetGLAssetFinGrpByGLNRptGrpRequest = New RS_CALSAVOCash.GetGLAssetFinGrpByGLNRptGrpRequest()
        inValue.v_sGLCode = v_sGLCode
        inValue.v_sRptGrp3ID = v_sRptGrp3ID
        Dim retVal As RS_CALSAVOCash.GetGLAssetFinGrpByGLNRptGrpResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetGLAssetFinGrpByGLNRptGrp(inValue)
        Return retVal.GetGLAssetFinGrpByGLNRptGrpResult
    End Function

    ''' <summary>
    ''' Renamed member, bound by Implements to UpdateGLAssetFinGrpCalsavo.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function RS_CALSAVOCash_ISDFAccountingService_UpdateGLAssetFinGrpCalsavo(ByVal request As RS_CALSAVOCash.UpdateGLAssetFinGrpCalsavoRequest) As RS_CALSAVOCash.UpdateGLAssetFinGrpCalsavoResponse Implements RS_CALSAVOCash.ISDFAccountingService.UpdateGLAssetFinGrpCalsavo
        Return MyBase.Channel.UpdateGLAssetFinGrpCalsavo(request)
    End Function

    ''' <summary>
    ''' Sends the table and discards the response, like the other Sub updates.
    ''' </summary>
    Public Sub UpdateGLAssetFinGrpCalsavo(ByVal v_DT As RS_CALSAVOCash.dsCALSAVOAccounting.BoAAAGLAssetFinGrpCalsavoDataTable)
        Dim inValue As RS_CALSAVOCash.UpdateGLAssetFinGrpCalsavoRequest = New RS_CALSAVOCash.UpdateGLAssetFinGrpCalsavoRequest()
        inValue.v_DT = v_DT
        CType(Me, RS_CALSAVOCash.ISDFAccountingService).UpdateGLAssetFinGrpCalsavo(inValue)
    End Sub

    ''' <summary>
    ''' Message-level member for the end-of-month fee accrual lookup.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetEOMPMFeeAccrualByFundGrpNDate(ByVal request As RS_CALSAVOCash.GetEOMPMFeeAccrualByFundGrpNDateRequest) As RS_CALSAVOCash.GetEOMPMFeeAccrualByFundGrpNDateResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetEOMPMFeeAccrualByFundGrpNDate
        Return MyBase.Channel.GetEOMPMFeeAccrualByFundGrpNDate(request)
    End Function

    ''' <summary>
    ''' The parameter order is fund group, start date, end date, fund company ID. The same order is
    ''' used by GetWrapFeeAccrualByFundGrpNDate, which returns a different table.
    ''' </summary>
    Public Function GetEOMPMFeeAccrualByFundGrpNDate(ByVal v_sFundGrp As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCoID As String) As RS_CALSAVOCash.dsCALSAVOAccounting.pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable
        Dim inValue As RS_CALSAVOCash.GetEOMPMFeeAccrualByFundGrpNDateRequest = New RS_CALSAVOCash.GetEOMPMFeeAccrualByFundGrpNDateRequest()
        inValue.v_sFundGrp = v_sFundGrp
        inValue.v_dtStartDate = v_dtStartDate
        inValue.v_dtEndDate = v_dtEndDate
        inValue.v_sFundCoID = v_sFundCoID
        Dim retVal As RS_CALSAVOCash.GetEOMPMFeeAccrualByFundGrpNDateResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetEOMPMFeeAccrualByFundGrpNDate(inValue)
        Return retVal.GetEOMPMFeeAccrualByFundGrpNDateResult
    End Function

    ''' <summary>
    ''' Message-level member for creating the payment journal.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function CreatePMPmtJournal(ByVal request As RS_CALSAVOCash.CreatePMPmtJournalRequest) As RS_CALSAVOCash.CreatePMPmtJournalResponse Implements RS_CALSAVOCash.ISDFAccountingService.CreatePMPmtJournal
        Return MyBase.Channel.CreatePMPmtJournal(request)
    End Function

    ''' <summary>
    ''' Sends the LorvoVexFeeAccrualEOMTmpPmt table together with a payment date and returns the
    ''' service's Boolean CreatePMPmtJournalResult.
    ''' </summary>
    Public Function CreatePMPmtJournal(ByVal v_DT As RS_CALSAVOCash.dsCALSAVOAccounting.LorvoVexFeeAccrualEOMTmpPmtDataTable, ByVal v_dtPaymentDate As Date) As Boolean
        Dim inValue As RS_CALSAVOCash.CreatePMPmtJournalRequest = New RS_CALSAVOCash.CreatePMPmtJournalRequest()
        inValue.v_DT = v_DT
        inValue.v_dtPaymentDate = v_dtPaymentDate
        Dim retVal As RS_CALSAVOCash.CreatePMPmtJournalResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).CreatePMPmtJournal(inValue)
        Return retVal.CreatePMPmtJournalResult
    End Function

    ''' <summary>
    ''' Message-level member for the wrap fee accrual lookup.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetWrapFeeAccrualByFundGrpNDate(ByVal request As RS_CALSAVOCash.GetWrapFeeAccrualByFundGrpNDateRequest) As RS_CALSAVOCash.GetWrapFeeAccrualByFundGrpNDateResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetWrapFeeAccrualByFundGrpNDate
        Return MyBase.Channel.GetWrapFeeAccrualByFundGrpNDate(request)
    End Function

    ''' <summary>
    ''' Same arguments as GetEOMPMFeeAccrualByFundGrpNDate, but the result is the
    ''' pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDate table.
    ''' </summary>
    Public Function GetWrapFeeAccrualByFundGrpNDate(ByVal v_sFundGrp As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCoID As String) As RS_CALSAVOCash.dsCALSAVOAccounting.pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable
        Dim inValue As RS_CALSAVOCash.GetWrapFeeAccrualByFundGrpNDateRequest = New RS_CALSAVOCash.GetWrapFeeAccrualByFundGrpNDateRequest()
        inValue.v_sFundGrp = v_sFundGrp
        inValue.v_dtStartDate = v_dtStartDate
        inValue.v_dtEndDate = v_dtEndDate
        inValue.v_sFundCoID = v_sFundCoID
        Dim retVal As RS_CALSAVOCash.GetWrapFeeAccrualByFundGrpNDateResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).GetWrapFeeAccrualByFundGrpNDate(inValue)
        Return retVal.GetWrapFeeAccrualByFundGrpNDateResult
    End Function

    ''' <summary>
    ''' Message-level member whose request and response both carry r_DTFS, which is what makes the
    ''' ByRef round trip below possible.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function CreateWrapFeePmtJournal(ByVal request As RS_CALSAVOCash.CreateWrapFeePmtJournalRequest) As RS_CALSAVOCash.CreateWrapFeePmtJournalResponse Implements RS_CALSAVOCash.ISDFAccountingService.CreateWrapFeePmtJournal
        Return MyBase.Channel.CreateWrapFeePmtJournal(request)
    End Function

    ''' <summary>
    ''' r_DTFS is ByRef: the caller's table is sent in the request, and after the call the caller's
    ''' variable is replaced with the table from the response.
    ''' </summary>
    Public Function CreateWrapFeePmtJournal(ByVal v_DT As RS_CALSAVOCash.dsCALSAVOAccounting.LorvoVexWrapFeeAccrualTmpPmtDataTable, ByVal v_dtPaymentDate As Date, ByRef r_DTFS As RS_CALSAVOCash.dsCALSAVOAccounting.spWrapAccountForceSellingDataTable) As Boolean
        Dim inValue As RS_CALSAVOCash.CreateWrapFeePmtJournalRequest = New RS_CALSAVOCash.CreateWrapFeePmtJournalRequest()
        inValue.v_DT = v_DT
        inValue.v_dtPaymentDate = v_dtPaymentDate
        inValue.r_DTFS = r_DTFS
        Dim retVal As RS_CALSAVOCash.CreateWrapFeePmtJournalResponse = CType(Me, RS_CALSAVOCash.ISDFAccountingService).CreateWrapFeePmtJournal(inValue)
        ' This assignment runs only if the call returns. If the channel throws, the caller's
        ' r_DTFS keeps the reference it had before the call.
        r_DTFS = retVal.r_DTFS
        Return retVal.CreateWrapFeePmtJournalResult
    End Function

    ''' <summary>
    ''' Calls the channel directly with no request or response wrapper, so it has no plain-argument
    ''' overload and, unlike the message-level members above, is not hidden with EditorBrowsable.
    ''' </summary>
    Public Function AutoWrapFeeBalSetOff() As Boolean Implements RS_CALSAVOCash.ISDFAccountingService.AutoWrapFeeBalSetOff
        Return MyBase.Channel.AutoWrapFeeBalSetOff
    End Function

    ''' <summary>
    ''' Only this message-level form exists, so callers must build an UpdateBankAccNoRequest
    ''' themselves. With no access modifier it is Public, the Visual Basic default for class
    ''' members.
    ''' </summary>
    Function UpdateBankAccNo(ByVal request As RS_CALSAVOCash.UpdateBankAccNoRequest) As RS_CALSAVOCash.UpdateBankAccNoResponse Implements RS_CALSAVOCash.ISDFAccountingService.UpdateBankAccNo
        Return MyBase.Channel.UpdateBankAccNo(request)
    End Function

    ''' <summary>
    ''' Message-level only: callers build GetaaDORDAVIOBankAccCALSAVORequest themselves and read the
    ''' result from the response object.
    ''' </summary>
    Function GetaaDORDAVIOBankAccCALSAVO(ByVal request As RS_CALSAVOCash.GetaaDORDAVIOBankAccCALSAVORequest) As RS_CALSAVOCash.GetaaDORDAVIOBankAccCALSAVOResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetaaDORDAVIOBankAccCALSAVO
        Return MyBase.Channel.GetaaDORDAVIOBankAccCALSAVO(request)
    End Function

    ''' <summary>
    ''' Message-level only: callers build GetBankAccByPKRequest and unwrap GetBankAccByPKResponse
    ''' themselves.
    ''' </summary>
    Function GetBankAccByPK(ByVal request As RS_CALSAVOCash.GetBankAccByPKRequest) As RS_CALSAVOCash.GetBankAccByPKResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetBankAccByPK
        Return MyBase.Channel.GetBankAccByPK(request)
    End Function

    ''' <summary>
    ''' Message-level only, like the three members above; the request goes to the channel as given
    ''' and the response comes back unchanged.
    ''' </summary>
    Function GetDataByBankAccNo(ByVal request As RS_CALSAVOCash.GetDataByBankAccNoRequest) As RS_CALSAVOCash.GetDataByBankAccNoResponse Implements RS_CALSAVOCash.ISDFAccountingService.GetDataByBankAccNo
        Return MyBase.Channel.GetDataByBankAccNo(request)
    End Function
End Class
End Namespace
