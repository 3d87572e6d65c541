Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_CALSAVOEquity
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class CALSAVOAccountingServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CALSAVOEquity.ISDFAccountingService)
        Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService
        
        ''' <summary>
        ''' This form reads the endpoint for this contract from the application configuration.
        ''' ClientBase throws when the configuration has no endpoint for the contract, or more than
        ''' one.
        ''' </summary>
        Public Sub New()
            ' Endpoint lookup happens here, during construction. A configuration problem therefore
            ' shows up as an exception from New, not from the first operation call.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name picks one endpoint element from configuration. Use this form when several
        ''' endpoints for this contract exist and the parameterless constructor would throw. A name
        ''' that matches no element also throws here.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' remoteAddress replaces only the address from the named configuration entry. The binding
        ''' and behaviors still come from that entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' ClientBase turns the string into an EndpointAddress. A string that is not a valid
            ' absolute URI therefore fails here with a URI format exception, before any operation
            ' is called.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This works like the string form, but the caller builds the EndpointAddress. That object
        ''' can also carry an identity or address headers, which a bare string cannot express.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file, because the binding and address both come from the
        ''' arguments.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Nothing is read from configuration, so timeouts, message size limits and security
            ' all come from the Binding object. The typed tables returned below can exceed a
            ' standard binding's default receive size, and the caller's binding must allow for
            ' that.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this request-object form from default IntelliSense. The
        ''' overload below, which takes plain arguments, is the one for normal use.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLChart(ByVal request As PelnoVik.RS_CALSAVOEquity.GetGLChartRequest) As PelnoVik.RS_CALSAVOEquity.GetGLChartResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetGLChart
            ' ClientBase creates the channel on first use, and every later call on this instance
            ' reuses it. A WCF channel that has faulted cannot be used again, so after a
            ' communication error the client has to be aborted and a new instance created.
            Return MyBase.Channel.GetGLChart(request)
        End Function
        
        ''' <summary>
        ''' Builds an empty request, sends it through the interface implementation above, and
        ''' returns only the table from the response, so the caller never handles the wrapper
        ''' objects. Nothing is caught here: communication failures and service faults propagate to
        ''' the caller as exceptions.
        ''' </summary>
        Public Function GetGLChart() As FendarenService.dsCALSAVOAccounting.BoAAAGLChartCalsavoDataTable
            ' No fields are set on this request because the operation takes no arguments. The
            ' object exists only because the interface method takes a request parameter.
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetGLChartRequest = New PelnoVik.RS_CALSAVOEquity.GetGLChartRequest()
            ' Casting to the interface sends the call to whichever method implements
            ' ISDFAccountingService.GetGLChart. That works whether the method has the plain name
            ' or the prefixed one. Every convenience method below calls through the interface in
            ' the same way.
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetGLChartResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetGLChart(inValue)
            ' If the response carries no table, this returns Nothing rather than an empty table.
            ' Callers that bind or loop over the result should test for Nothing first.
            Return retVal.GetGLChartResult
        End Function
        
        ''' <summary>
        ''' This public name carries the namespace and interface as a prefix, but the Implements
        ''' clause still binds it to ISDFAccountingService.GetGLChartByGLMapCode. Code that holds
        ''' the class type must call it by the long name, while code that holds the interface uses
        ''' the short one. Renaming it changes nothing on the wire as long as the Implements clause
        ''' stays.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOEquity_ISDFAccountingService_GetGLChartByGLMapCode(ByVal request As PelnoVik.RS_CALSAVOEquity.GetGLChartByGLMapCodeRequest) As PelnoVik.RS_CALSAVOEquity.GetGLChartByGLMapCodeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetGLChartByGLMapCode
            ' Channel is the typed proxy for the contract. This call serializes the request, waits
            ' for the reply and hands back the deserialized response wrapper without touching it.
            Return MyBase.Channel.GetGLChartByGLMapCode(request)
        End Function
        
        ''' <summary>
        ''' The map code is copied into the request exactly as given, including Nothing, surrounding
        ''' spaces or letter case. Any normalization has to happen before the call.
        ''' </summary>
        Public Function GetGLChartByGLMapCode(ByVal v_sGLMapCode As String) As FendarenService.dsCALSAVOAccounting.BoAAAGLChartCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetGLChartByGLMapCodeRequest = New PelnoVik.RS_CALSAVOEquity.GetGLChartByGLMapCodeRequest()
            inValue.v_sGLMapCode = v_sGLMapCode
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetGLChartByGLMapCodeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetGLChartByGLMapCode(inValue)
            Return retVal.GetGLChartByGLMapCodeResult
        End Function
        
        ''' <summary>
        ''' VB identifiers are case-insensitive, so the capital D in UpDateGLChart makes no
        ''' difference to VB callers. The operation name sent to the service comes from the
        ''' interface contract, not from this method's spelling.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpDateGLChart(ByVal request As PelnoVik.RS_CALSAVOEquity.UpDateGLChartRequest) As PelnoVik.RS_CALSAVOEquity.UpDateGLChartResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.UpDateGLChart
            Return MyBase.Channel.UpDateGLChart(request)
        End Function
        
        ''' <summary>
        ''' All eleven arguments are positional, and several share a type: the three Short flags and
        ''' the three report-group IDs. A swapped argument still compiles and is sent as given,
        ''' because the client checks none of them. The Boolean is the service's own result, and
        ''' False is not raised as an error.
        ''' </summary>
        Public Function UpDateGLChart(ByVal v_sqGLCode As String, ByVal v_sMapGL As String, ByVal v_sDescription As String, ByVal v_sValGL As Boolean, ByVal v_sTBType As String, ByVal v_sqRptGrpID As String, ByVal v_sqRptGrp1ID As String, ByVal v_sqRptGrp2ID As String, ByVal v_CashFlag As Short, ByVal v_BlockFlag As Short, ByVal v_ExpFlag As Short) As Boolean
            ' Each argument is copied into the request field of the same name. A field added to
            ' the request type but not set here goes out at its default: Nothing for strings,
            ' False for the Boolean and 0 for the Short flags.
            Dim inValue As PelnoVik.RS_CALSAVOEquity.UpDateGLChartRequest = New PelnoVik.RS_CALSAVOEquity.UpDateGLChartRequest()
            inValue.v_sqGLCode = v_sqGLCode
            inValue.v_sMapGL = v_sMapGL
            inValue.v_sDescription = v_sDescription
            ' v_sValGL is a Boolean despite its string-style prefix. Under Option Strict Off, a
            ' caller passing the String "True" has it converted at the call site, and text that is
            ' not a Boolean throws an InvalidCastException there, before the request exists.
            inValue.v_sValGL = v_sValGL
            inValue.v_sTBType = v_sTBType
            inValue.v_sqRptGrpID = v_sqRptGrpID
            inValue.v_sqRptGrp1ID = v_sqRptGrp1ID
            inValue.v_sqRptGrp2ID = v_sqRptGrp2ID
            ' Under Option Strict Off, callers may pass Integer or Boolean values for these Short
            ' flags and VB converts them implicitly. True becomes -1, not 1. An Integer such as
            ' 40000 is above 32767 and throws an OverflowException before the request is built.
            inValue.v_CashFlag = v_CashFlag
            inValue.v_BlockFlag = v_BlockFlag
            inValue.v_ExpFlag = v_ExpFlag
            Dim retVal As PelnoVik.RS_CALSAVOEquity.UpDateGLChartResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).UpDateGLChart(inValue)
            Return retVal.UpDateGLChartResult
        End Function
        
        ''' <summary>
        ''' This is the request form of the fund-and-currency chart query. It keeps the plain
        ''' operation name and is overloaded against the two-string convenience method by parameter
        ''' list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLChartForMJ(ByVal request As PelnoVik.RS_CALSAVOEquity.GetGLChartForMJRequest) As PelnoVik.RS_CALSAVOEquity.GetGLChartForMJResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetGLChartForMJ
            Return MyBase.Channel.GetGLChartForMJ(request)
        End Function
        
        ''' <summary>
        ''' The fund code and currency are both strings and are sent in this order without
        ''' validation.
        ''' </summary>
        Public Function GetGLChartForMJ(ByVal v_strFundCode As String, ByVal v_strCurrency As String) As FendarenService.dsCALSAVOAccounting.pBoAAAGLChartCalsavoSelectForMJDataTable
            ' A new request object is built on every call and nothing is cached on the client.
            ' Repeated calls with the same fund code and currency each go to the service.
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetGLChartForMJRequest = New PelnoVik.RS_CALSAVOEquity.GetGLChartForMJRequest()
            inValue.v_strFundCode = v_strFundCode
            inValue.v_strCurrency = v_strCurrency
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetGLChartForMJResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetGLChartForMJ(inValue)
            Return retVal.GetGLChartForMJResult
        End Function
        
        ''' <summary>
        ''' This is the request form of the keyed search. Its request type carries v_strKey as well
        ''' as the fund code and currency, and it is a separate type from GetGLChartForMJRequest, so
        ''' the two cannot be swapped.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLChartForMJ_Search(ByVal request As PelnoVik.RS_CALSAVOEquity.GetGLChartForMJ_SearchRequest) As PelnoVik.RS_CALSAVOEquity.GetGLChartForMJ_SearchResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetGLChartForMJ_Search
            Return MyBase.Channel.GetGLChartForMJ_Search(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as GetGLChartForMJ, so code that binds one result can bind
        ''' the other. The search key is passed through unchanged.
        ''' </summary>
        Public Function GetGLChartForMJ_Search(ByVal v_strFundCode As String, ByVal v_strCurrency As String, ByVal v_strKey As String) As FendarenService.dsCALSAVOAccounting.pBoAAAGLChartCalsavoSelectForMJDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetGLChartForMJ_SearchRequest = New PelnoVik.RS_CALSAVOEquity.GetGLChartForMJ_SearchRequest()
            inValue.v_strFundCode = v_strFundCode
            inValue.v_strCurrency = v_strCurrency
            ' A Nothing or empty key is still placed in the request and sent. The client never
            ' falls back to the unkeyed GetGLChartForMJ, so what an empty key matches is decided
            ' by the service.
            inValue.v_strKey = v_strKey
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetGLChartForMJ_SearchResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetGLChartForMJ_Search(inValue)
            Return retVal.GetGLChartForMJ_SearchResult
        End Function
        
        ''' <summary>
        ''' Through the interface this member is GetGLMapLibCode. On the class, the short name
        ''' GetGLMapLibCode refers to the String overload below, so code that holds the class type
        ''' must use this long name to get the response wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOEquity_ISDFAccountingService_GetGLMapLibCode(ByVal request As PelnoVik.RS_CALSAVOEquity.GetGLMapLibCodeRequest) As PelnoVik.RS_CALSAVOEquity.GetGLMapLibCodeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetGLMapLibCode
            Return MyBase.Channel.GetGLMapLibCode(request)
        End Function
        
        ''' <summary>
        ''' Reads the map library table for one map code. The code is sent without validation or
        ''' trimming, and the table is returned as it arrives.
        ''' </summary>
        Public Function GetGLMapLibCode(ByVal GLMapCode As String) As FendarenService.dsCALSAVOAccounting.BoAAAGLMapLibraryCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetGLMapLibCodeRequest = New PelnoVik.RS_CALSAVOEquity.GetGLMapLibCodeRequest()
            inValue.GLMapCode = GLMapCode
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetGLMapLibCodeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetGLMapLibCode(inValue)
            Return retVal.GetGLMapLibCodeResult
        End Function
        
        ''' <summary>
        ''' Through the interface this member is GetDataByPrefix. On the class, that short name
        ''' belongs to the String overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOEquity_ISDFAccountingService_GetDataByPrefix(ByVal request As PelnoVik.RS_CALSAVOEquity.GetDataByPrefixRequest) As PelnoVik.RS_CALSAVOEquity.GetDataByPrefixResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetDataByPrefix
            Return MyBase.Channel.GetDataByPrefix(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as GetGLMapLibCode, so lookups by prefix and by exact map
        ''' code can share handling.
        ''' </summary>
        Public Function GetDataByPrefix(ByVal prefix As String) As FendarenService.dsCALSAVOAccounting.BoAAAGLMapLibraryCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetDataByPrefixRequest = New PelnoVik.RS_CALSAVOEquity.GetDataByPrefixRequest()
            ' Any prefix matching is done by the service. The client sends the text exactly as
            ' given, so an empty string goes out as an empty string and is not turned into
            ' Nothing.
            inValue.prefix = prefix
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetDataByPrefixResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetDataByPrefix(inValue)
            Return retVal.GetDataByPrefixResult
        End Function
        
        ''' <summary>
        ''' This is the request form of the payment mode list. The convenience overload sets no
        ''' fields on its request, so callers using this form can send the request as constructed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPaymentMode(ByVal request As PelnoVik.RS_CALSAVOEquity.GetPaymentModeRequest) As PelnoVik.RS_CALSAVOEquity.GetPaymentModeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetPaymentMode
            Return MyBase.Channel.GetPaymentMode(request)
        End Function
        
        ''' <summary>
        ''' There is no filter argument, and every row the service returns is passed on. For a list
        ''' narrowed by payment mode or capped by v_sTop, use GetPaymentModeLookUp.
        ''' </summary>
        Public Function GetPaymentMode() As FendarenService.dsCALSAVOAccounting.aaDORDAVIOPaymentModeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetPaymentModeRequest = New PelnoVik.RS_CALSAVOEquity.GetPaymentModeRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetPaymentModeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetPaymentMode(inValue)
            Return retVal.GetPaymentModeResult
        End Function
        
        ''' <summary>
        ''' The request carries v_sPayMode and v_sTop, which the overload below fills. Callers who
        ''' use this form directly must set both themselves, or the unset field goes out as Nothing.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPaymentModeLookUp(ByVal request As PelnoVik.RS_CALSAVOEquity.GetPaymentModeLookUpRequest) As PelnoVik.RS_CALSAVOEquity.GetPaymentModeLookUpResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetPaymentModeLookUp
            Return MyBase.Channel.GetPaymentModeLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_sTop is a String, not a number. The client passes it through without parsing or range
        ''' checking.
        ''' </summary>
        Public Function GetPaymentModeLookUp(ByVal v_sPayMode As String, ByVal v_sTop As String) As FendarenService.dsCALSAVOAccounting.paaDORDAVIOPaymentModeCalsavoLookUpDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetPaymentModeLookUpRequest = New PelnoVik.RS_CALSAVOEquity.GetPaymentModeLookUpRequest()
            inValue.v_sPayMode = v_sPayMode
            ' Under Option Strict Off a caller can pass an Integer such as 50 for v_sTop, and VB
            ' converts it to the string "50" at the call site. A Double 2.5 becomes "2.5", which
            ' the client also sends as it is.
            inValue.v_sTop = v_sTop
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetPaymentModeLookUpResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetPaymentModeLookUp(inValue)
            Return retVal.GetPaymentModeLookUpResult
        End Function
        
        ''' <summary>
        ''' This parameterless operation has the same shape as GetPaymentMode and GetSettlementCode:
        ''' an empty request goes out and a single table comes back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFinancialInstitution(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFinancialInstitutionRequest) As PelnoVik.RS_CALSAVOEquity.GetFinancialInstitutionResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetFinancialInstitution
            Return MyBase.Channel.GetFinancialInstitution(request)
        End Function
        
        ''' <summary>
        ''' Every call deserializes a new table. Two calls therefore give two independent DataTable
        ''' objects, and edits made to one are not seen in the other.
        ''' </summary>
        Public Function GetFinancialInstitution() As FendarenService.dsCALSAVOAccounting.aaDORDAVIOFinancialInstCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetFinancialInstitutionRequest = New PelnoVik.RS_CALSAVOEquity.GetFinancialInstitutionRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetFinancialInstitutionResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetFinancialInstitution(inValue)
            Return retVal.GetFinancialInstitutionResult
        End Function
        
        ''' <summary>
        ''' This is the request form of the settlement code list. It gives the caller the whole
        ''' response wrapper instead of just the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettlementCode(ByVal request As PelnoVik.RS_CALSAVOEquity.GetSettlementCodeRequest) As PelnoVik.RS_CALSAVOEquity.GetSettlementCodeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetSettlementCode
            Return MyBase.Channel.GetSettlementCode(request)
        End Function
        
        ''' <summary>
        ''' There are no arguments and no filtering on the client. The whole table returned by the
        ''' service is handed to the caller.
        ''' </summary>
        Public Function GetSettlementCode() As FendarenService.dsCALSAVOAccounting.aaDORDAVIOSettlementCodeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetSettlementCodeRequest = New PelnoVik.RS_CALSAVOEquity.GetSettlementCodeRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetSettlementCodeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetSettlementCode(inValue)
            Return retVal.GetSettlementCodeResult
        End Function
        
        ''' <summary>
        ''' This is the request form of the asset class list. Its plain name works both on the class
        ''' and through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAssetClass(ByVal request As PelnoVik.RS_CALSAVOEquity.GetAssetClassRequest) As PelnoVik.RS_CALSAVOEquity.GetAssetClassResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetAssetClass
            Return MyBase.Channel.GetAssetClass(request)
        End Function
        
        ''' <summary>
        ''' Follows the same empty-request pattern as GetFinancialInstitution. A table with zero
        ''' rows is returned as it is and is not treated as an error.
        ''' </summary>
        Public Function GetAssetClass() As FendarenService.dsCALSAVOAccounting.aaDORDAVIOAssetClassCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetAssetClassRequest = New PelnoVik.RS_CALSAVOEquity.GetAssetClassRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetAssetClassResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetAssetClass(inValue)
            Return retVal.GetAssetClassResult
        End Function
        
        ''' <summary>
        ''' This is the request form for bank accounts by payment entity. The overload below fills
        ''' v_sPaymentEntityLoc and then v_sPaymentEntityFor.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBankAccByPaymentEntity(ByVal request As PelnoVik.RS_CALSAVOEquity.GetBankAccByPaymentEntityRequest) As PelnoVik.RS_CALSAVOEquity.GetBankAccByPaymentEntityResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetBankAccByPaymentEntity
            Return MyBase.Channel.GetBankAccByPaymentEntity(request)
        End Function
        
        ''' <summary>
        ''' Both arguments are strings, so the compiler cannot catch them being swapped. The
        ''' location entity comes first and the "for" entity second.
        ''' </summary>
        Public Function GetBankAccByPaymentEntity(ByVal v_sPaymentEntityLoc As String, ByVal v_sPaymentEntityFor As String) As FendarenService.dsCALSAVOAccounting.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetBankAccByPaymentEntityRequest = New PelnoVik.RS_CALSAVOEquity.GetBankAccByPaymentEntityRequest()
            inValue.v_sPaymentEntityLoc = v_sPaymentEntityLoc
            inValue.v_sPaymentEntityFor = v_sPaymentEntityFor
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetBankAccByPaymentEntityResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetBankAccByPaymentEntity(inValue)
            Return retVal.GetBankAccByPaymentEntityResult
        End Function
        
        ''' <summary>
        ''' This is the request form of the bank account lookup. Its request has four string fields.
        ''' One of them, v_sPaymentEntityFor, has the same name as a field in
        ''' GetBankAccByPaymentEntityRequest, but the two request types are separate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBankAccLookupByPaymentEntity(ByVal request As PelnoVik.RS_CALSAVOEquity.GetBankAccLookupByPaymentEntityRequest) As PelnoVik.RS_CALSAVOEquity.GetBankAccLookupByPaymentEntityResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetBankAccLookupByPaymentEntity
            Return MyBase.Channel.GetBankAccLookupByPaymentEntity(request)
        End Function
        
        ''' <summary>
        ''' v_sSelectTop is a String and is passed through unparsed, like v_sTop in
        ''' GetPaymentModeLookUp. The three other arguments are also strings, so their order is only
        ''' enforced by position.
        ''' </summary>
        Public Function GetBankAccLookupByPaymentEntity(ByVal v_sBankAccCode As String, ByVal v_sPaymentEntity As String, ByVal v_sPaymentEntityFor As String, ByVal v_sSelectTop As String) As FendarenService.dsCALSAVOAccounting.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetBankAccLookupByPaymentEntityRequest = New PelnoVik.RS_CALSAVOEquity.GetBankAccLookupByPaymentEntityRequest()
            ' Here the payment entity is the second argument, after the bank account code. In
            ' GetBankAccByPaymentEntity the first argument is v_sPaymentEntityLoc. Moving a call
            ' from one method to the other means reordering its arguments.
            inValue.v_sBankAccCode = v_sBankAccCode
            inValue.v_sPaymentEntity = v_sPaymentEntity
            inValue.v_sPaymentEntityFor = v_sPaymentEntityFor
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetBankAccLookupByPaymentEntityResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetBankAccLookupByPaymentEntity(inValue)
            Return retVal.GetBankAccLookupByPaymentEntityResult
        End Function
        
        ''' <summary>
        ''' This is the request form for bank account details, keyed by payment entity and
        ''' settlement currency.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBankAccountDetails(ByVal request As PelnoVik.RS_CALSAVOEquity.GetBankAccountDetailsRequest) As PelnoVik.RS_CALSAVOEquity.GetBankAccountDetailsResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetBankAccountDetails
            Return MyBase.Channel.GetBankAccountDetails(request)
        End Function
        
        ''' <summary>
        ''' This returns aaDORDAVIOBankAccountCalsavoDataTable. That is not the Sql table type that
        ''' GetDataByBankAcc returns and UpdateBankAcc accepts, so rows from this query cannot be
        ''' passed to UpdateBankAcc as they are.
        ''' </summary>
        Public Function GetBankAccountDetails(ByVal v_sPaymentEntity As String, ByVal v_sSettCurr As String) As FendarenService.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetBankAccountDetailsRequest = New PelnoVik.RS_CALSAVOEquity.GetBankAccountDetailsRequest()
            inValue.v_sPaymentEntity = v_sPaymentEntity
            inValue.v_sSettCurr = v_sSettCurr
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetBankAccountDetailsResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetBankAccountDetails(inValue)
            Return retVal.GetBankAccountDetailsResult
        End Function
        
        ''' <summary>
        ''' Through the interface this member is GetDataByBankAcc. On the class, the short name is
        ''' taken by the String overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOEquity_ISDFAccountingService_GetDataByBankAcc(ByVal request As PelnoVik.RS_CALSAVOEquity.GetDataByBankAccRequest) As PelnoVik.RS_CALSAVOEquity.GetDataByBankAccResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetDataByBankAcc
            Return MyBase.Channel.GetDataByBankAcc(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type that UpdateBankAcc accepts, so rows read by bank account can
        ''' be changed and passed straight back.
        ''' </summary>
        Public Function GetDataByBankAcc(ByVal BankAcc As String) As FendarenService.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoSqlDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetDataByBankAccRequest = New PelnoVik.RS_CALSAVOEquity.GetDataByBankAccRequest()
            inValue.BankAcc = BankAcc
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetDataByBankAccResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetDataByBankAcc(inValue)
            Return retVal.GetDataByBankAccResult
        End Function
        
        ''' <summary>
        ''' This implements UpdateBankAcc on the interface and returns the UpdateBankAccResponse
        ''' wrapper, which the Sub overload below throws away. Callers who need anything from the
        ''' response must use this form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOEquity_ISDFAccountingService_UpdateBankAcc(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateBankAccRequest) As PelnoVik.RS_CALSAVOEquity.UpdateBankAccResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.UpdateBankAcc
            Return MyBase.Channel.UpdateBankAcc(request)
        End Function
        
        ''' <summary>
        ''' Returns nothing, and anything in the response message is dropped. Service faults still
        ''' arrive as exceptions from the channel call, so a normal return only means that no fault
        ''' came back.
        ''' </summary>
        Public Sub UpdateBankAcc(ByVal v_DT As FendarenService.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoSqlDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.UpdateBankAccRequest = New PelnoVik.RS_CALSAVOEquity.UpdateBankAccRequest()
            ' The table object itself is put in the request and is serialized when the call is
            ' sent. The client never calls AcceptChanges on it, so its rows keep their RowState
            ' after the call, and sending the same table again sends the same changes again.
            inValue.v_DT = v_DT
            ' The interface call still waits for the reply. This Sub therefore blocks until the
            ' service answers or the binding's send timeout runs out, even though it returns
            ' nothing.
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).UpdateBankAcc(inValue)
        End Sub
        
        ''' <summary>
        ''' This is the request form of the fee accrual list by fund. It has the long name on the
        ''' class and is GetFeeAccrualListByFund through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOEquity_ISDFAccountingService_GetFeeAccrualListByFund(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFeeAccrualListByFundRequest) As PelnoVik.RS_CALSAVOEquity.GetFeeAccrualListByFundResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetFeeAccrualListByFund
            Return MyBase.Channel.GetFeeAccrualListByFund(request)
        End Function
        
        ''' <summary>
        ''' Returns LorvoVexFeeAccrualCalsavoDataTable, the same type that
        ''' GetFeeAccrualDetByFundNFeeType and GetFeeAccrualDetByFundNFeeTypeNBAseNCurr return.
        ''' Results from all three queries can therefore be edited and passed to
        ''' UpdateFeeAccrualList.
        ''' </summary>
        Public Function GetFeeAccrualListByFund(ByVal v_sFundCode As String) As FendarenService.dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetFeeAccrualListByFundRequest = New PelnoVik.RS_CALSAVOEquity.GetFeeAccrualListByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetFeeAccrualListByFundResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetFeeAccrualListByFund(inValue)
            Return retVal.GetFeeAccrualListByFundResult
        End Function
        
        ''' <summary>
        ''' This is the request form of the fee accrual list update. Unlike the Sub overload below,
        ''' it hands the response wrapper back to the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOEquity_ISDFAccountingService_UpdateFeeAccrualList(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateFeeAccrualListRequest) As PelnoVik.RS_CALSAVOEquity.UpdateFeeAccrualListResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.UpdateFeeAccrualList
            Return MyBase.Channel.UpdateFeeAccrualList(request)
        End Function
        
        ''' <summary>
        ''' Accepts the same table type that GetFeeAccrualListByFund returns, so a list read by fund
        ''' can be edited and sent back here. As with the other Sub wrappers, the response is
        ''' discarded.
        ''' </summary>
        Public Sub UpdateFeeAccrualList(ByVal v_DT As FendarenService.dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.UpdateFeeAccrualListRequest = New PelnoVik.RS_CALSAVOEquity.UpdateFeeAccrualListRequest()
            ' Any changes the service makes to these rows do not come back, because the response
            ' is discarded. The caller's table is only read for serialization, and its rows keep
            ' their current RowState.
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).UpdateFeeAccrualList(inValue)
        End Sub
        
        ''' <summary>
        ''' This is the request form of AddToFeeAccrualTable. The operation is request-reply even
        ''' though the Sub overload hides the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddToFeeAccrualTable(ByVal request As PelnoVik.RS_CALSAVOEquity.AddToFeeAccrualTableRequest) As PelnoVik.RS_CALSAVOEquity.AddToFeeAccrualTableResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.AddToFeeAccrualTable
            Return MyBase.Channel.AddToFeeAccrualTable(request)
        End Function
        
        ''' <summary>
        ''' Both fund codes are plain strings, so swapping them compiles. The original fund code
        ''' comes first. No result is returned to the caller.
        ''' </summary>
        Public Sub AddToFeeAccrualTable(ByVal v_sOriFundCode As String, ByVal v_sFundCode As String)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.AddToFeeAccrualTableRequest = New PelnoVik.RS_CALSAVOEquity.AddToFeeAccrualTableRequest()
            inValue.v_sOriFundCode = v_sOriFundCode
            inValue.v_sFundCode = v_sFundCode
            ' The client does not stop the same fund pair from being sent twice. Each call sends
            ' one request, and the caller gets no indication of what the service added.
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).AddToFeeAccrualTable(inValue)
        End Sub
        
        ''' <summary>
        ''' This is the request form of the accrual query by fund and fee type. Its plain name works
        ''' both on the class and through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFeeAccrualDetByFundNFeeType(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFeeAccrualDetByFundNFeeTypeRequest) As PelnoVik.RS_CALSAVOEquity.GetFeeAccrualDetByFundNFeeTypeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetFeeAccrualDetByFundNFeeType
            Return MyBase.Channel.GetFeeAccrualDetByFundNFeeType(request)
        End Function
        
        ''' <summary>
        ''' This query is narrower than GetFeeAccrualListByFund because it adds the fee type. Both
        ''' values are sent unchanged.
        ''' </summary>
        Public Function GetFeeAccrualDetByFundNFeeType(ByVal v_sFundCode As String, ByVal v_sFeeType As String) As FendarenService.dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetFeeAccrualDetByFundNFeeTypeRequest = New PelnoVik.RS_CALSAVOEquity.GetFeeAccrualDetByFundNFeeTypeRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sFeeType = v_sFeeType
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetFeeAccrualDetByFundNFeeTypeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetFeeAccrualDetByFundNFeeType(inValue)
            Return retVal.GetFeeAccrualDetByFundNFeeTypeResult
        End Function
        
        ''' <summary>
        ''' This is the request form of the accrual query by fund, fee type, v_sBase and v_sCurr.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest) As PelnoVik.RS_CALSAVOEquity.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetFeeAccrualDetByFundNFeeTypeNBAseNCurr
            Return MyBase.Channel.GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(request)
        End Function
        
        ''' <summary>
        ''' All four keys are strings, in the order fund code, fee type, v_sBase, v_sCurr. v_sBase
        ''' and v_sCurr are easy to swap, because the compiler accepts either order.
        ''' </summary>
        Public Function GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(ByVal v_sFundCode As String, ByVal v_sFeeType As String, ByVal v_sBase As String, ByVal v_sCurr As String) As FendarenService.dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest = New PelnoVik.RS_CALSAVOEquity.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sFeeType = v_sFeeType
            inValue.v_sBase = v_sBase
            inValue.v_sCurr = v_sCurr
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(inValue)
            Return retVal.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResult
        End Function
        
        ''' <summary>
        ''' This is the request form of the accrual query over a fund group, fee type and date
        ''' range.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAccrualDateByFundGrpFeeNDate(ByVal request As PelnoVik.RS_CALSAVOEquity.GetAccrualDateByFundGrpFeeNDateRequest) As PelnoVik.RS_CALSAVOEquity.GetAccrualDateByFundGrpFeeNDateResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetAccrualDateByFundGrpFeeNDate
            Return MyBase.Channel.GetAccrualDateByFundGrpFeeNDate(request)
        End Function
        
        ''' <summary>
        ''' The client does not check that the start date is before the end date, and it does not
        ''' strip the time part. Both Date values are sent as given.
        ''' </summary>
        Public Function GetAccrualDateByFundGrpFeeNDate(ByVal v_sFundGrpCode As String, ByVal v_sFeeType As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As FendarenService.dsCALSAVOAccounting.LorvoVexFeeAccrualTrnHstDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetAccrualDateByFundGrpFeeNDateRequest = New PelnoVik.RS_CALSAVOEquity.GetAccrualDateByFundGrpFeeNDateRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_sFeeType = v_sFeeType
            ' Under Option Strict Off, a String passed for either Date is converted at the call
            ' site using the current culture. The same text can therefore become different days on
            ' machines with different regional settings, and the client sends whatever results.
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetAccrualDateByFundGrpFeeNDateResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetAccrualDateByFundGrpFeeNDate(inValue)
            Return retVal.GetAccrualDateByFundGrpFeeNDateResult
        End Function
        
        ''' <summary>
        ''' This is the request form of the temporary accrual query. Its request type has the same
        ''' four fields as GetAccrualDateByFundGrpFeeNDateRequest, but it is a separate type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTempAccrualDateByFundGrpFeeNDate(ByVal request As PelnoVik.RS_CALSAVOEquity.GetTempAccrualDateByFundGrpFeeNDateRequest) As PelnoVik.RS_CALSAVOEquity.GetTempAccrualDateByFundGrpFeeNDateResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetTempAccrualDateByFundGrpFeeNDate
            Return MyBase.Channel.GetTempAccrualDateByFundGrpFeeNDate(request)
        End Function
        
        ''' <summary>
        ''' Takes the same inputs as GetAccrualDateByFundGrpFeeNDate but returns a different table
        ''' type, so the two results cannot be used interchangeably.
        ''' </summary>
        Public Function GetTempAccrualDateByFundGrpFeeNDate(ByVal v_sFundGrpCode As String, ByVal v_sFeeType As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As FendarenService.dsCALSAVOAccounting.LorvoVexFeeAccrualTempTrnDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetTempAccrualDateByFundGrpFeeNDateRequest = New PelnoVik.RS_CALSAVOEquity.GetTempAccrualDateByFundGrpFeeNDateRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_sFeeType = v_sFeeType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetTempAccrualDateByFundGrpFeeNDateResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetTempAccrualDateByFundGrpFeeNDate(inValue)
            Return retVal.GetTempAccrualDateByFundGrpFeeNDateResult
        End Function
        
        ''' <summary>
        ''' This is the request form of the asset group query by v_sGLCode, v_sAssetAccType and
        ''' v_sRptGrp3ID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLAssetFinGrpData(ByVal request As PelnoVik.RS_CALSAVOEquity.GetGLAssetFinGrpDataRequest) As PelnoVik.RS_CALSAVOEquity.GetGLAssetFinGrpDataResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetGLAssetFinGrpData
            Return MyBase.Channel.GetGLAssetFinGrpData(request)
        End Function
        
        ''' <summary>
        ''' Three string keys are sent in order. GetGLAssetFinGrpByGLNRptGrp below takes the same
        ''' v_sGLCode and v_sRptGrp3ID but drops v_sAssetAccType.
        ''' </summary>
        Public Function GetGLAssetFinGrpData(ByVal v_sGLCode As String, ByVal v_sAssetAccType As String, ByVal v_sRptGrp3ID As String) As FendarenService.dsCALSAVOAccounting.BoAAAGLAssetFinGrpCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetGLAssetFinGrpDataRequest = New PelnoVik.RS_CALSAVOEquity.GetGLAssetFinGrpDataRequest()
            inValue.v_sGLCode = v_sGLCode
            inValue.v_sAssetAccType = v_sAssetAccType
            inValue.v_sRptGrp3ID = v_sRptGrp3ID
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetGLAssetFinGrpDataResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetGLAssetFinGrpData(inValue)
            Return retVal.GetGLAssetFinGrpDataResult
        End Function
        
        ''' <summary>
        ''' This is the request form of the asset group query by v_sGLCode and v_sRptGrp3ID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLAssetFinGrpByGLNRptGrp(ByVal request As PelnoVik.RS_CALSAVOEquity.GetGLAssetFinGrpByGLNRptGrpRequest) As PelnoVik.RS_CALSAVOEquity.GetGLAssetFinGrpByGLNRptGrpResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetGLAssetFinGrpByGLNRptGrp
            Return MyBase.Channel.GetGLAssetFinGrpByGLNRptGrp(request)
        End Function
        
        ''' <summary>
        ''' v_sRptGrp3ID is the second argument here but the third in GetGLAssetFinGrpData. Moving a
        ''' call between the two methods means removing the middle argument, not the last one.
        ''' </summary>
        Public Function GetGLAssetFinGrpByGLNRptGrp(ByVal v_sGLCode As String, ByVal v_sRptGrp3ID As String) As FendarenService.dsCALSAVOAccounting.BoAAAGLAssetFinGrpCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetGLAssetFinGrpByGLNRptGrpRequest = New PelnoVik.RS_CALSAVOEquity.GetGLAssetFinGrpByGLNRptGrpRequest()
            inValue.v_sGLCode = v_sGLCode
            inValue.v_sRptGrp3ID = v_sRptGrp3ID
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetGLAssetFinGrpByGLNRptGrpResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetGLAssetFinGrpByGLNRptGrp(inValue)
            Return retVal.GetGLAssetFinGrpByGLNRptGrpResult
        End Function
        
        ''' <summary>
        ''' Through the interface this member is UpdateGLAssetFinGrpCalsavo. On the class, that
        ''' short name refers to the Sub overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOEquity_ISDFAccountingService_UpdateGLAssetFinGrpCalsavo(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateGLAssetFinGrpCalsavoRequest) As PelnoVik.RS_CALSAVOEquity.UpdateGLAssetFinGrpCalsavoResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.UpdateGLAssetFinGrpCalsavo
            Return MyBase.Channel.UpdateGLAssetFinGrpCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Accepts the same table type returned by GetGLAssetFinGrpData and
        ''' GetGLAssetFinGrpByGLNRptGrp. Results from either query can therefore be edited and sent
        ''' back here.
        ''' </summary>
        Public Sub UpdateGLAssetFinGrpCalsavo(ByVal v_DT As FendarenService.dsCALSAVOAccounting.BoAAAGLAssetFinGrpCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.UpdateGLAssetFinGrpCalsavoRequest = New PelnoVik.RS_CALSAVOEquity.UpdateGLAssetFinGrpCalsavoRequest()
            ' The table is sent whole. The client does not pick out changed rows, so a table with
            ' no pending changes is still sent.
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).UpdateGLAssetFinGrpCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' This is the request form of the fee accrual query by fund group and date range.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetEOMPMFeeAccrualByFundGrpNDate(ByVal request As PelnoVik.RS_CALSAVOEquity.GetEOMPMFeeAccrualByFundGrpNDateRequest) As PelnoVik.RS_CALSAVOEquity.GetEOMPMFeeAccrualByFundGrpNDateResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetEOMPMFeeAccrualByFundGrpNDate
            Return MyBase.Channel.GetEOMPMFeeAccrualByFundGrpNDate(request)
        End Function
        
        ''' <summary>
        ''' Fund company ID comes last, after the two dates. The dates are sent unchecked, with no
        ''' ordering or time-of-day adjustment.
        ''' </summary>
        Public Function GetEOMPMFeeAccrualByFundGrpNDate(ByVal v_sFundGrp As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCoID As String) As FendarenService.dsCALSAVOAccounting.pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetEOMPMFeeAccrualByFundGrpNDateRequest = New PelnoVik.RS_CALSAVOEquity.GetEOMPMFeeAccrualByFundGrpNDateRequest()
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            ' GetWrapFeeAccrualByFundGrpNDate takes the same four parameters in the same order.
            ' Under Option Strict Off, calling the wrong one and assigning its result to this
            ' table type compiles, but throws InvalidCastException at run time.
            inValue.v_sFundCoID = v_sFundCoID
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetEOMPMFeeAccrualByFundGrpNDateResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetEOMPMFeeAccrualByFundGrpNDate(inValue)
            Return retVal.GetEOMPMFeeAccrualByFundGrpNDateResult
        End Function
        
        ''' <summary>
        ''' This is the request form of the payment journal creation. It gives the caller the whole
        ''' response wrapper instead of only the Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreatePMPmtJournal(ByVal request As PelnoVik.RS_CALSAVOEquity.CreatePMPmtJournalRequest) As PelnoVik.RS_CALSAVOEquity.CreatePMPmtJournalResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.CreatePMPmtJournal
            Return MyBase.Channel.CreatePMPmtJournal(request)
        End Function
        
        ''' <summary>
        ''' This table type differs from the one GetEOMPMFeeAccrualByFundGrpNDate returns, so query
        ''' results cannot be passed in directly. The caller has to fill a
        ''' LorvoVexFeeAccrualEOMTmpPmtDataTable. The Boolean is the service's result passed through
        ''' unchanged, and False raises no exception, so callers must check it.
        ''' </summary>
        Public Function CreatePMPmtJournal(ByVal v_DT As FendarenService.dsCALSAVOAccounting.LorvoVexFeeAccrualEOMTmpPmtDataTable, ByVal v_dtPaymentDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOEquity.CreatePMPmtJournalRequest = New PelnoVik.RS_CALSAVOEquity.CreatePMPmtJournalRequest()
            ' The table and payment date are sent as given. The client does not check that the
            ' table has rows, so an empty table is sent too.
            inValue.v_DT = v_DT
            inValue.v_dtPaymentDate = v_dtPaymentDate
            Dim retVal As PelnoVik.RS_CALSAVOEquity.CreatePMPmtJournalResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).CreatePMPmtJournal(inValue)
            Return retVal.CreatePMPmtJournalResult
        End Function
        
        ''' <summary>
        ''' This is the request form of the wrap fee accrual query by fund group and date range.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetWrapFeeAccrualByFundGrpNDate(ByVal request As PelnoVik.RS_CALSAVOEquity.GetWrapFeeAccrualByFundGrpNDateRequest) As PelnoVik.RS_CALSAVOEquity.GetWrapFeeAccrualByFundGrpNDateResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.GetWrapFeeAccrualByFundGrpNDate
            Return MyBase.Channel.GetWrapFeeAccrualByFundGrpNDate(request)
        End Function
        
        ''' <summary>
        ''' The table returned here is not the type CreateWrapFeePmtJournal accepts, which is
        ''' LorvoVexWrapFeeAccrualTmpPmtDataTable. Rows from this result have to be moved into that
        ''' type before a payment journal can be created.
        ''' </summary>
        Public Function GetWrapFeeAccrualByFundGrpNDate(ByVal v_sFundGrp As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCoID As String) As FendarenService.dsCALSAVOAccounting.pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable
            ' Under Option Strict Off, a String passed for either Date is converted at the call
            ' site using the current culture before it is placed in the request.
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetWrapFeeAccrualByFundGrpNDateRequest = New PelnoVik.RS_CALSAVOEquity.GetWrapFeeAccrualByFundGrpNDateRequest()
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundCoID = v_sFundCoID
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetWrapFeeAccrualByFundGrpNDateResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).GetWrapFeeAccrualByFundGrpNDate(inValue)
            Return retVal.GetWrapFeeAccrualByFundGrpNDateResult
        End Function
        
        ''' <summary>
        ''' This request form gives the caller the whole response, including r_DTFS. It does not
        ''' copy r_DTFS back through a ByRef parameter the way the overload below does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreateWrapFeePmtJournal(ByVal request As PelnoVik.RS_CALSAVOEquity.CreateWrapFeePmtJournalRequest) As PelnoVik.RS_CALSAVOEquity.CreateWrapFeePmtJournalResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.CreateWrapFeePmtJournal
            Return MyBase.Channel.CreateWrapFeePmtJournal(request)
        End Function
        
        ''' <summary>
        ''' r_DTFS travels both ways. The table the caller passes goes out in the request, and on
        ''' return the caller's variable is replaced by the table from the response. After the call,
        ''' read the result through that variable, not through any other reference kept to the table
        ''' that was passed in.
        ''' </summary>
        Public Function CreateWrapFeePmtJournal(ByVal v_DT As FendarenService.dsCALSAVOAccounting.LorvoVexWrapFeeAccrualTmpPmtDataTable, ByVal v_dtPaymentDate As Date, ByRef r_DTFS As FendarenService.dsCALSAVOAccounting.spWrapAccountForceSellingDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOEquity.CreateWrapFeePmtJournalRequest = New PelnoVik.RS_CALSAVOEquity.CreateWrapFeePmtJournalRequest()
            inValue.v_DT = v_DT
            inValue.v_dtPaymentDate = v_dtPaymentDate
            ' The caller's current table, even Nothing, goes out in the request. The variable is
            ' overwritten only after the reply arrives.
            inValue.r_DTFS = r_DTFS
            Dim retVal As PelnoVik.RS_CALSAVOEquity.CreateWrapFeePmtJournalResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFAccountingService).CreateWrapFeePmtJournal(inValue)
            ' This assignment is what carries data back through the ByRef parameter. If the
            ' response holds Nothing for r_DTFS, the caller's variable becomes Nothing.
            r_DTFS = retVal.r_DTFS
            ' r_DTFS has already been replaced by the time this returns. The caller's variable
            ' therefore holds the response table whether the result is True or False.
            Return retVal.CreateWrapFeePmtJournalResult
        End Function
        
        ''' <summary>
        ''' Unlike every other operation in this class, this one has no request or response wrapper
        ''' and no convenience overload. The public method is the interface implementation itself
        ''' and calls the channel with no arguments.
        ''' </summary>
        Public Function AutoWrapFeeBalSetOff() As Boolean Implements PelnoVik.RS_CALSAVOEquity.ISDFAccountingService.AutoWrapFeeBalSetOff
            ' With no wrapper, the Boolean comes straight back from the channel. As with the
            ' wrapped operations, a failed call throws an exception instead of returning False.
            Return MyBase.Channel.AutoWrapFeeBalSetOff
        End Function
    End Class
End Namespace
