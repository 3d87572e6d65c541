' Wraps a remote service for currency rates, prices, indices, benchmarks and GST tables as a WCF
' client, so callers can read and write those tables with ordinary method calls. Each operation
' except DeleteGSTGAF has two members. The first takes a whole request message object, returns the
' whole response message, and sends it on the inherited channel. The second is a public overload
' that takes plain arguments, packs them into a new request, passes it through the first member by
' way of the interface, and unwraps the single result field. No state is kept between calls except
' the channel inside ClientBase, so calls can come in any order; each call waits for the reply,
' and communication or service errors reach the caller as exceptions. Tables travel as typed
' DataTables from dsCALSAVORateRef and, for the GST calls, DsProGenGST, except for a few
' operations that use untyped DataTables.
Option Strict On
Option Explicit On


Namespace RS_CALSAVORateRef
    
    ''' <summary>
    ''' One instance owns one channel to the service. ClientBase implements IDisposable, and a
    ''' client whose channel has faulted cannot be reused; calling Close on it throws, so it has to
    ''' be aborted instead. When an operation's public overload takes exactly one argument, its
    ''' message-based member carries the RS_CALSAVORateRef_ISDFRateRefService_ prefix. When the
    ''' overload takes zero arguments or several, both members share the operation name and differ
    ''' only in their parameter lists. Checked against every operation here, the naming follows that
    ''' rule without exception.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CALSAVORateRefServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CALSAVORateRef.ISDFRateRefService)
        Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService
        
        ''' <summary>
        ''' Reads the endpoint for this contract from the client section of the application
        ''' configuration file. ClientBase throws an InvalidOperationException at construction if no
        ''' endpoint for the contract is configured, and also if more than one is, because it cannot
        ''' choose between them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects one configured endpoint by its name attribute, which is how to choose when the
        ''' configuration holds several endpoints for this contract. A name that matches no endpoint
        ''' makes construction throw.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviors of the named configured endpoint but replaces its
        ''' address with the given string. The string is turned into an EndpointAddress, so it must
        ''' be a well-formed absolute URI or construction throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string overload, but an EndpointAddress object can also carry an identity
        ''' and address headers, and those headers go out with every message sent through this
        ''' instance.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file. Every setting comes from the binding object passed in,
        ''' including timeouts and the maximum received message size, which limits how large a
        ''' returned table can be.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsableState.Advanced lets editors hide the message-based members from
        ''' completion lists, so the plain-argument overloads are what callers see. The attribute
        ''' has no effect at run time, and these members are still public because VB makes class
        ''' members without a modifier public.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetIndexCALSAVO(ByVal request As PelnoVik.RS_CALSAVORateRef.GetIndexCALSAVORequest) As PelnoVik.RS_CALSAVORateRef.GetIndexCALSAVOResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetIndexCALSAVO
            ' The channel is created on first access and opened automatically by the first call. A
            ' timeout or communication error here can leave it faulted, and after that every later
            ' call on this instance fails until a new client is created.
            Return MyBase.Channel.GetIndexCALSAVO(request)
        End Function
        
        ''' <summary>
        ''' The operation is message based even though it has no parameters, so an empty request
        ''' object still has to be built and sent.
        ''' </summary>
        Public Function GetIndexCALSAVO() As dsCALSAVORateRef.LorvoVexIndexCalsavoDataTable
            ' A new request object is built on every call, so calls made through one client share
            ' no request state.
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetIndexCALSAVORequest = New PelnoVik.RS_CALSAVORateRef.GetIndexCALSAVORequest()
            ' The cast binds to the interface implementation, which here is the same-named member
            ' just above, so the call goes on to the channel from there.
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetIndexCALSAVOResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetIndexCALSAVO(inValue)
            ' The typed table is returned exactly as the response carries it. The client adds,
            ' filters and checks no rows.
            Return retVal.GetIndexCALSAVOResult
        End Function
        
        ''' <summary>
        ''' Implements the update operation under the prefixed name because the public
        ''' UpdateCurrencyRateCalsavo takes a single argument. Code that wants to send a hand-built
        ''' request object has to go through ISDFRateRefService.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_UpdateCurrencyRateCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateCurrencyRateCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.UpdateCurrencyRateCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.UpdateCurrencyRateCalsavo
            Return MyBase.Channel.UpdateCurrencyRateCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends whatever table the caller passes. The client does not call GetChanges to narrow it
        ''' to edited rows, and it does not call AcceptChanges afterwards. The local row states
        ''' therefore stay as they were, and a repeat call sends the same rows in the same states
        ''' again.
        ''' </summary>
        Public Sub UpdateCurrencyRateCalsavo(ByVal v_DT As dsCALSAVORateRef.aaDORDAVIOCurrencyRateCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateCurrencyRateCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.UpdateCurrencyRateCalsavoRequest()
            inValue.v_DT = v_DT
            ' The response is kept only because the operation is request-reply; it carries no
            ' result. Because a response type exists, the operation cannot be one-way, so this Sub
            ' returns only after the service replies, and a service fault surfaces here as an
            ' exception. Without the cast, the call would not compile under Option Strict On: the
            ' implementing member is named with the RS_CALSAVORateRef_ISDFRateRefService_ prefix, so
            ' no member of the class itself takes this request type under the operation name.
            Dim retVal As PelnoVik.RS_CALSAVORateRef.UpdateCurrencyRateCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).UpdateCurrencyRateCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' A caller holding a ready-made GetCurrencyRateByDateRangeRequest can call this member
        ''' directly without a cast, because it is public and shares the operation name with the
        ''' three-argument overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCurrencyRateByDateRange(ByVal request As PelnoVik.RS_CALSAVORateRef.GetCurrencyRateByDateRangeRequest) As PelnoVik.RS_CALSAVORateRef.GetCurrencyRateByDateRangeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetCurrencyRateByDateRange
            Return MyBase.Channel.GetCurrencyRateByDateRange(request)
        End Function
        
        ''' <summary>
        ''' Both dates and the source number are forwarded as given. Nothing checks that the first
        ''' date is not after the second, so a reversed range reaches the service unchanged, and how
        ''' the range ends are treated is decided by the service. Any time-of-day part of either
        ''' Date is sent as well, because the client never truncates to midnight.
        ''' </summary>
        Public Function GetCurrencyRateByDateRange(ByVal v_dtValDay As Date, ByVal v_dtLstValDay As Date, ByVal v_iSource As Integer) As dsCALSAVORateRef.aaDORDAVIOCurrencyRateCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetCurrencyRateByDateRangeRequest = New PelnoVik.RS_CALSAVORateRef.GetCurrencyRateByDateRangeRequest()
            inValue.v_dtValDay = v_dtValDay
            inValue.v_dtLstValDay = v_dtLstValDay
            inValue.v_iSource = v_iSource
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetCurrencyRateByDateRangeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetCurrencyRateByDateRange(inValue)
            Return retVal.GetCurrencyRateByDateRangeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCurrencyByDateCommPrice(ByVal request As PelnoVik.RS_CALSAVORateRef.GetCurrencyByDateCommPriceRequest) As PelnoVik.RS_CALSAVORateRef.GetCurrencyByDateCommPriceResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetCurrencyByDateCommPrice
            Return MyBase.Channel.GetCurrencyByDateCommPrice(request)
        End Function
        
        ''' <summary>
        ''' The two currency codes are sent in the order given: commodity first, price second. Both
        ''' are Strings, so swapping them compiles without any warning, and the client neither trims
        ''' them nor changes their case.
        ''' </summary>
        Public Function GetCurrencyByDateCommPrice(ByVal CurrencyDate As Date, ByVal qCommodityCurrID As String, ByVal qPriceCurrID As String, ByVal v_iSource As Integer) As dsCALSAVORateRef.aaDORDAVIOCurrencyRateCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetCurrencyByDateCommPriceRequest = New PelnoVik.RS_CALSAVORateRef.GetCurrencyByDateCommPriceRequest()
            inValue.CurrencyDate = CurrencyDate
            inValue.qCommodityCurrID = qCommodityCurrID
            inValue.qPriceCurrID = qPriceCurrID
            inValue.v_iSource = v_iSource
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetCurrencyByDateCommPriceResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetCurrencyByDateCommPrice(inValue)
            Return retVal.GetCurrencyByDateCommPriceResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetExchgRateByFundStock(ByVal request As PelnoVik.RS_CALSAVORateRef.GetExchgRateByFundStockRequest) As PelnoVik.RS_CALSAVORateRef.GetExchgRateByFundStockResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetExchgRateByFundStock
            Return MyBase.Channel.GetExchgRateByFundStock(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as the other currency-rate reads, so the same handling code
        ''' can read any of their results. fundCode and stockCode are adjacent Strings and are easy
        ''' to pass in the wrong order.
        ''' </summary>
        Public Function GetExchgRateByFundStock(ByVal CurrencyDate As Date, ByVal fundCode As String, ByVal stockCode As String, ByVal v_iSource As Integer) As dsCALSAVORateRef.aaDORDAVIOCurrencyRateCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetExchgRateByFundStockRequest = New PelnoVik.RS_CALSAVORateRef.GetExchgRateByFundStockRequest()
            inValue.CurrencyDate = CurrencyDate
            inValue.fundCode = fundCode
            inValue.stockCode = stockCode
            inValue.v_iSource = v_iSource
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetExchgRateByFundStockResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetExchgRateByFundStock(inValue)
            Return retVal.GetExchgRateByFundStockResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLastAvailableExchgRateByCurrPriceSource(ByVal request As PelnoVik.RS_CALSAVORateRef.GetLastAvailableExchgRateByCurrPriceSourceRequest) As PelnoVik.RS_CALSAVORateRef.GetLastAvailableExchgRateByCurrPriceSourceResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetLastAvailableExchgRateByCurrPriceSource
            Return MyBase.Channel.GetLastAvailableExchgRateByCurrPriceSource(request)
        End Function
        
        ''' <summary>
        ''' Returns a single Double copied straight from the response field. The client has no check
        ''' for a missing rate, so whatever value the service sends in that case reaches the caller
        ''' as an ordinary number.
        ''' </summary>
        Public Function GetLastAvailableExchgRateByCurrPriceSource(ByVal qCommodityCurrID As String, ByVal qPriceCurrID As String, ByVal v_iSource As Integer) As Double
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetLastAvailableExchgRateByCurrPriceSourceRequest = New PelnoVik.RS_CALSAVORateRef.GetLastAvailableExchgRateByCurrPriceSourceRequest()
            inValue.qCommodityCurrID = qCommodityCurrID
            inValue.qPriceCurrID = qPriceCurrID
            inValue.v_iSource = v_iSource
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetLastAvailableExchgRateByCurrPriceSourceResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetLastAvailableExchgRateByCurrPriceSource(inValue)
            Return retVal.GetLastAvailableExchgRateByCurrPriceSourceResult
        End Function
        
        ''' <summary>
        ''' Uses the prefixed name because UpdatePriceCALSAVO has a one-argument overload. Both
        ''' members send the same request type, so calling this one directly with a request object
        ''' behaves like calling the overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_UpdatePriceCALSAVO(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdatePriceCALSAVORequest) As PelnoVik.RS_CALSAVORateRef.UpdatePriceCALSAVOResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.UpdatePriceCALSAVO
            Return MyBase.Channel.UpdatePriceCALSAVO(request)
        End Function
        
        ''' <summary>
        ''' Takes the same table type that GetPriceByStockDateRange, GetPriceCloseByDateCodeSource,
        ''' GetPriceByDate, GetPriceByStockCode and GetPriceChartDataByStockDateRange return, so
        ''' rows read from the service can be edited and sent back. Being a Sub, it reports no
        ''' result; failures arrive only as exceptions, and row states are left as they were
        ''' afterwards.
        ''' </summary>
        Public Sub UpdatePriceCALSAVO(ByVal v_DT As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdatePriceCALSAVORequest = New PelnoVik.RS_CALSAVORateRef.UpdatePriceCALSAVORequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVORateRef.UpdatePriceCALSAVOResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).UpdatePriceCALSAVO(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_DeletePriceByStockCode(ByVal request As PelnoVik.RS_CALSAVORateRef.DeletePriceByStockCodeRequest) As PelnoVik.RS_CALSAVORateRef.DeletePriceByStockCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.DeletePriceByStockCode
            Return MyBase.Channel.DeletePriceByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Only the stock code is sent. No date, source or range narrows the request, so which rows
        ''' are deleted is decided by the service from the code alone.
        ''' </summary>
        Public Sub DeletePriceByStockCode(ByVal StockCode As String)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.DeletePriceByStockCodeRequest = New PelnoVik.RS_CALSAVORateRef.DeletePriceByStockCodeRequest()
            inValue.StockCode = StockCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.DeletePriceByStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).DeletePriceByStockCode(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPriceByStockDateRange(ByVal request As PelnoVik.RS_CALSAVORateRef.GetPriceByStockDateRangeRequest) As PelnoVik.RS_CALSAVORateRef.GetPriceByStockDateRangeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetPriceByStockDateRange
            Return MyBase.Channel.GetPriceByStockDateRange(request)
        End Function
        
        ''' <summary>
        ''' The parameter order is code, start date, end date. GetPriceChartDataByStockDateRange
        ''' puts a source number between the code and the dates, so moving a call from one method to
        ''' the other means reordering the arguments. Swapped dates compile either way and are not
        ''' checked before sending.
        ''' </summary>
        Public Function GetPriceByStockDateRange(ByVal v_strStockCode As String, ByVal v_dStartDate As Date, ByVal v_dEndDate As Date) As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetPriceByStockDateRangeRequest = New PelnoVik.RS_CALSAVORateRef.GetPriceByStockDateRangeRequest()
            inValue.v_strStockCode = v_strStockCode
            inValue.v_dStartDate = v_dStartDate
            inValue.v_dEndDate = v_dEndDate
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetPriceByStockDateRangeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetPriceByStockDateRange(inValue)
            Return retVal.GetPriceByStockDateRangeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPriceCloseByDateCodeSource(ByVal request As PelnoVik.RS_CALSAVORateRef.GetPriceCloseByDateCodeSourceRequest) As PelnoVik.RS_CALSAVORateRef.GetPriceCloseByDateCodeSourceResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetPriceCloseByDateCodeSource
            Return MyBase.Channel.GetPriceCloseByDateCodeSource(request)
        End Function
        
        ''' <summary>
        ''' This overload names its source parameter Source rather than v_iSource, and the request
        ''' field is also called Source. The difference matters only to callers that use named
        ''' arguments.
        ''' </summary>
        Public Function GetPriceCloseByDateCodeSource(ByVal PriceDate As Date, ByVal StockCode As String, ByVal Source As Integer) As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetPriceCloseByDateCodeSourceRequest = New PelnoVik.RS_CALSAVORateRef.GetPriceCloseByDateCodeSourceRequest()
            inValue.PriceDate = PriceDate
            inValue.StockCode = StockCode
            inValue.Source = Source
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetPriceCloseByDateCodeSourceResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetPriceCloseByDateCodeSource(inValue)
            Return retVal.GetPriceCloseByDateCodeSourceResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_GetPriceByDate(ByVal request As PelnoVik.RS_CALSAVORateRef.GetPriceByDateRequest) As PelnoVik.RS_CALSAVORateRef.GetPriceByDateResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetPriceByDate
            Return MyBase.Channel.GetPriceByDate(request)
        End Function
        
        ''' <summary>
        ''' Takes a single date. Any time-of-day part of the Date is sent along with it, because the
        ''' client does not cut it back to midnight.
        ''' </summary>
        Public Function GetPriceByDate(ByVal v_dtDate As Date) As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetPriceByDateRequest = New PelnoVik.RS_CALSAVORateRef.GetPriceByDateRequest()
            inValue.v_dtDate = v_dtDate
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetPriceByDateResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetPriceByDate(inValue)
            Return retVal.GetPriceByDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_GetPriceByStockCode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetPriceByStockCodeRequest) As PelnoVik.RS_CALSAVORateRef.GetPriceByStockCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetPriceByStockCode
            Return MyBase.Channel.GetPriceByStockCode(request)
        End Function
        
        ''' <summary>
        ''' The request carries only the code, with no date or source limit. The result arrives in
        ''' the same table type as every other price read.
        ''' </summary>
        Public Function GetPriceByStockCode(ByVal StockCode As String) As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetPriceByStockCodeRequest = New PelnoVik.RS_CALSAVORateRef.GetPriceByStockCodeRequest()
            inValue.StockCode = StockCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetPriceByStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetPriceByStockCode(inValue)
            Return retVal.GetPriceByStockCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_UploadPrice(ByVal request As PelnoVik.RS_CALSAVORateRef.UploadPriceRequest) As PelnoVik.RS_CALSAVORateRef.UploadPriceResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.UploadPrice
            Return MyBase.Channel.UploadPrice(request)
        End Function
        
        ''' <summary>
        ''' Unlike UpdatePriceCALSAVO, this returns a Boolean. A False result is not an exception, so
        ''' callers have to test it. The table is sent as a DiffGram with its row states.
        ''' </summary>
        Public Function UploadPrice(ByVal v_DT As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UploadPriceRequest = New PelnoVik.RS_CALSAVORateRef.UploadPriceRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVORateRef.UploadPriceResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).UploadPrice(inValue)
            Return retVal.UploadPriceResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPriceChartDataByStockDateRange(ByVal request As PelnoVik.RS_CALSAVORateRef.GetPriceChartDataByStockDateRangeRequest) As PelnoVik.RS_CALSAVORateRef.GetPriceChartDataByStockDateRangeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetPriceChartDataByStockDateRange
            Return MyBase.Channel.GetPriceChartDataByStockDateRange(request)
        End Function
        
        ''' <summary>
        ''' Here the source number comes before the two dates. As with the other range calls, the
        ''' begin and end dates are not compared with each other before sending.
        ''' </summary>
        Public Function GetPriceChartDataByStockDateRange(ByVal v_sStockCode As String, ByVal v_iSource As Integer, ByVal v_dtBeginDate As Date, ByVal v_dtEndDate As Date) As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetPriceChartDataByStockDateRangeRequest = New PelnoVik.RS_CALSAVORateRef.GetPriceChartDataByStockDateRangeRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_iSource = v_iSource
            inValue.v_dtBeginDate = v_dtBeginDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetPriceChartDataByStockDateRangeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetPriceChartDataByStockDateRange(inValue)
            Return retVal.GetPriceChartDataByStockDateRangeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_GetClosePrice(ByVal request As PelnoVik.RS_CALSAVORateRef.GetClosePriceRequest) As PelnoVik.RS_CALSAVORateRef.GetClosePriceResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetClosePrice
            Return MyBase.Channel.GetClosePrice(request)
        End Function
        
        ''' <summary>
        ''' Takes only a stock code, with no date or source, and returns one Double copied from the
        ''' response. The return value alone does not say which date or source the price belongs to.
        ''' </summary>
        Public Function GetClosePrice(ByVal v_sStockCode As String) As Double
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetClosePriceRequest = New PelnoVik.RS_CALSAVORateRef.GetClosePriceRequest()
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetClosePriceResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetClosePrice(inValue)
            Return retVal.GetClosePriceResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DownloadEqtPriceFromFendarenApi(ByVal request As PelnoVik.RS_CALSAVORateRef.DownloadEqtPriceFromFendarenApiRequest) As PelnoVik.RS_CALSAVORateRef.DownloadEqtPriceFromFendarenApiResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.DownloadEqtPriceFromFendarenApi
            Return MyBase.Channel.DownloadEqtPriceFromFendarenApi(request)
        End Function
        
        ''' <summary>
        ''' Only the date and the country code are sent. The call waits for the reply, so if the
        ''' service's work takes longer than the binding's SendTimeout, the client throws a
        ''' TimeoutException while the service may still finish its side.
        ''' </summary>
        Public Function DownloadEqtPriceFromFendarenApi(ByVal priceDate As Date, ByVal countryCode As String) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVORateRef.DownloadEqtPriceFromFendarenApiRequest = New PelnoVik.RS_CALSAVORateRef.DownloadEqtPriceFromFendarenApiRequest()
            inValue.priceDate = priceDate
            inValue.countryCode = countryCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.DownloadEqtPriceFromFendarenApiResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).DownloadEqtPriceFromFendarenApi(inValue)
            Return retVal.DownloadEqtPriceFromFendarenApiResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBenchMarkRate(ByVal request As PelnoVik.RS_CALSAVORateRef.GetBenchMarkRateRequest) As PelnoVik.RS_CALSAVORateRef.GetBenchMarkRateResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetBenchMarkRate
            Return MyBase.Channel.GetBenchMarkRate(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type that UpdateBenchMarkRate accepts, so a read, edit and write
        ''' cycle can reuse one table together with the same date and benchmark code.
        ''' </summary>
        Public Function GetBenchMarkRate(ByVal v_dtDate As Date, ByVal v_sBenchMark As String) As dsCALSAVORateRef.paaDORDAVIOFloatIndexRateCALSAVOSelectDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetBenchMarkRateRequest = New PelnoVik.RS_CALSAVORateRef.GetBenchMarkRateRequest()
            inValue.v_dtDate = v_dtDate
            inValue.v_sBenchMark = v_sBenchMark
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetBenchMarkRateResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetBenchMarkRate(inValue)
            Return retVal.GetBenchMarkRateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateBenchMarkRate(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateBenchMarkRateRequest) As PelnoVik.RS_CALSAVORateRef.UpdateBenchMarkRateResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.UpdateBenchMarkRate
            Return MyBase.Channel.UpdateBenchMarkRate(request)
        End Function
        
        ''' <summary>
        ''' The date and benchmark code are sent as separate fields next to the table. The client
        ''' does not compare them with the table's contents, so a mismatch reaches the service
        ''' exactly as sent.
        ''' </summary>
        Public Sub UpdateBenchMarkRate(ByVal v_dtDate As Date, ByVal v_sBenchMark As String, ByVal v_DT As dsCALSAVORateRef.paaDORDAVIOFloatIndexRateCALSAVOSelectDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateBenchMarkRateRequest = New PelnoVik.RS_CALSAVORateRef.UpdateBenchMarkRateRequest()
            inValue.v_dtDate = v_dtDate
            inValue.v_sBenchMark = v_sBenchMark
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVORateRef.UpdateBenchMarkRateResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).UpdateBenchMarkRate(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSpecialIndexCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.GetSpecialIndexCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.GetSpecialIndexCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetSpecialIndexCalsavo
            Return MyBase.Channel.GetSpecialIndexCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Another parameterless read that still builds an empty request. Its result type is the
        ''' one UpdateSpecialIndexCalsavo takes back.
        ''' </summary>
        Public Function GetSpecialIndexCalsavo() As dsCALSAVORateRef.LorvoVexSpecialIndexCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetSpecialIndexCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.GetSpecialIndexCalsavoRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetSpecialIndexCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetSpecialIndexCalsavo(inValue)
            Return retVal.GetSpecialIndexCalsavoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_UpdateSpecialIndexCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateSpecialIndexCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.UpdateSpecialIndexCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.UpdateSpecialIndexCalsavo
            Return MyBase.Channel.UpdateSpecialIndexCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends the table as passed and, like the other updates, leaves its row states unchanged
        ''' afterwards.
        ''' </summary>
        Public Sub UpdateSpecialIndexCalsavo(ByVal v_DT As dsCALSAVORateRef.LorvoVexSpecialIndexCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateSpecialIndexCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.UpdateSpecialIndexCalsavoRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVORateRef.UpdateSpecialIndexCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).UpdateSpecialIndexCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_DeleteSpIndex(ByVal request As PelnoVik.RS_CALSAVORateRef.DeleteSpIndexRequest) As PelnoVik.RS_CALSAVORateRef.DeleteSpIndexResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.DeleteSpIndex
            Return MyBase.Channel.DeleteSpIndex(request)
        End Function
        
        ''' <summary>
        ''' The request identifies what to delete by the index string alone; no date or other field
        ''' narrows it.
        ''' </summary>
        Public Sub DeleteSpIndex(ByVal v_sIndex As String)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.DeleteSpIndexRequest = New PelnoVik.RS_CALSAVORateRef.DeleteSpIndexRequest()
            inValue.v_sIndex = v_sIndex
            Dim retVal As PelnoVik.RS_CALSAVORateRef.DeleteSpIndexResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).DeleteSpIndex(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateIndicesOrRate(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateIndicesOrRateRequest) As PelnoVik.RS_CALSAVORateRef.UpdateIndicesOrRateResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.UpdateIndicesOrRate
            Return MyBase.Channel.UpdateIndicesOrRate(request)
        End Function
        
        ''' <summary>
        ''' Takes an untyped DataTable, so the compiler checks none of its columns. A DataTable can
        ''' only be serialised if its TableName is set; without one the call throws before anything
        ''' reaches the service. The index string travels alongside the table and is not compared
        ''' with the table's contents.
        ''' </summary>
        Public Sub UpdateIndicesOrRate(ByVal v_DT As System.Data.DataTable, ByVal v_sIndex As String)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateIndicesOrRateRequest = New PelnoVik.RS_CALSAVORateRef.UpdateIndicesOrRateRequest()
            inValue.v_DT = v_DT
            inValue.v_sIndex = v_sIndex
            Dim retVal As PelnoVik.RS_CALSAVORateRef.UpdateIndicesOrRateResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).UpdateIndicesOrRate(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetIndexByDate(ByVal request As PelnoVik.RS_CALSAVORateRef.GetIndexByDateRequest) As PelnoVik.RS_CALSAVORateRef.GetIndexByDateResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetIndexByDate
            Return MyBase.Channel.GetIndexByDate(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type that GetMaxIndexDate returns and UpdateIndexTrn accepts, so
        ''' rows from either read can be edited and sent back through UpdateIndexTrn. The index
        ''' comes first, then the start and end dates, which are not compared with each other.
        ''' </summary>
        Public Function GetIndexByDate(ByVal v_sIndex As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As dsCALSAVORateRef.LorvoVexIndexTrnDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetIndexByDateRequest = New PelnoVik.RS_CALSAVORateRef.GetIndexByDateRequest()
            inValue.v_sIndex = v_sIndex
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetIndexByDateResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetIndexByDate(inValue)
            Return retVal.GetIndexByDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_UpdateIndexTrn(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateIndexTrnRequest) As PelnoVik.RS_CALSAVORateRef.UpdateIndexTrnResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.UpdateIndexTrn
            Return MyBase.Channel.UpdateIndexTrn(request)
        End Function
        
        ''' <summary>
        ''' The whole table goes out as passed, and its row states stay as they were afterwards.
        ''' </summary>
        Public Sub UpdateIndexTrn(ByVal v_DT As dsCALSAVORateRef.LorvoVexIndexTrnDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateIndexTrnRequest = New PelnoVik.RS_CALSAVORateRef.UpdateIndexTrnRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVORateRef.UpdateIndexTrnResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).UpdateIndexTrn(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetMaxIndexDate(ByVal request As PelnoVik.RS_CALSAVORateRef.GetMaxIndexDateRequest) As PelnoVik.RS_CALSAVORateRef.GetMaxIndexDateResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetMaxIndexDate
            Return MyBase.Channel.GetMaxIndexDate(request)
        End Function
        
        ''' <summary>
        ''' Although it takes a value date, it returns a table of index rows, not a Date value.
        ''' </summary>
        Public Function GetMaxIndexDate(ByVal v_sIndex As String, ByVal v_dtValDate As Date) As dsCALSAVORateRef.LorvoVexIndexTrnDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetMaxIndexDateRequest = New PelnoVik.RS_CALSAVORateRef.GetMaxIndexDateRequest()
            inValue.v_sIndex = v_sIndex
            inValue.v_dtValDate = v_dtValDate
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetMaxIndexDateResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetMaxIndexDate(inValue)
            Return retVal.GetMaxIndexDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_GenSpeicalIndexByBatch(ByVal request As PelnoVik.RS_CALSAVORateRef.GenSpeicalIndexByBatchRequest) As PelnoVik.RS_CALSAVORateRef.GenSpeicalIndexByBatchResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GenSpeicalIndexByBatch
            Return MyBase.Channel.GenSpeicalIndexByBatch(request)
        End Function
        
        ''' <summary>
        ''' Takes an untyped table: any columns compile, and a table with no TableName cannot be
        ''' serialised, so the call throws before reaching the service.
        ''' </summary>
        Public Sub GenSpeicalIndexByBatch(ByVal v_DT As System.Data.DataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GenSpeicalIndexByBatchRequest = New PelnoVik.RS_CALSAVORateRef.GenSpeicalIndexByBatchRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GenSpeicalIndexByBatchResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GenSpeicalIndexByBatch(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetIndexReturn(ByVal request As PelnoVik.RS_CALSAVORateRef.GetIndexReturnRequest) As PelnoVik.RS_CALSAVORateRef.GetIndexReturnResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetIndexReturn
            Return MyBase.Channel.GetIndexReturn(request)
        End Function
        
        ''' <summary>
        ''' Input and output are both loosely typed. v_sReturnType is a free String and the result
        ''' is an untyped DataTable, so the client checks neither the allowed type values nor the
        ''' columns that come back.
        ''' </summary>
        Public Function GetIndexReturn(ByVal v_dtBaseDate As Date, ByVal v_dtEndDate As Date, ByVal v_sIndex As String, ByVal v_sReturnType As String) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetIndexReturnRequest = New PelnoVik.RS_CALSAVORateRef.GetIndexReturnRequest()
            inValue.v_dtBaseDate = v_dtBaseDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sIndex = v_sIndex
            inValue.v_sReturnType = v_sReturnType
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetIndexReturnResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetIndexReturn(inValue)
            Return retVal.GetIndexReturnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_GetLastUploadIndexDate(ByVal request As PelnoVik.RS_CALSAVORateRef.GetLastUploadIndexDateRequest) As PelnoVik.RS_CALSAVORateRef.GetLastUploadIndexDateResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetLastUploadIndexDate
            Return MyBase.Channel.GetLastUploadIndexDate(request)
        End Function
        
        ''' <summary>
        ''' Returns a typed table for the given value date rather than a single Date, copied as the
        ''' response carries it.
        ''' </summary>
        Public Function GetLastUploadIndexDate(ByVal v_dtValueDate As Date) As dsCALSAVORateRef.pLorvoVexIndexTrnGetLastUploadDateDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetLastUploadIndexDateRequest = New PelnoVik.RS_CALSAVORateRef.GetLastUploadIndexDateRequest()
            inValue.v_dtValueDate = v_dtValueDate
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetLastUploadIndexDateResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetLastUploadIndexDate(inValue)
            Return retVal.GetLastUploadIndexDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPivotIndexData(ByVal request As PelnoVik.RS_CALSAVORateRef.GetPivotIndexDataRequest) As PelnoVik.RS_CALSAVORateRef.GetPivotIndexDataResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetPivotIndexData
            Return MyBase.Channel.GetPivotIndexData(request)
        End Function
        
        ''' <summary>
        ''' The benchmark list, the column list and the type are each passed as a single String. The
        ''' client neither splits nor joins them, so their format is whatever the service parses.
        ''' </summary>
        Public Function GetPivotIndexData(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sBMList As String, ByVal v_sBMColList As String, ByVal v_sBMType As String) As dsCALSAVORateRef.spGetPivotBenchmarkDataDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetPivotIndexDataRequest = New PelnoVik.RS_CALSAVORateRef.GetPivotIndexDataRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sBMList = v_sBMList
            inValue.v_sBMColList = v_sBMColList
            inValue.v_sBMType = v_sBMType
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetPivotIndexDataResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetPivotIndexData(inValue)
            Return retVal.GetPivotIndexDataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetIndexType(ByVal request As PelnoVik.RS_CALSAVORateRef.GetIndexTypeRequest) As PelnoVik.RS_CALSAVORateRef.GetIndexTypeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetIndexType
            Return MyBase.Channel.GetIndexType(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as GetIndexbyCategory, which narrows the result by an
        ''' integer category.
        ''' </summary>
        Public Function GetIndexType() As dsCALSAVORateRef.aaDORDAVIOIndexTypeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetIndexTypeRequest = New PelnoVik.RS_CALSAVORateRef.GetIndexTypeRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetIndexTypeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetIndexType(inValue)
            Return retVal.GetIndexTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSpIndexRate(ByVal request As PelnoVik.RS_CALSAVORateRef.GetSpIndexRateRequest) As PelnoVik.RS_CALSAVORateRef.GetSpIndexRateResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetSpIndexRate
            Return MyBase.Channel.GetSpIndexRate(request)
        End Function
        
        ''' <summary>
        ''' Reads the table type that UpdateLorvoVexSpIndexIntRateTrn writes back. It takes the
        ''' index first, then the start and end dates.
        ''' </summary>
        Public Function GetSpIndexRate(ByVal v_sIndex As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As dsCALSAVORateRef.LorvoVexSpIndexIntRateTrnDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetSpIndexRateRequest = New PelnoVik.RS_CALSAVORateRef.GetSpIndexRateRequest()
            inValue.v_sIndex = v_sIndex
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetSpIndexRateResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetSpIndexRate(inValue)
            Return retVal.GetSpIndexRateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_UpdateLorvoVexSpIndexIntRateTrn(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateLorvoVexSpIndexIntRateTrnRequest) As PelnoVik.RS_CALSAVORateRef.UpdateLorvoVexSpIndexIntRateTrnResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.UpdateLorvoVexSpIndexIntRateTrn
            Return MyBase.Channel.UpdateLorvoVexSpIndexIntRateTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends the table as passed, with no filtering to changed rows and no change to row states
        ''' afterwards.
        ''' </summary>
        Public Sub UpdateLorvoVexSpIndexIntRateTrn(ByVal v_DT As dsCALSAVORateRef.LorvoVexSpIndexIntRateTrnDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateLorvoVexSpIndexIntRateTrnRequest = New PelnoVik.RS_CALSAVORateRef.UpdateLorvoVexSpIndexIntRateTrnRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVORateRef.UpdateLorvoVexSpIndexIntRateTrnResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).UpdateLorvoVexSpIndexIntRateTrn(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SPIndexRateUpload(ByVal request As PelnoVik.RS_CALSAVORateRef.SPIndexRateUploadRequest) As PelnoVik.RS_CALSAVORateRef.SPIndexRateUploadResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.SPIndexRateUpload
            Return MyBase.Channel.SPIndexRateUpload(request)
        End Function
        
        ''' <summary>
        ''' The client does not open or read anything at sFileLoc; only the path string travels in
        ''' the request. dtManual is an untyped DataTable and, when one is passed, it needs a
        ''' TableName to be serialised. The String result is returned unchanged, so the caller has
        ''' to interpret any success or error text in it.
        ''' </summary>
        Public Function SPIndexRateUpload(ByVal sFileLoc As String, ByVal sType As String, ByVal dtManual As System.Data.DataTable) As String
            Dim inValue As PelnoVik.RS_CALSAVORateRef.SPIndexRateUploadRequest = New PelnoVik.RS_CALSAVORateRef.SPIndexRateUploadRequest()
            inValue.sFileLoc = sFileLoc
            inValue.sType = sType
            inValue.dtManual = dtManual
            Dim retVal As PelnoVik.RS_CALSAVORateRef.SPIndexRateUploadResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).SPIndexRateUpload(inValue)
            Return retVal.SPIndexRateUploadResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_UpdateCurrencyPairCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateCurrencyPairCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.UpdateCurrencyPairCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.UpdateCurrencyPairCalsavo
            Return MyBase.Channel.UpdateCurrencyPairCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Takes the same table type that GetCurrencyPairDetails returns, so a pair's rows can be
        ''' read, edited and written back.
        ''' </summary>
        Public Sub UpdateCurrencyPairCalsavo(ByVal v_DT As dsCALSAVORateRef.aaDORDAVIOCurrencyPairCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateCurrencyPairCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.UpdateCurrencyPairCalsavoRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVORateRef.UpdateCurrencyPairCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).UpdateCurrencyPairCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_DeleteCurrencyPairCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.DeleteCurrencyPairCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.DeleteCurrencyPairCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.DeleteCurrencyPairCalsavo
            Return MyBase.Channel.DeleteCurrencyPairCalsavo(request)
        End Function
        
        ''' <summary>
        ''' The request identifies the pair to delete by its string alone. As with every Sub here, a
        ''' failure shows up only as an exception.
        ''' </summary>
        Public Sub DeleteCurrencyPairCalsavo(ByVal v_sCurrencyPair As String)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.DeleteCurrencyPairCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.DeleteCurrencyPairCalsavoRequest()
            inValue.v_sCurrencyPair = v_sCurrencyPair
            Dim retVal As PelnoVik.RS_CALSAVORateRef.DeleteCurrencyPairCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).DeleteCurrencyPairCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_GetCurrencyPairDetails(ByVal request As PelnoVik.RS_CALSAVORateRef.GetCurrencyPairDetailsRequest) As PelnoVik.RS_CALSAVORateRef.GetCurrencyPairDetailsResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetCurrencyPairDetails
            Return MyBase.Channel.GetCurrencyPairDetails(request)
        End Function
        
        ''' <summary>
        ''' Uses the prefixed request member because this overload takes one argument. The pair
        ''' string is sent as given, without trimming or case changes.
        ''' </summary>
        Public Function GetCurrencyPairDetails(ByVal v_sCurrencyPair As String) As dsCALSAVORateRef.aaDORDAVIOCurrencyPairCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetCurrencyPairDetailsRequest = New PelnoVik.RS_CALSAVORateRef.GetCurrencyPairDetailsRequest()
            inValue.v_sCurrencyPair = v_sCurrencyPair
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetCurrencyPairDetailsResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetCurrencyPairDetails(inValue)
            Return retVal.GetCurrencyPairDetailsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_GetIndexbyCategory(ByVal request As PelnoVik.RS_CALSAVORateRef.GetIndexbyCategoryRequest) As PelnoVik.RS_CALSAVORateRef.GetIndexbyCategoryResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetIndexbyCategory
            Return MyBase.Channel.GetIndexbyCategory(request)
        End Function
        
        ''' <summary>
        ''' The category is sent as a plain Integer. The client does no range check, so handling an
        ''' unknown category is left to the service.
        ''' </summary>
        Public Function GetIndexbyCategory(ByVal v_iCategory As Integer) As dsCALSAVORateRef.aaDORDAVIOIndexTypeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetIndexbyCategoryRequest = New PelnoVik.RS_CALSAVORateRef.GetIndexbyCategoryRequest()
            inValue.v_iCategory = v_iCategory
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetIndexbyCategoryResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetIndexbyCategory(inValue)
            Return retVal.GetIndexbyCategoryResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBenchmark(ByVal request As PelnoVik.RS_CALSAVORateRef.GetBenchmarkRequest) As PelnoVik.RS_CALSAVORateRef.GetBenchmarkResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetBenchmark
            Return MyBase.Channel.GetBenchmark(request)
        End Function
        
        ''' <summary>
        ''' Parameterless, yet the empty request object is still built and sent.
        ''' </summary>
        Public Function GetBenchmark() As dsCALSAVORateRef.aaDORDAVIOBenchmarkCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetBenchmarkRequest = New PelnoVik.RS_CALSAVORateRef.GetBenchmarkRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetBenchmarkResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetBenchmark(inValue)
            Return retVal.GetBenchmarkResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSelectedBenchmarkRate(ByVal request As PelnoVik.RS_CALSAVORateRef.GetSelectedBenchmarkRateRequest) As PelnoVik.RS_CALSAVORateRef.GetSelectedBenchmarkRateResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetSelectedBenchmarkRate
            Return MyBase.Channel.GetSelectedBenchmarkRate(request)
        End Function
        
        ''' <summary>
        ''' Sends the code, start date and end date in that order. The result type is the one
        ''' UpdateaaDORDAVIORateBenchmarkCalsavo takes.
        ''' </summary>
        Public Function GetSelectedBenchmarkRate(ByVal v_qBenchmarkCode As String, ByVal v_dtStart As Date, ByVal v_dtEnd As Date) As dsCALSAVORateRef.aaDORDAVIORateBenchmarkCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetSelectedBenchmarkRateRequest = New PelnoVik.RS_CALSAVORateRef.GetSelectedBenchmarkRateRequest()
            inValue.v_qBenchmarkCode = v_qBenchmarkCode
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetSelectedBenchmarkRateResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetSelectedBenchmarkRate(inValue)
            Return retVal.GetSelectedBenchmarkRateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_UpdateaaDORDAVIORateBenchmarkCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateaaDORDAVIORateBenchmarkCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.UpdateaaDORDAVIORateBenchmarkCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.UpdateaaDORDAVIORateBenchmarkCalsavo
            Return MyBase.Channel.UpdateaaDORDAVIORateBenchmarkCalsavo(request)
        End Function
        
        Public Sub UpdateaaDORDAVIORateBenchmarkCalsavo(ByVal v_DT As dsCALSAVORateRef.aaDORDAVIORateBenchmarkCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateaaDORDAVIORateBenchmarkCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.UpdateaaDORDAVIORateBenchmarkCalsavoRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVORateRef.UpdateaaDORDAVIORateBenchmarkCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).UpdateaaDORDAVIORateBenchmarkCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteBenchmarkRate(ByVal request As PelnoVik.RS_CALSAVORateRef.DeleteBenchmarkRateRequest) As PelnoVik.RS_CALSAVORateRef.DeleteBenchmarkRateResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.DeleteBenchmarkRate
            Return MyBase.Channel.DeleteBenchmarkRate(request)
        End Function
        
        ''' <summary>
        ''' Deletes by benchmark code and a single date. As elsewhere, any time-of-day part of the
        ''' Date is sent unchanged.
        ''' </summary>
        Public Sub DeleteBenchmarkRate(ByVal v_sBenchmarkCode As String, ByVal v_dtdate As Date)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.DeleteBenchmarkRateRequest = New PelnoVik.RS_CALSAVORateRef.DeleteBenchmarkRateRequest()
            inValue.v_sBenchmarkCode = v_sBenchmarkCode
            inValue.v_dtdate = v_dtdate
            Dim retVal As PelnoVik.RS_CALSAVORateRef.DeleteBenchmarkRateResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).DeleteBenchmarkRate(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_UpdateLorvoVexIndexBasketDefCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateLorvoVexIndexBasketDefCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.UpdateLorvoVexIndexBasketDefCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.UpdateLorvoVexIndexBasketDefCalsavo
            Return MyBase.Channel.UpdateLorvoVexIndexBasketDefCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Writes basket rows of the same table type that GetIndexBasketByValueDateNIndex and
        ''' GetLorvoVexIndexBasketDefCalsavoByStockCode return, with no other values alongside the
        ''' table.
        ''' </summary>
        Public Sub UpdateLorvoVexIndexBasketDefCalsavo(ByVal v_DT As dsCALSAVORateRef.LorvoVexIndexBasketDefCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateLorvoVexIndexBasketDefCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.UpdateLorvoVexIndexBasketDefCalsavoRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVORateRef.UpdateLorvoVexIndexBasketDefCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).UpdateLorvoVexIndexBasketDefCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetIndexBasketByValueDateNIndex(ByVal request As PelnoVik.RS_CALSAVORateRef.GetIndexBasketByValueDateNIndexRequest) As PelnoVik.RS_CALSAVORateRef.GetIndexBasketByValueDateNIndexResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetIndexBasketByValueDateNIndex
            Return MyBase.Channel.GetIndexBasketByValueDateNIndex(request)
        End Function
        
        ''' <summary>
        ''' Takes the value date first and the index second, the reverse of GetIndexByDate, which
        ''' takes the index before its dates.
        ''' </summary>
        Public Function GetIndexBasketByValueDateNIndex(ByVal v_dtValueDate As Date, ByVal v_sIndex As String) As dsCALSAVORateRef.LorvoVexIndexBasketDefCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetIndexBasketByValueDateNIndexRequest = New PelnoVik.RS_CALSAVORateRef.GetIndexBasketByValueDateNIndexRequest()
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sIndex = v_sIndex
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetIndexBasketByValueDateNIndexResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetIndexBasketByValueDateNIndex(inValue)
            Return retVal.GetIndexBasketByValueDateNIndexResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveIndexBasket(ByVal request As PelnoVik.RS_CALSAVORateRef.SaveIndexBasketRequest) As PelnoVik.RS_CALSAVORateRef.SaveIndexBasketResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.SaveIndexBasket
            Return MyBase.Channel.SaveIndexBasket(request)
        End Function
        
        ''' <summary>
        ''' Unlike UpdateLorvoVexIndexBasketDefCalsavo, this sends the value date, the benchmark and
        ''' a Boolean flag alongside the table, and it returns a Boolean. A False result therefore
        ''' arrives as a value, not as an exception, and callers have to test it.
        ''' </summary>
        Public Function SaveIndexBasket(ByVal v_DTInsert As dsCALSAVORateRef.LorvoVexIndexBasketDefCalsavoDataTable, ByVal v_dtValueDate As Date, ByVal v_sIndexBenchmark As String, ByVal v_bNew As Boolean) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVORateRef.SaveIndexBasketRequest = New PelnoVik.RS_CALSAVORateRef.SaveIndexBasketRequest()
            inValue.v_DTInsert = v_DTInsert
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sIndexBenchmark = v_sIndexBenchmark
            inValue.v_bNew = v_bNew
            Dim retVal As PelnoVik.RS_CALSAVORateRef.SaveIndexBasketResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).SaveIndexBasket(inValue)
            Return retVal.SaveIndexBasketResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_GetLorvoVexIndexBasketDefCalsavoByStockCode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetLorvoVexIndexBasketDefCalsavoByStockCodeRequest) As PelnoVik.RS_CALSAVORateRef.GetLorvoVexIndexBasketDefCalsavoByStockCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetLorvoVexIndexBasketDefCalsavoByStockCode
            Return MyBase.Channel.GetLorvoVexIndexBasketDefCalsavoByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Looks up basket rows by stock code only and returns them in the shared basket table
        ''' type.
        ''' </summary>
        Public Function GetLorvoVexIndexBasketDefCalsavoByStockCode(ByVal v_sStockCode As String) As dsCALSAVORateRef.LorvoVexIndexBasketDefCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetLorvoVexIndexBasketDefCalsavoByStockCodeRequest = New PelnoVik.RS_CALSAVORateRef.GetLorvoVexIndexBasketDefCalsavoByStockCodeRequest()
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetLorvoVexIndexBasketDefCalsavoByStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetLorvoVexIndexBasketDefCalsavoByStockCode(inValue)
            Return retVal.GetLorvoVexIndexBasketDefCalsavoByStockCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmark(ByVal request As PelnoVik.RS_CALSAVORateRef.GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmarkRequest) As PelnoVik.RS_CALSAVORateRef.GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmarkResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmark
            Return MyBase.Channel.GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmark(request)
        End Function
        
        ''' <summary>
        ''' The sector argument is an Integer despite its v_s prefix. The total weight comes back as
        ''' a single Double copied straight from the response.
        ''' </summary>
        Public Function GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmark(ByVal v_sBenchmark As String, ByVal v_sIntSector As Integer) As Double
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmarkRequest = New PelnoVik.RS_CALSAVORateRef.GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmarkRequest()
            inValue.v_sBenchmark = v_sBenchmark
            inValue.v_sIntSector = v_sIntSector
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmarkResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmark(inValue)
            Return retVal.GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmarkResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmark(ByVal request As PelnoVik.RS_CALSAVORateRef.GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmarkRequest) As PelnoVik.RS_CALSAVORateRef.GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmarkResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmark
            Return MyBase.Channel.GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmark(request)
        End Function
        
        ''' <summary>
        ''' Same shape as the method above, but the request carries a different sector field,
        ''' v_sKLSESector, so the two calls differ only in which sector number they send.
        ''' </summary>
        Public Function GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmark(ByVal v_sBenchmark As String, ByVal v_sKLSESector As Integer) As Double
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmarkRequest = New PelnoVik.RS_CALSAVORateRef.GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmarkRequest()
            inValue.v_sBenchmark = v_sBenchmark
            inValue.v_sKLSESector = v_sKLSESector
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmarkResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmark(inValue)
            Return retVal.GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmarkResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateAllStockCode(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateAllStockCodeRequest) As PelnoVik.RS_CALSAVORateRef.UpdateAllStockCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.UpdateAllStockCode
            Return MyBase.Channel.UpdateAllStockCode(request)
        End Function
        
        ''' <summary>
        ''' Takes seven positional arguments, six of them Strings, with StockCode and
        ''' OriginStockCode side by side; swapping them compiles silently, and named arguments at
        ''' call sites keep them apart. KeyInDate is sent exactly as the caller gives it; the client
        ''' does not fill in the current time.
        ''' </summary>
        Public Sub UpdateAllStockCode(ByVal ProductType As String, ByVal StockCode As String, ByVal OriginStockCode As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal StockName As String, ByVal Description As String)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateAllStockCodeRequest = New PelnoVik.RS_CALSAVORateRef.UpdateAllStockCodeRequest()
            inValue.ProductType = ProductType
            inValue.StockCode = StockCode
            inValue.OriginStockCode = OriginStockCode
            inValue.KeyInBy = KeyInBy
            inValue.KeyInDate = KeyInDate
            inValue.StockName = StockName
            inValue.Description = Description
            Dim retVal As PelnoVik.RS_CALSAVORateRef.UpdateAllStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).UpdateAllStockCode(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetGSTGAFByDate(ByVal request As PelnoVik.RS_CALSAVORateRef.GetGSTGAFByDateRequest) As PelnoVik.RS_CALSAVORateRef.GetGSTGAFByDateResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.GetGSTGAFByDate
            Return MyBase.Channel.GetGSTGAFByDate(request)
        End Function
        
        ''' <summary>
        ''' The result table belongs to DsProGenGST, not dsCALSAVORateRef, so callers need that
        ''' dataset's types to read it.
        ''' </summary>
        Public Function GetGSTGAFByDate(ByVal v_StartDate As Date, ByVal v_EndDate As Date, ByVal v_COID As String) As DsProGenGST.sp_GenerateGSTGAFDataTable
            ' The company identifier is sent as given, and the start and end dates are not
            ' compared with each other before sending.
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetGSTGAFByDateRequest = New PelnoVik.RS_CALSAVORateRef.GetGSTGAFByDateRequest()
            inValue.v_StartDate = v_StartDate
            inValue.v_EndDate = v_EndDate
            inValue.v_COID = v_COID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetGSTGAFByDateResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).GetGSTGAFByDate(inValue)
            Return retVal.GetGSTGAFByDateResult
        End Function
        
        ''' <summary>
        ''' This operation has no request or response message objects. The member implements the
        ''' interface directly, is public under the operation name, takes the Date as a plain
        ''' parameter and calls the channel itself, so callers need no cast and there is no separate
        ''' overload.
        ''' </summary>
        Public Sub DeleteGSTGAF(ByVal v_EndDate As Date) Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.DeleteGSTGAF
            MyBase.Channel.DeleteGSTGAF(v_EndDate)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFRateRefService_UpdateBoAAAGSTGAFTrn(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateBoAAAGSTGAFTrnRequest) As PelnoVik.RS_CALSAVORateRef.UpdateBoAAAGSTGAFTrnResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFRateRefService.UpdateBoAAAGSTGAFTrn
            Return MyBase.Channel.UpdateBoAAAGSTGAFTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends a DsProGenGST table rather than a dsCALSAVORateRef one, the same dataset that
        ''' GetGSTGAFByDate returns. Its row states stay as they were after the call.
        ''' </summary>
        Public Sub UpdateBoAAAGSTGAFTrn(ByVal v_DT As DsProGenGST.BoAAAGSTGAFTrnDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateBoAAAGSTGAFTrnRequest = New PelnoVik.RS_CALSAVORateRef.UpdateBoAAAGSTGAFTrnRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVORateRef.UpdateBoAAAGSTGAFTrnResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFRateRefService).UpdateBoAAAGSTGAFTrn(inValue)
        End Sub
    End Class
End Namespace
