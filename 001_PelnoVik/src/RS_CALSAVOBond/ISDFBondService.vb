Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace RS_CALSAVOBond
    ''' <summary>
    ''' The client endpoint in the configuration file must name this contract as
    ''' RS_CALSAVOBond.ISDFBondService, not by its full name PelnoVik.RS_CALSAVOBond.ISDFBondService.
    ''' If either side is renamed, the endpoint cannot be found when the client is created. No
    ''' operation sets IsOneWay, so every call is request-reply and synchronous. Each call blocks
    ''' until the reply arrives or the binding's send timeout expires, and updates and deletes also
    ''' return a response. Each operation takes one request object and returns one response object.
    ''' New inputs or outputs therefore go into those types, and the Action strings stay unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOBond.ISDFBondService")>
    Public Interface ISDFBondService

        ''' <summary>
        ''' Each operation carries the same three attributes. OperationContract fixes the Action and
        ''' ReplyAction, and FaultContract declares ServiceFault as the typed fault detail.
        ''' XmlSerializerFormat picks the serializer. A new operation needs all three, copied with
        ''' its own name swapped in. Without the FaultContract, the service's ServiceFault cannot
        ''' reach this client as a typed FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/AddBNDSecurity", ReplyAction:="http://tempuri.org/ISDFBondService/AddBNDSecurityResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/AddBNDSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function AddBNDSecurity(ByVal request As AddBNDSecurityRequest) As AddBNDSecurityResponse

        ''' <summary>
        ''' The plural spelling "Securitys" is part of the Action here and in
        ''' GetBndSecuritysByStockCodeView, and it must stay as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndSecuritys", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndSecuritysResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndSecuritysServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetBndSecuritys(ByVal request As GetBndSecuritysRequest) As GetBndSecuritysResponse

        ''' <summary>
        ''' ReplyAction is always the Action with "Response" appended, for example
        ''' GetBndSecurityByStockCode becomes GetBndSecurityByStockCodeResponse. A reply is tagged
        ''' with that string, so editing one half without the other breaks the pairing the service
        ''' uses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndSecurityByStockCodeResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetBndSecurityByStockCode(ByVal request As GetBndSecurityByStockCodeRequest) As GetBndSecurityByStockCodeResponse

        ''' <summary>
        ''' The fault Namespace points at the RiskkSvc data-contract namespace, not tempuri.org,
        ''' because it describes where the ServiceFault detail element lives. If the service's
        ''' ServiceFault sits in a different namespace, the client cannot match the detail to
        ''' ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndSecuritysByStockCodeView", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndSecuritysByStockCodeViewResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndSecuritysByStockCodeViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetBndSecuritysByStockCodeView(ByVal request As GetBndSecuritysByStockCodeViewRequest) As GetBndSecuritysByStockCodeViewResponse

        ''' <summary>
        ''' XmlSerializerFormat makes the request and response types go through XmlSerializer
        ''' instead of DataContractSerializer. Their shape on the wire therefore follows
        ''' XmlSerializer rules: public read/write members and any Xml* attributes on them.
        ''' SupportFaults:=True sends the ServiceFault detail through XmlSerializer as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndSecurityWithBndType", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndSecurityWithBndTypeResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndSecurityWithBndTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetBndSecurityWithBndType(ByVal request As GetBndSecurityWithBndTypeRequest) As GetBndSecurityWithBndTypeResponse

        ''' <summary>
        ''' Because the Action is given explicitly, the service dispatches on this string and not on
        ''' the VB method name. A rename of the method that leaves the Action untouched still
        ''' reaches the same service operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndType", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndTypeResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetBndType(ByVal request As GetBndTypeRequest) As GetBndTypeResponse

        ''' <summary>
        ''' The fault Action is built from three parts in order: the operation's Action, then the
        ''' fault type name ServiceFault, then "Fault". For GetBndTerm that gives
        ''' GetBndTermServiceFaultFault. It must match what the service sends for this operation's
        ''' faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndTerm", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndTermResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndTermServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetBndTerm(ByVal request As GetBndTermRequest) As GetBndTermResponse

        ''' <summary>
        ''' The interface declares no Task-returning method and no Begin/End pair for this or any
        ''' other operation. A caller that must not block has to run the call on another thread
        ''' itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetSelectedIndexValue", ReplyAction:="http://tempuri.org/ISDFBondService/GetSelectedIndexValueResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetSelectedIndexValueServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetSelectedIndexValue(ByVal request As GetSelectedIndexValueRequest) As GetSelectedIndexValueResponse

        ''' <summary>
        ''' The "aa" in this name is part of the Action the service matches. The same applies to
        ''' UpdateaaBndRatingPdf, UpdateaaBNDSecurityRatingPDF and InsertaaBNDSecurityRatingPDF.
        ''' Changing it only on the client makes the call fail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/UpdateaaBNDInflationIndexPdf", ReplyAction:="http://tempuri.org/ISDFBondService/UpdateaaBNDInflationIndexPdfResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/UpdateaaBNDInflationIndexPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function UpdateaaBNDInflationIndexPdf(ByVal request As UpdateaaBNDInflationIndexPdfRequest) As UpdateaaBNDInflationIndexPdfResponse

        ''' <summary>
        ''' Because this is request-reply, a delete the service rejects comes back as a ServiceFault
        ''' and is not silently lost.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/DeleteInflationIndex", ReplyAction:="http://tempuri.org/ISDFBondService/DeleteInflationIndexResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/DeleteInflationIndexServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function DeleteInflationIndex(ByVal request As DeleteInflationIndexRequest) As DeleteInflationIndexResponse

        ''' <summary>
        ''' Name:="ServiceFault" fixes the name of the fault detail on the wire separately from the
        ''' VB class. Renaming the ServiceFault type here changes only GetType and leaves the
        ''' message unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBndRating", ReplyAction:="http://tempuri.org/ISDFBondService/GetBndRatingResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBndRatingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetBndRating(ByVal request As GetBndRatingRequest) As GetBndRatingResponse

        ''' <summary>
        ''' A caller reads service-side errors by catching FaultException(Of ServiceFault) and using
        ''' its Detail. Timeouts and transport failures arrive as other exceptions, so both kinds
        ''' need handling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankAgency", ReplyAction:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankAgencyResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankAgencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetBNDRatingByRankAgency(ByVal request As GetBNDRatingByRankAgencyRequest) As GetBNDRatingByRankAgencyResponse

        ''' <summary>
        ''' Casing differs between related operations: Bnd here, BND in
        ''' UpdateaaBNDSecurityRatingPDF, and Pdf versus PDF. Action matching is exact, so keep each
        ''' name as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/UpdateaaBndRatingPdf", ReplyAction:="http://tempuri.org/ISDFBondService/UpdateaaBndRatingPdfResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/UpdateaaBndRatingPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function UpdateaaBndRatingPdf(ByVal request As UpdateaaBndRatingPdfRequest) As UpdateaaBndRatingPdfResponse

        ''' <summary>
        ''' The parameter order in this name is Agency then Rank, while GetBNDRatingByRankAgency
        ''' uses Rank then Agency. Each name must match its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/DeleteBNDRatingByAgencyRank", ReplyAction:="http://tempuri.org/ISDFBondService/DeleteBNDRatingByAgencyRankResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/DeleteBNDRatingByAgencyRankServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function DeleteBNDRatingByAgencyRank(ByVal request As DeleteBNDRatingByAgencyRankRequest) As DeleteBNDRatingByAgencyRankResponse

        ''' <summary>
        ''' This Action is a prefix of GetBNDRatingByRankAgency, but matching is on the whole
        ''' string. The two remain separate operations with separate request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBNDRatingByRank", ReplyAction:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBNDRatingByRankServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetBNDRatingByRank(ByVal request As GetBNDRatingByRankRequest) As GetBNDRatingByRankResponse

        ''' <summary>
        ''' GetBNDCashflowRate and UpdateBNDCashflowRateDT are independent request-reply calls. The
        ''' contract declares no TransactionFlow on either, so nothing here joins a read and a later
        ''' update into one unit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetBNDCashflowRate", ReplyAction:="http://tempuri.org/ISDFBondService/GetBNDCashflowRateResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetBNDCashflowRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetBNDCashflowRate(ByVal request As GetBNDCashflowRateRequest) As GetBNDCashflowRateResponse

        ''' <summary>
        ''' The "DT" suffix is part of the Action string and is used as it stands. Its request type
        ''' is UpdateBNDCashflowRateDTRequest, not a variant of GetBNDCashflowRateRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/UpdateBNDCashflowRateDT", ReplyAction:="http://tempuri.org/ISDFBondService/UpdateBNDCashflowRateDTResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/UpdateBNDCashflowRateDTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function UpdateBNDCashflowRateDT(ByVal request As UpdateBNDCashflowRateDTRequest) As UpdateBNDCashflowRateDTResponse

        ''' <summary>
        ''' The "N" in StockCodeNAgency belongs to the Action, so it is kept exactly as written. The
        ''' order in this name is stock code then agency, unlike GetSecurityRatingByAgencyByStock.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetLatestDateRatingByStockCodeNAgency", ReplyAction:="http://tempuri.org/ISDFBondService/GetLatestDateRatingByStockCodeNAgencyResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetLatestDateRatingByStockCodeNAgencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetLatestDateRatingByStockCodeNAgency(ByVal request As GetLatestDateRatingByStockCodeNAgencyRequest) As GetLatestDateRatingByStockCodeNAgencyResponse

        ''' <summary>
        ''' This name gives agency before stock, the reverse of
        ''' GetLatestDateRatingByStockCodeNAgency. Each order is fixed by its own Action and is not
        ''' interchangeable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetSecurityRatingByAgencyByStock", ReplyAction:="http://tempuri.org/ISDFBondService/GetSecurityRatingByAgencyByStockResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetSecurityRatingByAgencyByStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetSecurityRatingByAgencyByStock(ByVal request As GetSecurityRatingByAgencyByStockRequest) As GetSecurityRatingByAgencyByStockResponse

        ''' <summary>
        ''' This operation and InsertaaBNDSecurityRatingPDF differ only by the verb. Each is a
        ''' separate Action with its own request and response types, so the service cannot route an
        ''' update to the insert or the insert to the update.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/UpdateaaBNDSecurityRatingPDF", ReplyAction:="http://tempuri.org/ISDFBondService/UpdateaaBNDSecurityRatingPDFResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/UpdateaaBNDSecurityRatingPDFServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function UpdateaaBNDSecurityRatingPDF(ByVal request As UpdateaaBNDSecurityRatingPDFRequest) As UpdateaaBNDSecurityRatingPDFResponse

        ''' <summary>
        ''' "Security" here is singular, while GetBndSecuritys and GetBndSecuritysByStockCodeView
        ''' use "Securitys". Both spellings are part of their Actions and are kept unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/InsertAgencyForAllSecurity", ReplyAction:="http://tempuri.org/ISDFBondService/InsertAgencyForAllSecurityResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/InsertAgencyForAllSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function InsertAgencyForAllSecurity(ByVal request As InsertAgencyForAllSecurityRequest) As InsertAgencyForAllSecurityResponse

        ''' <summary>
        ''' This is the insert counterpart of UpdateaaBNDSecurityRatingPDF. It uses the same "aa"
        ''' prefix and uppercase "PDF" casing, which must be reproduced exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/InsertaaBNDSecurityRatingPDF", ReplyAction:="http://tempuri.org/ISDFBondService/InsertaaBNDSecurityRatingPDFResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/InsertaaBNDSecurityRatingPDFServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function InsertaaBNDSecurityRatingPDF(ByVal request As InsertaaBNDSecurityRatingPDFRequest) As InsertaaBNDSecurityRatingPDFResponse

        ''' <summary>
        ''' DeleteSecurityRatingByAgency and DeleteBNDRatingByAgencyRank are separate Actions with
        ''' separate request types. Choosing one over the other decides which request shape the call
        ''' sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/DeleteSecurityRatingByAgency", ReplyAction:="http://tempuri.org/ISDFBondService/DeleteSecurityRatingByAgencyResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/DeleteSecurityRatingByAgencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function DeleteSecurityRatingByAgency(ByVal request As DeleteSecurityRatingByAgencyRequest) As DeleteSecurityRatingByAgencyResponse

        ''' <summary>
        ''' Like every other operation here, this one takes a request object and returns a response
        ''' object. A new operation added after it needs the same three attributes and an Action
        ''' that the service also declares.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFBondService/GetAllAgency", ReplyAction:="http://tempuri.org/ISDFBondService/GetAllAgencyResponse"),
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFBondService/GetAllAgencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetAllAgency(ByVal request As GetAllAgencyRequest) As GetAllAgencyResponse

    End Interface

End Namespace
