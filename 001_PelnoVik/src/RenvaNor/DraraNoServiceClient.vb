Namespace RenvaNor
    
    ''' <summary>
    ''' A WCF client for IDraraNoService. Each call blocks until the reply arrives, the binding's
    ''' send timeout runs out, or the channel fails. DebuggerStepThrough makes the debugger step
    ''' over these forwarding members. Because the class implements IDraraNoService itself, code can
    ''' hold the interface and be given a different implementation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DraraNoServiceClient
        Inherits System.ServiceModel.ClientBase(Of IDraraNoService)
        Implements IDraraNoService
        
        ''' <summary>
        ''' Uses the one endpoint in the application configuration whose contract is
        ''' IDraraNoService. If there is no such endpoint, or more than one, construction throws
        ''' InvalidOperationException.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the endpoint element with this name from configuration. The name must belong to an
        ''' endpoint declared for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviours from the named configuration but sends to remoteAddress
        ''' instead. The string must be an absolute URI, or building the EndpointAddress throws
        ''' UriFormatException.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The same override of the configured address, given as an EndpointAddress, which can also
        ''' carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely in code, so no configuration file is read. The binding's
        ''' scheme must match the address, for example an http address with an HTTP binding.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The channel is created and opened on first use. Each operation sends the request wrapper
        ''' exactly as given and returns the reply wrapper. Errors surface as FaultException,
        ''' CommunicationException or TimeoutException. A client left Faulted must be aborted and
        ''' replaced, not reused. EditorBrowsable Advanced hides these wrapper-typed methods from
        ''' IntelliSense by default.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCurrentHoldPropertyByFund(ByVal request As GetCurrentHoldPropertyByFundRequest) As GetCurrentHoldPropertyByFundResponse Implements IDraraNoService.GetCurrentHoldPropertyByFund
            Return MyBase.Channel.GetCurrentHoldPropertyByFund(request)
        End Function
        
        ''' <summary>
        ''' The Update_ operations follow the same pattern: the request wrapper goes to the service
        ''' unchanged, and whatever the service reports comes back only inside the response wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Update_aaProSecurityPdf(ByVal request As Update_aaProSecurityPdfRequest) As Update_aaProSecurityPdfResponse Implements IDraraNoService.Update_aaProSecurityPdf
            Return MyBase.Channel.Update_aaProSecurityPdf(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaProSecurityPdfByStockCode(ByVal request As GetaaProSecurityPdfByStockCodeRequest) As GetaaProSecurityPdfByStockCodeResponse Implements IDraraNoService.GetaaProSecurityPdfByStockCode
            Return MyBase.Channel.GetaaProSecurityPdfByStockCode(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaProSecurityPdf(ByVal request As GetaaProSecurityPdfRequest) As GetaaProSecurityPdfResponse Implements IDraraNoService.GetaaProSecurityPdf
            Return MyBase.Channel.GetaaProSecurityPdf(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Update_aaProParcelPdf(ByVal request As Update_aaProParcelPdfRequest) As Update_aaProParcelPdfResponse Implements IDraraNoService.Update_aaProParcelPdf
            Return MyBase.Channel.Update_aaProParcelPdf(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaProParcelCalsavoByStockCode(ByVal request As GetaaProParcelCalsavoByStockCodeRequest) As GetaaProParcelCalsavoByStockCodeResponse Implements IDraraNoService.GetaaProParcelCalsavoByStockCode
            Return MyBase.Channel.GetaaProParcelCalsavoByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Everything needed to choose the records travels in the request object. This client adds
        ''' no fields and checks none, so a missing key reaches the service as sent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaProParcelCalsavoByStockCode_ParcelCode(ByVal request As GetaaProParcelCalsavoByStockCode_ParcelCodeRequest) As GetaaProParcelCalsavoByStockCode_ParcelCodeResponse Implements IDraraNoService.GetaaProParcelCalsavoByStockCode_ParcelCode
            Return MyBase.Channel.GetaaProParcelCalsavoByStockCode_ParcelCode(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Update_aaProExpensesPdf(ByVal request As Update_aaProExpensesPdfRequest) As Update_aaProExpensesPdfResponse Implements IDraraNoService.Update_aaProExpensesPdf
            Return MyBase.Channel.Update_aaProExpensesPdf(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaProExpensesPdfByFundCode(ByVal request As GetaaProExpensesPdfByFundCodeRequest) As GetaaProExpensesPdfByFundCodeResponse Implements IDraraNoService.GetaaProExpensesPdfByFundCode
            Return MyBase.Channel.GetaaProExpensesPdfByFundCode(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaProExpensesPdfByFundCode_StockCode(ByVal request As GetaaProExpensesPdfByFundCode_StockCodeRequest) As GetaaProExpensesPdfByFundCode_StockCodeResponse Implements IDraraNoService.GetaaProExpensesPdfByFundCode_StockCode
            Return MyBase.Channel.GetaaProExpensesPdfByFundCode_StockCode(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaProExpensesPdfByFundCode_StockCode_ExpenseCode(ByVal request As GetaaProExpensesPdfByFundCode_StockCode_ExpenseCodeRequest) As GetaaProExpensesPdfByFundCode_StockCode_ExpenseCodeResponse Implements IDraraNoService.GetaaProExpensesPdfByFundCode_StockCode_ExpenseCode
            Return MyBase.Channel.GetaaProExpensesPdfByFundCode_StockCode_ExpenseCode(request)
        End Function
        
        ''' <summary>
        ''' Like every method here, this passes through to the channel without retrying. One failed
        ''' call means one exception for the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Update_BoProValuationHst(ByVal request As Update_BoProValuationHstRequest) As Update_BoProValuationHstResponse Implements IDraraNoService.Update_BoProValuationHst
            Return MyBase.Channel.Update_BoProValuationHst(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBoProValuationHst(ByVal request As GetBoProValuationHstRequest) As GetBoProValuationHstResponse Implements IDraraNoService.GetBoProValuationHst
            Return MyBase.Channel.GetBoProValuationHst(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBoProValuationHstByCode(ByVal request As GetBoProValuationHstByCodeRequest) As GetBoProValuationHstByCodeResponse Implements IDraraNoService.GetBoProValuationHstByCode
            Return MyBase.Channel.GetBoProValuationHstByCode(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBoProValuationHstByCode_ValueDate(ByVal request As GetBoProValuationHstByCode_ValueDateRequest) As GetBoProValuationHstByCode_ValueDateResponse Implements IDraraNoService.GetBoProValuationHstByCode_ValueDate
            Return MyBase.Channel.GetBoProValuationHstByCode_ValueDate(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Update_BoProExpPaymentTrn(ByVal request As Update_BoProExpPaymentTrnRequest) As Update_BoProExpPaymentTrnResponse Implements IDraraNoService.Update_BoProExpPaymentTrn
            Return MyBase.Channel.Update_BoProExpPaymentTrn(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBoProExpPaymentTrnByTrxID(ByVal request As GetBoProExpPaymentTrnByTrxIDRequest) As GetBoProExpPaymentTrnByTrxIDResponse Implements IDraraNoService.GetBoProExpPaymentTrnByTrxID
            Return MyBase.Channel.GetBoProExpPaymentTrnByTrxID(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBoProExpPaymentTrnByStockCode(ByVal request As GetBoProExpPaymentTrnByStockCodeRequest) As GetBoProExpPaymentTrnByStockCodeResponse Implements IDraraNoService.GetBoProExpPaymentTrnByStockCode
            ' This is the last operation on the contract. Adding an operation to IDraraNoService
            ' needs a matching forwarding method here, or the class no longer compiles against the
            ' interface.
            Return MyBase.Channel.GetBoProExpPaymentTrnByStockCode(request)
        End Function
        
    End Class
End Namespace
