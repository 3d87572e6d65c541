' Wraps a WCF client proxy for an accounting service contract. Each remote operation appears
' twice: once as a member that implements the interface by handing a request message object
' straight to the base class channel, and once as a plain overload that copies its arguments into
' a new request, calls back through the interface, and returns the response's result field.
' Control therefore runs from wrapper to interface cast to channel to service and back. The only
' shared state is the channel held by ClientBase, built from the constructor's endpoint settings
' and opened on first use. No method catches exceptions, so communication errors and service
' faults reach the caller unchanged.
Option Strict On
Option Explicit On


Namespace RS_CALSAVOBond
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class CALSAVOAccountingServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CALSAVOBond.ISDFAccountingService)
        Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService
        
        ''' <summary>
        ''' Uses the configuration endpoint whose contract matches the service interface. ClientBase
        ''' throws if configuration holds no such endpoint or more than one, so this overload only
        ''' fits setups with a single endpoint for the contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the endpoint element by its configured name, which lets several endpoints for
        ''' the same contract sit side by side in configuration. A name the configuration does not
        ''' contain is rejected by the base class.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the same named endpoint, but the string replaces the configured address while
        ''' binding and behaviors still come from configuration. The string must parse as an
        ''' absolute URI, or building the address fails.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string overload but accepts a ready EndpointAddress, which can also carry
        ''' identity and headers alongside the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration entirely, because binding and address are both supplied in code
        ''' and no endpoint element is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the contract operation by passing the message object unchanged to the
        ''' channel. The attribute marks it as an advanced member so editors can hide it in favour
        ''' of the argument-based overload below. Every member with this attribute follows the same
        ''' one-line pattern.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLChart(ByVal request As PelnoVik.RS_CALSAVOBond.GetGLChartRequest) As PelnoVik.RS_CALSAVOBond.GetGLChartResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetGLChart
            ' The base class opens the channel on first use if it is not already open. Calling
            ' after the client has been closed or has faulted makes the base class throw instead
            ' of sending.
            Return MyBase.Channel.GetGLChart(request)
        End Function
        
        ''' <summary>
        ''' Fetches the chart with no filter. The request message has no fields set, but it must
        ''' still be built because the contract operation takes a request message.
        ''' </summary>
        Public Function GetGLChart() As dsCALSAVOAccounting.BoAAAGLChartCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetGLChartRequest = New PelnoVik.RS_CALSAVOBond.GetGLChartRequest()
            ' Calls through the interface rather than the member above by name, so the call lands
            ' on whichever member the Implements clause binds, whatever its name in this class.
            ' Every wrapper below uses this same cast.
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetGLChartResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetGLChart(inValue)
            Return retVal.GetGLChartResult
        End Function
        
        ''' <summary>
        ''' This implementing member has a prefixed name, unlike GetGLChart above. Inside the class
        ''' it is reachable only by that name, while code holding the interface still calls it
        ''' GetGLChartByGLMapCode. Each prefixed member in this class pairs with a wrapper that
        ''' takes exactly one argument, and each one-argument wrapper pairs with a prefixed member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOBond_ISDFAccountingService_GetGLChartByGLMapCode(ByVal request As PelnoVik.RS_CALSAVOBond.GetGLChartByGLMapCodeRequest) As PelnoVik.RS_CALSAVOBond.GetGLChartByGLMapCodeResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetGLChartByGLMapCode
            Return MyBase.Channel.GetGLChartByGLMapCode(request)
        End Function
        
        ''' <summary>
        ''' Sends the map code as the only request field. No check happens here, so Nothing or an
        ''' empty string is sent as given, and any filtering is done by the service.
        ''' </summary>
        Public Function GetGLChartByGLMapCode(ByVal v_sGLMapCode As String) As dsCALSAVOAccounting.BoAAAGLChartCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetGLChartByGLMapCodeRequest = New PelnoVik.RS_CALSAVOBond.GetGLChartByGLMapCodeRequest()
            inValue.v_sGLMapCode = v_sGLMapCode
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetGLChartByGLMapCodeResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetGLChartByGLMapCode(inValue)
            Return retVal.GetGLChartByGLMapCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpDateGLChart(ByVal request As PelnoVik.RS_CALSAVOBond.UpDateGLChartRequest) As PelnoVik.RS_CALSAVOBond.UpDateGLChartResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.UpDateGLChart
            Return MyBase.Channel.UpDateGLChart(request)
        End Function
        
        ''' <summary>
        ''' Copies the eleven arguments one by one into the request. Several neighbouring parameters
        ''' share a type (the three report group strings, and the three Short flags), so callers
        ''' that swap two of them still compile but send a different update. v_sValGL is a Boolean
        ''' despite its prefix, and the Short flags are forwarded without any range check.
        ''' </summary>
        Public Function UpDateGLChart(ByVal v_sqGLCode As String, ByVal v_sMapGL As String, ByVal v_sDescription As String, ByVal v_sValGL As Boolean, ByVal v_sTBType As String, ByVal v_sqRptGrpID As String, ByVal v_sqRptGrp1ID As String, ByVal v_sqRptGrp2ID As String, ByVal v_CashFlag As Short, ByVal v_BlockFlag As Short, ByVal v_ExpFlag As Short) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOBond.UpDateGLChartRequest = New PelnoVik.RS_CALSAVOBond.UpDateGLChartRequest()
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
            Dim retVal As PelnoVik.RS_CALSAVOBond.UpDateGLChartResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).UpDateGLChart(inValue)
            ' The Boolean is the service's own result. A False return is not turned into an
            ' exception here, so callers must test it to learn whether the update took effect.
            Return retVal.UpDateGLChartResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLChartForMJ(ByVal request As PelnoVik.RS_CALSAVOBond.GetGLChartForMJRequest) As PelnoVik.RS_CALSAVOBond.GetGLChartForMJResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetGLChartForMJ
            Return MyBase.Channel.GetGLChartForMJ(request)
        End Function
        
        ''' <summary>
        ''' Sends fund code and currency together. The returned table type differs from the plain
        ''' chart calls above, so rows from the two results cannot be mixed without conversion.
        ''' </summary>
        Public Function GetGLChartForMJ(ByVal v_strFundCode As String, ByVal v_strCurrency As String) As dsCALSAVOAccounting.pBoAAAGLChartCalsavoSelectForMJDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetGLChartForMJRequest = New PelnoVik.RS_CALSAVOBond.GetGLChartForMJRequest()
            inValue.v_strFundCode = v_strFundCode
            inValue.v_strCurrency = v_strCurrency
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetGLChartForMJResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetGLChartForMJ(inValue)
            Return retVal.GetGLChartForMJResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLChartForMJ_Search(ByVal request As PelnoVik.RS_CALSAVOBond.GetGLChartForMJ_SearchRequest) As PelnoVik.RS_CALSAVOBond.GetGLChartForMJ_SearchResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetGLChartForMJ_Search
            Return MyBase.Channel.GetGLChartForMJ_Search(request)
        End Function
        
        ''' <summary>
        ''' Takes the same two filters as GetGLChartForMJ plus a search key and returns the same
        ''' table type. A caller can therefore switch between the full list and the keyed search
        ''' without changing how it binds the result.
        ''' </summary>
        Public Function GetGLChartForMJ_Search(ByVal v_strFundCode As String, ByVal v_strCurrency As String, ByVal v_strKey As String) As dsCALSAVOAccounting.pBoAAAGLChartCalsavoSelectForMJDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetGLChartForMJ_SearchRequest = New PelnoVik.RS_CALSAVOBond.GetGLChartForMJ_SearchRequest()
            inValue.v_strFundCode = v_strFundCode
            inValue.v_strCurrency = v_strCurrency
            inValue.v_strKey = v_strKey
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetGLChartForMJ_SearchResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetGLChartForMJ_Search(inValue)
            Return retVal.GetGLChartForMJ_SearchResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOBond_ISDFAccountingService_GetGLMapLibCode(ByVal request As PelnoVik.RS_CALSAVOBond.GetGLMapLibCodeRequest) As PelnoVik.RS_CALSAVOBond.GetGLMapLibCodeResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetGLMapLibCode
            Return MyBase.Channel.GetGLMapLibCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the map library table for one map code. GetDataByPrefix below returns the same
        ''' table type, so either result can feed the same consumer.
        ''' </summary>
        Public Function GetGLMapLibCode(ByVal GLMapCode As String) As dsCALSAVOAccounting.BoAAAGLMapLibraryCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetGLMapLibCodeRequest = New PelnoVik.RS_CALSAVOBond.GetGLMapLibCodeRequest()
            inValue.GLMapCode = GLMapCode
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetGLMapLibCodeResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetGLMapLibCode(inValue)
            Return retVal.GetGLMapLibCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOBond_ISDFAccountingService_GetDataByPrefix(ByVal request As PelnoVik.RS_CALSAVOBond.GetDataByPrefixRequest) As PelnoVik.RS_CALSAVOBond.GetDataByPrefixResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetDataByPrefix
            Return MyBase.Channel.GetDataByPrefix(request)
        End Function
        
        ''' <summary>
        ''' Sends only the prefix text. How the prefix is matched is not decided in this client; it
        ''' is forwarded unchanged.
        ''' </summary>
        Public Function GetDataByPrefix(ByVal prefix As String) As dsCALSAVOAccounting.BoAAAGLMapLibraryCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetDataByPrefixRequest = New PelnoVik.RS_CALSAVOBond.GetDataByPrefixRequest()
            inValue.prefix = prefix
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetDataByPrefixResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetDataByPrefix(inValue)
            Return retVal.GetDataByPrefixResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPaymentMode(ByVal request As PelnoVik.RS_CALSAVOBond.GetPaymentModeRequest) As PelnoVik.RS_CALSAVOBond.GetPaymentModeResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetPaymentMode
            Return MyBase.Channel.GetPaymentMode(request)
        End Function
        
        ''' <summary>
        ''' This is a no-argument reference list. The empty request object is still created, because
        ''' the interface operation expects a message.
        ''' </summary>
        Public Function GetPaymentMode() As dsCALSAVOAccounting.aaDORDAVIOPaymentModeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetPaymentModeRequest = New PelnoVik.RS_CALSAVOBond.GetPaymentModeRequest()
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetPaymentModeResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetPaymentMode(inValue)
            Return retVal.GetPaymentModeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPaymentModeLookUp(ByVal request As PelnoVik.RS_CALSAVOBond.GetPaymentModeLookUpRequest) As PelnoVik.RS_CALSAVOBond.GetPaymentModeLookUpResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetPaymentModeLookUp
            Return MyBase.Channel.GetPaymentModeLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_sTop is a string, not a number, and is forwarded unchanged. This client neither parses
        ''' nor limits it.
        ''' </summary>
        Public Function GetPaymentModeLookUp(ByVal v_sPayMode As String, ByVal v_sTop As String) As dsCALSAVOAccounting.paaDORDAVIOPaymentModeCalsavoLookUpDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetPaymentModeLookUpRequest = New PelnoVik.RS_CALSAVOBond.GetPaymentModeLookUpRequest()
            inValue.v_sPayMode = v_sPayMode
            inValue.v_sTop = v_sTop
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetPaymentModeLookUpResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetPaymentModeLookUp(inValue)
            Return retVal.GetPaymentModeLookUpResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFinancialInstitution(ByVal request As PelnoVik.RS_CALSAVOBond.GetFinancialInstitutionRequest) As PelnoVik.RS_CALSAVOBond.GetFinancialInstitutionResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetFinancialInstitution
            Return MyBase.Channel.GetFinancialInstitution(request)
        End Function
        
        ''' <summary>
        ''' This is another no-argument reference list built the same way as GetPaymentMode.
        ''' GetSettlementCode and GetAssetClass below follow the identical pattern and differ only
        ''' in the table type they return.
        ''' </summary>
        Public Function GetFinancialInstitution() As dsCALSAVOAccounting.aaDORDAVIOFinancialInstCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetFinancialInstitutionRequest = New PelnoVik.RS_CALSAVOBond.GetFinancialInstitutionRequest()
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetFinancialInstitutionResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetFinancialInstitution(inValue)
            Return retVal.GetFinancialInstitutionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettlementCode(ByVal request As PelnoVik.RS_CALSAVOBond.GetSettlementCodeRequest) As PelnoVik.RS_CALSAVOBond.GetSettlementCodeResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetSettlementCode
            Return MyBase.Channel.GetSettlementCode(request)
        End Function
        
        Public Function GetSettlementCode() As dsCALSAVOAccounting.aaDORDAVIOSettlementCodeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetSettlementCodeRequest = New PelnoVik.RS_CALSAVOBond.GetSettlementCodeRequest()
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetSettlementCodeResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetSettlementCode(inValue)
            Return retVal.GetSettlementCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAssetClass(ByVal request As PelnoVik.RS_CALSAVOBond.GetAssetClassRequest) As PelnoVik.RS_CALSAVOBond.GetAssetClassResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetAssetClass
            Return MyBase.Channel.GetAssetClass(request)
        End Function
        
        Public Function GetAssetClass() As dsCALSAVOAccounting.aaDORDAVIOAssetClassCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetAssetClassRequest = New PelnoVik.RS_CALSAVOBond.GetAssetClassRequest()
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetAssetClassResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetAssetClass(inValue)
            Return retVal.GetAssetClassResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBankAccByPaymentEntity(ByVal request As PelnoVik.RS_CALSAVOBond.GetBankAccByPaymentEntityRequest) As PelnoVik.RS_CALSAVOBond.GetBankAccByPaymentEntityResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetBankAccByPaymentEntity
            Return MyBase.Channel.GetBankAccByPaymentEntity(request)
        End Function
        
        ''' <summary>
        ''' Sends the location and the "for" entity as two separate fields. Both are String, so
        ''' swapping them at the call site compiles but changes the query.
        ''' </summary>
        Public Function GetBankAccByPaymentEntity(ByVal v_sPaymentEntityLoc As String, ByVal v_sPaymentEntityFor As String) As dsCALSAVOAccounting.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetBankAccByPaymentEntityRequest = New PelnoVik.RS_CALSAVOBond.GetBankAccByPaymentEntityRequest()
            inValue.v_sPaymentEntityLoc = v_sPaymentEntityLoc
            inValue.v_sPaymentEntityFor = v_sPaymentEntityFor
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetBankAccByPaymentEntityResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetBankAccByPaymentEntity(inValue)
            Return retVal.GetBankAccByPaymentEntityResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBankAccLookupByPaymentEntity(ByVal request As PelnoVik.RS_CALSAVOBond.GetBankAccLookupByPaymentEntityRequest) As PelnoVik.RS_CALSAVOBond.GetBankAccLookupByPaymentEntityResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetBankAccLookupByPaymentEntity
            Return MyBase.Channel.GetBankAccLookupByPaymentEntity(request)
        End Function
        
        ''' <summary>
        ''' Takes four string parameters. v_sSelectTop is forwarded unparsed, like v_sTop above. The
        ''' entity parameter here is v_sPaymentEntity, not v_sPaymentEntityLoc as in the previous
        ''' call, so values are not always interchangeable between the two lookups.
        ''' </summary>
        Public Function GetBankAccLookupByPaymentEntity(ByVal v_sBankAccCode As String, ByVal v_sPaymentEntity As String, ByVal v_sPaymentEntityFor As String, ByVal v_sSelectTop As String) As dsCALSAVOAccounting.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetBankAccLookupByPaymentEntityRequest = New PelnoVik.RS_CALSAVOBond.GetBankAccLookupByPaymentEntityRequest()
            inValue.v_sBankAccCode = v_sBankAccCode
            inValue.v_sPaymentEntity = v_sPaymentEntity
            inValue.v_sPaymentEntityFor = v_sPaymentEntityFor
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetBankAccLookupByPaymentEntityResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetBankAccLookupByPaymentEntity(inValue)
            Return retVal.GetBankAccLookupByPaymentEntityResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBankAccountDetails(ByVal request As PelnoVik.RS_CALSAVOBond.GetBankAccountDetailsRequest) As PelnoVik.RS_CALSAVOBond.GetBankAccountDetailsResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetBankAccountDetails
            Return MyBase.Channel.GetBankAccountDetails(request)
        End Function
        
        ''' <summary>
        ''' Filters by payment entity and settlement currency. It returns the plain bank account
        ''' table, a different type from the Sql table used by GetDataByBankAcc and UpdateBankAcc.
        ''' </summary>
        Public Function GetBankAccountDetails(ByVal v_sPaymentEntity As String, ByVal v_sSettCurr As String) As dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetBankAccountDetailsRequest = New PelnoVik.RS_CALSAVOBond.GetBankAccountDetailsRequest()
            inValue.v_sPaymentEntity = v_sPaymentEntity
            inValue.v_sSettCurr = v_sSettCurr
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetBankAccountDetailsResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetBankAccountDetails(inValue)
            Return retVal.GetBankAccountDetailsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOBond_ISDFAccountingService_GetDataByBankAcc(ByVal request As PelnoVik.RS_CALSAVOBond.GetDataByBankAccRequest) As PelnoVik.RS_CALSAVOBond.GetDataByBankAccResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetDataByBankAcc
            Return MyBase.Channel.GetDataByBankAcc(request)
        End Function
        
        ''' <summary>
        ''' Returns the Sql table type that UpdateBankAcc accepts. A caller can therefore fetch rows
        ''' here, edit them, and send the same table back.
        ''' </summary>
        Public Function GetDataByBankAcc(ByVal BankAcc As String) As dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoSqlDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetDataByBankAccRequest = New PelnoVik.RS_CALSAVOBond.GetDataByBankAccRequest()
            inValue.BankAcc = BankAcc
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetDataByBankAccResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetDataByBankAcc(inValue)
            Return retVal.GetDataByBankAccResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOBond_ISDFAccountingService_UpdateBankAcc(ByVal request As PelnoVik.RS_CALSAVOBond.UpdateBankAccRequest) As PelnoVik.RS_CALSAVOBond.UpdateBankAccResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.UpdateBankAcc
            Return MyBase.Channel.UpdateBankAcc(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole table in one request message, so its size is bounded by the binding's
        ''' message limits rather than by anything here. Success is signalled only by the absence of
        ''' an exception, because no result is read.
        ''' </summary>
        Public Sub UpdateBankAcc(ByVal v_DT As dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoSqlDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOBond.UpdateBankAccRequest = New PelnoVik.RS_CALSAVOBond.UpdateBankAccRequest()
            inValue.v_DT = v_DT
            ' The response object returned by the interface call is discarded.
            CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).UpdateBankAcc(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOBond_ISDFAccountingService_GetFeeAccrualListByFund(ByVal request As PelnoVik.RS_CALSAVOBond.GetFeeAccrualListByFundRequest) As PelnoVik.RS_CALSAVOBond.GetFeeAccrualListByFundResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetFeeAccrualListByFund
            Return MyBase.Channel.GetFeeAccrualListByFund(request)
        End Function
        
        ''' <summary>
        ''' Returns the fee accrual table for one fund. UpdateFeeAccrualList,
        ''' GetFeeAccrualDetByFundNFeeType and GetFeeAccrualDetByFundNFeeTypeNBAseNCurr all use this
        ''' same table type, so any of these results can be edited and written back.
        ''' </summary>
        Public Function GetFeeAccrualListByFund(ByVal v_sFundCode As String) As dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetFeeAccrualListByFundRequest = New PelnoVik.RS_CALSAVOBond.GetFeeAccrualListByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetFeeAccrualListByFundResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetFeeAccrualListByFund(inValue)
            Return retVal.GetFeeAccrualListByFundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOBond_ISDFAccountingService_UpdateFeeAccrualList(ByVal request As PelnoVik.RS_CALSAVOBond.UpdateFeeAccrualListRequest) As PelnoVik.RS_CALSAVOBond.UpdateFeeAccrualListResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.UpdateFeeAccrualList
            Return MyBase.Channel.UpdateFeeAccrualList(request)
        End Function
        
        ''' <summary>
        ''' Writes the table back in a single request and returns nothing. Failures surface only as
        ''' exceptions from the channel.
        ''' </summary>
        Public Sub UpdateFeeAccrualList(ByVal v_DT As dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOBond.UpdateFeeAccrualListRequest = New PelnoVik.RS_CALSAVOBond.UpdateFeeAccrualListRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).UpdateFeeAccrualList(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddToFeeAccrualTable(ByVal request As PelnoVik.RS_CALSAVOBond.AddToFeeAccrualTableRequest) As PelnoVik.RS_CALSAVOBond.AddToFeeAccrualTableResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.AddToFeeAccrualTable
            Return MyBase.Channel.AddToFeeAccrualTable(request)
        End Function
        
        ''' <summary>
        ''' Sends an original fund code and a target fund code. Both are strings, so reversing them
        ''' compiles but sends a different request, and no result comes back to confirm what was
        ''' added.
        ''' </summary>
        Public Sub AddToFeeAccrualTable(ByVal v_sOriFundCode As String, ByVal v_sFundCode As String)
            Dim inValue As PelnoVik.RS_CALSAVOBond.AddToFeeAccrualTableRequest = New PelnoVik.RS_CALSAVOBond.AddToFeeAccrualTableRequest()
            inValue.v_sOriFundCode = v_sOriFundCode
            inValue.v_sFundCode = v_sFundCode
            CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).AddToFeeAccrualTable(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFeeAccrualDetByFundNFeeType(ByVal request As PelnoVik.RS_CALSAVOBond.GetFeeAccrualDetByFundNFeeTypeRequest) As PelnoVik.RS_CALSAVOBond.GetFeeAccrualDetByFundNFeeTypeResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetFeeAccrualDetByFundNFeeType
            Return MyBase.Channel.GetFeeAccrualDetByFundNFeeType(request)
        End Function
        
        ''' <summary>
        ''' Narrows the fee accrual rows by fee type as well as fund. The result type matches
        ''' GetFeeAccrualListByFund.
        ''' </summary>
        Public Function GetFeeAccrualDetByFundNFeeType(ByVal v_sFundCode As String, ByVal v_sFeeType As String) As dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetFeeAccrualDetByFundNFeeTypeRequest = New PelnoVik.RS_CALSAVOBond.GetFeeAccrualDetByFundNFeeTypeRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sFeeType = v_sFeeType
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetFeeAccrualDetByFundNFeeTypeResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetFeeAccrualDetByFundNFeeType(inValue)
            Return retVal.GetFeeAccrualDetByFundNFeeTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(ByVal request As PelnoVik.RS_CALSAVOBond.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest) As PelnoVik.RS_CALSAVOBond.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetFeeAccrualDetByFundNFeeTypeNBAseNCurr
            Return MyBase.Channel.GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(request)
        End Function
        
        ''' <summary>
        ''' Adds base and currency filters to the previous call. The four string parameters must be
        ''' given in exactly this order (fund, fee type, base, currency), because the compiler
        ''' cannot catch a swap.
        ''' </summary>
        Public Function GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(ByVal v_sFundCode As String, ByVal v_sFeeType As String, ByVal v_sBase As String, ByVal v_sCurr As String) As dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest = New PelnoVik.RS_CALSAVOBond.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sFeeType = v_sFeeType
            inValue.v_sBase = v_sBase
            inValue.v_sCurr = v_sCurr
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(inValue)
            Return retVal.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAccrualDateByFundGrpFeeNDate(ByVal request As PelnoVik.RS_CALSAVOBond.GetAccrualDateByFundGrpFeeNDateRequest) As PelnoVik.RS_CALSAVOBond.GetAccrualDateByFundGrpFeeNDateResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetAccrualDateByFundGrpFeeNDate
            Return MyBase.Channel.GetAccrualDateByFundGrpFeeNDate(request)
        End Function
        
        ''' <summary>
        ''' Copies the start and end dates unchanged. Nothing here checks that the start precedes
        ''' the end or strips the time of day, so a value that carries a time is sent with that
        ''' time.
        ''' </summary>
        Public Function GetAccrualDateByFundGrpFeeNDate(ByVal v_sFundGrpCode As String, ByVal v_sFeeType As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As dsCALSAVOAccounting.LorvoVexFeeAccrualTrnHstDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetAccrualDateByFundGrpFeeNDateRequest = New PelnoVik.RS_CALSAVOBond.GetAccrualDateByFundGrpFeeNDateRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_sFeeType = v_sFeeType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetAccrualDateByFundGrpFeeNDateResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetAccrualDateByFundGrpFeeNDate(inValue)
            Return retVal.GetAccrualDateByFundGrpFeeNDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTempAccrualDateByFundGrpFeeNDate(ByVal request As PelnoVik.RS_CALSAVOBond.GetTempAccrualDateByFundGrpFeeNDateRequest) As PelnoVik.RS_CALSAVOBond.GetTempAccrualDateByFundGrpFeeNDateResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetTempAccrualDateByFundGrpFeeNDate
            Return MyBase.Channel.GetTempAccrualDateByFundGrpFeeNDate(request)
        End Function
        
        ''' <summary>
        ''' Takes the same parameters as GetAccrualDateByFundGrpFeeNDate but returns the temp
        ''' transaction table instead of the history table. The two table types are distinct and
        ''' cannot be assigned to each other.
        ''' </summary>
        Public Function GetTempAccrualDateByFundGrpFeeNDate(ByVal v_sFundGrpCode As String, ByVal v_sFeeType As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As dsCALSAVOAccounting.LorvoVexFeeAccrualTempTrnDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetTempAccrualDateByFundGrpFeeNDateRequest = New PelnoVik.RS_CALSAVOBond.GetTempAccrualDateByFundGrpFeeNDateRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_sFeeType = v_sFeeType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetTempAccrualDateByFundGrpFeeNDateResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetTempAccrualDateByFundGrpFeeNDate(inValue)
            Return retVal.GetTempAccrualDateByFundGrpFeeNDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLAssetFinGrpData(ByVal request As PelnoVik.RS_CALSAVOBond.GetGLAssetFinGrpDataRequest) As PelnoVik.RS_CALSAVOBond.GetGLAssetFinGrpDataResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetGLAssetFinGrpData
            Return MyBase.Channel.GetGLAssetFinGrpData(request)
        End Function
        
        ''' <summary>
        ''' Filters by three values. GetGLAssetFinGrpByGLNRptGrp below drops the asset account type,
        ''' and both return the table type that UpdateGLAssetFinGrpCalsavo accepts.
        ''' </summary>
        Public Function GetGLAssetFinGrpData(ByVal v_sGLCode As String, ByVal v_sAssetAccType As String, ByVal v_sRptGrp3ID As String) As dsCALSAVOAccounting.BoAAAGLAssetFinGrpCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetGLAssetFinGrpDataRequest = New PelnoVik.RS_CALSAVOBond.GetGLAssetFinGrpDataRequest()
            inValue.v_sGLCode = v_sGLCode
            inValue.v_sAssetAccType = v_sAssetAccType
            inValue.v_sRptGrp3ID = v_sRptGrp3ID
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetGLAssetFinGrpDataResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetGLAssetFinGrpData(inValue)
            Return retVal.GetGLAssetFinGrpDataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLAssetFinGrpByGLNRptGrp(ByVal request As PelnoVik.RS_CALSAVOBond.GetGLAssetFinGrpByGLNRptGrpRequest) As PelnoVik.RS_CALSAVOBond.GetGLAssetFinGrpByGLNRptGrpResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetGLAssetFinGrpByGLNRptGrp
            Return MyBase.Channel.GetGLAssetFinGrpByGLNRptGrp(request)
        End Function
        
        ''' <summary>
        ''' Takes only the GL code and report group 3 ID, so it can return rows for every asset
        ''' account type under that pair.
        ''' </summary>
        Public Function GetGLAssetFinGrpByGLNRptGrp(ByVal v_sGLCode As String, ByVal v_sRptGrp3ID As String) As dsCALSAVOAccounting.BoAAAGLAssetFinGrpCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetGLAssetFinGrpByGLNRptGrpRequest = New PelnoVik.RS_CALSAVOBond.GetGLAssetFinGrpByGLNRptGrpRequest()
            inValue.v_sGLCode = v_sGLCode
            inValue.v_sRptGrp3ID = v_sRptGrp3ID
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetGLAssetFinGrpByGLNRptGrpResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetGLAssetFinGrpByGLNRptGrp(inValue)
            Return retVal.GetGLAssetFinGrpByGLNRptGrpResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOBond_ISDFAccountingService_UpdateGLAssetFinGrpCalsavo(ByVal request As PelnoVik.RS_CALSAVOBond.UpdateGLAssetFinGrpCalsavoRequest) As PelnoVik.RS_CALSAVOBond.UpdateGLAssetFinGrpCalsavoResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.UpdateGLAssetFinGrpCalsavo
            Return MyBase.Channel.UpdateGLAssetFinGrpCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Writes the table back in one request. Like the other update subs, it discards the
        ''' response and reports failure only through exceptions.
        ''' </summary>
        Public Sub UpdateGLAssetFinGrpCalsavo(ByVal v_DT As dsCALSAVOAccounting.BoAAAGLAssetFinGrpCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOBond.UpdateGLAssetFinGrpCalsavoRequest = New PelnoVik.RS_CALSAVOBond.UpdateGLAssetFinGrpCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).UpdateGLAssetFinGrpCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetEOMPMFeeAccrualByFundGrpNDate(ByVal request As PelnoVik.RS_CALSAVOBond.GetEOMPMFeeAccrualByFundGrpNDateRequest) As PelnoVik.RS_CALSAVOBond.GetEOMPMFeeAccrualByFundGrpNDateResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetEOMPMFeeAccrualByFundGrpNDate
            Return MyBase.Channel.GetEOMPMFeeAccrualByFundGrpNDate(request)
        End Function
        
        ''' <summary>
        ''' The parameter order is fund group, start date, end date, then fund company ID last. This
        ''' differs from the accrual-date calls above, where all strings come before the dates.
        ''' </summary>
        Public Function GetEOMPMFeeAccrualByFundGrpNDate(ByVal v_sFundGrp As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCoID As String) As dsCALSAVOAccounting.pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetEOMPMFeeAccrualByFundGrpNDateRequest = New PelnoVik.RS_CALSAVOBond.GetEOMPMFeeAccrualByFundGrpNDateRequest()
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundCoID = v_sFundCoID
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetEOMPMFeeAccrualByFundGrpNDateResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetEOMPMFeeAccrualByFundGrpNDate(inValue)
            Return retVal.GetEOMPMFeeAccrualByFundGrpNDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreatePMPmtJournal(ByVal request As PelnoVik.RS_CALSAVOBond.CreatePMPmtJournalRequest) As PelnoVik.RS_CALSAVOBond.CreatePMPmtJournalResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.CreatePMPmtJournal
            Return MyBase.Channel.CreatePMPmtJournal(request)
        End Function
        
        ''' <summary>
        ''' Takes the EOM temp payment table and a payment date and returns the service's Boolean. A
        ''' False result is handed back to the caller rather than raised.
        ''' </summary>
        Public Function CreatePMPmtJournal(ByVal v_DT As dsCALSAVOAccounting.LorvoVexFeeAccrualEOMTmpPmtDataTable, ByVal v_dtPaymentDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOBond.CreatePMPmtJournalRequest = New PelnoVik.RS_CALSAVOBond.CreatePMPmtJournalRequest()
            inValue.v_DT = v_DT
            inValue.v_dtPaymentDate = v_dtPaymentDate
            Dim retVal As PelnoVik.RS_CALSAVOBond.CreatePMPmtJournalResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).CreatePMPmtJournal(inValue)
            Return retVal.CreatePMPmtJournalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetWrapFeeAccrualByFundGrpNDate(ByVal request As PelnoVik.RS_CALSAVOBond.GetWrapFeeAccrualByFundGrpNDateRequest) As PelnoVik.RS_CALSAVOBond.GetWrapFeeAccrualByFundGrpNDateResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.GetWrapFeeAccrualByFundGrpNDate
            Return MyBase.Channel.GetWrapFeeAccrualByFundGrpNDate(request)
        End Function
        
        ''' <summary>
        ''' Takes the same argument list and order as GetEOMPMFeeAccrualByFundGrpNDate but returns
        ''' the wrap fee history table.
        ''' </summary>
        Public Function GetWrapFeeAccrualByFundGrpNDate(ByVal v_sFundGrp As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCoID As String) As dsCALSAVOAccounting.pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable
            Dim inValue As PelnoVik.RS_CALSAVOBond.GetWrapFeeAccrualByFundGrpNDateRequest = New PelnoVik.RS_CALSAVOBond.GetWrapFeeAccrualByFundGrpNDateRequest()
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundCoID = v_sFundCoID
            Dim retVal As PelnoVik.RS_CALSAVOBond.GetWrapFeeAccrualByFundGrpNDateResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).GetWrapFeeAccrualByFundGrpNDate(inValue)
            Return retVal.GetWrapFeeAccrualByFundGrpNDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreateWrapFeePmtJournal(ByVal request As PelnoVik.RS_CALSAVOBond.CreateWrapFeePmtJournalRequest) As PelnoVik.RS_CALSAVOBond.CreateWrapFeePmtJournalResponse Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.CreateWrapFeePmtJournal
            Return MyBase.Channel.CreateWrapFeePmtJournal(request)
        End Function
        
        ''' <summary>
        ''' r_DTFS travels both ways. The caller's table goes out in the request, and after the call
        ''' the caller's variable is reassigned from the response, so it ends up holding the
        ''' response's table object rather than the one passed in.
        ''' </summary>
        Public Function CreateWrapFeePmtJournal(ByVal v_DT As dsCALSAVOAccounting.LorvoVexWrapFeeAccrualTmpPmtDataTable, ByVal v_dtPaymentDate As Date, ByRef r_DTFS As dsCALSAVOAccounting.spWrapAccountForceSellingDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOBond.CreateWrapFeePmtJournalRequest = New PelnoVik.RS_CALSAVOBond.CreateWrapFeePmtJournalRequest()
            inValue.v_DT = v_DT
            inValue.v_dtPaymentDate = v_dtPaymentDate
            ' This line places the caller's table, even Nothing, into the request. Whatever was
            ' sent, the variable is later overwritten by the response value.
            inValue.r_DTFS = r_DTFS
            Dim retVal As PelnoVik.RS_CALSAVOBond.CreateWrapFeePmtJournalResponse = CType(Me,PelnoVik.RS_CALSAVOBond.ISDFAccountingService).CreateWrapFeePmtJournal(inValue)
            ' The assignment runs before the Boolean is returned, so r_DTFS is updated even when
            ' the result is False. If the call throws, this line is never reached and the caller's
            ' variable keeps its old table.
            r_DTFS = retVal.r_DTFS
            Return retVal.CreateWrapFeePmtJournalResult
        End Function
        
        ''' <summary>
        ''' Unlike every other operation here, this one has no request or response message types and
        ''' no separate wrapper. It implements the interface directly, takes no arguments, and
        ''' returns the channel's Boolean as is.
        ''' </summary>
        Public Function AutoWrapFeeBalSetOff() As Boolean Implements PelnoVik.RS_CALSAVOBond.ISDFAccountingService.AutoWrapFeeBalSetOff
            Return MyBase.Channel.AutoWrapFeeBalSetOff()
        End Function
    End Class
End Namespace
