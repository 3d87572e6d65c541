' Exposes the equity service's operations as ordinary methods that send and receive typed tables
' from the dsCALSAVOEquity dataset. Every operation appears twice. One member implements the
' ISDFEquityService contract by handing a request message to the channel that the ClientBase base
' class opens. The other is a public overload that packs plain arguments into that request, calls
' the contract member through the interface, and unwraps the single result field. Control
' therefore runs from the overload to the interface member, then the channel, the remote service
' and back. The only state shared between calls is the base class's channel and endpoint setup, so
' one instance serves any sequence of calls until it is closed or faults.
Option Strict On
Option Explicit On


Namespace RS_CALSAVOEquity
    
    ''' <summary>
    ''' The class inherits the channel plumbing from ClientBase and also implements the contract
    ''' itself, which is what lets each overload cast Me to ISDFEquityService and land on the
    ''' matching member below. The caller owns the instance and its channel: close it when finished,
    ''' or abort it after a call has faulted it, because a faulted client cannot carry further
    ''' calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CALSAVOEquityServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CALSAVOEquity.ISDFEquityService)
        Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService
        
        ''' <summary>
        ''' Uses the single client endpoint configured for ISDFEquityService in the application
        ''' configuration; the base class throws if it finds none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects one named endpoint element from configuration, which is needed when several
        ''' endpoints for this contract are configured.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviours from the named configuration entry but replaces its address
        ''' with the given URI string, so one configuration can target different hosts.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but with an EndpointAddress object that can also carry identity
        ''' and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code from a binding and an address, with no configuration
        ''' lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This contract member has a prefixed name, yet calls made through ISDFEquityService still
        ''' reach it via the Implements clause. The EditorBrowsable Advanced attribute hides it from
        ''' default code completion. Any exception from the channel, such as a communication failure
        ''' or a service fault, passes straight out, because no method in this class catches
        ''' anything.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOEquity_ISDFEquityService_AddEQTSecurity(ByVal request As PelnoVik.RS_CALSAVOEquity.AddEQTSecurityRequest) As PelnoVik.RS_CALSAVOEquity.AddEQTSecurityResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService.AddEQTSecurity
            Return MyBase.Channel.AddEQTSecurity(request)
        End Function
        
        ''' <summary>
        ''' Sends a security table to the service. The table is attached to the request unchanged
        ''' and the response is discarded, so a caller learns of a failure only through an
        ''' exception.
        ''' </summary>
        Public Sub AddEQTSecurity(ByVal DT As dsCALSAVOEquity.aaEqtSecurityPdfDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.AddEQTSecurityRequest = New PelnoVik.RS_CALSAVOEquity.AddEQTSecurityRequest()
            inValue.DT = DT
            ' Calling through the interface instead of the channel keeps the route through the
            ' Implements member, so anything done there applies to both ways of calling the
            ' operation.
            Dim retVal As PelnoVik.RS_CALSAVOEquity.AddEQTSecurityResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFEquityService).AddEQTSecurity(inValue)
        End Sub
        
        ''' <summary>
        ''' This member keeps the operation's own name; that is allowed because its parameter list
        ''' differs from the parameterless overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetEqtSecuritys(ByVal request As PelnoVik.RS_CALSAVOEquity.GetEqtSecuritysRequest) As PelnoVik.RS_CALSAVOEquity.GetEqtSecuritysResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService.GetEqtSecuritys
            Return MyBase.Channel.GetEqtSecuritys(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns the table from the response's result field. If the
        ''' reply carries no table, Nothing comes back, so callers should check before reading rows.
        ''' </summary>
        Public Function GetEqtSecuritys() As dsCALSAVOEquity.aaEqtSecurityPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetEqtSecuritysRequest = New PelnoVik.RS_CALSAVOEquity.GetEqtSecuritysRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetEqtSecuritysResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFEquityService).GetEqtSecuritys(inValue)
            Return retVal.GetEqtSecuritysResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOEquity_ISDFEquityService_GetEqtSecurityByStockCode(ByVal request As PelnoVik.RS_CALSAVOEquity.GetEqtSecurityByStockCodeRequest) As PelnoVik.RS_CALSAVOEquity.GetEqtSecurityByStockCodeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService.GetEqtSecurityByStockCode
            Return MyBase.Channel.GetEqtSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Worked trace: GetEqtSecurityByStockCode("ABC") builds a request whose StockCode is
        ''' "ABC". The interface cast routes it to the prefixed member above, which sends it on the
        ''' channel, and the reply's GetEqtSecurityByStockCodeResult table is returned as received.
        ''' The code is not trimmed or checked here, so an empty string or Nothing reaches the
        ''' service as given.
        ''' </summary>
        Public Function GetEqtSecurityByStockCode(ByVal StockCode As String) As dsCALSAVOEquity.aaEqtSecurityPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetEqtSecurityByStockCodeRequest = New PelnoVik.RS_CALSAVOEquity.GetEqtSecurityByStockCodeRequest()
            inValue.StockCode = StockCode
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetEqtSecurityByStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFEquityService).GetEqtSecurityByStockCode(inValue)
            Return retVal.GetEqtSecurityByStockCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetEqtSecurityListByExchangeByLookup(ByVal request As PelnoVik.RS_CALSAVOEquity.GetEqtSecurityListByExchangeByLookupRequest) As PelnoVik.RS_CALSAVOEquity.GetEqtSecurityListByExchangeByLookupResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService.GetEqtSecurityListByExchangeByLookup
            Return MyBase.Channel.GetEqtSecurityListByExchangeByLookup(request)
        End Function
        
        ''' <summary>
        ''' Both arguments travel in one request, exchange first and search text second. Because
        ''' both are String, swapping them still compiles and only changes what the service is asked
        ''' for.
        ''' </summary>
        Public Function GetEqtSecurityListByExchangeByLookup(ByVal v_sExchange As String, ByVal v_sSearch As String) As dsCALSAVOEquity.v_aaEqtSecPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetEqtSecurityListByExchangeByLookupRequest = New PelnoVik.RS_CALSAVOEquity.GetEqtSecurityListByExchangeByLookupRequest()
            inValue.v_sExchange = v_sExchange
            inValue.v_sSearch = v_sSearch
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetEqtSecurityListByExchangeByLookupResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFEquityService).GetEqtSecurityListByExchangeByLookup(inValue)
            Return retVal.GetEqtSecurityListByExchangeByLookupResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOEquity_ISDFEquityService_GetEqtSecurityListByExchange(ByVal request As PelnoVik.RS_CALSAVOEquity.GetEqtSecurityListByExchangeRequest) As PelnoVik.RS_CALSAVOEquity.GetEqtSecurityListByExchangeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService.GetEqtSecurityListByExchange
            Return MyBase.Channel.GetEqtSecurityListByExchange(request)
        End Function
        
        ''' <summary>
        ''' Same request shape as the lookup variant but with only the exchange set; it returns the
        ''' same view table type.
        ''' </summary>
        Public Function GetEqtSecurityListByExchange(ByVal v_sExchange As String) As dsCALSAVOEquity.v_aaEqtSecPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetEqtSecurityListByExchangeRequest = New PelnoVik.RS_CALSAVOEquity.GetEqtSecurityListByExchangeRequest()
            inValue.v_sExchange = v_sExchange
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetEqtSecurityListByExchangeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFEquityService).GetEqtSecurityListByExchange(inValue)
            Return retVal.GetEqtSecurityListByExchangeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCDS(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCDSRequest) As PelnoVik.RS_CALSAVOEquity.GetCDSResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService.GetCDS
            Return MyBase.Channel.GetCDS(request)
        End Function
        
        ''' <summary>
        ''' Parameterless read. Its table type differs from the broker table used by UpdateCDSBroker
        ''' and GetCDSBrokerByCDSCPFund, so a table from this call is not accepted by those methods.
        ''' </summary>
        Public Function GetCDS() As dsCALSAVOEquity.aaAAACDSCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetCDSRequest = New PelnoVik.RS_CALSAVOEquity.GetCDSRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetCDSResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFEquityService).GetCDS(inValue)
            Return retVal.GetCDSResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetEquityType(ByVal request As PelnoVik.RS_CALSAVOEquity.GetEquityTypeRequest) As PelnoVik.RS_CALSAVOEquity.GetEquityTypeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService.GetEquityType
            Return MyBase.Channel.GetEquityType(request)
        End Function
        
        ''' <summary>
        ''' Parameterless read of the equity type table; the empty request carries no filter.
        ''' </summary>
        Public Function GetEquityType() As dsCALSAVOEquity.aaEqtTypePdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetEquityTypeRequest = New PelnoVik.RS_CALSAVOEquity.GetEquityTypeRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetEquityTypeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFEquityService).GetEquityType(inValue)
            Return retVal.GetEquityTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOEquity_ISDFEquityService_UpdateCDSBroker(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateCDSBrokerRequest) As PelnoVik.RS_CALSAVOEquity.UpdateCDSBrokerResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService.UpdateCDSBroker
            Return MyBase.Channel.UpdateCDSBroker(request)
        End Function
        
        ''' <summary>
        ''' Passes the broker table through without inspecting or filtering its rows and discards
        ''' the response.
        ''' </summary>
        Public Sub UpdateCDSBroker(ByVal v_DT As dsCALSAVOEquity.aaAAACDSBrokerCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.UpdateCDSBrokerRequest = New PelnoVik.RS_CALSAVOEquity.UpdateCDSBrokerRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVOEquity.UpdateCDSBrokerResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFEquityService).UpdateCDSBroker(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCDSBrokerByCDSCPFund(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCDSBrokerByCDSCPFundRequest) As PelnoVik.RS_CALSAVOEquity.GetCDSBrokerByCDSCPFundResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService.GetCDSBrokerByCDSCPFund
            Return MyBase.Channel.GetCDSBrokerByCDSCPFund(request)
        End Function
        
        ''' <summary>
        ''' Copies three filters into the request in the order CDS code, CP code, fund code. All
        ''' three are strings, so an argument in the wrong position is not caught at compile time.
        ''' </summary>
        Public Function GetCDSBrokerByCDSCPFund(ByVal v_strCDS As String, ByVal v_strCP As String, ByVal v_strFundCode As String) As dsCALSAVOEquity.aaAAACDSBrokerCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetCDSBrokerByCDSCPFundRequest = New PelnoVik.RS_CALSAVOEquity.GetCDSBrokerByCDSCPFundRequest()
            inValue.v_strCDS = v_strCDS
            inValue.v_strCP = v_strCP
            inValue.v_strFundCode = v_strFundCode
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetCDSBrokerByCDSCPFundResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFEquityService).GetCDSBrokerByCDSCPFund(inValue)
            Return retVal.GetCDSBrokerByCDSCPFundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOEquity_ISDFEquityService_UpdateFoEqtBrokerPdf(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateFoEqtBrokerPdfRequest) As PelnoVik.RS_CALSAVOEquity.UpdateFoEqtBrokerPdfResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService.UpdateFoEqtBrokerPdf
            Return MyBase.Channel.UpdateFoEqtBrokerPdf(request)
        End Function
        
        ''' <summary>
        ''' GetEQTBrokerByCPFundExchange and GetEQTBrokerByFCode return this same FoEqtBrokerPdf
        ''' table type, so a table read by either can be edited and sent back here.
        ''' </summary>
        Public Sub UpdateFoEqtBrokerPdf(ByVal v_DT As dsCALSAVOEquity.FoEqtBrokerPdfDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.UpdateFoEqtBrokerPdfRequest = New PelnoVik.RS_CALSAVOEquity.UpdateFoEqtBrokerPdfRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVOEquity.UpdateFoEqtBrokerPdfResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFEquityService).UpdateFoEqtBrokerPdf(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeletAllByFund_Exchange(ByVal request As PelnoVik.RS_CALSAVOEquity.DeletAllByFund_ExchangeRequest) As PelnoVik.RS_CALSAVOEquity.DeletAllByFund_ExchangeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService.DeletAllByFund_Exchange
            Return MyBase.Channel.DeletAllByFund_Exchange(request)
        End Function
        
        ''' <summary>
        ''' Remote delete keyed by fund and exchange. The response is discarded, so nothing here
        ''' reports how many rows were affected.
        ''' </summary>
        Public Sub DeletAllByFund_Exchange(ByVal v_strFund As String, ByVal v_strExchange As String)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.DeletAllByFund_ExchangeRequest = New PelnoVik.RS_CALSAVOEquity.DeletAllByFund_ExchangeRequest()
            inValue.v_strFund = v_strFund
            inValue.v_strExchange = v_strExchange
            Dim retVal As PelnoVik.RS_CALSAVOEquity.DeletAllByFund_ExchangeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFEquityService).DeletAllByFund_Exchange(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeletAllByBroker_Exchange(ByVal request As PelnoVik.RS_CALSAVOEquity.DeletAllByBroker_ExchangeRequest) As PelnoVik.RS_CALSAVOEquity.DeletAllByBroker_ExchangeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService.DeletAllByBroker_Exchange
            Return MyBase.Channel.DeletAllByBroker_Exchange(request)
        End Function
        
        ''' <summary>
        ''' Works like DeletAllByFund_Exchange but is keyed by broker; both take the exchange as the
        ''' second argument.
        ''' </summary>
        Public Sub DeletAllByBroker_Exchange(ByVal v_strBroker As String, ByVal v_strExchange As String)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.DeletAllByBroker_ExchangeRequest = New PelnoVik.RS_CALSAVOEquity.DeletAllByBroker_ExchangeRequest()
            inValue.v_strBroker = v_strBroker
            inValue.v_strExchange = v_strExchange
            Dim retVal As PelnoVik.RS_CALSAVOEquity.DeletAllByBroker_ExchangeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFEquityService).DeletAllByBroker_Exchange(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetEQTBrokerByCPFundExchange(ByVal request As PelnoVik.RS_CALSAVOEquity.GetEQTBrokerByCPFundExchangeRequest) As PelnoVik.RS_CALSAVOEquity.GetEQTBrokerByCPFundExchangeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService.GetEQTBrokerByCPFundExchange
            Return MyBase.Channel.GetEQTBrokerByCPFundExchange(request)
        End Function
        
        ''' <summary>
        ''' Filters broker rows by CP code, fund code and exchange, in that argument order.
        ''' </summary>
        Public Function GetEQTBrokerByCPFundExchange(ByVal v_strCPCode As String, ByVal v_strFundCode As String, ByVal v_strExchange As String) As dsCALSAVOEquity.FoEqtBrokerPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetEQTBrokerByCPFundExchangeRequest = New PelnoVik.RS_CALSAVOEquity.GetEQTBrokerByCPFundExchangeRequest()
            inValue.v_strCPCode = v_strCPCode
            inValue.v_strFundCode = v_strFundCode
            inValue.v_strExchange = v_strExchange
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetEQTBrokerByCPFundExchangeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFEquityService).GetEQTBrokerByCPFundExchange(inValue)
            Return retVal.GetEQTBrokerByCPFundExchangeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOEquity_ISDFEquityService_GetEQTBrokerByFCode(ByVal request As PelnoVik.RS_CALSAVOEquity.GetEQTBrokerByFCodeRequest) As PelnoVik.RS_CALSAVOEquity.GetEQTBrokerByFCodeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService.GetEQTBrokerByFCode
            Return MyBase.Channel.GetEQTBrokerByFCode(request)
        End Function
        
        ''' <summary>
        ''' Fund-only form of the broker lookup, returning the same table type as the three-filter
        ''' form.
        ''' </summary>
        Public Function GetEQTBrokerByFCode(ByVal v_strFundCode As String) As dsCALSAVOEquity.FoEqtBrokerPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetEQTBrokerByFCodeRequest = New PelnoVik.RS_CALSAVOEquity.GetEQTBrokerByFCodeRequest()
            inValue.v_strFundCode = v_strFundCode
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetEQTBrokerByFCodeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFEquityService).GetEQTBrokerByFCode(inValue)
            Return retVal.GetEQTBrokerByFCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOEquity_ISDFEquityService_UpdateaaEqtCPExchangeFeeRatePdf(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateaaEqtCPExchangeFeeRatePdfRequest) As PelnoVik.RS_CALSAVOEquity.UpdateaaEqtCPExchangeFeeRatePdfResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService.UpdateaaEqtCPExchangeFeeRatePdf
            Return MyBase.Channel.UpdateaaEqtCPExchangeFeeRatePdf(request)
        End Function
        
        ''' <summary>
        ''' GetaaEqtCPExchangeFeeRatePdf and its CP and exchange variant return this same table
        ''' type, so fee-rate rows can be read, edited and sent back here.
        ''' </summary>
        Public Sub UpdateaaEqtCPExchangeFeeRatePdf(ByVal v_DT As dsCALSAVOEquity.aaEqtCPExchangeFeeRatePdfDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.UpdateaaEqtCPExchangeFeeRatePdfRequest = New PelnoVik.RS_CALSAVOEquity.UpdateaaEqtCPExchangeFeeRatePdfRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVOEquity.UpdateaaEqtCPExchangeFeeRatePdfResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFEquityService).UpdateaaEqtCPExchangeFeeRatePdf(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaEqtCPExchangeFeeRatePdf(ByVal request As PelnoVik.RS_CALSAVOEquity.GetaaEqtCPExchangeFeeRatePdfRequest) As PelnoVik.RS_CALSAVOEquity.GetaaEqtCPExchangeFeeRatePdfResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService.GetaaEqtCPExchangeFeeRatePdf
            Return MyBase.Channel.GetaaEqtCPExchangeFeeRatePdf(request)
        End Function
        
        ''' <summary>
        ''' Reads the fee-rate table without any filter.
        ''' </summary>
        Public Function GetaaEqtCPExchangeFeeRatePdf() As dsCALSAVOEquity.aaEqtCPExchangeFeeRatePdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetaaEqtCPExchangeFeeRatePdfRequest = New PelnoVik.RS_CALSAVOEquity.GetaaEqtCPExchangeFeeRatePdfRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetaaEqtCPExchangeFeeRatePdfResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFEquityService).GetaaEqtCPExchangeFeeRatePdf(inValue)
            Return retVal.GetaaEqtCPExchangeFeeRatePdfResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaEqtCPExchangeFeeRatePdfByCPExchange(ByVal request As PelnoVik.RS_CALSAVOEquity.GetaaEqtCPExchangeFeeRatePdfByCPExchangeRequest) As PelnoVik.RS_CALSAVOEquity.GetaaEqtCPExchangeFeeRatePdfByCPExchangeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService.GetaaEqtCPExchangeFeeRatePdfByCPExchange
            Return MyBase.Channel.GetaaEqtCPExchangeFeeRatePdfByCPExchange(request)
        End Function
        
        ''' <summary>
        ''' Fee-rate rows filtered by CP code first, then exchange code.
        ''' </summary>
        Public Function GetaaEqtCPExchangeFeeRatePdfByCPExchange(ByVal v_sCPCode As String, ByVal v_sExchgCode As String) As dsCALSAVOEquity.aaEqtCPExchangeFeeRatePdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetaaEqtCPExchangeFeeRatePdfByCPExchangeRequest = New PelnoVik.RS_CALSAVOEquity.GetaaEqtCPExchangeFeeRatePdfByCPExchangeRequest()
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sExchgCode = v_sExchgCode
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetaaEqtCPExchangeFeeRatePdfByCPExchangeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFEquityService).GetaaEqtCPExchangeFeeRatePdfByCPExchange(inValue)
            Return retVal.GetaaEqtCPExchangeFeeRatePdfByCPExchangeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOEquity_ISDFEquityService_DeleteaaEqtCPExchangeFeeRatePdfAllByExchange(ByVal request As PelnoVik.RS_CALSAVOEquity.DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeRequest) As PelnoVik.RS_CALSAVOEquity.DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService.DeleteaaEqtCPExchangeFeeRatePdfAllByExchange
            Return MyBase.Channel.DeleteaaEqtCPExchangeFeeRatePdfAllByExchange(request)
        End Function
        
        ''' <summary>
        ''' Deletes fee-rate entries for one exchange; the response is discarded, so only an
        ''' exception signals failure.
        ''' </summary>
        Public Sub DeleteaaEqtCPExchangeFeeRatePdfAllByExchange(ByVal v_sExchange As String)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeRequest = New PelnoVik.RS_CALSAVOEquity.DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeRequest()
            inValue.v_sExchange = v_sExchange
            Dim retVal As PelnoVik.RS_CALSAVOEquity.DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFEquityService).DeleteaaEqtCPExchangeFeeRatePdfAllByExchange(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOEquity_ISDFEquityService_GetFavBrokerByUserID(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFavBrokerByUserIDRequest) As PelnoVik.RS_CALSAVOEquity.GetFavBrokerByUserIDResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService.GetFavBrokerByUserID
            Return MyBase.Channel.GetFavBrokerByUserID(request)
        End Function
        
        ''' <summary>
        ''' Returns favourite-broker rows for one user ID. The table type, whose name starts with an
        ''' underscore, is the same one UpdateFavBroker accepts.
        ''' </summary>
        Public Function GetFavBrokerByUserID(ByVal UserID As String) As dsCALSAVOEquity._FoEqtFavBrokerPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetFavBrokerByUserIDRequest = New PelnoVik.RS_CALSAVOEquity.GetFavBrokerByUserIDRequest()
            inValue.UserID = UserID
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetFavBrokerByUserIDResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFEquityService).GetFavBrokerByUserID(inValue)
            Return retVal.GetFavBrokerByUserIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOEquity_ISDFEquityService_UpdateFavBroker(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateFavBrokerRequest) As PelnoVik.RS_CALSAVOEquity.UpdateFavBrokerResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFEquityService.UpdateFavBroker
            Return MyBase.Channel.UpdateFavBroker(request)
        End Function
        
        ''' <summary>
        ''' Sends the favourite-broker table back. As with the other Sub overloads, the response is
        ''' dropped and only an exception signals failure.
        ''' </summary>
        Public Sub UpdateFavBroker(ByVal DT As dsCALSAVOEquity._FoEqtFavBrokerPdfDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.UpdateFavBrokerRequest = New PelnoVik.RS_CALSAVOEquity.UpdateFavBrokerRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_CALSAVOEquity.UpdateFavBrokerResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFEquityService).UpdateFavBroker(inValue)
        End Sub
    End Class
End Namespace
