' Wraps a remote accounting service in a client object that turns plain arguments into request
' messages and takes typed data tables or flags back out of the replies. Each operation but the
' last comes as a pair. One member takes the whole request message and sends it straight down the
' channel that ClientBase holds. The other is a public overload that fills a new request from its
' parameters, routes it through the interface to that first member, and returns one field of the
' response. Several update calls take the same table type that an earlier read returns, so callers
' can fetch a table, edit it and send it back, while other writes need tables the reads never
' produce. No call catches errors, and Option Strict forces the explicit CType conversion seen in
' every overload.
Option Strict On
Option Explicit On


Namespace RS_CALSAVORateRef
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members when stepping in from calling
    ''' code. The base ClientBase owns the channel, its opening and closing, and its fault state,
    ''' and this class adds no state of its own. As with any ClientBase, an instance whose channel
    ''' has faulted cannot carry further calls and has to be replaced.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CALSAVOAccountingServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CALSAVORateRef.ISDFAccountingService)
        Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService
        
        ''' <summary>
        ''' Takes everything about the endpoint (address, binding and behaviours) from the
        ''' application configuration for this contract, so no endpoint detail is set in code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects one endpoint element from configuration by its name. This lets a single
        ''' configuration file hold several endpoints for the same contract and choose among them
        ''' per instance.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviours of the named configuration endpoint but replaces its
        ''' address with this string, which ClientBase turns into an EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Does the same override as the string form, except that the caller supplies a ready
        ''' EndpointAddress. That object can carry identity or headers, which a plain string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration entirely: the binding and address both come from code, so nothing
        ''' in the configuration file affects this instance's endpoint.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-level form of the operation. It hands the request object to the channel
        ''' unchanged and returns the whole response without checking either one. EditorBrowsable
        ''' Advanced lets editors hide this form from completion lists, so callers mostly see the
        ''' plain overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLChart(ByVal request As PelnoVik.RS_CALSAVORateRef.GetGLChartRequest) As PelnoVik.RS_CALSAVORateRef.GetGLChartResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetGLChart
            ' Channel is the proxy that ClientBase builds for the contract. If the client was not
            ' opened explicitly, the first call made through it opens the connection.
            Return MyBase.Channel.GetGLChart(request)
        End Function
        
        Public Function GetGLChart() As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.BoAAAGLChartCalsavoDataTable
            ' Each call builds a fresh request object, so no request state carries over between
            ' calls on the same client. Because this operation takes no arguments, the request
            ' goes out with no fields set.
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetGLChartRequest = New PelnoVik.RS_CALSAVORateRef.GetGLChartRequest()
            ' Calling through the ISDFAccountingService cast reaches the Implements member
            ' whatever its public name is. Every overload with plain parameters uses the cast for
            ' that reason. Calling by name would work here, but not for the members whose public
            ' names carry the RS_CALSAVORateRef_ISDFAccountingService_ prefix.
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetGLChartResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetGLChart(inValue)
            Return retVal.GetGLChartResult
        End Function
        
        ''' <summary>
        ''' This member has a prefixed public name but still implements the interface's
        ''' GetGLChartByGLMapCode. The plain overload below reaches it through the interface cast. A
        ''' caller who needs the whole response must use this prefixed name or cast the client to
        ''' the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVORateRef_ISDFAccountingService_GetGLChartByGLMapCode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetGLChartByGLMapCodeRequest) As PelnoVik.RS_CALSAVORateRef.GetGLChartByGLMapCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetGLChartByGLMapCode
            Return MyBase.Channel.GetGLChartByGLMapCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as the parameterless GetGLChart, filtered by the map code.
        ''' The code string is copied into the request exactly as given, Nothing included, and this
        ''' client does not trim or validate it.
        ''' </summary>
        Public Function GetGLChartByGLMapCode(ByVal v_sGLMapCode As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.BoAAAGLChartCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetGLChartByGLMapCodeRequest = New PelnoVik.RS_CALSAVORateRef.GetGLChartByGLMapCodeRequest()
            inValue.v_sGLMapCode = v_sGLMapCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetGLChartByGLMapCodeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetGLChartByGLMapCode(inValue)
            Return retVal.GetGLChartByGLMapCodeResult
        End Function
        
        ''' <summary>
        ''' Sends the update message and returns the whole response. The plain overload reads the
        ''' Boolean result from that response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpDateGLChart(ByVal request As PelnoVik.RS_CALSAVORateRef.UpDateGLChartRequest) As PelnoVik.RS_CALSAVORateRef.UpDateGLChartResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.UpDateGLChart
            Return MyBase.Channel.UpDateGLChart(request)
        End Function
        
        ''' <summary>
        ''' Copies the eleven arguments, in declaration order, into the request fields of the same
        ''' names and returns the service's Boolean unchanged; this client draws no conclusion from
        ''' it. v_sValGL travels as a Boolean and the three flags as Short, so under Option Strict a
        ''' caller holding an Integer variable must convert it explicitly before the call compiles.
        ''' </summary>
        Public Function UpDateGLChart(ByVal v_sqGLCode As String,  _
                    ByVal v_sMapGL As String,  _
                    ByVal v_sDescription As String,  _
                    ByVal v_sValGL As Boolean,  _
                    ByVal v_sTBType As String,  _
                    ByVal v_sqRptGrpID As String,  _
                    ByVal v_sqRptGrp1ID As String,  _
                    ByVal v_sqRptGrp2ID As String,  _
                    ByVal v_CashFlag As Short,  _
                    ByVal v_BlockFlag As Short,  _
                    ByVal v_ExpFlag As Short) As Boolean
            ' Any request field left unassigned here would keep its default value in the outgoing
            ' message. Adding a parameter therefore also needs a matching assignment below.
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpDateGLChartRequest = New PelnoVik.RS_CALSAVORateRef.UpDateGLChartRequest()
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
            ' The reply is read only after the service answers. A fault or communication failure
            ' surfaces as an exception, and in that case no Boolean is returned.
            Dim retVal As PelnoVik.RS_CALSAVORateRef.UpDateGLChartResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).UpDateGLChart(inValue)
            Return retVal.UpDateGLChartResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the MJ chart read, sent to the channel as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLChartForMJ(ByVal request As PelnoVik.RS_CALSAVORateRef.GetGLChartForMJRequest) As PelnoVik.RS_CALSAVORateRef.GetGLChartForMJResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetGLChartForMJ
            Return MyBase.Channel.GetGLChartForMJ(request)
        End Function
        
        ''' <summary>
        ''' The fund code and currency are copied into the request unchanged. GetGLChartForMJ_Search
        ''' returns the same table type, so code that shows one result can show the other without
        ''' conversion.
        ''' </summary>
        Public Function GetGLChartForMJ(ByVal v_strFundCode As String, ByVal v_strCurrency As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.pBoAAAGLChartCalsavoSelectForMJDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetGLChartForMJRequest = New PelnoVik.RS_CALSAVORateRef.GetGLChartForMJRequest()
            inValue.v_strFundCode = v_strFundCode
            inValue.v_strCurrency = v_strCurrency
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetGLChartForMJResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetGLChartForMJ(inValue)
            Return retVal.GetGLChartForMJResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the keyed MJ chart search, passed to the channel untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLChartForMJ_Search(ByVal request As PelnoVik.RS_CALSAVORateRef.GetGLChartForMJ_SearchRequest) As PelnoVik.RS_CALSAVORateRef.GetGLChartForMJ_SearchResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetGLChartForMJ_Search
            Return MyBase.Channel.GetGLChartForMJ_Search(request)
        End Function
        
        ''' <summary>
        ''' Adds v_strKey to the two filters that GetGLChartForMJ takes. This client sends the key
        ''' verbatim, adding no wildcard and no trimming.
        ''' </summary>
        Public Function GetGLChartForMJ_Search(ByVal v_strFundCode As String,  _
                    ByVal v_strCurrency As String,  _
                    ByVal v_strKey As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.pBoAAAGLChartCalsavoSelectForMJDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetGLChartForMJ_SearchRequest = New PelnoVik.RS_CALSAVORateRef.GetGLChartForMJ_SearchRequest()
            inValue.v_strFundCode = v_strFundCode
            inValue.v_strCurrency = v_strCurrency
            inValue.v_strKey = v_strKey
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetGLChartForMJ_SearchResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetGLChartForMJ_Search(inValue)
            Return retVal.GetGLChartForMJ_SearchResult
        End Function
        
        ''' <summary>
        ''' Prefixed name for the interface's GetGLMapLibCode. The prefix is needed because the
        ''' plain overload below uses the operation's own name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVORateRef_ISDFAccountingService_GetGLMapLibCode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetGLMapLibCodeRequest) As PelnoVik.RS_CALSAVORateRef.GetGLMapLibCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetGLMapLibCode
            Return MyBase.Channel.GetGLMapLibCode(request)
        End Function
        
        ''' <summary>
        ''' Looks up map library rows by code. GetDataByPrefix returns the same
        ''' BoAAAGLMapLibraryCalsavoDataTable type, so both reads can feed the same consumers.
        ''' </summary>
        Public Function GetGLMapLibCode(ByVal GLMapCode As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.BoAAAGLMapLibraryCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetGLMapLibCodeRequest = New PelnoVik.RS_CALSAVORateRef.GetGLMapLibCodeRequest()
            inValue.GLMapCode = GLMapCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetGLMapLibCodeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetGLMapLibCode(inValue)
            Return retVal.GetGLMapLibCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed name for the interface's GetDataByPrefix. Callers normally use the plain
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVORateRef_ISDFAccountingService_GetDataByPrefix(ByVal request As PelnoVik.RS_CALSAVORateRef.GetDataByPrefixRequest) As PelnoVik.RS_CALSAVORateRef.GetDataByPrefixResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetDataByPrefix
            Return MyBase.Channel.GetDataByPrefix(request)
        End Function
        
        ''' <summary>
        ''' The prefix is sent verbatim, and all matching happens beyond this client.
        ''' </summary>
        Public Function GetDataByPrefix(ByVal prefix As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.BoAAAGLMapLibraryCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetDataByPrefixRequest = New PelnoVik.RS_CALSAVORateRef.GetDataByPrefixRequest()
            inValue.prefix = prefix
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetDataByPrefixResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetDataByPrefix(inValue)
            Return retVal.GetDataByPrefixResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the payment-mode read, with no checks on request or response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPaymentMode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetPaymentModeRequest) As PelnoVik.RS_CALSAVORateRef.GetPaymentModeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetPaymentMode
            Return MyBase.Channel.GetPaymentMode(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments, so the request is empty. The result is the full payment-mode table
        ''' type, which differs from the lookup table that GetPaymentModeLookUp returns.
        ''' </summary>
        Public Function GetPaymentMode() As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.aaDORDAVIOPaymentModeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetPaymentModeRequest = New PelnoVik.RS_CALSAVORateRef.GetPaymentModeRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetPaymentModeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetPaymentMode(inValue)
            Return retVal.GetPaymentModeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the payment-mode lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPaymentModeLookUp(ByVal request As PelnoVik.RS_CALSAVORateRef.GetPaymentModeLookUpRequest) As PelnoVik.RS_CALSAVORateRef.GetPaymentModeLookUpResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetPaymentModeLookUp
            Return MyBase.Channel.GetPaymentModeLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_sTop is a String, not a number, and this client passes it through without parsing it.
        ''' A non-numeric value therefore goes out as it is and is not caught here. v_sPayMode
        ''' likewise goes out verbatim.
        ''' </summary>
        Public Function GetPaymentModeLookUp(ByVal v_sPayMode As String,  _
                    ByVal v_sTop As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.paaDORDAVIOPaymentModeCalsavoLookUpDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetPaymentModeLookUpRequest = New PelnoVik.RS_CALSAVORateRef.GetPaymentModeLookUpRequest()
            inValue.v_sPayMode = v_sPayMode
            inValue.v_sTop = v_sTop
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetPaymentModeLookUpResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetPaymentModeLookUp(inValue)
            Return retVal.GetPaymentModeLookUpResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the financial-institution read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFinancialInstitution(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFinancialInstitutionRequest) As PelnoVik.RS_CALSAVORateRef.GetFinancialInstitutionResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetFinancialInstitution
            Return MyBase.Channel.GetFinancialInstitution(request)
        End Function
        
        ''' <summary>
        ''' Parameterless read: the request carries no fields and the whole result table is returned
        ''' as it arrives.
        ''' </summary>
        Public Function GetFinancialInstitution() As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.aaDORDAVIOFinancialInstCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetFinancialInstitutionRequest = New PelnoVik.RS_CALSAVORateRef.GetFinancialInstitutionRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetFinancialInstitutionResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetFinancialInstitution(inValue)
            Return retVal.GetFinancialInstitutionResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the settlement-code read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettlementCode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetSettlementCodeRequest) As PelnoVik.RS_CALSAVORateRef.GetSettlementCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetSettlementCode
            Return MyBase.Channel.GetSettlementCode(request)
        End Function
        
        ''' <summary>
        ''' Parameterless read, built the same way as GetFinancialInstitution: an empty request, and
        ''' the single result field returned.
        ''' </summary>
        Public Function GetSettlementCode() As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.aaDORDAVIOSettlementCodeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetSettlementCodeRequest = New PelnoVik.RS_CALSAVORateRef.GetSettlementCodeRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetSettlementCodeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetSettlementCode(inValue)
            Return retVal.GetSettlementCodeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the asset-class read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAssetClass(ByVal request As PelnoVik.RS_CALSAVORateRef.GetAssetClassRequest) As PelnoVik.RS_CALSAVORateRef.GetAssetClassResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetAssetClass
            Return MyBase.Channel.GetAssetClass(request)
        End Function
        
        ''' <summary>
        ''' Parameterless read returning the asset-class table type from the response without any
        ''' inspection.
        ''' </summary>
        Public Function GetAssetClass() As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.aaDORDAVIOAssetClassCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetAssetClassRequest = New PelnoVik.RS_CALSAVORateRef.GetAssetClassRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetAssetClassResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetAssetClass(inValue)
            Return retVal.GetAssetClassResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the bank-account read by payment entity.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBankAccByPaymentEntity(ByVal request As PelnoVik.RS_CALSAVORateRef.GetBankAccByPaymentEntityRequest) As PelnoVik.RS_CALSAVORateRef.GetBankAccByPaymentEntityResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetBankAccByPaymentEntity
            Return MyBase.Channel.GetBankAccByPaymentEntity(request)
        End Function
        
        ''' <summary>
        ''' Both arguments are Strings, so swapping the location and the "for" entity still compiles
        ''' but sends them in reverse order. The result type belongs to this read alone and cannot
        ''' be passed to UpdateBankAcc.
        ''' </summary>
        Public Function GetBankAccByPaymentEntity(ByVal v_sPaymentEntityLoc As String,  _
                    ByVal v_sPaymentEntityFor As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetBankAccByPaymentEntityRequest = New PelnoVik.RS_CALSAVORateRef.GetBankAccByPaymentEntityRequest()
            inValue.v_sPaymentEntityLoc = v_sPaymentEntityLoc
            inValue.v_sPaymentEntityFor = v_sPaymentEntityFor
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetBankAccByPaymentEntityResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetBankAccByPaymentEntity(inValue)
            Return retVal.GetBankAccByPaymentEntityResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the bank-account lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBankAccLookupByPaymentEntity(ByVal request As PelnoVik.RS_CALSAVORateRef.GetBankAccLookupByPaymentEntityRequest) As PelnoVik.RS_CALSAVORateRef.GetBankAccLookupByPaymentEntityResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetBankAccLookupByPaymentEntity
            Return MyBase.Channel.GetBankAccLookupByPaymentEntity(request)
        End Function
        
        ''' <summary>
        ''' Sends four Strings, including v_sSelectTop, which this client does not parse. Since
        ''' every parameter is a String, argument order is the only thing that keeps the bank
        ''' account code, the entity and the "for" entity apart.
        ''' </summary>
        Public Function GetBankAccLookupByPaymentEntity(ByVal v_sBankAccCode As String,  _
                    ByVal v_sPaymentEntity As String,  _
                    ByVal v_sPaymentEntityFor As String,  _
                    ByVal v_sSelectTop As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetBankAccLookupByPaymentEntityRequest = New PelnoVik.RS_CALSAVORateRef.GetBankAccLookupByPaymentEntityRequest()
            inValue.v_sBankAccCode = v_sBankAccCode
            inValue.v_sPaymentEntity = v_sPaymentEntity
            inValue.v_sPaymentEntityFor = v_sPaymentEntityFor
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetBankAccLookupByPaymentEntityResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetBankAccLookupByPaymentEntity(inValue)
            Return retVal.GetBankAccLookupByPaymentEntityResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the bank-account details read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBankAccountDetails(ByVal request As PelnoVik.RS_CALSAVORateRef.GetBankAccountDetailsRequest) As PelnoVik.RS_CALSAVORateRef.GetBankAccountDetailsResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetBankAccountDetails
            Return MyBase.Channel.GetBankAccountDetails(request)
        End Function
        
        ''' <summary>
        ''' Returns aaDORDAVIOBankAccountCalsavoDataTable, which is not the Sql table type that
        ''' UpdateBankAcc takes. Rows meant to be saved must come from GetDataByBankAcc instead.
        ''' </summary>
        Public Function GetBankAccountDetails(ByVal v_sPaymentEntity As String,  _
                    ByVal v_sSettCurr As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetBankAccountDetailsRequest = New PelnoVik.RS_CALSAVORateRef.GetBankAccountDetailsRequest()
            inValue.v_sPaymentEntity = v_sPaymentEntity
            inValue.v_sSettCurr = v_sSettCurr
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetBankAccountDetailsResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetBankAccountDetails(inValue)
            Return retVal.GetBankAccountDetailsResult
        End Function
        
        ''' <summary>
        ''' Prefixed name for the interface's GetDataByBankAcc, which the plain overload reaches
        ''' through the cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVORateRef_ISDFAccountingService_GetDataByBankAcc(ByVal request As PelnoVik.RS_CALSAVORateRef.GetDataByBankAccRequest) As PelnoVik.RS_CALSAVORateRef.GetDataByBankAccResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetDataByBankAcc
            Return MyBase.Channel.GetDataByBankAcc(request)
        End Function
        
        ''' <summary>
        ''' Fetches the one table type that UpdateBankAcc accepts. This makes it the read half of
        ''' the bank-account edit cycle.
        ''' </summary>
        Public Function GetDataByBankAcc(ByVal BankAcc As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoSqlDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetDataByBankAccRequest = New PelnoVik.RS_CALSAVORateRef.GetDataByBankAccRequest()
            inValue.BankAcc = BankAcc
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetDataByBankAccResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetDataByBankAcc(inValue)
            Return retVal.GetDataByBankAccResult
        End Function
        
        ''' <summary>
        ''' Returns the response object here; the Sub overload below drops it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVORateRef_ISDFAccountingService_UpdateBankAcc(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateBankAccRequest) As PelnoVik.RS_CALSAVORateRef.UpdateBankAccResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.UpdateBankAcc
            Return MyBase.Channel.UpdateBankAcc(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole table in one request and returns nothing. Success shows only as the
        ''' absence of an exception, and whatever the response carries is dropped.
        ''' </summary>
        Public Sub UpdateBankAcc(ByVal v_DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoSqlDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateBankAccRequest = New PelnoVik.RS_CALSAVORateRef.UpdateBankAccRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).UpdateBankAcc(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed name for the interface's GetFeeAccrualListByFund.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVORateRef_ISDFAccountingService_GetFeeAccrualListByFund(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFeeAccrualListByFundRequest) As PelnoVik.RS_CALSAVORateRef.GetFeeAccrualListByFundResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetFeeAccrualListByFund
            Return MyBase.Channel.GetFeeAccrualListByFund(request)
        End Function
        
        ''' <summary>
        ''' Returns LorvoVexFeeAccrualCalsavoDataTable. This is the type UpdateFeeAccrualList takes,
        ''' and both GetFeeAccrualDet reads return it too, so any of the three reads can supply rows
        ''' for that update.
        ''' </summary>
        Public Function GetFeeAccrualListByFund(ByVal v_sFundCode As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetFeeAccrualListByFundRequest = New PelnoVik.RS_CALSAVORateRef.GetFeeAccrualListByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetFeeAccrualListByFundResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetFeeAccrualListByFund(inValue)
            Return retVal.GetFeeAccrualListByFundResult
        End Function
        
        ''' <summary>
        ''' Prefixed name for the interface's UpdateFeeAccrualList. Its response reaches only
        ''' callers who use this form directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVORateRef_ISDFAccountingService_UpdateFeeAccrualList(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateFeeAccrualListRequest) As PelnoVik.RS_CALSAVORateRef.UpdateFeeAccrualListResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.UpdateFeeAccrualList
            Return MyBase.Channel.UpdateFeeAccrualList(request)
        End Function
        
        ''' <summary>
        ''' Writes the fee accrual table back in one request. Like the other table updates, it
        ''' discards the response and reports failure only through exceptions.
        ''' </summary>
        Public Sub UpdateFeeAccrualList(ByVal v_DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateFeeAccrualListRequest = New PelnoVik.RS_CALSAVORateRef.UpdateFeeAccrualListRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).UpdateFeeAccrualList(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of the fee accrual copy between funds.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddToFeeAccrualTable(ByVal request As PelnoVik.RS_CALSAVORateRef.AddToFeeAccrualTableRequest) As PelnoVik.RS_CALSAVORateRef.AddToFeeAccrualTableResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.AddToFeeAccrualTable
            Return MyBase.Channel.AddToFeeAccrualTable(request)
        End Function
        
        ''' <summary>
        ''' Both fund codes are Strings, with the original first. Swapping them compiles but sends
        ''' them in reverse. No result comes back, because the response is dropped.
        ''' </summary>
        Public Sub AddToFeeAccrualTable(ByVal v_sOriFundCode As String,  _
                    ByVal v_sFundCode As String)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.AddToFeeAccrualTableRequest = New PelnoVik.RS_CALSAVORateRef.AddToFeeAccrualTableRequest()
            inValue.v_sOriFundCode = v_sOriFundCode
            inValue.v_sFundCode = v_sFundCode
            CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).AddToFeeAccrualTable(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of the accrual detail read by fund and fee type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFeeAccrualDetByFundNFeeType(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFeeAccrualDetByFundNFeeTypeRequest) As PelnoVik.RS_CALSAVORateRef.GetFeeAccrualDetByFundNFeeTypeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetFeeAccrualDetByFundNFeeType
            Return MyBase.Channel.GetFeeAccrualDetByFundNFeeType(request)
        End Function
        
        ''' <summary>
        ''' Filters the fee accrual table by fund and fee type. It returns the same type as
        ''' GetFeeAccrualListByFund, so its rows can go to UpdateFeeAccrualList.
        ''' </summary>
        Public Function GetFeeAccrualDetByFundNFeeType(ByVal v_sFundCode As String, ByVal v_sFeeType As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetFeeAccrualDetByFundNFeeTypeRequest = New PelnoVik.RS_CALSAVORateRef.GetFeeAccrualDetByFundNFeeTypeRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sFeeType = v_sFeeType
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetFeeAccrualDetByFundNFeeTypeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetFeeAccrualDetByFundNFeeType(inValue)
            Return retVal.GetFeeAccrualDetByFundNFeeTypeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the four-filter accrual detail read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest) As PelnoVik.RS_CALSAVORateRef.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetFeeAccrualDetByFundNFeeTypeNBAseNCurr
            Return MyBase.Channel.GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(request)
        End Function
        
        ''' <summary>
        ''' Adds base and currency filters to the two filters of GetFeeAccrualDetByFundNFeeType. All
        ''' four Strings go out verbatim, and the table type returned is the same one.
        ''' </summary>
        Public Function GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(ByVal v_sFundCode As String,  _
                    ByVal v_sFeeType As String,  _
                    ByVal v_sBase As String,  _
                    ByVal v_sCurr As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest = New PelnoVik.RS_CALSAVORateRef.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sFeeType = v_sFeeType
            inValue.v_sBase = v_sBase
            inValue.v_sCurr = v_sCurr
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(inValue)
            Return retVal.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the accrual history read by fund group, fee and date range.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAccrualDateByFundGrpFeeNDate(ByVal request As PelnoVik.RS_CALSAVORateRef.GetAccrualDateByFundGrpFeeNDateRequest) As PelnoVik.RS_CALSAVORateRef.GetAccrualDateByFundGrpFeeNDateResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetAccrualDateByFundGrpFeeNDate
            Return MyBase.Channel.GetAccrualDateByFundGrpFeeNDate(request)
        End Function
        
        ''' <summary>
        ''' The start and end dates are Date values, so they cannot be Nothing; an unassigned Date
        ''' variable sends Date.MinValue. This client does not check that the start date comes
        ''' before the end date.
        ''' </summary>
        Public Function GetAccrualDateByFundGrpFeeNDate(ByVal v_sFundGrpCode As String,  _
                    ByVal v_sFeeType As String,  _
                    ByVal v_dtStartDate As Date,  _
                    ByVal v_dtEndDate As Date) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.LorvoVexFeeAccrualTrnHstDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetAccrualDateByFundGrpFeeNDateRequest = New PelnoVik.RS_CALSAVORateRef.GetAccrualDateByFundGrpFeeNDateRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_sFeeType = v_sFeeType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetAccrualDateByFundGrpFeeNDateResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetAccrualDateByFundGrpFeeNDate(inValue)
            Return retVal.GetAccrualDateByFundGrpFeeNDateResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the temporary accrual read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTempAccrualDateByFundGrpFeeNDate(ByVal request As PelnoVik.RS_CALSAVORateRef.GetTempAccrualDateByFundGrpFeeNDateRequest) As PelnoVik.RS_CALSAVORateRef.GetTempAccrualDateByFundGrpFeeNDateResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetTempAccrualDateByFundGrpFeeNDate
            Return MyBase.Channel.GetTempAccrualDateByFundGrpFeeNDate(request)
        End Function
        
        ''' <summary>
        ''' Takes the same four arguments as GetAccrualDateByFundGrpFeeNDate but returns the TempTrn
        ''' table type instead of the TrnHst one. The two results are distinct types and cannot be
        ''' combined without conversion.
        ''' </summary>
        Public Function GetTempAccrualDateByFundGrpFeeNDate(ByVal v_sFundGrpCode As String,  _
                    ByVal v_sFeeType As String,  _
                    ByVal v_dtStartDate As Date,  _
                    ByVal v_dtEndDate As Date) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.LorvoVexFeeAccrualTempTrnDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetTempAccrualDateByFundGrpFeeNDateRequest = New PelnoVik.RS_CALSAVORateRef.GetTempAccrualDateByFundGrpFeeNDateRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_sFeeType = v_sFeeType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetTempAccrualDateByFundGrpFeeNDateResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetTempAccrualDateByFundGrpFeeNDate(inValue)
            Return retVal.GetTempAccrualDateByFundGrpFeeNDateResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the three-filter asset financial-group read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLAssetFinGrpData(ByVal request As PelnoVik.RS_CALSAVORateRef.GetGLAssetFinGrpDataRequest) As PelnoVik.RS_CALSAVORateRef.GetGLAssetFinGrpDataResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetGLAssetFinGrpData
            Return MyBase.Channel.GetGLAssetFinGrpData(request)
        End Function
        
        ''' <summary>
        ''' Returns the table type that UpdateGLAssetFinGrpCalsavo takes. GetGLAssetFinGrpByGLNRptGrp
        ''' returns the same type with v_sAssetAccType left out.
        ''' </summary>
        Public Function GetGLAssetFinGrpData(ByVal v_sGLCode As String, ByVal v_sAssetAccType As String, ByVal v_sRptGrp3ID As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.BoAAAGLAssetFinGrpCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetGLAssetFinGrpDataRequest = New PelnoVik.RS_CALSAVORateRef.GetGLAssetFinGrpDataRequest()
            inValue.v_sGLCode = v_sGLCode
            inValue.v_sAssetAccType = v_sAssetAccType
            inValue.v_sRptGrp3ID = v_sRptGrp3ID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetGLAssetFinGrpDataResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetGLAssetFinGrpData(inValue)
            Return retVal.GetGLAssetFinGrpDataResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the asset financial-group read by GL code and report group.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLAssetFinGrpByGLNRptGrp(ByVal request As PelnoVik.RS_CALSAVORateRef.GetGLAssetFinGrpByGLNRptGrpRequest) As PelnoVik.RS_CALSAVORateRef.GetGLAssetFinGrpByGLNRptGrpResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetGLAssetFinGrpByGLNRptGrp
            Return MyBase.Channel.GetGLAssetFinGrpByGLNRptGrp(request)
        End Function
        
        ''' <summary>
        ''' Copies both Strings into the request unchanged and returns the response's table as is.
        ''' </summary>
        Public Function GetGLAssetFinGrpByGLNRptGrp(ByVal v_sGLCode As String, ByVal v_sRptGrp3ID As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.BoAAAGLAssetFinGrpCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetGLAssetFinGrpByGLNRptGrpRequest = New PelnoVik.RS_CALSAVORateRef.GetGLAssetFinGrpByGLNRptGrpRequest()
            inValue.v_sGLCode = v_sGLCode
            inValue.v_sRptGrp3ID = v_sRptGrp3ID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetGLAssetFinGrpByGLNRptGrpResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetGLAssetFinGrpByGLNRptGrp(inValue)
            Return retVal.GetGLAssetFinGrpByGLNRptGrpResult
        End Function
        
        ''' <summary>
        ''' Prefixed name for the interface's UpdateGLAssetFinGrpCalsavo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVORateRef_ISDFAccountingService_UpdateGLAssetFinGrpCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateGLAssetFinGrpCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.UpdateGLAssetFinGrpCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.UpdateGLAssetFinGrpCalsavo
            Return MyBase.Channel.UpdateGLAssetFinGrpCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Writes back the asset financial-group table. Together with the two reads above, this
        ''' closes that fetch-edit-save cycle, and it drops the response.
        ''' </summary>
        Public Sub UpdateGLAssetFinGrpCalsavo(ByVal v_DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.BoAAAGLAssetFinGrpCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateGLAssetFinGrpCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.UpdateGLAssetFinGrpCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).UpdateGLAssetFinGrpCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of the end-of-month PM fee accrual read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetEOMPMFeeAccrualByFundGrpNDate(ByVal request As PelnoVik.RS_CALSAVORateRef.GetEOMPMFeeAccrualByFundGrpNDateRequest) As PelnoVik.RS_CALSAVORateRef.GetEOMPMFeeAccrualByFundGrpNDateResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetEOMPMFeeAccrualByFundGrpNDate
            Return MyBase.Channel.GetEOMPMFeeAccrualByFundGrpNDate(request)
        End Function
        
        ''' <summary>
        ''' The parameter order is fund group, then the two dates, then the fund company id last.
        ''' GetWrapFeeAccrualByFundGrpNDate uses the same order.
        ''' </summary>
        Public Function GetEOMPMFeeAccrualByFundGrpNDate(ByVal v_sFundGrp As String,  _
                    ByVal v_dtStartDate As Date,  _
                    ByVal v_dtEndDate As Date,  _
                    ByVal v_sFundCoID As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetEOMPMFeeAccrualByFundGrpNDateRequest = New PelnoVik.RS_CALSAVORateRef.GetEOMPMFeeAccrualByFundGrpNDateRequest()
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundCoID = v_sFundCoID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetEOMPMFeeAccrualByFundGrpNDateResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetEOMPMFeeAccrualByFundGrpNDate(inValue)
            Return retVal.GetEOMPMFeeAccrualByFundGrpNDateResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the PM payment journal creation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreatePMPmtJournal(ByVal request As PelnoVik.RS_CALSAVORateRef.CreatePMPmtJournalRequest) As PelnoVik.RS_CALSAVORateRef.CreatePMPmtJournalResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.CreatePMPmtJournal
            Return MyBase.Channel.CreatePMPmtJournal(request)
        End Function
        
        ''' <summary>
        ''' Takes an EOMTmpPmt table, not the EOM history table that
        ''' GetEOMPMFeeAccrualByFundGrpNDate returns. Option Strict rejects passing the history
        ''' table here, so callers must fill a table of this type first. The Boolean from the
        ''' response is returned without interpretation.
        ''' </summary>
        Public Function CreatePMPmtJournal(ByVal v_DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.LorvoVexFeeAccrualEOMTmpPmtDataTable, ByVal v_dtPaymentDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVORateRef.CreatePMPmtJournalRequest = New PelnoVik.RS_CALSAVORateRef.CreatePMPmtJournalRequest()
            inValue.v_DT = v_DT
            inValue.v_dtPaymentDate = v_dtPaymentDate
            Dim retVal As PelnoVik.RS_CALSAVORateRef.CreatePMPmtJournalResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).CreatePMPmtJournal(inValue)
            Return retVal.CreatePMPmtJournalResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the wrap fee accrual read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetWrapFeeAccrualByFundGrpNDate(ByVal request As PelnoVik.RS_CALSAVORateRef.GetWrapFeeAccrualByFundGrpNDateRequest) As PelnoVik.RS_CALSAVORateRef.GetWrapFeeAccrualByFundGrpNDateResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.GetWrapFeeAccrualByFundGrpNDate
            Return MyBase.Channel.GetWrapFeeAccrualByFundGrpNDate(request)
        End Function
        
        ''' <summary>
        ''' Mirrors the end-of-month PM read, with the same argument order. It returns the wrap fee
        ''' history table type, which CreateWrapFeePmtJournal does not accept directly.
        ''' </summary>
        Public Function GetWrapFeeAccrualByFundGrpNDate(ByVal v_sFundGrp As String,  _
                    ByVal v_dtStartDate As Date,  _
                    ByVal v_dtEndDate As Date,  _
                    ByVal v_sFundCoID As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetWrapFeeAccrualByFundGrpNDateRequest = New PelnoVik.RS_CALSAVORateRef.GetWrapFeeAccrualByFundGrpNDateRequest()
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundCoID = v_sFundCoID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetWrapFeeAccrualByFundGrpNDateResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).GetWrapFeeAccrualByFundGrpNDate(inValue)
            Return retVal.GetWrapFeeAccrualByFundGrpNDateResult
        End Function
        
        ''' <summary>
        ''' The response carries both the Boolean result and an r_DTFS table. The plain overload
        ''' reads both of these fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreateWrapFeePmtJournal(ByVal request As PelnoVik.RS_CALSAVORateRef.CreateWrapFeePmtJournalRequest) As PelnoVik.RS_CALSAVORateRef.CreateWrapFeePmtJournalResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.CreateWrapFeePmtJournal
            Return MyBase.Channel.CreateWrapFeePmtJournal(request)
        End Function
        
        ''' <summary>
        ''' r_DTFS is ByRef: its current value goes out in the request, and after the call the
        ''' caller's variable is set to the table in the response. Example: a caller passes a
        ''' variable t that holds an empty force-selling table. Afterwards t refers to whatever
        ''' table the reply holds, and if the reply holds none, t becomes Nothing.
        ''' </summary>
        Public Function CreateWrapFeePmtJournal(ByVal v_DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.LorvoVexWrapFeeAccrualTmpPmtDataTable,  _
                    ByVal v_dtPaymentDate As Date,  _
                    ByRef r_DTFS As PelnoVik.RS_CALSAVORateRef.dsCALSAVOAccounting.spWrapAccountForceSellingDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVORateRef.CreateWrapFeePmtJournalRequest = New PelnoVik.RS_CALSAVORateRef.CreateWrapFeePmtJournalRequest()
            inValue.v_DT = v_DT
            inValue.v_dtPaymentDate = v_dtPaymentDate
            inValue.r_DTFS = r_DTFS
            Dim retVal As PelnoVik.RS_CALSAVORateRef.CreateWrapFeePmtJournalResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFAccountingService).CreateWrapFeePmtJournal(inValue)
            ' The caller's variable is written back only after the call returns. If the channel
            ' throws, r_DTFS keeps the value the caller passed in.
            r_DTFS = retVal.r_DTFS
            Return retVal.CreateWrapFeePmtJournalResult
        End Function
        
        ''' <summary>
        ''' This is the only operation with no request or response message and no plain overload.
        ''' The interface member itself takes no arguments, so it calls the channel directly and
        ''' returns the channel's Boolean.
        ''' </summary>
        Public Function AutoWrapFeeBalSetOff() As Boolean Implements PelnoVik.RS_CALSAVORateRef.ISDFAccountingService.AutoWrapFeeBalSetOff
            Return MyBase.Channel.AutoWrapFeeBalSetOff
        End Function
    End Class
End Namespace
