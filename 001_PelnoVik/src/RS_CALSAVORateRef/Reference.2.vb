' Declares two WCF service contracts that a client channel or proxy uses to call a remote service
' over SOAP, with one method per remote operation. Each method takes a single request object and
' returns a single response object. Its attributes fix the exact action the request, the reply and
' a fault carry, so client and server match messages by these strings and not by method names.
' Every operation is formatted with XmlSerializer and declares ServiceFault as its typed fault,
' with one fault name and namespace shared across both contracts. The interfaces hold no state and
' need no particular order of calls, since each call is an independent request-reply exchange.
Option Strict On
Option Explicit On


Namespace RS_CALSAVORateRef
    
    ''' <summary>
    ''' ConfigurationName is the key that client configuration uses to find this contract: an
    ''' endpoint's contract attribute must equal this string exactly, or building a client from
    ''' configuration cannot find a matching endpoint. The contract sets no Namespace, so the
    ''' default contract namespace applies, and every Action below is that default followed by the
    ''' interface name and the operation name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVORateRef.ISDFBondService")>  _
    Public Interface ISDFBondService
        
        ''' <summary>
        ''' Action is the SOAP action the request is sent with and the value the server dispatches
        ''' on. ReplyAction is the action expected on the reply, and the FaultContract action marks
        ''' a fault reply. All three are compared as exact strings. SupportFaults:=true makes
        ''' XmlSerializer, not DataContractSerializer, read the ServiceFault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/AddBNDSecurity", ReplyAction:="http://tempuri.org/ISDFBondService/AddBNDSecurityResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/AddBNDSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function AddBNDSecurity(ByVal request As RS_CALSAVORateRef.AddBNDSecurityRequest) As RS_CALSAVORateRef.AddBNDSecurityResponse
        
        ''' <summary>
        ''' The operation is not marked IsOneWay, so the client waits for a reply message even if
        ''' the caller ignores the response. A fault reply becomes FaultException(Of ServiceFault)
        ''' only when its detail element name and namespace equal the Name and Namespace given here;
        ''' otherwise it arrives as an untyped FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndSecuritys", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndSecuritysResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndSecuritysServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetBndSecuritys(ByVal request As RS_CALSAVORateRef.GetBndSecuritysRequest) As RS_CALSAVORateRef.GetBndSecuritysResponse
        
        ''' <summary>
        ''' The request object is the whole input and the response object the whole output, so
        ''' values the server needs travel as members of GetBndSecurityByStockCodeRequest and not as
        ''' separate method parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndSecurityByStockCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetBndSecurityByStockCode(ByVal request As RS_CALSAVORateRef.GetBndSecurityByStockCodeRequest) As RS_CALSAVORateRef.GetBndSecurityByStockCodeResponse
        
        ''' <summary>
        ''' The fault Action is split over two lines with the &amp; operator, and the literals join
        ''' into one constant ending in ServiceFaultFault. An edit must keep the pieces joined with
        ''' no added space, or the fault action no longer matches the server's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndSecuritysByStockCodeView", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndSecuritysByStockCodeViewResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndSecuritysByStockCodeViewServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetBndSecuritysByStockCodeView(ByVal request As RS_CALSAVORateRef.GetBndSecuritysByStockCodeViewRequest) As RS_CALSAVORateRef.GetBndSecuritysByStockCodeViewResponse
        
        ''' <summary>
        ''' Worked pattern: here the three strings end in GetBndSecurityWithBndType,
        ''' GetBndSecurityWithBndTypeResponse and GetBndSecurityWithBndTypeServiceFaultFault. The
        ''' reply and fault actions are the request action with Response or ServiceFaultFault
        ''' appended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndSecurityWithBndType", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndSecurityWithBndTypeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndSecurityWithBndTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetBndSecurityWithBndType(ByVal request As RS_CALSAVORateRef.GetBndSecurityWithBndTypeRequest) As RS_CALSAVORateRef.GetBndSecurityWithBndTypeResponse
        
        ''' <summary>
        ''' The method is synchronous and returns GetBndTypeResponse directly. The calling thread
        ''' blocks until the reply arrives, a fault arrives or the binding's send timeout ends the
        ''' call, and a timeout surfaces as a TimeoutException rather than as a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndType", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndTypeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetBndType(ByVal request As RS_CALSAVORateRef.GetBndTypeRequest) As RS_CALSAVORateRef.GetBndTypeResponse
        
        ''' <summary>
        ''' Because of XmlSerializerFormat, GetBndTermRequest and GetBndTermResponse are written and
        ''' read by XmlSerializer, which handles public read-write fields and properties, so only
        ''' such members reach the other side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndTerm", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndTermResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndTermServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetBndTerm(ByVal request As RS_CALSAVORateRef.GetBndTermRequest) As RS_CALSAVORateRef.GetBndTermResponse
        
        ''' <summary>
        ''' The server picks the operation by its Action alone. WCF rejects a contract in which two
        ''' operations share one Action, so every method added here needs its own string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetSelectedIndexValue", ReplyAction:="http://tempuri.org/ISDFBondService/GetSelectedIndexValueResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetSelectedIndexValueServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetSelectedIndexValue(ByVal request As RS_CALSAVORateRef.GetSelectedIndexValueRequest) As RS_CALSAVORateRef.GetSelectedIndexValueResponse
        
        ''' <summary>
        ''' The fault action is split after ServiceFaultF and continued with ault, joining to
        ''' UpdateaaBNDInflationIndexPdfServiceFaultFault. The method name keeps aa as written, and
        ''' each Action repeats it letter for letter because the server matches the literal text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/UpdateaaBNDInflationIndexPdf", ReplyAction:="http://tempuri.org/ISDFBondService/UpdateaaBNDInflationIndexPdfResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/UpdateaaBNDInflationIndexPdfServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateaaBNDInflationIndexPdf(ByVal request As RS_CALSAVORateRef.UpdateaaBNDInflationIndexPdfRequest) As RS_CALSAVORateRef.UpdateaaBNDInflationIndexPdfResponse
        
        ''' <summary>
        ''' A successful call returns DeleteInflationIndexResponse. A server error declared as
        ''' ServiceFault reaches the caller as an exception to catch, not as a value inside the
        ''' response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/DeleteInflationIndex", ReplyAction:="http://tempuri.org/ISDFBondService/DeleteInflationIndexResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/DeleteInflationIndexServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function DeleteInflationIndex(ByVal request As RS_CALSAVORateRef.DeleteInflationIndexRequest) As RS_CALSAVORateRef.DeleteInflationIndexResponse
        
        ''' <summary>
        ''' Every FaultContract in both interfaces names ServiceFault with the same Name and
        ''' Namespace. One catch of FaultException(Of ServiceFault) around a call therefore covers
        ''' the declared fault of any operation here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndRating", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndRatingResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndRatingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetBndRating(ByVal request As RS_CALSAVORateRef.GetBndRatingRequest) As RS_CALSAVORateRef.GetBndRatingResponse
        
        ''' <summary>
        ''' Method names mix BND and Bnd casing, and Action comparison is case-sensitive. This
        ''' string must read GetBNDRatingByRankAgency exactly; GetBndRatingByRankAgency would be a
        ''' different action the server does not recognize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankAgency", ReplyAction:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankAgencyResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankAgencyServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetBNDRatingByRankAgency(ByVal request As RS_CALSAVORateRef.GetBNDRatingByRankAgencyRequest) As RS_CALSAVORateRef.GetBNDRatingByRankAgencyResponse
        
        ''' <summary>
        ''' The fault Namespace has the data contract schema form even though XmlSerializer reads
        ''' the detail. With SupportFaults the detail element is still matched under this Name and
        ''' Namespace, so both must stay as the server emits them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/UpdateaaBndRatingPdf", ReplyAction:="http://tempuri.org/ISDFBondService/UpdateaaBndRatingPdfResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/UpdateaaBndRatingPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateaaBndRatingPdf(ByVal request As RS_CALSAVORateRef.UpdateaaBndRatingPdfRequest) As RS_CALSAVORateRef.UpdateaaBndRatingPdfResponse
        
        ''' <summary>
        ''' The word order here is AgencyRank, while the operation above uses RankAgency. Each
        ''' Action keeps its own method's order, and its fault action is split after ServiceFaultF
        ''' before joining to the full ServiceFaultFault suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/DeleteBNDRatingByAgencyRank", ReplyAction:="http://tempuri.org/ISDFBondService/DeleteBNDRatingByAgencyRankResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/DeleteBNDRatingByAgencyRankServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function DeleteBNDRatingByAgencyRank(ByVal request As RS_CALSAVORateRef.DeleteBNDRatingByAgencyRankRequest) As RS_CALSAVORateRef.DeleteBNDRatingByAgencyRankResponse
        
        ''' <summary>
        ''' Request and response types are qualified with RS_CALSAVORateRef, which ties each
        ''' signature to the types in this namespace. A type with the same simple name in another
        ''' namespace is not picked up.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBNDRatingByRank", ReplyAction:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetBNDRatingByRank(ByVal request As RS_CALSAVORateRef.GetBNDRatingByRankRequest) As RS_CALSAVORateRef.GetBNDRatingByRankResponse
        
        ''' <summary>
        ''' A declared ServiceFault leaves the client channel usable. A communication failure or
        ''' timeout moves the channel to the Faulted state, and it must then be aborted and replaced
        ''' before the next call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBNDCashflowRate", ReplyAction:="http://tempuri.org/ISDFBondService/GetBNDCashflowRateResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBNDCashflowRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetBNDCashflowRate(ByVal request As RS_CALSAVORateRef.GetBNDCashflowRateRequest) As RS_CALSAVORateRef.GetBNDCashflowRateResponse
        
        ''' <summary>
        ''' The fault action is written across two lines. Joined, it is
        ''' UpdateBNDCashflowRateDTServiceFaultFault, the request action plus ServiceFaultFault,
        ''' just as in the unsplit cases.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/UpdateBNDCashflowRateDT", ReplyAction:="http://tempuri.org/ISDFBondService/UpdateBNDCashflowRateDTResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/UpdateBNDCashflowRateDTServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateBNDCashflowRateDT(ByVal request As RS_CALSAVORateRef.UpdateBNDCashflowRateDTRequest) As RS_CALSAVORateRef.UpdateBNDCashflowRateDTResponse
        
        ''' <summary>
        ''' Here the ReplyAction is split too, after Res, and rejoins as
        ''' GetLatestDateRatingByStockCodeNAgencyResponse. The fault action is split after Serv, so
        ''' both joins rebuild the usual pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetLatestDateRatingByStockCodeNAgency", ReplyAction:="http://tempuri.org/ISDFBondService/GetLatestDateRatingByStockCodeNAgencyRes"& _ 
            "ponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetLatestDateRatingByStockCodeNAgencyServ"& _ 
            "iceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetLatestDateRatingByStockCodeNAgency(ByVal request As RS_CALSAVORateRef.GetLatestDateRatingByStockCodeNAgencyRequest) As RS_CALSAVORateRef.GetLatestDateRatingByStockCodeNAgencyResponse
        
        ''' <summary>
        ''' A Get prefix changes nothing on the wire: this operation uses the same request-reply
        ''' exchange and Action-based dispatch as the Insert, Update and Delete operations. Its
        ''' fault action is split after Service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetSecurityRatingByAgencyByStock", ReplyAction:="http://tempuri.org/ISDFBondService/GetSecurityRatingByAgencyByStockResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetSecurityRatingByAgencyByStockService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetSecurityRatingByAgencyByStock(ByVal request As RS_CALSAVORateRef.GetSecurityRatingByAgencyByStockRequest) As RS_CALSAVORateRef.GetSecurityRatingByAgencyByStockResponse
        
        ''' <summary>
        ''' UpdateaaBNDSecurityRatingPDF ends in upper-case PDF, unlike UpdateaaBndRatingPdf, and
        ''' each Action string follows its own method's casing exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/UpdateaaBNDSecurityRatingPDF", ReplyAction:="http://tempuri.org/ISDFBondService/UpdateaaBNDSecurityRatingPDFResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/UpdateaaBNDSecurityRatingPDFServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateaaBNDSecurityRatingPDF(ByVal request As RS_CALSAVORateRef.UpdateaaBNDSecurityRatingPDFRequest) As RS_CALSAVORateRef.UpdateaaBNDSecurityRatingPDFResponse
        
        ''' <summary>
        ''' The contract sets no per-operation security or transaction attributes. Protection and
        ''' transport for this call come entirely from the binding configured for the endpoint.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/InsertAgencyForAllSecurity", ReplyAction:="http://tempuri.org/ISDFBondService/InsertAgencyForAllSecurityResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/InsertAgencyForAllSecurityServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function InsertAgencyForAllSecurity(ByVal request As RS_CALSAVORateRef.InsertAgencyForAllSecurityRequest) As RS_CALSAVORateRef.InsertAgencyForAllSecurityResponse
        
        ''' <summary>
        ''' This operation pairs by name with UpdateaaBNDSecurityRatingPDF, but the two are separate
        ''' actions. The contract does not order them, so whether an insert must precede an update
        ''' is left to the calling code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/InsertaaBNDSecurityRatingPDF", ReplyAction:="http://tempuri.org/ISDFBondService/InsertaaBNDSecurityRatingPDFResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/InsertaaBNDSecurityRatingPDFServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function InsertaaBNDSecurityRatingPDF(ByVal request As RS_CALSAVORateRef.InsertaaBNDSecurityRatingPDFRequest) As RS_CALSAVORateRef.InsertaaBNDSecurityRatingPDFResponse
        
        ''' <summary>
        ''' The fault action is split after ServiceFaul and continued with tFault. Joined, it is
        ''' DeleteSecurityRatingByAgencyServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/DeleteSecurityRatingByAgency", ReplyAction:="http://tempuri.org/ISDFBondService/DeleteSecurityRatingByAgencyResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/DeleteSecurityRatingByAgencyServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function DeleteSecurityRatingByAgency(ByVal request As RS_CALSAVORateRef.DeleteSecurityRatingByAgencyRequest) As RS_CALSAVORateRef.DeleteSecurityRatingByAgencyResponse
        
        ''' <summary>
        ''' WCF ignores interface members without OperationContractAttribute. An operation added to
        ''' this contract needs that attribute, with its own Action, ReplyAction and fault contract,
        ''' to be callable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetAllAgency", ReplyAction:="http://tempuri.org/ISDFBondService/GetAllAgencyResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetAllAgencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAllAgency(ByVal request As RS_CALSAVORateRef.GetAllAgencyRequest) As RS_CALSAVORateRef.GetAllAgencyResponse
        
    End Interface
    
    ''' <summary>
    ''' This second contract has its own ConfigurationName, so its client endpoint is configured
    ''' apart from ISDFBondService and may point at a different address. Both contracts share the
    ''' ServiceFault type and its fault namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVORateRef.ISDFCashService")>  _
    Public Interface ISDFCashService
        
        ''' <summary>
        ''' These Action strings have ISDFCashService as their middle segment. Moving an operation
        ''' between the two interfaces therefore means changing its Action, ReplyAction and fault
        ''' action together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/UpdateCshCounterParty", ReplyAction:="http://tempuri.org/ISDFCashService/UpdateCshCounterPartyResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/UpdateCshCounterPartyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateCshCounterParty(ByVal request As RS_CALSAVORateRef.UpdateCshCounterPartyRequest) As RS_CALSAVORateRef.UpdateCshCounterPartyResponse
        
        ''' <summary>
        ''' InsertCshCounterParty and UpdateCshCounterParty are distinct operations with distinct
        ''' request types. The contract keeps no state between their calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/InsertCshCounterParty", ReplyAction:="http://tempuri.org/ISDFCashService/InsertCshCounterPartyResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/InsertCshCounterPartyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function InsertCshCounterParty(ByVal request As RS_CALSAVORateRef.InsertCshCounterPartyRequest) As RS_CALSAVORateRef.InsertCshCounterPartyResponse
        
        ''' <summary>
        ''' Action matching is exact, not by prefix. GetCshCounterParty never receives a message
        ''' meant for GetCshCounterPartyAll, even though one name starts with the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshCounterParty", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshCounterPartyResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshCounterPartyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetCshCounterParty(ByVal request As RS_CALSAVORateRef.GetCshCounterPartyRequest) As RS_CALSAVORateRef.GetCshCounterPartyResponse
        
        ''' <summary>
        ''' The whole result comes back in one response message. A reply larger than the binding's
        ''' MaxReceivedMessageSize is rejected on the client with an exception instead of being
        ''' delivered.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshCounterPartyAll", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshCounterPartyAllResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshCounterPartyAllServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetCshCounterPartyAll(ByVal request As RS_CALSAVORateRef.GetCshCounterPartyAllRequest) As RS_CALSAVORateRef.GetCshCounterPartyAllResponse
        
        ''' <summary>
        ''' With XmlSerializer, element names on the wire come from the members of
        ''' GetCshCPLookUpRequest. Renaming a member changes the element the server receives unless
        ''' an XML attribute pins the name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshCPLookUp", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshCPLookUpResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshCPLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetCshCPLookUp(ByVal request As RS_CALSAVORateRef.GetCshCPLookUpRequest) As RS_CALSAVORateRef.GetCshCPLookUpResponse
        
        ''' <summary>
        ''' Each call sends a new request and yields a new response object. Nothing in the contract
        ''' caches results, so repeated calls reach the server each time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshCPList", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshCPListResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshCPListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetCshCPList(ByVal request As RS_CALSAVORateRef.GetCshCPListRequest) As RS_CALSAVORateRef.GetCshCPListResponse
        
        ''' <summary>
        ''' This name writes Csh, while UpdateCSHSecurity below writes CSH. The fault action is
        ''' split across two lines and rejoins as GetCshSecurityDataByStockServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshSecurityDataByStock", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshSecurityDataByStockResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshSecurityDataByStockServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetCshSecurityDataByStock(ByVal request As RS_CALSAVORateRef.GetCshSecurityDataByStockRequest) As RS_CALSAVORateRef.GetCshSecurityDataByStockResponse
        
        ''' <summary>
        ''' Upper-case CSH here is part of the action text and must stay as written, because the
        ''' server compares it case-sensitively.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/UpdateCSHSecurity", ReplyAction:="http://tempuri.org/ISDFCashService/UpdateCSHSecurityResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/UpdateCSHSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateCSHSecurity(ByVal request As RS_CALSAVORateRef.UpdateCSHSecurityRequest) As RS_CALSAVORateRef.UpdateCSHSecurityResponse
        
        ''' <summary>
        ''' Similar names in the two contracts cannot collide, because each Action includes its
        ''' interface name along with the operation name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshSecuritys", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshSecuritysResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshSecuritysServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetCshSecuritys(ByVal request As RS_CALSAVORateRef.GetCshSecuritysRequest) As RS_CALSAVORateRef.GetCshSecuritysResponse
        
        ''' <summary>
        ''' The fault action is split after Fau and continued with lt. Joined, it is
        ''' GetCshSecurityByStockCodeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshSecurityByStockCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshSecurityByStockCodeServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetCshSecurityByStockCode(ByVal request As RS_CALSAVORateRef.GetCshSecurityByStockCodeRequest) As RS_CALSAVORateRef.GetCshSecurityByStockCodeResponse
        
        ''' <summary>
        ''' GetCashType writes Cash, while getCshTypeByPrefix and getAllCshType write Csh. All three
        ''' are distinct actions, and none can stand in for another.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCashType", ReplyAction:="http://tempuri.org/ISDFCashService/GetCashTypeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCashTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetCashType(ByVal request As RS_CALSAVORateRef.GetCashTypeRequest) As RS_CALSAVORateRef.GetCashTypeResponse
        
        ''' <summary>
        ''' This name starts with a lower-case g. Visual Basic ignores case in identifiers, but the
        ''' Action string is compared case-sensitively, so the lower-case g must stay in it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/getCshTypeByPrefix", ReplyAction:="http://tempuri.org/ISDFCashService/getCshTypeByPrefixResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/getCshTypeByPrefixServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function getCshTypeByPrefix(ByVal request As RS_CALSAVORateRef.getCshTypeByPrefixRequest) As RS_CALSAVORateRef.getCshTypeByPrefixResponse
        
        ''' <summary>
        ''' Visual Basic callers may write GetAllCshType and still reach this method, but callers in
        ''' case-sensitive languages must use getAllCshType exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/getAllCshType", ReplyAction:="http://tempuri.org/ISDFCashService/getAllCshTypeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/getAllCshTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function getAllCshType(ByVal request As RS_CALSAVORateRef.getAllCshTypeRequest) As RS_CALSAVORateRef.getAllCshTypeResponse
        
        ''' <summary>
        ''' Like every operation here, this is a request-reply exchange formatted by XmlSerializer,
        ''' with ServiceFault as its only declared fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCshCPType", ReplyAction:="http://tempuri.org/ISDFCashService/GetCshCPTypeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCshCPTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetCshCPType(ByVal request As RS_CALSAVORateRef.GetCshCPTypeRequest) As RS_CALSAVORateRef.GetCshCPTypeResponse
        
        ''' <summary>
        ''' The fault action is split after Fa and continued with ult. Joined, it is
        ''' GetFoCshCPGroupPdfByCPGroupServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetFoCshCPGroupPdfByCPGroup", ReplyAction:="http://tempuri.org/ISDFCashService/GetFoCshCPGroupPdfByCPGroupResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetFoCshCPGroupPdfByCPGroupServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetFoCshCPGroupPdfByCPGroup(ByVal request As RS_CALSAVORateRef.GetFoCshCPGroupPdfByCPGroupRequest) As RS_CALSAVORateRef.GetFoCshCPGroupPdfByCPGroupResponse
        
        ''' <summary>
        ''' This pairs with GetFoCshCPGroupPdfByCPGroup above but is a separate action. Its fault
        ''' action is split after ServiceFaul and continued with tFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/UpdateFoCshCPGroupPdfByCPGroup", ReplyAction:="http://tempuri.org/ISDFCashService/UpdateFoCshCPGroupPdfByCPGroupResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/UpdateFoCshCPGroupPdfByCPGroupServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateFoCshCPGroupPdfByCPGroup(ByVal request As RS_CALSAVORateRef.UpdateFoCshCPGroupPdfByCPGroupRequest) As RS_CALSAVORateRef.UpdateFoCshCPGroupPdfByCPGroupResponse
        
        ''' <summary>
        ''' The fault action is split after ServiceFaultF and continued with ault. Joined, it is
        ''' GetCashValidCounterGroupByIDServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroupByID", ReplyAction:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroupByIDResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroupByIDServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetCashValidCounterGroupByID(ByVal request As RS_CALSAVORateRef.GetCashValidCounterGroupByIDRequest) As RS_CALSAVORateRef.GetCashValidCounterGroupByIDResponse
        
        ''' <summary>
        ''' Because matching is exact, this action and GetCashValidCounterGroupByID stay separate,
        ''' even though one name extends the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroup", ReplyAction:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroupResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/GetCashValidCounterGroupServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetCashValidCounterGroup(ByVal request As RS_CALSAVORateRef.GetCashValidCounterGroupRequest) As RS_CALSAVORateRef.GetCashValidCounterGroupResponse
        
        ''' <summary>
        ''' This is the last operation of the contract. Its fault action is split after
        ''' ServiceFaultFa, and its reply follows the usual pattern, the request action plus
        ''' Response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCashService/UpdateCashValidCounterGroup", ReplyAction:="http://tempuri.org/ISDFCashService/UpdateCashValidCounterGroupResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCashService/UpdateCashValidCounterGroupServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateCashValidCounterGroup(ByVal request As RS_CALSAVORateRef.UpdateCashValidCounterGroupRequest) As RS_CALSAVORateRef.UpdateCashValidCounterGroupResponse
        
    End Interface
    
End Namespace
