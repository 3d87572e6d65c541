' Client proxy for the ISDFAccountingService contract, built on WCF's ClientBase, so that callers
' can run accounting lookups and updates on a remote service as plain method calls. Every
' operation except AutoWrapFeeBalSetOff has two methods. One takes the request message object,
' implements the interface member and forwards the object to the channel unchanged. The other
' takes flat arguments, copies them into a new request object, calls the first method through an
' interface cast, and unwraps the result field of the response. The channel held by ClientBase is
' the only state the calls share; each call builds its own request. Reads and updates exchange
' typed DataTables from dsCALSAVOAccounting, so a table can only go back to an update method that
' accepts that exact table type.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace RS_CALSAVOAccounting
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, so stepping into a call does
    ''' not stop inside the forwarding code. Breakpoints belong in caller code or on the service
    ''' side.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CALSAVOAccountingServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService)
        Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService
        
        ''' <summary>
        ''' With no arguments, ClientBase looks up the endpoint for this contract in the application
        ''' configuration. No channel is created yet; that happens on the first operation call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the endpoint element with this name from configuration. Its binding and address
        ''' are used as configured.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding from the named configuration element but replaces its address with
        ''' this string. An address string that is not a valid URI is rejected by ClientBase here,
        ''' before any call is made.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the caller supplies a ready EndpointAddress, which can
        ''' also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file at all, because the caller supplies both the binding and the
        ''' address in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The request-object forms are marked EditorBrowsable Advanced, which can hide them from
        ''' code completion so that the flat-argument forms are offered first. They remain public
        ''' and callable, and they are the only members that touch the channel, apart from
        ''' AutoWrapFeeBalSetOff.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLChart(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetGLChartRequest) As PelnoVik.RS_CALSAVOAccounting.GetGLChartResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetGLChart
            ' ClientBase.Channel creates the channel on first use and opens the client if it is
            ' not yet open. The call blocks until the reply arrives. Faults, timeouts and
            ' communication errors propagate to the caller, because nothing in this class catches
            ' them. After a communication failure the client object is faulted and a new instance
            ' is needed.
            Return MyBase.Channel.GetGLChart(request)
        End Function
        
        ''' <summary>
        ''' Needs no input, but the contract still expects a request message, so an empty
        ''' GetGLChartRequest is sent.
        ''' </summary>
        Public Function GetGLChart() As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.BoAAAGLChartCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetGLChartRequest = New PelnoVik.RS_CALSAVOAccounting.GetGLChartRequest()
            ' The cast to the interface routes the call to whichever member Implements GetGLChart,
            ' which is the request-object method above. Every flat-argument method in this class
            ' reaches the channel through the same path.
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetGLChartResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetGLChart(inValue)
            ' Only the table in the response is passed back; the response wrapper is discarded.
            ' This method returns the same table type as GetGLChartByGLMapCode.
            Return retVal.GetGLChartResult
        End Function
        
        ''' <summary>
        ''' The interface member GetGLChartByGLMapCode is implemented under this prefixed name, so
        ''' the short name belongs to the flat-argument overload below. Through the interface, both
        ''' names lead to this method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOAccounting_ISDFAccountingService_GetGLChartByGLMapCode(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetGLChartByGLMapCodeRequest) As PelnoVik.RS_CALSAVOAccounting.GetGLChartByGLMapCodeResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetGLChartByGLMapCode
            Return MyBase.Channel.GetGLChartByGLMapCode(request)
        End Function
        
        Public Function GetGLChartByGLMapCode(ByVal v_sGLMapCode As String) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.BoAAAGLChartCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetGLChartByGLMapCodeRequest = New PelnoVik.RS_CALSAVOAccounting.GetGLChartByGLMapCodeRequest()
            ' The map code is copied as given. Nothing here checks for Nothing or an empty string;
            ' the service decides what such a value selects.
            inValue.v_sGLMapCode = v_sGLMapCode
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetGLChartByGLMapCodeResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetGLChartByGLMapCode(inValue)
            Return retVal.GetGLChartByGLMapCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpDateGLChart(ByVal request As PelnoVik.RS_CALSAVOAccounting.UpDateGLChartRequest) As PelnoVik.RS_CALSAVOAccounting.UpDateGLChartResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.UpDateGLChart
            Return MyBase.Channel.UpDateGLChart(request)
        End Function
        
        ''' <summary>
        ''' Packs eleven arguments into one UpDateGLChartRequest field by field. The names match
        ''' those of the request properties, so a new argument needs a matching property on the
        ''' request type and another assignment line here.
        ''' </summary>
        Public Function UpDateGLChart(ByVal v_sqGLCode As String, ByVal v_sMapGL As String, ByVal v_sDescription As String, ByVal v_sValGL As Boolean, ByVal v_sTBType As String, ByVal v_sqRptGrpID As String, ByVal v_sqRptGrp1ID As String, ByVal v_sqRptGrp2ID As String, ByVal v_CashFlag As Short, ByVal v_BlockFlag As Short, ByVal v_ExpFlag As Short) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.UpDateGLChartRequest = New PelnoVik.RS_CALSAVOAccounting.UpDateGLChartRequest()
            inValue.v_sqGLCode = v_sqGLCode
            inValue.v_sMapGL = v_sMapGL
            inValue.v_sDescription = v_sDescription
            ' This value is a Boolean, unlike the text arguments around it. A Boolean cannot be
            ' Nothing, so False is always sent unless the caller passes True.
            inValue.v_sValGL = v_sValGL
            inValue.v_sTBType = v_sTBType
            inValue.v_sqRptGrpID = v_sqRptGrpID
            inValue.v_sqRptGrp1ID = v_sqRptGrp1ID
            inValue.v_sqRptGrp2ID = v_sqRptGrp2ID
            ' The three flags are Short, and any value from -32768 to 32767 passes through.
            ' Nothing here limits them to 0 or 1. For example, a caller passing 2 sends 2 to the
            ' service unchanged.
            inValue.v_CashFlag = v_CashFlag
            inValue.v_BlockFlag = v_BlockFlag
            inValue.v_ExpFlag = v_ExpFlag
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.UpDateGLChartResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).UpDateGLChart(inValue)
            ' The Boolean comes straight from the service. Failures that raise a fault surface as
            ' exceptions before this line runs, so a False here is a reply from the service, not a
            ' transport error.
            Return retVal.UpDateGLChartResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLChartForMJ(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetGLChartForMJRequest) As PelnoVik.RS_CALSAVOAccounting.GetGLChartForMJResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetGLChartForMJ
            Return MyBase.Channel.GetGLChartForMJ(request)
        End Function
        
        ''' <summary>
        ''' Returns pBoAAAGLChartCalsavoSelectForMJDataTable, which is a different type from the
        ''' BoAAAGLChartCalsavoDataTable that GetGLChart returns. Rows from the two cannot be merged
        ''' by type.
        ''' </summary>
        Public Function GetGLChartForMJ(ByVal v_strFundCode As String, ByVal v_strCurrency As String) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.pBoAAAGLChartCalsavoSelectForMJDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetGLChartForMJRequest = New PelnoVik.RS_CALSAVOAccounting.GetGLChartForMJRequest()
            inValue.v_strFundCode = v_strFundCode
            inValue.v_strCurrency = v_strCurrency
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetGLChartForMJResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetGLChartForMJ(inValue)
            Return retVal.GetGLChartForMJResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLChartForMJ_Search(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetGLChartForMJ_SearchRequest) As PelnoVik.RS_CALSAVOAccounting.GetGLChartForMJ_SearchResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetGLChartForMJ_Search
            Return MyBase.Channel.GetGLChartForMJ_Search(request)
        End Function
        
        ''' <summary>
        ''' Takes the same fund code and currency as GetGLChartForMJ plus a key, and returns the
        ''' same table type. Code that binds to one result can therefore bind to the other.
        ''' </summary>
        Public Function GetGLChartForMJ_Search(ByVal v_strFundCode As String, ByVal v_strCurrency As String, ByVal v_strKey As String) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.pBoAAAGLChartCalsavoSelectForMJDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetGLChartForMJ_SearchRequest = New PelnoVik.RS_CALSAVOAccounting.GetGLChartForMJ_SearchRequest()
            inValue.v_strFundCode = v_strFundCode
            inValue.v_strCurrency = v_strCurrency
            ' The key is sent as given, with no trimming or wildcard handling here. How it matches
            ' rows is left entirely to the service.
            inValue.v_strKey = v_strKey
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetGLChartForMJ_SearchResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetGLChartForMJ_Search(inValue)
            Return retVal.GetGLChartForMJ_SearchResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOAccounting_ISDFAccountingService_GetGLMapLibCode(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetGLMapLibCodeRequest) As PelnoVik.RS_CALSAVOAccounting.GetGLMapLibCodeResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetGLMapLibCode
            Return MyBase.Channel.GetGLMapLibCode(request)
        End Function
        
        ''' <summary>
        ''' The argument name carries no prefix, unlike most others in this class. The request
        ''' property has the same name, so the assignment reads GLMapCode = GLMapCode.
        ''' </summary>
        Public Function GetGLMapLibCode(ByVal GLMapCode As String) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.BoAAAGLMapLibraryCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetGLMapLibCodeRequest = New PelnoVik.RS_CALSAVOAccounting.GetGLMapLibCodeRequest()
            inValue.GLMapCode = GLMapCode
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetGLMapLibCodeResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetGLMapLibCode(inValue)
            Return retVal.GetGLMapLibCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOAccounting_ISDFAccountingService_GetDataByPrefix(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetDataByPrefixRequest) As PelnoVik.RS_CALSAVOAccounting.GetDataByPrefixResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetDataByPrefix
            Return MyBase.Channel.GetDataByPrefix(request)
        End Function
        
        ''' <summary>
        ''' Returns BoAAAGLMapLibraryCalsavoDataTable, the same type GetGLMapLibCode returns. The
        ''' two lookups differ only in which single string they send.
        ''' </summary>
        Public Function GetDataByPrefix(ByVal prefix As String) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.BoAAAGLMapLibraryCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetDataByPrefixRequest = New PelnoVik.RS_CALSAVOAccounting.GetDataByPrefixRequest()
            inValue.prefix = prefix
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetDataByPrefixResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetDataByPrefix(inValue)
            Return retVal.GetDataByPrefixResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPaymentMode(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetPaymentModeRequest) As PelnoVik.RS_CALSAVOAccounting.GetPaymentModeResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetPaymentMode
            Return MyBase.Channel.GetPaymentMode(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request. The returned aaDORDAVIOPaymentModeCalsavoDataTable is a
        ''' different type from the one GetPaymentModeLookUp returns.
        ''' </summary>
        Public Function GetPaymentMode() As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.aaDORDAVIOPaymentModeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetPaymentModeRequest = New PelnoVik.RS_CALSAVOAccounting.GetPaymentModeRequest()
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetPaymentModeResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetPaymentMode(inValue)
            Return retVal.GetPaymentModeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPaymentModeLookUp(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetPaymentModeLookUpRequest) As PelnoVik.RS_CALSAVOAccounting.GetPaymentModeLookUpResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetPaymentModeLookUp
            Return MyBase.Channel.GetPaymentModeLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_sTop is a String, not a number, and is copied as text. A value such as "10" or "abc"
        ''' is not parsed or checked here, so any conversion or rejection happens on the service
        ''' side.
        ''' </summary>
        Public Function GetPaymentModeLookUp(ByVal v_sPayMode As String, ByVal v_sTop As String) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.paaDORDAVIOPaymentModeCalsavoLookUpDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetPaymentModeLookUpRequest = New PelnoVik.RS_CALSAVOAccounting.GetPaymentModeLookUpRequest()
            inValue.v_sPayMode = v_sPayMode
            inValue.v_sTop = v_sTop
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetPaymentModeLookUpResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetPaymentModeLookUp(inValue)
            Return retVal.GetPaymentModeLookUpResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFinancialInstitution(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetFinancialInstitutionRequest) As PelnoVik.RS_CALSAVOAccounting.GetFinancialInstitutionResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetFinancialInstitution
            Return MyBase.Channel.GetFinancialInstitution(request)
        End Function
        
        ''' <summary>
        ''' Parameterless like GetPaymentMode. An empty request goes out and the table in the
        ''' response comes back.
        ''' </summary>
        Public Function GetFinancialInstitution() As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.aaDORDAVIOFinancialInstCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetFinancialInstitutionRequest = New PelnoVik.RS_CALSAVOAccounting.GetFinancialInstitutionRequest()
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetFinancialInstitutionResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetFinancialInstitution(inValue)
            Return retVal.GetFinancialInstitutionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettlementCode(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetSettlementCodeRequest) As PelnoVik.RS_CALSAVOAccounting.GetSettlementCodeResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetSettlementCode
            Return MyBase.Channel.GetSettlementCode(request)
        End Function
        
        ''' <summary>
        ''' Parameterless. It follows the same empty-request pattern as GetFinancialInstitution.
        ''' </summary>
        Public Function GetSettlementCode() As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.aaDORDAVIOSettlementCodeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetSettlementCodeRequest = New PelnoVik.RS_CALSAVOAccounting.GetSettlementCodeRequest()
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetSettlementCodeResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetSettlementCode(inValue)
            Return retVal.GetSettlementCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAssetClass(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetAssetClassRequest) As PelnoVik.RS_CALSAVOAccounting.GetAssetClassResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetAssetClass
            Return MyBase.Channel.GetAssetClass(request)
        End Function
        
        ''' <summary>
        ''' Parameterless. It follows the same empty-request pattern as GetSettlementCode.
        ''' </summary>
        Public Function GetAssetClass() As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.aaDORDAVIOAssetClassCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetAssetClassRequest = New PelnoVik.RS_CALSAVOAccounting.GetAssetClassRequest()
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetAssetClassResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetAssetClass(inValue)
            Return retVal.GetAssetClassResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBankAccByPaymentEntity(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetBankAccByPaymentEntityRequest) As PelnoVik.RS_CALSAVOAccounting.GetBankAccByPaymentEntityResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetBankAccByPaymentEntity
            Return MyBase.Channel.GetBankAccByPaymentEntity(request)
        End Function
        
        ''' <summary>
        ''' Returns the SelectByPaymentEntity table type. This differs from the type returned by
        ''' GetBankAccLookupByPaymentEntity and from the aaDORDAVIOBankAccountCalsavoDataTable that
        ''' UpdateBankAccNo accepts.
        ''' </summary>
        Public Function GetBankAccByPaymentEntity(ByVal v_sPaymentEntityLoc As String, ByVal v_sPaymentEntityFor As String) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetBankAccByPaymentEntityRequest = New PelnoVik.RS_CALSAVOAccounting.GetBankAccByPaymentEntityRequest()
            inValue.v_sPaymentEntityLoc = v_sPaymentEntityLoc
            inValue.v_sPaymentEntityFor = v_sPaymentEntityFor
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetBankAccByPaymentEntityResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetBankAccByPaymentEntity(inValue)
            Return retVal.GetBankAccByPaymentEntityResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBankAccLookupByPaymentEntity(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetBankAccLookupByPaymentEntityRequest) As PelnoVik.RS_CALSAVOAccounting.GetBankAccLookupByPaymentEntityResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetBankAccLookupByPaymentEntity
            Return MyBase.Channel.GetBankAccLookupByPaymentEntity(request)
        End Function
        
        ''' <summary>
        ''' Four strings go into the request in the order given. v_sSelectTop is text, like v_sTop
        ''' in GetPaymentModeLookUp, and is not validated here.
        ''' </summary>
        Public Function GetBankAccLookupByPaymentEntity(ByVal v_sBankAccCode As String, ByVal v_sPaymentEntity As String, ByVal v_sPaymentEntityFor As String, ByVal v_sSelectTop As String) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetBankAccLookupByPaymentEntityRequest = New PelnoVik.RS_CALSAVOAccounting.GetBankAccLookupByPaymentEntityRequest()
            inValue.v_sBankAccCode = v_sBankAccCode
            inValue.v_sPaymentEntity = v_sPaymentEntity
            inValue.v_sPaymentEntityFor = v_sPaymentEntityFor
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetBankAccLookupByPaymentEntityResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetBankAccLookupByPaymentEntity(inValue)
            Return retVal.GetBankAccLookupByPaymentEntityResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBankAccountDetails(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetBankAccountDetailsRequest) As PelnoVik.RS_CALSAVOAccounting.GetBankAccountDetailsResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetBankAccountDetails
            Return MyBase.Channel.GetBankAccountDetails(request)
        End Function
        
        ''' <summary>
        ''' Returns aaDORDAVIOBankAccountCalsavoDataTable. By type, its rows fit UpdateBankAccNo, as
        ''' do those of GetaaDORDAVIOBankAccCALSAVO, GetBankAccByPK and GetDataByBankAccNo.
        ''' </summary>
        Public Function GetBankAccountDetails(ByVal v_sPaymentEntity As String, ByVal v_sSettCurr As String) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetBankAccountDetailsRequest = New PelnoVik.RS_CALSAVOAccounting.GetBankAccountDetailsRequest()
            inValue.v_sPaymentEntity = v_sPaymentEntity
            inValue.v_sSettCurr = v_sSettCurr
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetBankAccountDetailsResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetBankAccountDetails(inValue)
            Return retVal.GetBankAccountDetailsResult
        End Function
        
        ''' <summary>
        ''' Like the other prefixed members, this one is reached through the interface cast in the
        ''' GetDataByBankAcc overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOAccounting_ISDFAccountingService_GetDataByBankAcc(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetDataByBankAccRequest) As PelnoVik.RS_CALSAVOAccounting.GetDataByBankAccResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetDataByBankAcc
            Return MyBase.Channel.GetDataByBankAcc(request)
        End Function
        
        ''' <summary>
        ''' Returns aaDORDAVIOBankAccountCalsavoSqlDataTable, the type UpdateBankAcc accepts. Tables from
        ''' GetDataByBankAccNo and GetBankAccByPK are aaDORDAVIOBankAccountCalsavoDataTable and go to
        ''' UpdateBankAccNo instead. The two table types are not interchangeable.
        ''' </summary>
        Public Function GetDataByBankAcc(ByVal BankAcc As String) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoSqlDataTable
            ' A single bank account string is the whole filter. The request property shares the
            ' argument's name, BankAcc, and no prefix is added.
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetDataByBankAccRequest = New PelnoVik.RS_CALSAVOAccounting.GetDataByBankAccRequest()
            inValue.BankAcc = BankAcc
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetDataByBankAccResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetDataByBankAcc(inValue)
            Return retVal.GetDataByBankAccResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOAccounting_ISDFAccountingService_UpdateBankAcc(ByVal request As PelnoVik.RS_CALSAVOAccounting.UpdateBankAccRequest) As PelnoVik.RS_CALSAVOAccounting.UpdateBankAccResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.UpdateBankAcc
            Return MyBase.Channel.UpdateBankAcc(request)
        End Function
        
        ''' <summary>
        ''' This is a Sub, so the caller gets nothing back. Success is signalled only by the absence
        ''' of an exception from the channel call.
        ''' </summary>
        Public Sub UpdateBankAcc(ByVal v_DT As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoSqlDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.UpdateBankAccRequest = New PelnoVik.RS_CALSAVOAccounting.UpdateBankAccRequest()
            inValue.v_DT = v_DT
            ' The response is assigned but not returned. The call still waits for the reply,
            ' because the interface member returns a response object.
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.UpdateBankAccResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).UpdateBankAcc(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOAccounting_ISDFAccountingService_UpdateBankAccNo(ByVal request As PelnoVik.RS_CALSAVOAccounting.UpdateBankAccNoRequest) As PelnoVik.RS_CALSAVOAccounting.UpdateBankAccNoResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.UpdateBankAccNo
            Return MyBase.Channel.UpdateBankAccNo(request)
        End Function
        
        ''' <summary>
        ''' Takes aaDORDAVIOBankAccountCalsavoDataTable, not the Sql variant UpdateBankAcc takes. Row states
        ''' travel with the table, as in UpdateBankAcc.
        ''' </summary>
        Public Sub UpdateBankAccNo(ByVal v_DT As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoDataTable)
            ' As with UpdateBankAcc, the outcome is known only through whether the channel call
            ' throws.
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.UpdateBankAccNoRequest = New PelnoVik.RS_CALSAVOAccounting.UpdateBankAccNoRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.UpdateBankAccNoResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).UpdateBankAccNo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIOBankAccCALSAVO(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetaaDORDAVIOBankAccCALSAVORequest) As PelnoVik.RS_CALSAVOAccounting.GetaaDORDAVIOBankAccCALSAVOResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetaaDORDAVIOBankAccCALSAVO
            Return MyBase.Channel.GetaaDORDAVIOBankAccCALSAVO(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns the same table type as GetBankAccByPK. That type is
        ''' also accepted by UpdateBankAccNo.
        ''' </summary>
        Public Function GetaaDORDAVIOBankAccCALSAVO() As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetaaDORDAVIOBankAccCALSAVORequest = New PelnoVik.RS_CALSAVOAccounting.GetaaDORDAVIOBankAccCALSAVORequest()
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetaaDORDAVIOBankAccCALSAVOResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetaaDORDAVIOBankAccCALSAVO(inValue)
            Return retVal.GetaaDORDAVIOBankAccCALSAVOResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBankAccByPK(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetBankAccByPKRequest) As PelnoVik.RS_CALSAVOAccounting.GetBankAccByPKResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetBankAccByPK
            Return MyBase.Channel.GetBankAccByPK(request)
        End Function
        
        ''' <summary>
        ''' Four strings are copied in parameter order. Only the first one, BankAcc, keeps its name
        ''' without a prefix, and each maps to the request property with the same name.
        ''' </summary>
        Public Function GetBankAccByPK(ByVal BankAcc As String, ByVal v_qCPcode As String, ByVal v_PaymentEnt As String, ByVal v_CurrencyCode As String) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetBankAccByPKRequest = New PelnoVik.RS_CALSAVOAccounting.GetBankAccByPKRequest()
            inValue.BankAcc = BankAcc
            inValue.v_qCPcode = v_qCPcode
            inValue.v_PaymentEnt = v_PaymentEnt
            inValue.v_CurrencyCode = v_CurrencyCode
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetBankAccByPKResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetBankAccByPK(inValue)
            Return retVal.GetBankAccByPKResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOAccounting_ISDFAccountingService_GetDataByBankAccNo(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetDataByBankAccNoRequest) As PelnoVik.RS_CALSAVOAccounting.GetDataByBankAccNoResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetDataByBankAccNo
            Return MyBase.Channel.GetDataByBankAccNo(request)
        End Function
        
        ''' <summary>
        ''' Takes an account number where GetDataByBankAcc takes an account. The result type differs
        ''' too: this method returns the table type that UpdateBankAccNo takes.
        ''' </summary>
        Public Function GetDataByBankAccNo(ByVal BankAccNo As String) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetDataByBankAccNoRequest = New PelnoVik.RS_CALSAVOAccounting.GetDataByBankAccNoRequest()
            inValue.BankAccNo = BankAccNo
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetDataByBankAccNoResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetDataByBankAccNo(inValue)
            Return retVal.GetDataByBankAccNoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOAccounting_ISDFAccountingService_GetFeeAccrualListByFund(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetFeeAccrualListByFundRequest) As PelnoVik.RS_CALSAVOAccounting.GetFeeAccrualListByFundResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetFeeAccrualListByFund
            Return MyBase.Channel.GetFeeAccrualListByFund(request)
        End Function
        
        ''' <summary>
        ''' Returns LorvoVexFeeAccrualCalsavoDataTable, the same type UpdateFeeAccrualList accepts. A table
        ''' can therefore be loaded, edited and sent back without conversion.
        ''' </summary>
        Public Function GetFeeAccrualListByFund(ByVal v_sFundCode As String) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable
            ' The fund code is the only filter. Passing Nothing or an empty string is not rejected
            ' here.
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetFeeAccrualListByFundRequest = New PelnoVik.RS_CALSAVOAccounting.GetFeeAccrualListByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetFeeAccrualListByFundResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetFeeAccrualListByFund(inValue)
            Return retVal.GetFeeAccrualListByFundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOAccounting_ISDFAccountingService_UpdateFeeAccrualList(ByVal request As PelnoVik.RS_CALSAVOAccounting.UpdateFeeAccrualListRequest) As PelnoVik.RS_CALSAVOAccounting.UpdateFeeAccrualListResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.UpdateFeeAccrualList
            Return MyBase.Channel.UpdateFeeAccrualList(request)
        End Function
        
        ''' <summary>
        ''' The whole table is sent in one request. How many rows the service writes, and which
        ''' ones, is decided on the service side from the table's contents.
        ''' </summary>
        Public Sub UpdateFeeAccrualList(ByVal v_DT As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.UpdateFeeAccrualListRequest = New PelnoVik.RS_CALSAVOAccounting.UpdateFeeAccrualListRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.UpdateFeeAccrualListResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).UpdateFeeAccrualList(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddToFeeAccrualTable(ByVal request As PelnoVik.RS_CALSAVOAccounting.AddToFeeAccrualTableRequest) As PelnoVik.RS_CALSAVOAccounting.AddToFeeAccrualTableResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.AddToFeeAccrualTable
            Return MyBase.Channel.AddToFeeAccrualTable(request)
        End Function
        
        ''' <summary>
        ''' Takes two fund codes and no table, so the caller does not build rows. The result comes
        ''' back only as an exception or the lack of one, because this is a Sub.
        ''' </summary>
        Public Sub AddToFeeAccrualTable(ByVal v_sOriFundCode As String, ByVal v_sFundCode As String)
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.AddToFeeAccrualTableRequest = New PelnoVik.RS_CALSAVOAccounting.AddToFeeAccrualTableRequest()
            inValue.v_sOriFundCode = v_sOriFundCode
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.AddToFeeAccrualTableResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).AddToFeeAccrualTable(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFeeAccrualDetByFundNFeeType(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetFeeAccrualDetByFundNFeeTypeRequest) As PelnoVik.RS_CALSAVOAccounting.GetFeeAccrualDetByFundNFeeTypeResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetFeeAccrualDetByFundNFeeType
            Return MyBase.Channel.GetFeeAccrualDetByFundNFeeType(request)
        End Function
        
        ''' <summary>
        ''' Returns LorvoVexFeeAccrualCalsavoDataTable, so its result can go to UpdateFeeAccrualList
        ''' by type, like that of GetFeeAccrualListByFund.
        ''' </summary>
        Public Function GetFeeAccrualDetByFundNFeeType(ByVal v_sFundCode As String, ByVal v_sFeeType As String) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetFeeAccrualDetByFundNFeeTypeRequest = New PelnoVik.RS_CALSAVOAccounting.GetFeeAccrualDetByFundNFeeTypeRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sFeeType = v_sFeeType
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetFeeAccrualDetByFundNFeeTypeResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetFeeAccrualDetByFundNFeeType(inValue)
            Return retVal.GetFeeAccrualDetByFundNFeeTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest) As PelnoVik.RS_CALSAVOAccounting.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetFeeAccrualDetByFundNFeeTypeNBAseNCurr
            Return MyBase.Channel.GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(request)
        End Function
        
        ''' <summary>
        ''' Extends GetFeeAccrualDetByFundNFeeType with base and currency strings and returns the
        ''' same table type. All four strings are sent unchanged.
        ''' </summary>
        Public Function GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(ByVal v_sFundCode As String, ByVal v_sFeeType As String, ByVal v_sBase As String, ByVal v_sCurr As String) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest = New PelnoVik.RS_CALSAVOAccounting.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sFeeType = v_sFeeType
            inValue.v_sBase = v_sBase
            inValue.v_sCurr = v_sCurr
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(inValue)
            Return retVal.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAccrualDateByFundGrpFeeNDate(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetAccrualDateByFundGrpFeeNDateRequest) As PelnoVik.RS_CALSAVOAccounting.GetAccrualDateByFundGrpFeeNDateResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetAccrualDateByFundGrpFeeNDate
            Return MyBase.Channel.GetAccrualDateByFundGrpFeeNDate(request)
        End Function
        
        ''' <summary>
        ''' The dates go over the wire as given. Nothing here checks that the start date is not
        ''' after the end date, or strips the time part. The result is the history table type; the
        ''' Temp variant below returns LorvoVexFeeAccrualTempTrnDataTable instead.
        ''' </summary>
        Public Function GetAccrualDateByFundGrpFeeNDate(ByVal v_sFundGrpCode As String, ByVal v_sFeeType As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.LorvoVexFeeAccrualTrnHstDataTable
            ' Date is a value type in VB, so passing Nothing for either date sends #1/1/0001#, not
            ' an empty value. A range from Nothing to today therefore goes out as 1/1/0001 to
            ' today.
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetAccrualDateByFundGrpFeeNDateRequest = New PelnoVik.RS_CALSAVOAccounting.GetAccrualDateByFundGrpFeeNDateRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_sFeeType = v_sFeeType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetAccrualDateByFundGrpFeeNDateResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetAccrualDateByFundGrpFeeNDate(inValue)
            Return retVal.GetAccrualDateByFundGrpFeeNDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTempAccrualDateByFundGrpFeeNDate(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetTempAccrualDateByFundGrpFeeNDateRequest) As PelnoVik.RS_CALSAVOAccounting.GetTempAccrualDateByFundGrpFeeNDateResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetTempAccrualDateByFundGrpFeeNDate
            Return MyBase.Channel.GetTempAccrualDateByFundGrpFeeNDate(request)
        End Function
        
        ''' <summary>
        ''' Takes the same four inputs as GetAccrualDateByFundGrpFeeNDate. Only the result type
        ''' differs, so the two results cannot be mixed in one typed table.
        ''' </summary>
        Public Function GetTempAccrualDateByFundGrpFeeNDate(ByVal v_sFundGrpCode As String, ByVal v_sFeeType As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.LorvoVexFeeAccrualTempTrnDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetTempAccrualDateByFundGrpFeeNDateRequest = New PelnoVik.RS_CALSAVOAccounting.GetTempAccrualDateByFundGrpFeeNDateRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_sFeeType = v_sFeeType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetTempAccrualDateByFundGrpFeeNDateResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetTempAccrualDateByFundGrpFeeNDate(inValue)
            Return retVal.GetTempAccrualDateByFundGrpFeeNDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLAssetFinGrpData(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetGLAssetFinGrpDataRequest) As PelnoVik.RS_CALSAVOAccounting.GetGLAssetFinGrpDataResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetGLAssetFinGrpData
            Return MyBase.Channel.GetGLAssetFinGrpData(request)
        End Function
        
        ''' <summary>
        ''' Returns BoAAAGLAssetFinGrpCalsavoDataTable, the type UpdateGLAssetFinGrpCalsavo accepts.
        ''' GetGLAssetFinGrpByGLNRptGrp returns the same type with the asset account filter left
        ''' out.
        ''' </summary>
        Public Function GetGLAssetFinGrpData(ByVal v_sGLCode As String, ByVal v_sAssetAccType As String, ByVal v_sRptGrp3ID As String) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.BoAAAGLAssetFinGrpCalsavoDataTable
            ' Three filters are sent. Leaving out v_sAssetAccType by calling
            ' GetGLAssetFinGrpByGLNRptGrp gives the same table type with one filter fewer.
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetGLAssetFinGrpDataRequest = New PelnoVik.RS_CALSAVOAccounting.GetGLAssetFinGrpDataRequest()
            inValue.v_sGLCode = v_sGLCode
            inValue.v_sAssetAccType = v_sAssetAccType
            inValue.v_sRptGrp3ID = v_sRptGrp3ID
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetGLAssetFinGrpDataResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetGLAssetFinGrpData(inValue)
            Return retVal.GetGLAssetFinGrpDataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLAssetFinGrpByGLNRptGrp(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetGLAssetFinGrpByGLNRptGrpRequest) As PelnoVik.RS_CALSAVOAccounting.GetGLAssetFinGrpByGLNRptGrpResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetGLAssetFinGrpByGLNRptGrp
            Return MyBase.Channel.GetGLAssetFinGrpByGLNRptGrp(request)
        End Function
        
        ''' <summary>
        ''' Sends only the code and report group. Its result can go to UpdateGLAssetFinGrpCalsavo,
        ''' just as that of GetGLAssetFinGrpData can.
        ''' </summary>
        Public Function GetGLAssetFinGrpByGLNRptGrp(ByVal v_sGLCode As String, ByVal v_sRptGrp3ID As String) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.BoAAAGLAssetFinGrpCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetGLAssetFinGrpByGLNRptGrpRequest = New PelnoVik.RS_CALSAVOAccounting.GetGLAssetFinGrpByGLNRptGrpRequest()
            inValue.v_sGLCode = v_sGLCode
            inValue.v_sRptGrp3ID = v_sRptGrp3ID
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetGLAssetFinGrpByGLNRptGrpResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetGLAssetFinGrpByGLNRptGrp(inValue)
            Return retVal.GetGLAssetFinGrpByGLNRptGrpResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOAccounting_ISDFAccountingService_UpdateGLAssetFinGrpCalsavo(ByVal request As PelnoVik.RS_CALSAVOAccounting.UpdateGLAssetFinGrpCalsavoRequest) As PelnoVik.RS_CALSAVOAccounting.UpdateGLAssetFinGrpCalsavoResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.UpdateGLAssetFinGrpCalsavo
            Return MyBase.Channel.UpdateGLAssetFinGrpCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends the table in one request and returns nothing. Faults from the service are raised
        ''' as exceptions by the channel call.
        ''' </summary>
        Public Sub UpdateGLAssetFinGrpCalsavo(ByVal v_DT As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.BoAAAGLAssetFinGrpCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.UpdateGLAssetFinGrpCalsavoRequest = New PelnoVik.RS_CALSAVOAccounting.UpdateGLAssetFinGrpCalsavoRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.UpdateGLAssetFinGrpCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).UpdateGLAssetFinGrpCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetEOMPMFeeAccrualByFundGrpNDate(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetEOMPMFeeAccrualByFundGrpNDateRequest) As PelnoVik.RS_CALSAVOAccounting.GetEOMPMFeeAccrualByFundGrpNDateResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetEOMPMFeeAccrualByFundGrpNDate
            Return MyBase.Channel.GetEOMPMFeeAccrualByFundGrpNDate(request)
        End Function
        
        ''' <summary>
        ''' The result type differs from the LorvoVexFeeAccrualEOMTmpPmtDataTable that
        ''' CreatePMPmtJournal takes. Rows must be copied into a payment table before a journal can
        ''' be created from them.
        ''' </summary>
        Public Function GetEOMPMFeeAccrualByFundGrpNDate(ByVal v_sFundGrp As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCoID As String) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable
            ' The argument order is fund group, start date, end date, then company id.
            ' GetWrapFeeAccrualByFundGrpNDate takes the same order, so the two calls can share
            ' argument lists.
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetEOMPMFeeAccrualByFundGrpNDateRequest = New PelnoVik.RS_CALSAVOAccounting.GetEOMPMFeeAccrualByFundGrpNDateRequest()
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundCoID = v_sFundCoID
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetEOMPMFeeAccrualByFundGrpNDateResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetEOMPMFeeAccrualByFundGrpNDate(inValue)
            Return retVal.GetEOMPMFeeAccrualByFundGrpNDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreatePMPmtJournal(ByVal request As PelnoVik.RS_CALSAVOAccounting.CreatePMPmtJournalRequest) As PelnoVik.RS_CALSAVOAccounting.CreatePMPmtJournalResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.CreatePMPmtJournal
            Return MyBase.Channel.CreatePMPmtJournal(request)
        End Function
        
        ''' <summary>
        ''' The payment date is sent separately from the table, so it is not taken from any row. As
        ''' with every Date here, Nothing becomes #1/1/0001#.
        ''' </summary>
        Public Function CreatePMPmtJournal(ByVal v_DT As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.LorvoVexFeeAccrualEOMTmpPmtDataTable, ByVal v_dtPaymentDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.CreatePMPmtJournalRequest = New PelnoVik.RS_CALSAVOAccounting.CreatePMPmtJournalRequest()
            inValue.v_DT = v_DT
            inValue.v_dtPaymentDate = v_dtPaymentDate
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.CreatePMPmtJournalResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).CreatePMPmtJournal(inValue)
            Return retVal.CreatePMPmtJournalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetWrapFeeAccrualByFundGrpNDate(ByVal request As PelnoVik.RS_CALSAVOAccounting.GetWrapFeeAccrualByFundGrpNDateRequest) As PelnoVik.RS_CALSAVOAccounting.GetWrapFeeAccrualByFundGrpNDateResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.GetWrapFeeAccrualByFundGrpNDate
            Return MyBase.Channel.GetWrapFeeAccrualByFundGrpNDate(request)
        End Function
        
        ''' <summary>
        ''' Returns pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable, which is not the
        ''' LorvoVexWrapFeeAccrualTmpPmtDataTable that CreateWrapFeePmtJournal takes. Rows must be
        ''' moved into the payment table type before journal creation.
        ''' </summary>
        Public Function GetWrapFeeAccrualByFundGrpNDate(ByVal v_sFundGrp As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCoID As String) As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.GetWrapFeeAccrualByFundGrpNDateRequest = New PelnoVik.RS_CALSAVOAccounting.GetWrapFeeAccrualByFundGrpNDateRequest()
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundCoID = v_sFundCoID
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.GetWrapFeeAccrualByFundGrpNDateResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).GetWrapFeeAccrualByFundGrpNDate(inValue)
            Return retVal.GetWrapFeeAccrualByFundGrpNDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreateWrapFeePmtJournal(ByVal request As PelnoVik.RS_CALSAVOAccounting.CreateWrapFeePmtJournalRequest) As PelnoVik.RS_CALSAVOAccounting.CreateWrapFeePmtJournalResponse Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.CreateWrapFeePmtJournal
            Return MyBase.Channel.CreateWrapFeePmtJournal(request)
        End Function
        
        ''' <summary>
        ''' r_DTFS is ByRef and works in both directions. Its current value is sent with the
        ''' request, and the caller's variable is then replaced with the table from the response.
        ''' </summary>
        Public Function CreateWrapFeePmtJournal(ByVal v_DT As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.LorvoVexWrapFeeAccrualTmpPmtDataTable, ByVal v_dtPaymentDate As Date, ByRef r_DTFS As PelnoVik.RS_CALSAVOAccounting.dsCALSAVOAccounting.spWrapAccountForceSellingDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOAccounting.CreateWrapFeePmtJournalRequest = New PelnoVik.RS_CALSAVOAccounting.CreateWrapFeePmtJournalRequest()
            inValue.v_DT = v_DT
            inValue.v_dtPaymentDate = v_dtPaymentDate
            ' The caller's table travels with the request, so the service receives whatever rows
            ' it holds, or Nothing if none was passed.
            inValue.r_DTFS = r_DTFS
            Dim retVal As PelnoVik.RS_CALSAVOAccounting.CreateWrapFeePmtJournalResponse = CType(Me,PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService).CreateWrapFeePmtJournal(inValue)
            ' This runs only after a successful reply. If the call throws, the caller's variable
            ' keeps its old table. If the response field is Nothing, the caller's variable becomes
            ' Nothing.
            r_DTFS = retVal.r_DTFS
            Return retVal.CreateWrapFeePmtJournalResult
        End Function
        
        ''' <summary>
        ''' The one operation with no request or response wrapper and no flat-argument twin. It
        ''' implements the interface member directly and takes no input.
        ''' </summary>
        Public Function AutoWrapFeeBalSetOff() As Boolean Implements PelnoVik.RS_CALSAVOAccounting.ISDFAccountingService.AutoWrapFeeBalSetOff
            ' Calls the channel with no arguments, which VB allows without parentheses. The
            ' Boolean from the service is returned as is.
            Return MyBase.Channel.AutoWrapFeeBalSetOff
        End Function
    End Class
End Namespace
