' Wraps the remote ISDFAccountingService contract as a WCF client in which nearly every operation
' appears twice: once taking the generated request message, and once taking plain arguments. A
' plain-argument call builds a fresh request object, copies each argument into the request field
' of the same name, and calls the message-level member through the interface. That member passes
' the request to MyBase.Channel, the proxy held by the ClientBase base class for this instance.
' The wrapper then returns the response's Result member, usually a typed DataTable from
' dsCALSAVOAccounting or a Boolean; Sub wrappers discard the response. Every call on an instance
' shares that one channel, so after a WCF fault leaves it in the Faulted state, later calls on the
' same instance fail and a new client has to be created.
Option Strict On
Option Explicit On


Namespace RS_CALSAVOCommon
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class CALSAVOAccountingServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CALSAVOCommon.ISDFAccountingService)
        Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService
        
        ''' <summary>
        ''' Takes the client endpoint for this contract from the application configuration. With
        ''' standard ClientBase behaviour this throws when the configuration lists no endpoint for
        ''' the contract, or more than one, so a named overload is needed when several are defined.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configured client endpoint whose name matches endpointConfigurationName, and
        ''' takes both binding and address from that entry; a name with no matching entry fails
        ''' here, before any operation is called.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviours of the named configuration entry but replaces its
        ''' address with remoteAddress, given as a URI string, so one configured binding can point
        ''' at different hosts.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Behaves like the string-address overload, except that the address arrives as an
        ''' EndpointAddress, which can also carry an endpoint identity and address headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely from the binding and address objects passed in, without
        ''' reading any configuration entry; among the constructors here, it is the one that works
        ''' when the configuration has no client section for this contract.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The message-level GetGLChart takes a request with no fields and hands it straight to the
        ''' channel. There is no try/catch here, so a fault, timeout or communication error raised
        ''' by WCF reaches the caller unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetGLChart(ByVal request As PelnoVik.RS_CALSAVOCommon.GetGLChartRequest) As PelnoVik.RS_CALSAVOCommon.GetGLChartResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetGLChart
            Return MyBase.Channel.GetGLChart(request)
        End Function
        
        ''' <summary>
        ''' Returns the same BoAAAGLChartCalsavoDataTable type as GetGLChartByGLMapCode, so an
        ''' unfiltered chart and a chart filtered by map code can be handled by the same code.
        ''' </summary>
        Public Function GetGLChart() As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.BoAAAGLChartCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetGLChartRequest = New PelnoVik.RS_CALSAVOCommon.GetGLChartRequest()
            ' Casting Me to ISDFAccountingService makes the call land on the class member marked
            ' Implements for GetGLChart, which is the message-level overload above; every wrapper
            ' in this class reaches the channel through the same step.
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetGLChartResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetGLChart(inValue)
            Return retVal.GetGLChartResult
        End Function
        
        ''' <summary>
        ''' This implements GetGLChartByGLMapCode under another name, so it is only reachable
        ''' through the interface. That is why the public overload below casts Me to
        ''' ISDFAccountingService instead of calling by name. The same holds for every
        ''' RS_CALSAVOCommon_ISDFAccountingService_ member in this class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCommon_ISDFAccountingService_GetGLChartByGLMapCode(ByVal request As PelnoVik.RS_CALSAVOCommon.GetGLChartByGLMapCodeRequest) As PelnoVik.RS_CALSAVOCommon.GetGLChartByGLMapCodeResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetGLChartByGLMapCode
            ' Forwards the request object exactly as the wrapper filled it; this client adds
            ' nothing to it and does not inspect the response.
            Return MyBase.Channel.GetGLChartByGLMapCode(request)
        End Function
        
        ''' <summary>
        ''' v_sGLMapCode is copied into the request with no trimming, case change or Nothing check,
        ''' so the filter the service sees is exactly the string passed in.
        ''' </summary>
        Public Function GetGLChartByGLMapCode(ByVal v_sGLMapCode As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.BoAAAGLChartCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetGLChartByGLMapCodeRequest = New PelnoVik.RS_CALSAVOCommon.GetGLChartByGLMapCodeRequest()
            inValue.v_sGLMapCode = v_sGLMapCode
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetGLChartByGLMapCodeResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetGLChartByGLMapCode(inValue)
            Return retVal.GetGLChartByGLMapCodeResult
        End Function
        
        ''' <summary>
        ''' Carries all eleven GL chart fields in one request and returns the whole response; the
        ''' overload below reduces that response to its Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpDateGLChart(ByVal request As PelnoVik.RS_CALSAVOCommon.UpDateGLChartRequest) As PelnoVik.RS_CALSAVOCommon.UpDateGLChartResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.UpDateGLChart
            Return MyBase.Channel.UpDateGLChart(request)
        End Function
        
        ''' <summary>
        ''' Each argument is assigned to the request field of the same name. Several neighbouring
        ''' arguments share the type String, so swapping two of them, such as v_sqRptGrp1ID and
        ''' v_sqRptGrp2ID, still compiles but sends each value to the wrong field. v_sValGL is a
        ''' Boolean, and the three flags are Short values copied with no range check, so a flag of 2
        ''' or -1 reaches the service as given.
        ''' </summary>
        Public Function UpDateGLChart(ByVal v_sqGLCode As String, ByVal v_sMapGL As String, ByVal v_sDescription As String, ByVal v_sValGL As Boolean, ByVal v_sTBType As String, ByVal v_sqRptGrpID As String, ByVal v_sqRptGrp1ID As String, ByVal v_sqRptGrp2ID As String, ByVal v_CashFlag As Short, ByVal v_BlockFlag As Short, ByVal v_ExpFlag As Short) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOCommon.UpDateGLChartRequest = New PelnoVik.RS_CALSAVOCommon.UpDateGLChartRequest()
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
            ' The request is complete only after all eleven assignments above; a field left unset
            ' would be sent at its default, Nothing for strings, False for the Boolean and 0 for
            ' the Short flags.
            Dim retVal As PelnoVik.RS_CALSAVOCommon.UpDateGLChartResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).UpDateGLChart(inValue)
            ' Returns UpDateGLChartResult from the response unchanged. A failure that the service
            ' reports as a fault raises an exception here rather than producing False.
            Return retVal.UpDateGLChartResult
        End Function
        
        ''' <summary>
        ''' The message-level GetGLChartForMJ passes the fund and currency request to the channel
        ''' without any check.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetGLChartForMJ(ByVal request As PelnoVik.RS_CALSAVOCommon.GetGLChartForMJRequest) As PelnoVik.RS_CALSAVOCommon.GetGLChartForMJResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetGLChartForMJ
            Return MyBase.Channel.GetGLChartForMJ(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other GL chart reads, which return BoAAAGLChartCalsavoDataTable, this returns
        ''' pBoAAAGLChartCalsavoSelectForMJDataTable, so its rows cannot be handled as the plain
        ''' chart table.
        ''' </summary>
        Public Function GetGLChartForMJ(ByVal v_strFundCode As String, ByVal v_strCurrency As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.pBoAAAGLChartCalsavoSelectForMJDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetGLChartForMJRequest = New PelnoVik.RS_CALSAVOCommon.GetGLChartForMJRequest()
            inValue.v_strFundCode = v_strFundCode
            inValue.v_strCurrency = v_strCurrency
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetGLChartForMJResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetGLChartForMJ(inValue)
            Return retVal.GetGLChartForMJResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the keyed search; it forwards the three-field request as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetGLChartForMJ_Search(ByVal request As PelnoVik.RS_CALSAVOCommon.GetGLChartForMJ_SearchRequest) As PelnoVik.RS_CALSAVOCommon.GetGLChartForMJ_SearchResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetGLChartForMJ_Search
            Return MyBase.Channel.GetGLChartForMJ_Search(request)
        End Function
        
        ''' <summary>
        ''' Takes the same fund and currency filters as GetGLChartForMJ, adds v_strKey, and returns
        ''' the same table type, so code can switch between the full fund list and a keyed search
        ''' without changing how it reads the rows. How v_strKey is matched is decided by the
        ''' service.
        ''' </summary>
        Public Function GetGLChartForMJ_Search(ByVal v_strFundCode As String, ByVal v_strCurrency As String, ByVal v_strKey As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.pBoAAAGLChartCalsavoSelectForMJDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetGLChartForMJ_SearchRequest = New PelnoVik.RS_CALSAVOCommon.GetGLChartForMJ_SearchRequest()
            inValue.v_strFundCode = v_strFundCode
            inValue.v_strCurrency = v_strCurrency
            inValue.v_strKey = v_strKey
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetGLChartForMJ_SearchResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetGLChartForMJ_Search(inValue)
            Return retVal.GetGLChartForMJ_SearchResult
        End Function
        
        ''' <summary>
        ''' Reached only through the interface cast in GetGLMapLibCode; it returns the raw response
        ''' to that wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCommon_ISDFAccountingService_GetGLMapLibCode(ByVal request As PelnoVik.RS_CALSAVOCommon.GetGLMapLibCodeRequest) As PelnoVik.RS_CALSAVOCommon.GetGLMapLibCodeResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetGLMapLibCode
            Return MyBase.Channel.GetGLMapLibCode(request)
        End Function
        
        ''' <summary>
        ''' Returns BoAAAGLMapLibraryCalsavoDataTable, the same type as GetDataByPrefix, so an exact
        ''' lookup by code and a prefix lookup fill the same kind of table.
        ''' </summary>
        Public Function GetGLMapLibCode(ByVal GLMapCode As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.BoAAAGLMapLibraryCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetGLMapLibCodeRequest = New PelnoVik.RS_CALSAVOCommon.GetGLMapLibCodeRequest()
            inValue.GLMapCode = GLMapCode
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetGLMapLibCodeResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetGLMapLibCode(inValue)
            Return retVal.GetGLMapLibCodeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the prefix lookup, forwarding the request and its single prefix
        ''' field to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCommon_ISDFAccountingService_GetDataByPrefix(ByVal request As PelnoVik.RS_CALSAVOCommon.GetDataByPrefixRequest) As PelnoVik.RS_CALSAVOCommon.GetDataByPrefixResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetDataByPrefix
            Return MyBase.Channel.GetDataByPrefix(request)
        End Function
        
        ''' <summary>
        ''' prefix is sent exactly as given. An empty string or Nothing is not turned away here, and
        ''' what such a prefix matches is up to the service.
        ''' </summary>
        Public Function GetDataByPrefix(ByVal prefix As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.BoAAAGLMapLibraryCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetDataByPrefixRequest = New PelnoVik.RS_CALSAVOCommon.GetDataByPrefixRequest()
            inValue.prefix = prefix
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetDataByPrefixResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetDataByPrefix(inValue)
            Return retVal.GetDataByPrefixResult
        End Function
        
        ''' <summary>
        ''' Message-level form of GetPaymentMode, with a request that has no fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPaymentMode(ByVal request As PelnoVik.RS_CALSAVOCommon.GetPaymentModeRequest) As PelnoVik.RS_CALSAVOCommon.GetPaymentModeResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetPaymentMode
            Return MyBase.Channel.GetPaymentMode(request)
        End Function
        
        ''' <summary>
        ''' Reads the payment mode list with no filter; the returned
        ''' aaDORDAVIOPaymentModeCalsavoDataTable is not the lookup table type returned by
        ''' GetPaymentModeLookUp.
        ''' </summary>
        Public Function GetPaymentMode() As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.aaDORDAVIOPaymentModeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetPaymentModeRequest = New PelnoVik.RS_CALSAVOCommon.GetPaymentModeRequest()
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetPaymentModeResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetPaymentMode(inValue)
            Return retVal.GetPaymentModeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the payment mode lookup, passing both request fields to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPaymentModeLookUp(ByVal request As PelnoVik.RS_CALSAVOCommon.GetPaymentModeLookUpRequest) As PelnoVik.RS_CALSAVOCommon.GetPaymentModeLookUpResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetPaymentModeLookUp
            Return MyBase.Channel.GetPaymentModeLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_sTop is a String rather than a number and is copied as is. For example, "10" and "ten"
        ''' both reach the service unchanged, and only the service can reject the second. The same
        ''' holds for v_sSelectTop in GetBankAccLookupByPaymentEntity.
        ''' </summary>
        Public Function GetPaymentModeLookUp(ByVal v_sPayMode As String, ByVal v_sTop As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.paaDORDAVIOPaymentModeCalsavoLookUpDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetPaymentModeLookUpRequest = New PelnoVik.RS_CALSAVOCommon.GetPaymentModeLookUpRequest()
            inValue.v_sPayMode = v_sPayMode
            inValue.v_sTop = v_sTop
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetPaymentModeLookUpResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetPaymentModeLookUp(inValue)
            Return retVal.GetPaymentModeLookUpResult
        End Function
        
        ''' <summary>
        ''' Message-level form of GetFinancialInstitution, with a request that has no fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFinancialInstitution(ByVal request As PelnoVik.RS_CALSAVOCommon.GetFinancialInstitutionRequest) As PelnoVik.RS_CALSAVOCommon.GetFinancialInstitutionResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetFinancialInstitution
            Return MyBase.Channel.GetFinancialInstitution(request)
        End Function
        
        ''' <summary>
        ''' Parameterless read: an empty request goes out, and the
        ''' aaDORDAVIOFinancialInstCalsavoDataTable from the response comes back.
        ''' </summary>
        Public Function GetFinancialInstitution() As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.aaDORDAVIOFinancialInstCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetFinancialInstitutionRequest = New PelnoVik.RS_CALSAVOCommon.GetFinancialInstitutionRequest()
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetFinancialInstitutionResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetFinancialInstitution(inValue)
            Return retVal.GetFinancialInstitutionResult
        End Function
        
        ''' <summary>
        ''' Message-level form of GetSettlementCode, with a request that has no fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSettlementCode(ByVal request As PelnoVik.RS_CALSAVOCommon.GetSettlementCodeRequest) As PelnoVik.RS_CALSAVOCommon.GetSettlementCodeResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetSettlementCode
            Return MyBase.Channel.GetSettlementCode(request)
        End Function
        
        ''' <summary>
        ''' Parameterless read of settlement codes; the result table is passed through exactly as
        ''' the response holds it.
        ''' </summary>
        Public Function GetSettlementCode() As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.aaDORDAVIOSettlementCodeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetSettlementCodeRequest = New PelnoVik.RS_CALSAVOCommon.GetSettlementCodeRequest()
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetSettlementCodeResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetSettlementCode(inValue)
            Return retVal.GetSettlementCodeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of GetAssetClass, with a request that has no fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAssetClass(ByVal request As PelnoVik.RS_CALSAVOCommon.GetAssetClassRequest) As PelnoVik.RS_CALSAVOCommon.GetAssetClassResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetAssetClass
            Return MyBase.Channel.GetAssetClass(request)
        End Function
        
        ''' <summary>
        ''' Parameterless read of asset classes, following the same empty-request pattern as the
        ''' payment mode, institution and settlement reads above.
        ''' </summary>
        Public Function GetAssetClass() As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.aaDORDAVIOAssetClassCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetAssetClassRequest = New PelnoVik.RS_CALSAVOCommon.GetAssetClassRequest()
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetAssetClassResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetAssetClass(inValue)
            Return retVal.GetAssetClassResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the bank account read by payment entity, forwarding both entity
        ''' fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBankAccByPaymentEntity(ByVal request As PelnoVik.RS_CALSAVOCommon.GetBankAccByPaymentEntityRequest) As PelnoVik.RS_CALSAVOCommon.GetBankAccByPaymentEntityResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetBankAccByPaymentEntity
            Return MyBase.Channel.GetBankAccByPaymentEntity(request)
        End Function
        
        ''' <summary>
        ''' Both entity arguments are Strings set on separate request fields, so the call order
        ''' v_sPaymentEntityLoc then v_sPaymentEntityFor must be kept; swapping them compiles and
        ''' sends each value to the other field.
        ''' </summary>
        Public Function GetBankAccByPaymentEntity(ByVal v_sPaymentEntityLoc As String, ByVal v_sPaymentEntityFor As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetBankAccByPaymentEntityRequest = New PelnoVik.RS_CALSAVOCommon.GetBankAccByPaymentEntityRequest()
            inValue.v_sPaymentEntityLoc = v_sPaymentEntityLoc
            inValue.v_sPaymentEntityFor = v_sPaymentEntityFor
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetBankAccByPaymentEntityResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetBankAccByPaymentEntity(inValue)
            Return retVal.GetBankAccByPaymentEntityResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the bank account lookup, passing all four request fields to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBankAccLookupByPaymentEntity(ByVal request As PelnoVik.RS_CALSAVOCommon.GetBankAccLookupByPaymentEntityRequest) As PelnoVik.RS_CALSAVOCommon.GetBankAccLookupByPaymentEntityResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetBankAccLookupByPaymentEntity
            Return MyBase.Channel.GetBankAccLookupByPaymentEntity(request)
        End Function
        
        ''' <summary>
        ''' Takes four strings, the last a row limit in text form. The entity parameter here is
        ''' v_sPaymentEntity, while GetBankAccByPaymentEntity calls its counterpart
        ''' v_sPaymentEntityLoc, so arguments cannot be copied positionally between the two calls
        ''' without checking.
        ''' </summary>
        Public Function GetBankAccLookupByPaymentEntity(ByVal v_sBankAccCode As String, ByVal v_sPaymentEntity As String, ByVal v_sPaymentEntityFor As String, ByVal v_sSelectTop As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.paaDORDAVIOBankAccCalsavoLookupByPaymentEntityDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetBankAccLookupByPaymentEntityRequest = New PelnoVik.RS_CALSAVOCommon.GetBankAccLookupByPaymentEntityRequest()
            inValue.v_sBankAccCode = v_sBankAccCode
            inValue.v_sPaymentEntity = v_sPaymentEntity
            inValue.v_sPaymentEntityFor = v_sPaymentEntityFor
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetBankAccLookupByPaymentEntityResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetBankAccLookupByPaymentEntity(inValue)
            Return retVal.GetBankAccLookupByPaymentEntityResult
        End Function
        
        ''' <summary>
        ''' Message-level form of GetBankAccountDetails, filtering by payment entity and settlement
        ''' currency.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBankAccountDetails(ByVal request As PelnoVik.RS_CALSAVOCommon.GetBankAccountDetailsRequest) As PelnoVik.RS_CALSAVOCommon.GetBankAccountDetailsResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetBankAccountDetails
            Return MyBase.Channel.GetBankAccountDetails(request)
        End Function
        
        ''' <summary>
        ''' This returns aaDORDAVIOBankAccountCalsavoDataTable, which UpdateBankAcc does not accept. To get a
        ''' table that can be edited and sent back, use GetDataByBankAcc.
        ''' </summary>
        Public Function GetBankAccountDetails(ByVal v_sPaymentEntity As String, ByVal v_sSettCurr As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoDataTable
            ' The request carries the payment entity and settlement currency, and the response
            ' table is returned without change.
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetBankAccountDetailsRequest = New PelnoVik.RS_CALSAVOCommon.GetBankAccountDetailsRequest()
            inValue.v_sPaymentEntity = v_sPaymentEntity
            inValue.v_sSettCurr = v_sSettCurr
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetBankAccountDetailsResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetBankAccountDetails(inValue)
            Return retVal.GetBankAccountDetailsResult
        End Function
        
        ''' <summary>
        ''' Reached only through the interface cast in GetDataByBankAcc.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCommon_ISDFAccountingService_GetDataByBankAcc(ByVal request As PelnoVik.RS_CALSAVOCommon.GetDataByBankAccRequest) As PelnoVik.RS_CALSAVOCommon.GetDataByBankAccResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetDataByBankAcc
            Return MyBase.Channel.GetDataByBankAcc(request)
        End Function
        
        ''' <summary>
        ''' This is the read half of the bank account edit cycle: the
        ''' aaDORDAVIOBankAccountCalsavoSqlDataTable it returns is the type UpdateBankAcc accepts.
        ''' The cycle is to read with this call, change the rows, and then pass the same table to
        ''' UpdateBankAcc.
        ''' </summary>
        Public Function GetDataByBankAcc(ByVal BankAcc As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoSqlDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetDataByBankAccRequest = New PelnoVik.RS_CALSAVOCommon.GetDataByBankAccRequest()
            inValue.BankAcc = BankAcc
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetDataByBankAccResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetDataByBankAcc(inValue)
            Return retVal.GetDataByBankAccResult
        End Function
        
        ''' <summary>
        ''' Returns the UpdateBankAccResponse to the Sub below, which discards it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCommon_ISDFAccountingService_UpdateBankAcc(ByVal request As PelnoVik.RS_CALSAVOCommon.UpdateBankAccRequest) As PelnoVik.RS_CALSAVOCommon.UpdateBankAccResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.UpdateBankAcc
            Return MyBase.Channel.UpdateBankAcc(request)
        End Function
        
        ''' <summary>
        ''' Being a Sub, it reports nothing. Success means only that no exception was raised, and a
        ''' v_DT of Nothing is placed in the request without any check.
        ''' </summary>
        Public Sub UpdateBankAcc(ByVal v_DT As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.aaDORDAVIOBankAccountCalsavoSqlDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOCommon.UpdateBankAccRequest = New PelnoVik.RS_CALSAVOCommon.UpdateBankAccRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).UpdateBankAcc(inValue)
        End Sub
        
        ''' <summary>
        ''' Reached only through the interface cast in GetFeeAccrualListByFund.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCommon_ISDFAccountingService_GetFeeAccrualListByFund(ByVal request As PelnoVik.RS_CALSAVOCommon.GetFeeAccrualListByFundRequest) As PelnoVik.RS_CALSAVOCommon.GetFeeAccrualListByFundResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetFeeAccrualListByFund
            Return MyBase.Channel.GetFeeAccrualListByFund(request)
        End Function
        
        ''' <summary>
        ''' Returns LorvoVexFeeAccrualCalsavoDataTable, the type UpdateFeeAccrualList takes and also
        ''' the type both GetFeeAccrualDet reads return, so rows from any of the three reads can be
        ''' edited and sent back through UpdateFeeAccrualList.
        ''' </summary>
        Public Function GetFeeAccrualListByFund(ByVal v_sFundCode As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetFeeAccrualListByFundRequest = New PelnoVik.RS_CALSAVOCommon.GetFeeAccrualListByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetFeeAccrualListByFundResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetFeeAccrualListByFund(inValue)
            Return retVal.GetFeeAccrualListByFundResult
        End Function
        
        ''' <summary>
        ''' Returns the response to the Sub below, which drops it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCommon_ISDFAccountingService_UpdateFeeAccrualList(ByVal request As PelnoVik.RS_CALSAVOCommon.UpdateFeeAccrualListRequest) As PelnoVik.RS_CALSAVOCommon.UpdateFeeAccrualListResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.UpdateFeeAccrualList
            Return MyBase.Channel.UpdateFeeAccrualList(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole fee accrual table in one request; no result comes back, so a caller
        ''' learns of failure only through an exception.
        ''' </summary>
        Public Sub UpdateFeeAccrualList(ByVal v_DT As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOCommon.UpdateFeeAccrualListRequest = New PelnoVik.RS_CALSAVOCommon.UpdateFeeAccrualListRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).UpdateFeeAccrualList(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of AddToFeeAccrualTable, forwarding both fund codes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddToFeeAccrualTable(ByVal request As PelnoVik.RS_CALSAVOCommon.AddToFeeAccrualTableRequest) As PelnoVik.RS_CALSAVOCommon.AddToFeeAccrualTableResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.AddToFeeAccrualTable
            Return MyBase.Channel.AddToFeeAccrualTable(request)
        End Function
        
        ''' <summary>
        ''' Both arguments are fund-code strings, v_sOriFundCode first and v_sFundCode second;
        ''' reversing them compiles and sends each code to the other field. Nothing is returned, so
        ''' the caller has to read the fee accrual list again to see what was added.
        ''' </summary>
        Public Sub AddToFeeAccrualTable(ByVal v_sOriFundCode As String, ByVal v_sFundCode As String)
            Dim inValue As PelnoVik.RS_CALSAVOCommon.AddToFeeAccrualTableRequest = New PelnoVik.RS_CALSAVOCommon.AddToFeeAccrualTableRequest()
            inValue.v_sOriFundCode = v_sOriFundCode
            inValue.v_sFundCode = v_sFundCode
            CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).AddToFeeAccrualTable(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of the read by fund and fee type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFeeAccrualDetByFundNFeeType(ByVal request As PelnoVik.RS_CALSAVOCommon.GetFeeAccrualDetByFundNFeeTypeRequest) As PelnoVik.RS_CALSAVOCommon.GetFeeAccrualDetByFundNFeeTypeResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetFeeAccrualDetByFundNFeeType
            Return MyBase.Channel.GetFeeAccrualDetByFundNFeeType(request)
        End Function
        
        ''' <summary>
        ''' Narrows GetFeeAccrualListByFund by v_sFeeType and returns the same table type, so its
        ''' rows fit UpdateFeeAccrualList as well.
        ''' </summary>
        Public Function GetFeeAccrualDetByFundNFeeType(ByVal v_sFundCode As String, ByVal v_sFeeType As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetFeeAccrualDetByFundNFeeTypeRequest = New PelnoVik.RS_CALSAVOCommon.GetFeeAccrualDetByFundNFeeTypeRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sFeeType = v_sFeeType
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetFeeAccrualDetByFundNFeeTypeResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetFeeAccrualDetByFundNFeeType(inValue)
            Return retVal.GetFeeAccrualDetByFundNFeeTypeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the four-key fee accrual read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(ByVal request As PelnoVik.RS_CALSAVOCommon.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest) As PelnoVik.RS_CALSAVOCommon.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetFeeAccrualDetByFundNFeeTypeNBAseNCurr
            Return MyBase.Channel.GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(request)
        End Function
        
        ''' <summary>
        ''' Adds v_sBase and v_sCurr to the fund and fee type filters; all four are Strings, so they
        ''' must be kept in the declared order.
        ''' </summary>
        Public Function GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(ByVal v_sFundCode As String, ByVal v_sFeeType As String, ByVal v_sBase As String, ByVal v_sCurr As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest = New PelnoVik.RS_CALSAVOCommon.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sFeeType = v_sFeeType
            inValue.v_sBase = v_sBase
            inValue.v_sCurr = v_sCurr
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(inValue)
            Return retVal.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the history read by fund group, fee type and date range.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAccrualDateByFundGrpFeeNDate(ByVal request As PelnoVik.RS_CALSAVOCommon.GetAccrualDateByFundGrpFeeNDateRequest) As PelnoVik.RS_CALSAVOCommon.GetAccrualDateByFundGrpFeeNDateResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetAccrualDateByFundGrpFeeNDate
            Return MyBase.Channel.GetAccrualDateByFundGrpFeeNDate(request)
        End Function
        
        ''' <summary>
        ''' The start and end dates are sent as given, and nothing here checks that the start
        ''' precedes the end. This returns LorvoVexFeeAccrualTrnHstDataTable rows. The Temp variant
        ''' below takes the same arguments but returns LorvoVexFeeAccrualTempTrnDataTable rows.
        ''' </summary>
        Public Function GetAccrualDateByFundGrpFeeNDate(ByVal v_sFundGrpCode As String, ByVal v_sFeeType As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.LorvoVexFeeAccrualTrnHstDataTable
            ' The two Date values are copied into the request as they are, with no time-of-day
            ' trimming, so whether a time part widens or narrows the range is up to the service.
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetAccrualDateByFundGrpFeeNDateRequest = New PelnoVik.RS_CALSAVOCommon.GetAccrualDateByFundGrpFeeNDateRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_sFeeType = v_sFeeType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetAccrualDateByFundGrpFeeNDateResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetAccrualDateByFundGrpFeeNDate(inValue)
            Return retVal.GetAccrualDateByFundGrpFeeNDateResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the temporary-table read, built just like the history variant
        ''' above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTempAccrualDateByFundGrpFeeNDate(ByVal request As PelnoVik.RS_CALSAVOCommon.GetTempAccrualDateByFundGrpFeeNDateRequest) As PelnoVik.RS_CALSAVOCommon.GetTempAccrualDateByFundGrpFeeNDateResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetTempAccrualDateByFundGrpFeeNDate
            Return MyBase.Channel.GetTempAccrualDateByFundGrpFeeNDate(request)
        End Function
        
        ''' <summary>
        ''' Its argument list matches GetAccrualDateByFundGrpFeeNDate exactly; only the operation
        ''' called and the returned table type differ, so mixing the two up compiles and just
        ''' returns the other table.
        ''' </summary>
        Public Function GetTempAccrualDateByFundGrpFeeNDate(ByVal v_sFundGrpCode As String, ByVal v_sFeeType As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.LorvoVexFeeAccrualTempTrnDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetTempAccrualDateByFundGrpFeeNDateRequest = New PelnoVik.RS_CALSAVOCommon.GetTempAccrualDateByFundGrpFeeNDateRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_sFeeType = v_sFeeType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetTempAccrualDateByFundGrpFeeNDateResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetTempAccrualDateByFundGrpFeeNDate(inValue)
            Return retVal.GetTempAccrualDateByFundGrpFeeNDateResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the GL asset financial group read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetGLAssetFinGrpData(ByVal request As PelnoVik.RS_CALSAVOCommon.GetGLAssetFinGrpDataRequest) As PelnoVik.RS_CALSAVOCommon.GetGLAssetFinGrpDataResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetGLAssetFinGrpData
            Return MyBase.Channel.GetGLAssetFinGrpData(request)
        End Function
        
        ''' <summary>
        ''' This returns the table type UpdateGLAssetFinGrpCalsavo accepts, so rows read here can be
        ''' edited and sent back through that call.
        ''' </summary>
        Public Function GetGLAssetFinGrpData(ByVal v_sGLCode As String, ByVal v_sAssetAccType As String, ByVal v_sRptGrp3ID As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.BoAAAGLAssetFinGrpCalsavoDataTable
            ' All three filters are copied unchanged, v_sGLCode, then v_sAssetAccType, then
            ' v_sRptGrp3ID, and all three are Strings, so order mistakes are not caught at compile
            ' time.
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetGLAssetFinGrpDataRequest = New PelnoVik.RS_CALSAVOCommon.GetGLAssetFinGrpDataRequest()
            inValue.v_sGLCode = v_sGLCode
            inValue.v_sAssetAccType = v_sAssetAccType
            inValue.v_sRptGrp3ID = v_sRptGrp3ID
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetGLAssetFinGrpDataResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetGLAssetFinGrpData(inValue)
            Return retVal.GetGLAssetFinGrpDataResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the read by GL code and report group.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetGLAssetFinGrpByGLNRptGrp(ByVal request As PelnoVik.RS_CALSAVOCommon.GetGLAssetFinGrpByGLNRptGrpRequest) As PelnoVik.RS_CALSAVOCommon.GetGLAssetFinGrpByGLNRptGrpResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetGLAssetFinGrpByGLNRptGrp
            Return MyBase.Channel.GetGLAssetFinGrpByGLNRptGrp(request)
        End Function
        
        ''' <summary>
        ''' Matches GetGLAssetFinGrpData without v_sAssetAccType and returns the same
        ''' BoAAAGLAssetFinGrpCalsavoDataTable, so its rows can also go back through
        ''' UpdateGLAssetFinGrpCalsavo.
        ''' </summary>
        Public Function GetGLAssetFinGrpByGLNRptGrp(ByVal v_sGLCode As String, ByVal v_sRptGrp3ID As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.BoAAAGLAssetFinGrpCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetGLAssetFinGrpByGLNRptGrpRequest = New PelnoVik.RS_CALSAVOCommon.GetGLAssetFinGrpByGLNRptGrpRequest()
            inValue.v_sGLCode = v_sGLCode
            inValue.v_sRptGrp3ID = v_sRptGrp3ID
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetGLAssetFinGrpByGLNRptGrpResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetGLAssetFinGrpByGLNRptGrp(inValue)
            Return retVal.GetGLAssetFinGrpByGLNRptGrpResult
        End Function
        
        ''' <summary>
        ''' Reached only through the interface cast in UpdateGLAssetFinGrpCalsavo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOCommon_ISDFAccountingService_UpdateGLAssetFinGrpCalsavo(ByVal request As PelnoVik.RS_CALSAVOCommon.UpdateGLAssetFinGrpCalsavoRequest) As PelnoVik.RS_CALSAVOCommon.UpdateGLAssetFinGrpCalsavoResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.UpdateGLAssetFinGrpCalsavo
            Return MyBase.Channel.UpdateGLAssetFinGrpCalsavo(request)
        End Function
        
        ''' <summary>
        ''' The write half of the asset financial group cycle takes the table whole and returns
        ''' nothing. The response is dropped, and only an exception signals failure.
        ''' </summary>
        Public Sub UpdateGLAssetFinGrpCalsavo(ByVal v_DT As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.BoAAAGLAssetFinGrpCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOCommon.UpdateGLAssetFinGrpCalsavoRequest = New PelnoVik.RS_CALSAVOCommon.UpdateGLAssetFinGrpCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).UpdateGLAssetFinGrpCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of the end-of-month management fee read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetEOMPMFeeAccrualByFundGrpNDate(ByVal request As PelnoVik.RS_CALSAVOCommon.GetEOMPMFeeAccrualByFundGrpNDateRequest) As PelnoVik.RS_CALSAVOCommon.GetEOMPMFeeAccrualByFundGrpNDateResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetEOMPMFeeAccrualByFundGrpNDate
            Return MyBase.Channel.GetEOMPMFeeAccrualByFundGrpNDate(request)
        End Function
        
        ''' <summary>
        ''' Argument order is fund group, start date, end date, then v_sFundCoID last. The two Dates
        ''' are sent unchecked, so a start later than the end reaches the service as given.
        ''' </summary>
        Public Function GetEOMPMFeeAccrualByFundGrpNDate(ByVal v_sFundGrp As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCoID As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetEOMPMFeeAccrualByFundGrpNDateRequest = New PelnoVik.RS_CALSAVOCommon.GetEOMPMFeeAccrualByFundGrpNDateRequest()
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundCoID = v_sFundCoID
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetEOMPMFeeAccrualByFundGrpNDateResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetEOMPMFeeAccrualByFundGrpNDate(inValue)
            Return retVal.GetEOMPMFeeAccrualByFundGrpNDateResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the management fee payment journal call; the response still holds
        ''' the Boolean result at this point.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CreatePMPmtJournal(ByVal request As PelnoVik.RS_CALSAVOCommon.CreatePMPmtJournalRequest) As PelnoVik.RS_CALSAVOCommon.CreatePMPmtJournalResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.CreatePMPmtJournal
            Return MyBase.Channel.CreatePMPmtJournal(request)
        End Function
        
        ''' <summary>
        ''' The table taken here is not the type GetEOMPMFeeAccrualByFundGrpNDate returns. Rows
        ''' chosen from that result have to be copied into a LorvoVexFeeAccrualEOMTmpPmtDataTable
        ''' first. The Boolean is the service's result, passed back unchanged. As with the wrap-fee
        ''' journal, a timeout does not prove that nothing was written, so a blind retry may repeat
        ''' the posting.
        ''' </summary>
        Public Function CreatePMPmtJournal(ByVal v_DT As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.LorvoVexFeeAccrualEOMTmpPmtDataTable, ByVal v_dtPaymentDate As Date) As Boolean
            ' Sends the table and v_dtPaymentDate in one request, so the journal for all rows in
            ' v_DT is requested with a single payment date.
            Dim inValue As PelnoVik.RS_CALSAVOCommon.CreatePMPmtJournalRequest = New PelnoVik.RS_CALSAVOCommon.CreatePMPmtJournalRequest()
            inValue.v_DT = v_DT
            inValue.v_dtPaymentDate = v_dtPaymentDate
            Dim retVal As PelnoVik.RS_CALSAVOCommon.CreatePMPmtJournalResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).CreatePMPmtJournal(inValue)
            Return retVal.CreatePMPmtJournalResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the wrap fee read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetWrapFeeAccrualByFundGrpNDate(ByVal request As PelnoVik.RS_CALSAVOCommon.GetWrapFeeAccrualByFundGrpNDateRequest) As PelnoVik.RS_CALSAVOCommon.GetWrapFeeAccrualByFundGrpNDateResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.GetWrapFeeAccrualByFundGrpNDate
            Return MyBase.Channel.GetWrapFeeAccrualByFundGrpNDate(request)
        End Function
        
        ''' <summary>
        ''' This uses the same argument layout as the management-fee query above. The result is not
        ''' the LorvoVexWrapFeeAccrualTmpPmtDataTable that CreateWrapFeePmtJournal needs, so rows must
        ''' be copied into that type first.
        ''' </summary>
        Public Function GetWrapFeeAccrualByFundGrpNDate(ByVal v_sFundGrp As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCoID As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.pvLorvoVexWrapFeeAccrualHstSelectByFundGrpNDateDataTable
            ' As with the management fee read, v_sFundCoID is set last, after the two dates.
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetWrapFeeAccrualByFundGrpNDateRequest = New PelnoVik.RS_CALSAVOCommon.GetWrapFeeAccrualByFundGrpNDateRequest()
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundCoID = v_sFundCoID
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetWrapFeeAccrualByFundGrpNDateResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).GetWrapFeeAccrualByFundGrpNDate(inValue)
            Return retVal.GetWrapFeeAccrualByFundGrpNDateResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the wrap fee journal. Its request carries r_DTFS in both
        ''' directions, and the response returns r_DTFS as well as the Boolean result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CreateWrapFeePmtJournal(ByVal request As PelnoVik.RS_CALSAVOCommon.CreateWrapFeePmtJournalRequest) As PelnoVik.RS_CALSAVOCommon.CreateWrapFeePmtJournalResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.CreateWrapFeePmtJournal
            Return MyBase.Channel.CreateWrapFeePmtJournal(request)
        End Function
        
        ''' <summary>
        ''' Unlike CreatePMPmtJournal, this takes r_DTFS ByRef. The caller's variable is sent with
        ''' the request and then replaced by the table in the response, so the caller should read
        ''' the force-selling rows from the variable after the call, not from another reference held
        ''' earlier.
        ''' </summary>
        Public Function CreateWrapFeePmtJournal(ByVal v_DT As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.LorvoVexWrapFeeAccrualTmpPmtDataTable, ByVal v_dtPaymentDate As Date, ByRef r_DTFS As PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.spWrapAccountForceSellingDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOCommon.CreateWrapFeePmtJournalRequest = New PelnoVik.RS_CALSAVOCommon.CreateWrapFeePmtJournalRequest()
            inValue.v_DT = v_DT
            inValue.v_dtPaymentDate = v_dtPaymentDate
            ' r_DTFS travels out in the request; passing Nothing is allowed by this code and is
            ' simply placed in the field.
            inValue.r_DTFS = r_DTFS
            Dim retVal As PelnoVik.RS_CALSAVOCommon.CreateWrapFeePmtJournalResponse = CType(Me,PelnoVik.RS_CALSAVOCommon.ISDFAccountingService).CreateWrapFeePmtJournal(inValue)
            ' The caller's variable is reassigned from retVal.r_DTFS. If the response holds
            ' Nothing, the variable becomes Nothing; if it holds a table of another type, CType
            ' throws InvalidCastException before the Boolean is returned.
            r_DTFS = CType(retVal.r_DTFS,PelnoVik.RS_CALSAVOCommon.dsCALSAVOAccounting.spWrapAccountForceSellingDataTable)
            Return retVal.CreateWrapFeePmtJournalResult
        End Function
        
        ''' <summary>
        ''' The only operation here without a request or response message: a single public member
        ''' both implements the interface and calls the channel with no arguments, so there is no
        ''' plain-argument overload and no interface cast, and the Boolean comes straight from the
        ''' service.
        ''' </summary>
        Public Function AutoWrapFeeBalSetOff() As Boolean Implements PelnoVik.RS_CALSAVOCommon.ISDFAccountingService.AutoWrapFeeBalSetOff
            Return MyBase.Channel.AutoWrapFeeBalSetOff
        End Function
    End Class
End Namespace
