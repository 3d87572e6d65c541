' Gives the program a typed WCF client for the ISDFEquityService contract, built on ClientBase so
' that endpoint setup and channel creation come from the framework. Each operation appears twice:
' a message-level method that implements the interface member and hands its request object
' straight to MyBase.Channel, and a public wrapper that copies plain arguments into a new request.
' The wrapper then calls the first method through the interface and returns the response's single
' result table, or nothing at all. Data therefore runs from caller to wrapper to interface method
' to channel and back the same way. All calls on one instance share the same underlying channel,
' so once that channel faults the instance cannot be reused and a new client must be created.
Option Strict On
Option Explicit On


Namespace RS_CALSAVORateRef
    
    ''' <summary>
    ''' No validation, caching or retry happens here: every wrapper builds a fresh request on each
    ''' call and passes its arguments through unchanged, including Nothing, so any checking of codes
    ''' or tables is left to the caller or the service. DebuggerStepThrough makes the debugger step
    ''' over these members rather than into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CALSAVOEquityServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CALSAVORateRef.ISDFEquityService)
        Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application configuration; ClientBase
        ''' throws if it cannot settle on exactly one matching endpoint, so the config must hold
        ''' one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the named client endpoint from the application configuration and takes its
        ''' binding, address and behaviours from there.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding of the named config endpoint but replaces its address with this
        ''' string, which must be a valid absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes a ready-made EndpointAddress, so the caller can
        ''' also set its identity or headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client without reading configuration at all, so both the binding and the
        ''' address must be supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides these message-level members from IntelliSense by default.
        ''' The Implements clause, not the method name, binds this method to
        ''' ISDFEquityService.AddEQTSecurity.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFEquityService_AddEQTSecurity(ByVal request As PelnoVik.RS_CALSAVORateRef.AddEQTSecurityRequest) As PelnoVik.RS_CALSAVORateRef.AddEQTSecurityResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService.AddEQTSecurity
            ' The request is sent as is; transport, serialization, timeout and service faults
            ' surface here as exceptions from the channel and reach the wrapper unchanged.
            Return MyBase.Channel.AddEQTSecurity(request)
        End Function
        
        ''' <summary>
        ''' Wraps the table in a request and discards the response, so the caller learns of success
        ''' only by the absence of an exception. The table goes out with its rows as they stand at
        ''' the moment of the call.
        ''' </summary>
        Public Sub AddEQTSecurity(ByVal DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOEquity.aaEqtSecurityPdfDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.AddEQTSecurityRequest = New PelnoVik.RS_CALSAVORateRef.AddEQTSecurityRequest()
            inValue.DT = DT
            ' The implementing method has a different name, so the cast to the interface is how
            ' the wrapper reaches it; the Implements mapping selects the right method.
            CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFEquityService).AddEQTSecurity(inValue)
        End Sub
        
        ''' <summary>
        ''' Shares its name with the parameterless wrapper below and is distinguished from it only
        ''' by its request parameter and return type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetEqtSecuritys(ByVal request As PelnoVik.RS_CALSAVORateRef.GetEqtSecuritysRequest) As PelnoVik.RS_CALSAVORateRef.GetEqtSecuritysResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService.GetEqtSecuritys
            Return MyBase.Channel.GetEqtSecuritys(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns GetEqtSecuritysResult as received, with no null
        ''' check, so the caller must handle whatever the response holds.
        ''' </summary>
        Public Function GetEqtSecuritys() As PelnoVik.RS_CALSAVORateRef.dsCALSAVOEquity.aaEqtSecurityPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetEqtSecuritysRequest = New PelnoVik.RS_CALSAVORateRef.GetEqtSecuritysRequest()
            ' Calling through the interface sends this call through the message-level method
            ' above; the response object is used only to read its one result field.
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetEqtSecuritysResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFEquityService).GetEqtSecuritys(inValue)
            Return retVal.GetEqtSecuritysResult
        End Function
        
        ''' <summary>
        ''' Implements GetEqtSecurityByStockCode under a prefixed name, so the public wrapper below
        ''' can take that name with a plain string parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFEquityService_GetEqtSecurityByStockCode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetEqtSecurityByStockCodeRequest) As PelnoVik.RS_CALSAVORateRef.GetEqtSecurityByStockCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService.GetEqtSecurityByStockCode
            Return MyBase.Channel.GetEqtSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' For example, GetEqtSecurityByStockCode("ABC") sets request.StockCode to "ABC", sends it,
        ''' and returns response.GetEqtSecurityByStockCodeResult. The result has the same table type
        ''' that AddEQTSecurity sends, so rows read here fit that call's parameter.
        ''' </summary>
        Public Function GetEqtSecurityByStockCode(ByVal StockCode As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOEquity.aaEqtSecurityPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetEqtSecurityByStockCodeRequest = New PelnoVik.RS_CALSAVORateRef.GetEqtSecurityByStockCodeRequest()
            inValue.StockCode = StockCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetEqtSecurityByStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFEquityService).GetEqtSecurityByStockCode(inValue)
            Return retVal.GetEqtSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the exchange lookup; the two-string wrapper below overloads this
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetEqtSecurityListByExchangeByLookup(ByVal request As PelnoVik.RS_CALSAVORateRef.GetEqtSecurityListByExchangeByLookupRequest) As PelnoVik.RS_CALSAVORateRef.GetEqtSecurityListByExchangeByLookupResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService.GetEqtSecurityListByExchangeByLookup
            Return MyBase.Channel.GetEqtSecurityListByExchangeByLookup(request)
        End Function
        
        ''' <summary>
        ''' Both strings are copied into the request unchanged, and the service decides how the
        ''' search text is matched. The result is the v_aaEqtSecPdf table, a different shape from
        ''' the aaEqtSecurityPdf table returned by the other security reads.
        ''' </summary>
        Public Function GetEqtSecurityListByExchangeByLookup(ByVal v_sExchange As String, ByVal v_sSearch As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOEquity.v_aaEqtSecPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetEqtSecurityListByExchangeByLookupRequest = New PelnoVik.RS_CALSAVORateRef.GetEqtSecurityListByExchangeByLookupRequest()
            inValue.v_sExchange = v_sExchange
            inValue.v_sSearch = v_sSearch
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetEqtSecurityListByExchangeByLookupResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFEquityService).GetEqtSecurityListByExchangeByLookup(inValue)
            Return retVal.GetEqtSecurityListByExchangeByLookupResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFEquityService_GetEqtSecurityListByExchange(ByVal request As PelnoVik.RS_CALSAVORateRef.GetEqtSecurityListByExchangeRequest) As PelnoVik.RS_CALSAVORateRef.GetEqtSecurityListByExchangeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService.GetEqtSecurityListByExchange
            Return MyBase.Channel.GetEqtSecurityListByExchange(request)
        End Function
        
        ''' <summary>
        ''' Exchange-only counterpart of the lookup above. It returns the same table type, so
        ''' callers can switch between the two without changing how they read rows.
        ''' </summary>
        Public Function GetEqtSecurityListByExchange(ByVal v_sExchange As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOEquity.v_aaEqtSecPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetEqtSecurityListByExchangeRequest = New PelnoVik.RS_CALSAVORateRef.GetEqtSecurityListByExchangeRequest()
            inValue.v_sExchange = v_sExchange
            ' The request carries only v_sExchange; unlike the lookup, no search field is set.
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetEqtSecurityListByExchangeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFEquityService).GetEqtSecurityListByExchange(inValue)
            Return retVal.GetEqtSecurityListByExchangeResult
        End Function
        
        ''' <summary>
        ''' Implements GetCDS under its own name, which the parameterless wrapper below overloads.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCDS(ByVal request As PelnoVik.RS_CALSAVORateRef.GetCDSRequest) As PelnoVik.RS_CALSAVORateRef.GetCDSResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService.GetCDS
            Return MyBase.Channel.GetCDS(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns the aaAAACDSCalsavo table. That type differs from the
        ''' broker table used by UpdateCDSBroker and GetCDSBrokerByCDSCPFund, so the two cannot be
        ''' swapped.
        ''' </summary>
        Public Function GetCDS() As PelnoVik.RS_CALSAVORateRef.dsCALSAVOEquity.aaAAACDSCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetCDSRequest = New PelnoVik.RS_CALSAVORateRef.GetCDSRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetCDSResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFEquityService).GetCDS(inValue)
            Return retVal.GetCDSResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetEquityType(ByVal request As PelnoVik.RS_CALSAVORateRef.GetEquityTypeRequest) As PelnoVik.RS_CALSAVORateRef.GetEquityTypeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService.GetEquityType
            Return MyBase.Channel.GetEquityType(request)
        End Function
        
        ''' <summary>
        ''' Parameterless read of the aaEqtTypePdf table, returned without any null check.
        ''' </summary>
        Public Function GetEquityType() As PelnoVik.RS_CALSAVORateRef.dsCALSAVOEquity.aaEqtTypePdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetEquityTypeRequest = New PelnoVik.RS_CALSAVORateRef.GetEquityTypeRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetEquityTypeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFEquityService).GetEquityType(inValue)
            Return retVal.GetEquityTypeResult
        End Function
        
        ''' <summary>
        ''' Message-level update; its response type is returned to the wrapper but nothing in it is
        ''' read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFEquityService_UpdateCDSBroker(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateCDSBrokerRequest) As PelnoVik.RS_CALSAVORateRef.UpdateCDSBrokerResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService.UpdateCDSBroker
            Return MyBase.Channel.UpdateCDSBroker(request)
        End Function
        
        ''' <summary>
        ''' Sends a broker table of the type that GetCDSBrokerByCDSCPFund returns, so a table read
        ''' there can be edited and sent back here. Like the other Subs, it drops the response.
        ''' </summary>
        Public Sub UpdateCDSBroker(ByVal v_DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOEquity.aaAAACDSBrokerCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateCDSBrokerRequest = New PelnoVik.RS_CALSAVORateRef.UpdateCDSBrokerRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFEquityService).UpdateCDSBroker(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCDSBrokerByCDSCPFund(ByVal request As PelnoVik.RS_CALSAVORateRef.GetCDSBrokerByCDSCPFundRequest) As PelnoVik.RS_CALSAVORateRef.GetCDSBrokerByCDSCPFundResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService.GetCDSBrokerByCDSCPFund
            Return MyBase.Channel.GetCDSBrokerByCDSCPFund(request)
        End Function
        
        ''' <summary>
        ''' All three filters are strings, so arguments passed in the wrong order still compile and
        ''' silently query with the wrong values; they are stored in named request fields in the
        ''' order cds, cp, fund.
        ''' </summary>
        Public Function GetCDSBrokerByCDSCPFund(ByVal v_strCDS As String, ByVal v_strCP As String, ByVal v_strFundCode As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOEquity.aaAAACDSBrokerCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetCDSBrokerByCDSCPFundRequest = New PelnoVik.RS_CALSAVORateRef.GetCDSBrokerByCDSCPFundRequest()
            inValue.v_strCDS = v_strCDS
            inValue.v_strCP = v_strCP
            inValue.v_strFundCode = v_strFundCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetCDSBrokerByCDSCPFundResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFEquityService).GetCDSBrokerByCDSCPFund(inValue)
            Return retVal.GetCDSBrokerByCDSCPFundResult
        End Function
        
        ''' <summary>
        ''' Implements UpdateFoEqtBrokerPdf; the wrapper below ignores what it returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFEquityService_UpdateFoEqtBrokerPdf(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateFoEqtBrokerPdfRequest) As PelnoVik.RS_CALSAVORateRef.UpdateFoEqtBrokerPdfResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService.UpdateFoEqtBrokerPdf
            Return MyBase.Channel.UpdateFoEqtBrokerPdf(request)
        End Function
        
        ''' <summary>
        ''' Takes the FoEqtBrokerPdf table, the type returned by both GetEQTBrokerByCPFundExchange
        ''' and GetEQTBrokerByFCode, so results from either read can be sent back through this call.
        ''' </summary>
        Public Sub UpdateFoEqtBrokerPdf(ByVal v_DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOEquity.FoEqtBrokerPdfDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateFoEqtBrokerPdfRequest = New PelnoVik.RS_CALSAVORateRef.UpdateFoEqtBrokerPdfRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFEquityService).UpdateFoEqtBrokerPdf(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level delete, reached only through the interface cast in the two-string wrapper
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeletAllByFund_Exchange(ByVal request As PelnoVik.RS_CALSAVORateRef.DeletAllByFund_ExchangeRequest) As PelnoVik.RS_CALSAVORateRef.DeletAllByFund_ExchangeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService.DeletAllByFund_Exchange
            Return MyBase.Channel.DeletAllByFund_Exchange(request)
        End Function
        
        ''' <summary>
        ''' Nothing comes back, so the caller cannot tell from here how many rows the service
        ''' removed. An empty or Nothing argument is still sent, and its meaning is up to the
        ''' service.
        ''' </summary>
        Public Sub DeletAllByFund_Exchange(ByVal v_strFund As String, ByVal v_strExchange As String)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.DeletAllByFund_ExchangeRequest = New PelnoVik.RS_CALSAVORateRef.DeletAllByFund_ExchangeRequest()
            inValue.v_strFund = v_strFund
            inValue.v_strExchange = v_strExchange
            ' Any exception from the channel propagates; no partial result is reported.
            CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFEquityService).DeletAllByFund_Exchange(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level form of the broker and exchange delete, overloaded by the wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeletAllByBroker_Exchange(ByVal request As PelnoVik.RS_CALSAVORateRef.DeletAllByBroker_ExchangeRequest) As PelnoVik.RS_CALSAVORateRef.DeletAllByBroker_ExchangeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService.DeletAllByBroker_Exchange
            Return MyBase.Channel.DeletAllByBroker_Exchange(request)
        End Function
        
        ''' <summary>
        ''' Same shape as DeletAllByFund_Exchange, with a broker code in place of the fund code;
        ''' both arguments are strings, so mixing them up is not caught when compiling.
        ''' </summary>
        Public Sub DeletAllByBroker_Exchange(ByVal v_strBroker As String, ByVal v_strExchange As String)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.DeletAllByBroker_ExchangeRequest = New PelnoVik.RS_CALSAVORateRef.DeletAllByBroker_ExchangeRequest()
            inValue.v_strBroker = v_strBroker
            inValue.v_strExchange = v_strExchange
            CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFEquityService).DeletAllByBroker_Exchange(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements GetEQTBrokerByCPFundExchange; its request parameter separates it from the
        ''' three-string wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetEQTBrokerByCPFundExchange(ByVal request As PelnoVik.RS_CALSAVORateRef.GetEQTBrokerByCPFundExchangeRequest) As PelnoVik.RS_CALSAVORateRef.GetEQTBrokerByCPFundExchangeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService.GetEQTBrokerByCPFundExchange
            Return MyBase.Channel.GetEQTBrokerByCPFundExchange(request)
        End Function
        
        ''' <summary>
        ''' As with the CDS broker query, the three filters are strings copied in order into
        ''' v_strCPCode, v_strFundCode and v_strExchange, so their positions must match the
        ''' signature.
        ''' </summary>
        Public Function GetEQTBrokerByCPFundExchange(ByVal v_strCPCode As String, ByVal v_strFundCode As String, ByVal v_strExchange As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOEquity.FoEqtBrokerPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetEQTBrokerByCPFundExchangeRequest = New PelnoVik.RS_CALSAVORateRef.GetEQTBrokerByCPFundExchangeRequest()
            inValue.v_strCPCode = v_strCPCode
            inValue.v_strFundCode = v_strFundCode
            inValue.v_strExchange = v_strExchange
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetEQTBrokerByCPFundExchangeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFEquityService).GetEQTBrokerByCPFundExchange(inValue)
            Return retVal.GetEQTBrokerByCPFundExchangeResult
        End Function
        
        ''' <summary>
        ''' Prefixed implementation so the single-string wrapper can use the plain operation name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFEquityService_GetEQTBrokerByFCode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetEQTBrokerByFCodeRequest) As PelnoVik.RS_CALSAVORateRef.GetEQTBrokerByFCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService.GetEQTBrokerByFCode
            Return MyBase.Channel.GetEQTBrokerByFCode(request)
        End Function
        
        ''' <summary>
        ''' Filters by fund code alone and returns the same FoEqtBrokerPdf table type as the
        ''' three-filter read above.
        ''' </summary>
        Public Function GetEQTBrokerByFCode(ByVal v_strFundCode As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOEquity.FoEqtBrokerPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetEQTBrokerByFCodeRequest = New PelnoVik.RS_CALSAVORateRef.GetEQTBrokerByFCodeRequest()
            inValue.v_strFundCode = v_strFundCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetEQTBrokerByFCodeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFEquityService).GetEQTBrokerByFCode(inValue)
            Return retVal.GetEQTBrokerByFCodeResult
        End Function
        
        ''' <summary>
        ''' Message-level update of the fee-rate table; the wrapper below discards its response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFEquityService_UpdateaaEqtCPExchangeFeeRatePdf(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateaaEqtCPExchangeFeeRatePdfRequest) As PelnoVik.RS_CALSAVORateRef.UpdateaaEqtCPExchangeFeeRatePdfResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService.UpdateaaEqtCPExchangeFeeRatePdf
            Return MyBase.Channel.UpdateaaEqtCPExchangeFeeRatePdf(request)
        End Function
        
        ''' <summary>
        ''' Sends a table of the type both fee-rate reads return, so rows fetched by either read can
        ''' be changed and passed back here.
        ''' </summary>
        Public Sub UpdateaaEqtCPExchangeFeeRatePdf(ByVal v_DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOEquity.aaEqtCPExchangeFeeRatePdfDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateaaEqtCPExchangeFeeRatePdfRequest = New PelnoVik.RS_CALSAVORateRef.UpdateaaEqtCPExchangeFeeRatePdfRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFEquityService).UpdateaaEqtCPExchangeFeeRatePdf(inValue)
        End Sub
        
        ''' <summary>
        ''' Shares its name with the parameterless wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaEqtCPExchangeFeeRatePdf(ByVal request As PelnoVik.RS_CALSAVORateRef.GetaaEqtCPExchangeFeeRatePdfRequest) As PelnoVik.RS_CALSAVORateRef.GetaaEqtCPExchangeFeeRatePdfResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService.GetaaEqtCPExchangeFeeRatePdf
            Return MyBase.Channel.GetaaEqtCPExchangeFeeRatePdf(request)
        End Function
        
        ''' <summary>
        ''' Unfiltered fee-rate read; the ByCPExchange variant below narrows it by two codes.
        ''' </summary>
        Public Function GetaaEqtCPExchangeFeeRatePdf() As PelnoVik.RS_CALSAVORateRef.dsCALSAVOEquity.aaEqtCPExchangeFeeRatePdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetaaEqtCPExchangeFeeRatePdfRequest = New PelnoVik.RS_CALSAVORateRef.GetaaEqtCPExchangeFeeRatePdfRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetaaEqtCPExchangeFeeRatePdfResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFEquityService).GetaaEqtCPExchangeFeeRatePdf(inValue)
            Return retVal.GetaaEqtCPExchangeFeeRatePdfResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaEqtCPExchangeFeeRatePdfByCPExchange(ByVal request As PelnoVik.RS_CALSAVORateRef.GetaaEqtCPExchangeFeeRatePdfByCPExchangeRequest) As PelnoVik.RS_CALSAVORateRef.GetaaEqtCPExchangeFeeRatePdfByCPExchangeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService.GetaaEqtCPExchangeFeeRatePdfByCPExchange
            Return MyBase.Channel.GetaaEqtCPExchangeFeeRatePdfByCPExchange(request)
        End Function
        
        ''' <summary>
        ''' The request field for the exchange is named v_sExchgCode here, not v_sExchange as in the
        ''' other requests, so code that builds this request directly must use that name.
        ''' </summary>
        Public Function GetaaEqtCPExchangeFeeRatePdfByCPExchange(ByVal v_sCPCode As String, ByVal v_sExchgCode As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOEquity.aaEqtCPExchangeFeeRatePdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetaaEqtCPExchangeFeeRatePdfByCPExchangeRequest = New PelnoVik.RS_CALSAVORateRef.GetaaEqtCPExchangeFeeRatePdfByCPExchangeRequest()
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sExchgCode = v_sExchgCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetaaEqtCPExchangeFeeRatePdfByCPExchangeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFEquityService).GetaaEqtCPExchangeFeeRatePdfByCPExchange(inValue)
            Return retVal.GetaaEqtCPExchangeFeeRatePdfByCPExchangeResult
        End Function
        
        ''' <summary>
        ''' Message-level delete of fee rates for one exchange.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFEquityService_DeleteaaEqtCPExchangeFeeRatePdfAllByExchange(ByVal request As PelnoVik.RS_CALSAVORateRef.DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeRequest) As PelnoVik.RS_CALSAVORateRef.DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService.DeleteaaEqtCPExchangeFeeRatePdfAllByExchange
            Return MyBase.Channel.DeleteaaEqtCPExchangeFeeRatePdfAllByExchange(request)
        End Function
        
        ''' <summary>
        ''' Only the exchange is sent, so the call is not limited to any one CP code; check the
        ''' service's meaning of an empty value before passing one.
        ''' </summary>
        Public Sub DeleteaaEqtCPExchangeFeeRatePdfAllByExchange(ByVal v_sExchange As String)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeRequest = New PelnoVik.RS_CALSAVORateRef.DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeRequest()
            inValue.v_sExchange = v_sExchange
            CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFEquityService).DeleteaaEqtCPExchangeFeeRatePdfAllByExchange(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed implementation for the lookup by user ID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFEquityService_GetFavBrokerByUserID(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFavBrokerByUserIDRequest) As PelnoVik.RS_CALSAVORateRef.GetFavBrokerByUserIDResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService.GetFavBrokerByUserID
            Return MyBase.Channel.GetFavBrokerByUserID(request)
        End Function
        
        ''' <summary>
        ''' The leading underscore is part of the table type's name as it stands; the same type goes
        ''' back through UpdateFavBroker.
        ''' </summary>
        Public Function GetFavBrokerByUserID(ByVal UserID As String) As PelnoVik.RS_CALSAVORateRef.dsCALSAVOEquity._FoEqtFavBrokerPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetFavBrokerByUserIDRequest = New PelnoVik.RS_CALSAVORateRef.GetFavBrokerByUserIDRequest()
            inValue.UserID = UserID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetFavBrokerByUserIDResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFEquityService).GetFavBrokerByUserID(inValue)
            ' Returned unchecked, like every other result here.
            Return retVal.GetFavBrokerByUserIDResult
        End Function
        
        ''' <summary>
        ''' Message-level update of the _FoEqtFavBrokerPdf table; its response is not read by the
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFEquityService_UpdateFavBroker(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateFavBrokerRequest) As PelnoVik.RS_CALSAVORateRef.UpdateFavBrokerResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFEquityService.UpdateFavBroker
            Return MyBase.Channel.UpdateFavBroker(request)
        End Function
        
        ''' <summary>
        ''' Sends the table of the type GetFavBrokerByUserID returns. The user ID is not passed
        ''' separately here, so whatever identifies the user must already be in the table's rows.
        ''' </summary>
        Public Sub UpdateFavBroker(ByVal DT As PelnoVik.RS_CALSAVORateRef.dsCALSAVOEquity._FoEqtFavBrokerPdfDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateFavBrokerRequest = New PelnoVik.RS_CALSAVORateRef.UpdateFavBrokerRequest()
            inValue.DT = DT
            CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFEquityService).UpdateFavBroker(inValue)
        End Sub
    End Class
    
End Namespace
