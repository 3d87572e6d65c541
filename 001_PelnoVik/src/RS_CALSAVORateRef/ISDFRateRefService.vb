' Declares the WCF service contract that a client channel or proxy implements so the program can
' call a remote SOAP service, with one request-reply operation per member. For each call, the
' XmlSerializer writes the single request argument into a message stamped with that operation's
' Action string. The calling thread then blocks until the reply is read back into the paired
' response type. Every operation declares the same ServiceFault detail under the same fault name
' and namespace, so a declared service-side failure reaches the caller as the same typed fault
' whichever operation raised it. DeleteGSTGAF is the one member that takes a bare Date and returns
' nothing.
Option Strict On
Option Explicit On


Namespace RS_CALSAVORateRef
    
    ''' <summary>
    ''' A client endpoint's contract setting must equal ConfigurationName, not the interface's own
    ''' name. If they differ, a ClientBase or ChannelFactory built from configuration cannot find
    ''' the endpoint and throws InvalidOperationException. Renaming the interface therefore leaves
    ''' configuration unaffected, but changing this string requires the configuration to change with
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVORateRef.ISDFRateRefService")>  _
    Public Interface ISDFRateRefService

        ''' <summary>
        ''' The service dispatches on the Action string, so the method can be renamed freely, but
        ''' the Action must keep matching the service character for character. A ServiceFault reply
        ''' is thrown here as FaultException(Of ServiceFault) with the fault object in Detail. That
        ''' match only happens while Name and Namespace equal the service's fault element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetIndexCALSAVO", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetIndexCALSAVOResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetIndexCALSAVOServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIndexCALSAVO(ByVal request As GetIndexCALSAVORequest) As GetIndexCALSAVOResponse

        ''' <summary>
        ''' SupportFaults:=True routes the fault detail through the XmlSerializer instead of the
        ''' DataContractSerializer. ServiceFault therefore has to stay XmlSerializer-compatible: a
        ''' public type with a public parameterless constructor and public read/write members for
        ''' every value that must arrive.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/UpdateCurrencyRateCalsavo", ReplyAction:="http://tempuri.org/ISDFRateRefService/UpdateCurrencyRateCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/UpdateCurrencyRateCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCurrencyRateCalsavo(ByVal request As UpdateCurrencyRateCalsavoRequest) As UpdateCurrencyRateCalsavoResponse

        ''' <summary>
        ''' The whole input travels as one request object. An extra input belongs on
        ''' GetCurrencyRateByDateRangeRequest, because adding a second method parameter would change
        ''' the message body the service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetCurrencyRateByDateRange", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetCurrencyRateByDateRangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetCurrencyRateByDateRangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrencyRateByDateRange(ByVal request As GetCurrencyRateByDateRangeRequest) As GetCurrencyRateByDateRangeResponse

        ''' <summary>
        ''' The call is synchronous: the calling thread waits for the reply. If none arrives within
        ''' the binding's send timeout, a TimeoutException is thrown instead of a response being
        ''' returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetCurrencyByDateCommPrice", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetCurrencyByDateCommPriceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetCurrencyByDateCommPriceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrencyByDateCommPrice(ByVal request As GetCurrencyByDateCommPriceRequest) As GetCurrencyByDateCommPriceResponse

        ''' <summary>
        ''' Only ServiceFault is declared, so any other fault the service sends arrives as a plain
        ''' FaultException, and transport failures arrive as CommunicationException. A Catch for
        ''' FaultException(Of ServiceFault) has to come before one for FaultException, because the
        ''' generic type derives from it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetExchgRateByFundStock", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetExchgRateByFundStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetExchgRateByFundStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetExchgRateByFundStock(ByVal request As GetExchgRateByFundStockRequest) As GetExchgRateByFundStockResponse

        ''' <summary>
        ''' The fault Action is split across two lines, but the &amp; joins the constants at compile
        ''' time. "...ServiceFa" &amp; "ultFault" yields one value ending in
        ''' GetLastAvailableExchgRateByCurrPriceSourceServiceFaultFault, the same
        ''' operation-name-plus-ServiceFaultFault pattern the neighbouring operations use.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetLastAvailableExchgRateByCurrPriceSource", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetLastAvailableExchgRateByCurrPriceSourceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetLastAvailableExchgRateByCurrPriceSourceServiceFa" & _
            "ultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLastAvailableExchgRateByCurrPriceSource(ByVal request As GetLastAvailableExchgRateByCurrPriceSourceRequest) As GetLastAvailableExchgRateByCurrPriceSourceResponse

        ''' <summary>
        ''' This name uses CALSAVO in upper case, while UpdateCurrencyRateCalsavo uses Calsavo.
        ''' Action matching is a case-sensitive string comparison, so making the casing consistent
        ''' on the client side only would stop the service recognising the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/UpdatePriceCALSAVO", ReplyAction:="http://tempuri.org/ISDFRateRefService/UpdatePriceCALSAVOResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/UpdatePriceCALSAVOServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdatePriceCALSAVO(ByVal request As UpdatePriceCALSAVORequest) As UpdatePriceCALSAVOResponse

        ''' <summary>
        ''' IsOneWay is left at False and a ReplyAction is set, so even this delete waits for a
        ''' DeletePriceByStockCodeResponse. A failure on the service therefore still reaches the
        ''' caller as a ServiceFault instead of being dropped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/DeletePriceByStockCode", ReplyAction:="http://tempuri.org/ISDFRateRefService/DeletePriceByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/DeletePriceByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeletePriceByStockCode(ByVal request As DeletePriceByStockCodeRequest) As DeletePriceByStockCodeResponse

        ''' <summary>
        ''' Responses are also read by the XmlSerializer. It ignores reply elements the response
        ''' type lacks and leaves members whose elements are absent at their defaults, so a missing
        ''' numeric value reads as 0 and cannot be told apart from a real zero by type alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetPriceByStockDateRange", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetPriceByStockDateRangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetPriceByStockDateRangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPriceByStockDateRange(ByVal request As GetPriceByStockDateRangeRequest) As GetPriceByStockDateRangeResponse

        ''' <summary>
        ''' A declared ServiceFault is an ordinary reply and does not by itself fault the channel.
        ''' After a TimeoutException or CommunicationException, however, the channel is left faulted
        ''' and has to be aborted and replaced before the next call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetPriceCloseByDateCodeSource", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetPriceCloseByDateCodeSourceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetPriceCloseByDateCodeSourceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPriceCloseByDateCodeSource(ByVal request As GetPriceCloseByDateCodeSourceRequest) As GetPriceCloseByDateCodeSourceResponse

        ''' <summary>
        ''' ReplyAction follows the pattern of operation name plus Response, here
        ''' GetPriceByDateResponse, and the response type carries the same name. This keeps the wire
        ''' message and the .NET type easy to pair when tracing traffic.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetPriceByDate", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetPriceByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetPriceByDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPriceByDate(ByVal request As GetPriceByDateRequest) As GetPriceByDateResponse

        ''' <summary>
        ''' GetPriceByStockCode and GetPriceByStockDateRange are separate operations with separate
        ''' Actions and request types. Which one runs depends on the method the caller invokes, not
        ''' on which fields are filled in a shared request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetPriceByStockCode", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetPriceByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetPriceByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPriceByStockCode(ByVal request As GetPriceByStockCodeRequest) As GetPriceByStockCodeResponse

        ''' <summary>
        ''' No asynchronous Begin/End or Task-returning variant is declared for UploadPrice or any
        ''' other member. A caller that must keep a UI thread responsive has to move the call onto
        ''' another thread itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/UploadPrice", ReplyAction:="http://tempuri.org/ISDFRateRefService/UploadPriceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/UploadPriceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadPrice(ByVal request As UploadPriceRequest) As UploadPriceResponse

        ''' <summary>
        ''' The contract adds no caching, so each call to GetPriceChartDataByStockDateRange is a
        ''' fresh round trip, and its response is built entirely from that reply message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetPriceChartDataByStockDateRange", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetPriceChartDataByStockDateRangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetPriceChartDataByStockDateRangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPriceChartDataByStockDateRange(ByVal request As GetPriceChartDataByStockDateRangeRequest) As GetPriceChartDataByStockDateRangeResponse

        ''' <summary>
        ''' GetClosePrice and GetPriceCloseByDateCodeSource differ in both wording and Action, so
        ''' the service treats them as unrelated operations even though their names overlap.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetClosePrice", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetClosePriceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetClosePriceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetClosePrice(ByVal request As GetClosePriceRequest) As GetClosePriceResponse

        ''' <summary>
        ''' The caller blocks for the whole service-side run of DownloadEqtPriceFromFendarenApi, so
        ''' the binding's send timeout must cover however long the service takes. If the timeout is
        ''' exceeded, the client gets a TimeoutException even if the service goes on to finish.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/DownloadEqtPriceFromFendarenApi", ReplyAction:="http://tempuri.org/ISDFRateRefService/DownloadEqtPriceFromFendarenApiResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/DownloadEqtPriceFromFendarenApiServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DownloadEqtPriceFromFendarenApi(ByVal request As DownloadEqtPriceFromFendarenApiRequest) As DownloadEqtPriceFromFendarenApiResponse

        ''' <summary>
        ''' This Action spells BenchMark with a capital M, as UpdateBenchMarkRate does.
        ''' GetBenchmark, GetSelectedBenchmarkRate and DeleteBenchmarkRate use Benchmark, so a text
        ''' search for one casing misses the other group.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetBenchMarkRate", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetBenchMarkRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetBenchMarkRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBenchMarkRate(ByVal request As GetBenchMarkRateRequest) As GetBenchMarkRateResponse

        ''' <summary>
        ''' When a TimeoutException interrupts an update such as this one, the client cannot tell
        ''' whether the service applied it, because the timeout only stops the client waiting for
        ''' the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/UpdateBenchMarkRate", ReplyAction:="http://tempuri.org/ISDFRateRefService/UpdateBenchMarkRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/UpdateBenchMarkRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBenchMarkRate(ByVal request As UpdateBenchMarkRateRequest) As UpdateBenchMarkRateResponse

        ''' <summary>
        ''' Under Option Strict On, the argument must be a GetSpecialIndexCalsavoRequest or a type
        ''' derived from it. The compiler rejects late-bound or implicitly narrowed arguments here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetSpecialIndexCalsavo", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetSpecialIndexCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetSpecialIndexCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSpecialIndexCalsavo(ByVal request As GetSpecialIndexCalsavoRequest) As GetSpecialIndexCalsavoResponse

        ''' <summary>
        ''' The fault contract only gives the client a typed exception. Removing it would not stop
        ''' the service sending a fault; the fault would simply arrive here as an untyped
        ''' FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/UpdateSpecialIndexCalsavo", ReplyAction:="http://tempuri.org/ISDFRateRefService/UpdateSpecialIndexCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/UpdateSpecialIndexCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSpecialIndexCalsavo(ByVal request As UpdateSpecialIndexCalsavoRequest) As UpdateSpecialIndexCalsavoResponse

        ''' <summary>
        ''' The Action segment is DeleteSpIndex, not a SpecialIndex form like the two operations
        ''' above, and the service has to expose the operation under exactly that name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/DeleteSpIndex", ReplyAction:="http://tempuri.org/ISDFRateRefService/DeleteSpIndexResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/DeleteSpIndexServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteSpIndex(ByVal request As DeleteSpIndexRequest) As DeleteSpIndexResponse

        ''' <summary>
        ''' UpdateIndicesOrRate has a single Action and a single request type. Whatever
        ''' distinguishes one kind of update from another must therefore be carried inside
        ''' UpdateIndicesOrRateRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/UpdateIndicesOrRate", ReplyAction:="http://tempuri.org/ISDFRateRefService/UpdateIndicesOrRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/UpdateIndicesOrRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateIndicesOrRate(ByVal request As UpdateIndicesOrRateRequest) As UpdateIndicesOrRateResponse

        ''' <summary>
        ''' GetIndexByDate capitalises By, unlike GetIndexbyCategory further down. Each Action must
        ''' keep its own casing, because dispatch compares the strings exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetIndexByDate", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetIndexByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetIndexByDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIndexByDate(ByVal request As GetIndexByDateRequest) As GetIndexByDateResponse

        ''' <summary>
        ''' The contract adds no retry or de-duplication. Calling UpdateIndexTrn again after a
        ''' timeout sends a second, separate update message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/UpdateIndexTrn", ReplyAction:="http://tempuri.org/ISDFRateRefService/UpdateIndexTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/UpdateIndexTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateIndexTrn(ByVal request As UpdateIndexTrnRequest) As UpdateIndexTrnResponse

        ''' <summary>
        ''' The result of GetMaxIndexDate comes back inside GetMaxIndexDateResponse, never as a bare
        ''' return value. Only DeleteGSTGAF departs from the request-and-response shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetMaxIndexDate", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetMaxIndexDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetMaxIndexDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMaxIndexDate(ByVal request As GetMaxIndexDateRequest) As GetMaxIndexDateResponse

        ''' <summary>
        ''' The Action segment and the method share the spelling GenSpeicalIndexByBatch, and the
        ''' service matches that exact string. Changing the spelling in the Action alone would break
        ''' dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GenSpeicalIndexByBatch", ReplyAction:="http://tempuri.org/ISDFRateRefService/GenSpeicalIndexByBatchResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GenSpeicalIndexByBatchServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenSpeicalIndexByBatch(ByVal request As GenSpeicalIndexByBatchRequest) As GenSpeicalIndexByBatchResponse

        ''' <summary>
        ''' GetIndexReturn uses the same ServiceFault detail as every other member. A handler that
        ''' catches FaultException(Of ServiceFault) around several calls therefore cannot tell from
        ''' the exception type which operation failed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetIndexReturn", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetIndexReturnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetIndexReturnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIndexReturn(ByVal request As GetIndexReturnRequest) As GetIndexReturnResponse

        ''' <summary>
        ''' GetLastUploadIndexDate and GetMaxIndexDate are distinct operations with distinct
        ''' Actions, and the contract defines no relation between their results.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetLastUploadIndexDate", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetLastUploadIndexDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetLastUploadIndexDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLastUploadIndexDate(ByVal request As GetLastUploadIndexDateRequest) As GetLastUploadIndexDateResponse

        ''' <summary>
        ''' The XmlSerializer reads the whole reply into GetPivotIndexDataResponse before the method
        ''' returns. A large reply must fit within the binding's maximum received message size, or
        ''' the call fails with a CommunicationException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetPivotIndexData", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetPivotIndexDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetPivotIndexDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPivotIndexData(ByVal request As GetPivotIndexDataRequest) As GetPivotIndexDataResponse

        ''' <summary>
        ''' GetIndexType is request-reply like the rest. The fault Action ending in
        ''' GetIndexTypeServiceFaultFault identifies fault messages for this operation only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetIndexType", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetIndexTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetIndexTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIndexType(ByVal request As GetIndexTypeRequest) As GetIndexTypeResponse

        ''' <summary>
        ''' GetSpIndexRate shares the SpIndex segment with DeleteSpIndex and
        ''' UpdateLorvoVexSpIndexIntRateTrn, but all three are separate Actions with separate
        ''' request types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetSpIndexRate", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetSpIndexRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetSpIndexRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSpIndexRate(ByVal request As GetSpIndexRateRequest) As GetSpIndexRateResponse

        ''' <summary>
        ''' The method name, the Action segment and both message type names all carry the same
        ''' UpdateLorvoVexSpIndexIntRateTrn text. Renaming the method leaves the wire format intact,
        ''' because the Action is given explicitly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/UpdateLorvoVexSpIndexIntRateTrn", ReplyAction:="http://tempuri.org/ISDFRateRefService/UpdateLorvoVexSpIndexIntRateTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/UpdateLorvoVexSpIndexIntRateTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateLorvoVexSpIndexIntRateTrn(ByVal request As UpdateLorvoVexSpIndexIntRateTrnRequest) As UpdateLorvoVexSpIndexIntRateTrnResponse

        ''' <summary>
        ''' SPIndexRateUpload begins with SP in capitals, whereas GetSpIndexRate and DeleteSpIndex
        ''' use Sp. Each Action keeps its own casing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/SPIndexRateUpload", ReplyAction:="http://tempuri.org/ISDFRateRefService/SPIndexRateUploadResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/SPIndexRateUploadServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SPIndexRateUpload(ByVal request As SPIndexRateUploadRequest) As SPIndexRateUploadResponse

        ''' <summary>
        ''' UpdateCurrencyPairCalsavo and DeleteCurrencyPairCalsavo below are separate request-reply
        ''' calls. Nothing in the contract groups them, so a caller running both gets two
        ''' independent outcomes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/UpdateCurrencyPairCalsavo", ReplyAction:="http://tempuri.org/ISDFRateRefService/UpdateCurrencyPairCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/UpdateCurrencyPairCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCurrencyPairCalsavo(ByVal request As UpdateCurrencyPairCalsavoRequest) As UpdateCurrencyPairCalsavoResponse

        ''' <summary>
        ''' No member carries a TransactionFlow attribute, so a client transaction scope around
        ''' DeleteCurrencyPairCalsavo does not extend to the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/DeleteCurrencyPairCalsavo", ReplyAction:="http://tempuri.org/ISDFRateRefService/DeleteCurrencyPairCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/DeleteCurrencyPairCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteCurrencyPairCalsavo(ByVal request As DeleteCurrencyPairCalsavoRequest) As DeleteCurrencyPairCalsavoResponse

        ''' <summary>
        ''' GetCurrencyPairDetails returns its data only through GetCurrencyPairDetailsResponse. As
        ''' with the other responses, reply elements that the type does not declare are dropped
        ''' without error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetCurrencyPairDetails", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetCurrencyPairDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetCurrencyPairDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrencyPairDetails(ByVal request As GetCurrencyPairDetailsRequest) As GetCurrencyPairDetailsResponse

        ''' <summary>
        ''' The Action keeps the lowercase b of GetIndexbyCategory. Changing it on the client alone
        ''' to match GetIndexByDate produces an Action the service does not recognise, and the call
        ''' then reports an exception instead of a response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetIndexbyCategory", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetIndexbyCategoryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetIndexbyCategoryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIndexbyCategory(ByVal request As GetIndexbyCategoryRequest) As GetIndexbyCategoryResponse

        ''' <summary>
        ''' GetBenchmark and GetBenchMarkRate differ in more than casing and have separate Actions,
        ''' so they reach different service operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetBenchmark", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetBenchmarkResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetBenchmarkServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBenchmark(ByVal request As GetBenchmarkRequest) As GetBenchmarkResponse

        ''' <summary>
        ''' All inputs travel in GetSelectedBenchmarkRateRequest, including whatever identifies the
        ''' selection. The contract itself checks none of their values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetSelectedBenchmarkRate", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetSelectedBenchmarkRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetSelectedBenchmarkRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSelectedBenchmarkRate(ByVal request As GetSelectedBenchmarkRateRequest) As GetSelectedBenchmarkRateResponse

        ''' <summary>
        ''' The name UpdateaaDORDAVIORateBenchmarkCalsavo, including the lowercase aa, appears
        ''' identically in the Action, the ReplyAction and the fault Action. All three must stay
        ''' identical to the service's strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/UpdateaaDORDAVIORateBenchmarkCalsavo", ReplyAction:="http://tempuri.org/ISDFRateRefService/UpdateaaDORDAVIORateBenchmarkCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/UpdateaaDORDAVIORateBenchmarkCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaDORDAVIORateBenchmarkCalsavo(ByVal request As UpdateaaDORDAVIORateBenchmarkCalsavoRequest) As UpdateaaDORDAVIORateBenchmarkCalsavoResponse

        ''' <summary>
        ''' DeleteBenchmarkRate uses the lowercase-m Benchmark form, like GetBenchmark and
        ''' GetSelectedBenchmarkRate. Like the other deletes here, it still waits for a response
        ''' message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/DeleteBenchmarkRate", ReplyAction:="http://tempuri.org/ISDFRateRefService/DeleteBenchmarkRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/DeleteBenchmarkRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteBenchmarkRate(ByVal request As DeleteBenchmarkRateRequest) As DeleteBenchmarkRateResponse

        ''' <summary>
        ''' UpdateLorvoVexIndexBasketDefCalsavo and SaveIndexBasket below are distinct operations
        ''' with distinct Actions and request types. Which one the caller invokes decides which
        ''' service operation runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/UpdateLorvoVexIndexBasketDefCalsavo", ReplyAction:="http://tempuri.org/ISDFRateRefService/UpdateLorvoVexIndexBasketDefCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/UpdateLorvoVexIndexBasketDefCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateLorvoVexIndexBasketDefCalsavo(ByVal request As UpdateLorvoVexIndexBasketDefCalsavoRequest) As UpdateLorvoVexIndexBasketDefCalsavoResponse

        ''' <summary>
        ''' The N in GetIndexBasketByValueDateNIndex is part of the operation name as it stands, and
        ''' it is repeated exactly in the Action and the message type names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetIndexBasketByValueDateNIndex", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetIndexBasketByValueDateNIndexResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetIndexBasketByValueDateNIndexServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIndexBasketByValueDateNIndex(ByVal request As GetIndexBasketByValueDateNIndexRequest) As GetIndexBasketByValueDateNIndexResponse

        ''' <summary>
        ''' SaveIndexBasket is request-reply, so the SaveIndexBasketResponse, or a thrown
        ''' ServiceFault, is the caller's only indication of how the save ended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/SaveIndexBasket", ReplyAction:="http://tempuri.org/ISDFRateRefService/SaveIndexBasketResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/SaveIndexBasketServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveIndexBasket(ByVal request As SaveIndexBasketRequest) As SaveIndexBasketResponse

        ''' <summary>
        ''' The fault Action is split as "...ServiceFaultFau" &amp; "lt". The compiler joins the
        ''' parts into one constant ending in
        ''' GetLorvoVexIndexBasketDefCalsavoByStockCodeServiceFaultFault, so the break point does
        ''' not affect the value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetLorvoVexIndexBasketDefCalsavoByStockCode", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetLorvoVexIndexBasketDefCalsavoByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetLorvoVexIndexBasketDefCalsavoByStockCodeServiceFaultFau" & _
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexIndexBasketDefCalsavoByStockCode(ByVal request As GetLorvoVexIndexBasketDefCalsavoByStockCodeRequest) As GetLorvoVexIndexBasketDefCalsavoByStockCodeResponse

        ''' <summary>
        ''' The fault Action is split before hmarkServiceFaultFault. Joined, it reads
        ''' GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmarkServiceFaultFault, and an
        ''' edit that drops or doubles a character at the join breaks fault matching.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmark", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmarkResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenc" & _
            "hmarkServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmark(ByVal request As GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmarkRequest) As GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmarkResponse

        ''' <summary>
        ''' Here the ReplyAction is split as well, before hmarkResponse, and the fault Action is
        ''' split before chmarkServiceFaultFault. Only the joined values matter, so this operation
        ''' differs from the IntSector one above solely in the KLSESector segment.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmark", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenc" & _
            "hmarkResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBen" & _
            "chmarkServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmark(ByVal request As GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmarkRequest) As GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmarkResponse

        ''' <summary>
        ''' Name:="Service" &amp; "Fault" joins to ServiceFault, the same fault name the other
        ''' operations give in one piece. Changing either half would alter the expected fault
        ''' element, and the detail would no longer be recognised as a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/UpdateAllStockCode", ReplyAction:="http://tempuri.org/ISDFRateRefService/UpdateAllStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/UpdateAllStockCodeServiceFaultFault", Name:="Service" & _
            "Fault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAllStockCode(ByVal request As UpdateAllStockCodeRequest) As UpdateAllStockCodeResponse

        ''' <summary>
        ''' The fault Name is split as "ServiceFaul" &amp; "t", which still joins to ServiceFault;
        ''' the split position has no effect on the value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/GetGSTGAFByDate", ReplyAction:="http://tempuri.org/ISDFRateRefService/GetGSTGAFByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/GetGSTGAFByDateServiceFaultFault", Name:="ServiceFaul" & _
            "t", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGSTGAFByDate(ByVal request As GetGSTGAFByDateRequest) As GetGSTGAFByDateResponse

        ''' <summary>
        ''' DeleteGSTGAF is the only member without request and response types: it sends v_EndDate
        ''' directly, and its Sub signature yields an empty reply. IsOneWay is not set and a
        ''' ReplyAction is declared, so the caller still blocks for that reply and can still receive
        ''' a ServiceFault. Date is a value type, so an unset argument is sent as 1/1/0001 rather
        ''' than omitted. The parameter name becomes the element name in the message, so renaming
        ''' v_EndDate changes what the service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/DeleteGSTGAF", ReplyAction:="http://tempuri.org/ISDFRateRefService/DeleteGSTGAFResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/DeleteGSTGAFServiceFaultFault", Name:="ServiceFault",  _
            [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub DeleteGSTGAF(ByVal v_EndDate As Date)

        ''' <summary>
        ''' The fault Name is split as "Servic" &amp; "eFault", again joining to ServiceFault.
        ''' UpdateBoAAAGSTGAFTrn otherwise returns to the request-and-response shape that
        ''' DeleteGSTGAF departs from.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFRateRefService/UpdateBoAAAGSTGAFTrn", ReplyAction:="http://tempuri.org/ISDFRateRefService/UpdateBoAAAGSTGAFTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFRateRefService/UpdateBoAAAGSTGAFTrnServiceFaultFault", Name:="Servic" & _
            "eFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBoAAAGSTGAFTrn(ByVal request As UpdateBoAAAGSTGAFTrnRequest) As UpdateBoAAAGSTGAFTrnResponse
    End Interface
End Namespace
