' Declares a WCF client contract whose operations each take one request object and return one
' response object, plus six enumerations serialized as XML text. A channel built from
' ISDFEquityService serializes the request with XmlSerializer and sends it under that operation's
' Action value. The service uses that value to pick the operation, and the reply comes back under
' the matching ReplyAction. Every operation declares the same ServiceFault type, with the same
' fault name and XML namespace, so a declared service-side failure reaches the caller as
' FaultException(Of ServiceFault) from this namespace. The enumerations use a separate XML
' namespace from the service and its faults.
Namespace RS_CALSAVODer
    
    ''' <summary>
    ''' ClientBase and ChannelFactory find the endpoint settings by this ConfigurationName string,
    ''' not by the interface name. Renaming the interface leaves config lookups working, but
    ''' changing this string without changing the endpoint's contract setting makes channel creation
    ''' fail for lack of a matching endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVODer.ISDFEquityService")>  _
    Public Interface ISDFEquityService
        
        ''' <summary>
        ''' The three attributes on each operation work together. Action is the header the service
        ''' uses to dispatch the call, and ReplyAction marks the response. FaultContract lets a
        ''' fault with the given Action and detail type be turned into a typed FaultException
        ''' instead of the untyped one. SupportFaults:=true makes XmlSerializer, not the data
        ''' contract serializer, read that fault detail, matching how the request and response
        ''' bodies are read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/AddEQTSecurity", ReplyAction:="http://tempuri.org/ISDFEquityService/AddEQTSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVODer.ServiceFault), Action:="http://tempuri.org/ISDFEquityService/AddEQTSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddEQTSecurity(ByVal request As PelnoVik.RS_CALSAVODer.AddEQTSecurityRequest) As PelnoVik.RS_CALSAVODer.AddEQTSecurityResponse
        
        ''' <summary>
        ''' Only the Action strings and the wrapper types change from one operation block to the
        ''' next. When a block is copied to add an operation, the operation name has to change in
        ''' all three Action values, the fault Action included.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEqtSecuritys", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEqtSecuritysResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVODer.ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEqtSecuritysServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEqtSecuritys(ByVal request As PelnoVik.RS_CALSAVODer.GetEqtSecuritysRequest) As PelnoVik.RS_CALSAVODer.GetEqtSecuritysResponse
        
        ''' <summary>
        ''' The method name itself is not what the service matches. The Action string identifies the
        ''' operation, so renaming this method in code while keeping the Action still reaches the
        ''' same service operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEqtSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEqtSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVODer.ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEqtSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEqtSecurityByStockCode(ByVal request As PelnoVik.RS_CALSAVODer.GetEqtSecurityByStockCodeRequest) As PelnoVik.RS_CALSAVODer.GetEqtSecurityByStockCodeResponse
        
        ''' <summary>
        ''' The fault Action is split over two source lines with &amp; _, and the constant is joined
        ''' before use. "...ByLookupServiceFaul" &amp; "tFault" becomes one unbroken value, so an
        ''' edit must not add a space or character at the join.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEqtSecurityListByExchangeByLookup", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEqtSecurityListByExchangeByLookupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVODer.ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEqtSecurityListByExchangeByLookupServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEqtSecurityListByExchangeByLookup(ByVal request As PelnoVik.RS_CALSAVODer.GetEqtSecurityListByExchangeByLookupRequest) As PelnoVik.RS_CALSAVODer.GetEqtSecurityListByExchangeByLookupResponse
        
        ''' <summary>
        ''' Here the split falls inside the last word, "...ServiceFaultFaul" &amp; "t". This shows
        ''' that the break point carries no meaning and only the joined text is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEqtSecurityListByExchange", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEqtSecurityListByExchangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVODer.ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEqtSecurityListByExchangeServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEqtSecurityListByExchange(ByVal request As PelnoVik.RS_CALSAVODer.GetEqtSecurityListByExchangeRequest) As PelnoVik.RS_CALSAVODer.GetEqtSecurityListByExchangeResponse
        
        ''' <summary>
        ''' FaultException(Of ServiceFault) derives from FaultException, and VB takes the first
        ''' Catch clause that matches. A Catch for the typed fault must therefore come before any
        ''' Catch for FaultException or CommunicationException, or it is never reached.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetCDS", ReplyAction:="http://tempuri.org/ISDFEquityService/GetCDSResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVODer.ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetCDSServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCDS(ByVal request As PelnoVik.RS_CALSAVODer.GetCDSRequest) As PelnoVik.RS_CALSAVODer.GetCDSResponse
        
        ''' <summary>
        ''' Failures that are not sent as the declared ServiceFault reach the caller as other
        ''' exceptions, such as a plain FaultException, CommunicationException or TimeoutException.
        ''' This covers service errors thrown without that detail as well as transport errors.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEquityType", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEquityTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVODer.ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEquityTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEquityType(ByVal request As PelnoVik.RS_CALSAVODer.GetEquityTypeRequest) As PelnoVik.RS_CALSAVODer.GetEquityTypeResponse
        
        ''' <summary>
        ''' Update operations use the same request-reply shape as the reads. The caller blocks until
        ''' a response or a fault arrives, so success is signalled by the call returning without an
        ''' exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/UpdateCDSBroker", ReplyAction:="http://tempuri.org/ISDFEquityService/UpdateCDSBrokerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVODer.ServiceFault), Action:="http://tempuri.org/ISDFEquityService/UpdateCDSBrokerServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCDSBroker(ByVal request As PelnoVik.RS_CALSAVODer.UpdateCDSBrokerRequest) As PelnoVik.RS_CALSAVODer.UpdateCDSBrokerResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetCDSBrokerByCDSCPFund", ReplyAction:="http://tempuri.org/ISDFEquityService/GetCDSBrokerByCDSCPFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVODer.ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetCDSBrokerByCDSCPFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCDSBrokerByCDSCPFund(ByVal request As PelnoVik.RS_CALSAVODer.GetCDSBrokerByCDSCPFundRequest) As PelnoVik.RS_CALSAVODer.GetCDSBrokerByCDSCPFundResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/UpdateFoEqtBrokerPdf", ReplyAction:="http://tempuri.org/ISDFEquityService/UpdateFoEqtBrokerPdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVODer.ServiceFault), Action:="http://tempuri.org/ISDFEquityService/UpdateFoEqtBrokerPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoEqtBrokerPdf(ByVal request As PelnoVik.RS_CALSAVODer.UpdateFoEqtBrokerPdfRequest) As PelnoVik.RS_CALSAVODer.UpdateFoEqtBrokerPdfResponse
        
        ''' <summary>
        ''' The delete operations return a response type like every other operation here. A failed
        ''' delete that the service reports as ServiceFault is thrown to the caller, not returned
        ''' inside the response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/DeletAllByFund_Exchange", ReplyAction:="http://tempuri.org/ISDFEquityService/DeletAllByFund_ExchangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVODer.ServiceFault), Action:="http://tempuri.org/ISDFEquityService/DeletAllByFund_ExchangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeletAllByFund_Exchange(ByVal request As PelnoVik.RS_CALSAVODer.DeletAllByFund_ExchangeRequest) As PelnoVik.RS_CALSAVODer.DeletAllByFund_ExchangeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/DeletAllByBroker_Exchange", ReplyAction:="http://tempuri.org/ISDFEquityService/DeletAllByBroker_ExchangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVODer.ServiceFault), Action:="http://tempuri.org/ISDFEquityService/DeletAllByBroker_ExchangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeletAllByBroker_Exchange(ByVal request As PelnoVik.RS_CALSAVODer.DeletAllByBroker_ExchangeRequest) As PelnoVik.RS_CALSAVODer.DeletAllByBroker_ExchangeResponse
        
        ''' <summary>
        ''' This split joins the full fault Action with an empty string,
        ''' "...ExchangeServiceFaultFault" &amp; "". That adds nothing to the value, so the sent
        ''' Action equals the first part alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEQTBrokerByCPFundExchange", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEQTBrokerByCPFundExchangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVODer.ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEQTBrokerByCPFundExchangeServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEQTBrokerByCPFundExchange(ByVal request As PelnoVik.RS_CALSAVODer.GetEQTBrokerByCPFundExchangeRequest) As PelnoVik.RS_CALSAVODer.GetEQTBrokerByCPFundExchangeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEQTBrokerByFCode", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEQTBrokerByFCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVODer.ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEQTBrokerByFCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEQTBrokerByFCode(ByVal request As PelnoVik.RS_CALSAVODer.GetEQTBrokerByFCodeRequest) As PelnoVik.RS_CALSAVODer.GetEQTBrokerByFCodeResponse
        
        ''' <summary>
        ''' The operation names containing aa must be kept exactly as spelled in all three Action
        ''' values. The service compares Action text character for character and rejects a call
        ''' whose Action it does not know.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/UpdateaaEqtCPExchangeFeeRatePdf", ReplyAction:="http://tempuri.org/ISDFEquityService/UpdateaaEqtCPExchangeFeeRatePdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVODer.ServiceFault), Action:="http://tempuri.org/ISDFEquityService/UpdateaaEqtCPExchangeFeeRatePdfServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaEqtCPExchangeFeeRatePdf(ByVal request As PelnoVik.RS_CALSAVODer.UpdateaaEqtCPExchangeFeeRatePdfRequest) As PelnoVik.RS_CALSAVODer.UpdateaaEqtCPExchangeFeeRatePdfResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetaaEqtCPExchangeFeeRatePdf", ReplyAction:="http://tempuri.org/ISDFEquityService/GetaaEqtCPExchangeFeeRatePdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVODer.ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetaaEqtCPExchangeFeeRatePdfServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaEqtCPExchangeFeeRatePdf(ByVal request As PelnoVik.RS_CALSAVODer.GetaaEqtCPExchangeFeeRatePdfRequest) As PelnoVik.RS_CALSAVODer.GetaaEqtCPExchangeFeeRatePdfResponse
        
        ''' <summary>
        ''' The joined fault Action here is "...ByCPExchangeServi" &amp; "ceFaultFault". If this
        ''' operation is renamed, both pieces must be edited together so the result still matches
        ''' what the service sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetaaEqtCPExchangeFeeRatePdfByCPExchange", ReplyAction:="http://tempuri.org/ISDFEquityService/GetaaEqtCPExchangeFeeRatePdfByCPExchangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVODer.ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetaaEqtCPExchangeFeeRatePdfByCPExchangeServi"& _ 
            "ceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaEqtCPExchangeFeeRatePdfByCPExchange(ByVal request As PelnoVik.RS_CALSAVODer.GetaaEqtCPExchangeFeeRatePdfByCPExchangeRequest) As PelnoVik.RS_CALSAVODer.GetaaEqtCPExchangeFeeRatePdfByCPExchangeResponse
        
        ''' <summary>
        ''' The delete-by-exchange call follows the same fault rule as the other deletes. A declared
        ''' failure is thrown as the typed fault, and the caller does not get a response object
        ''' back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/DeleteaaEqtCPExchangeFeeRatePdfAllByExchange", ReplyAction:="http://tempuri.org/ISDFEquityService/DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVODer.ServiceFault), Action:="http://tempuri.org/ISDFEquityService/DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeS"& _ 
            "erviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteaaEqtCPExchangeFeeRatePdfAllByExchange(ByVal request As PelnoVik.RS_CALSAVODer.DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeRequest) As PelnoVik.RS_CALSAVODer.DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeResponse
        
        ''' <summary>
        ''' The lookup and the update at the next operation are separate calls with no shared state
        ''' in this contract. Nothing here ties an update to an earlier read, so any order of calls
        ''' is accepted by the client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetFavBrokerByUserID", ReplyAction:="http://tempuri.org/ISDFEquityService/GetFavBrokerByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVODer.ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetFavBrokerByUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFavBrokerByUserID(ByVal request As PelnoVik.RS_CALSAVODer.GetFavBrokerByUserIDRequest) As PelnoVik.RS_CALSAVODer.GetFavBrokerByUserIDResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/UpdateFavBroker", ReplyAction:="http://tempuri.org/ISDFEquityService/UpdateFavBrokerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVODer.ServiceFault), Action:="http://tempuri.org/ISDFEquityService/UpdateFavBrokerServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFavBroker(ByVal request As PelnoVik.RS_CALSAVODer.UpdateFavBrokerRequest) As PelnoVik.RS_CALSAVODer.UpdateFavBrokerResponse
        
    End Interface
    
    ''' <summary>
    ''' XmlSerializer writes each member of these enumerations as its name inside the given XML
    ''' namespace. For example, PartyCapacity.AgencyCross travels as the text AgencyCross, not as
    ''' the number 2.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute()>  _
    Public Enum PartyCapacity
        
        ''' <summary>
        ''' The integer values come from declaration order, starting at 0 for Agency and running
        ''' through 5 for [Else]. These numbers matter only inside the program. Renaming a member
        ''' changes the text sent and received, whereas reordering changes only the in-memory
        ''' numbers.
        ''' </summary>
        Agency
        
        Principle
        
        AgencyCross
        
        CrossingAsAgent
        
        CrossingAsPrinciple
        
        ''' <summary>
        ''' The brackets let a VB keyword be used as a member name. The serialized text is Else,
        ''' without brackets.
        ''' </summary>
        [Else]
    End Enum
    
    ''' <summary>
    ''' Incoming XML must hold exactly one of the member names. Any other text, including a
    ''' differently cased one, makes XmlSerializer throw an InvalidOperationException while reading,
    ''' instead of producing a value.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute()>  _
    Public Enum SettlementInstructionsSourceTypes
        
        A
        
        O
    End Enum
    
    ''' <summary>
    ''' A field of this type that is never set holds 0, which is CancelAgreed. Code that needs to
    ''' tell "not set" apart from a real CancelAgreed cannot do it with this enumeration alone.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute()>  _
    Public Enum TradeDetailStatusIndicator
        
        CancelAgreed
        
        Canceled
        
        Disqualified
        
        Matched
    End Enum
    
    ''' <summary>
    ''' Adding a member here is only safe once the other side also accepts the new name. Until then,
    ''' a message that uses it fails to deserialize there.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute()>  _
    Public Enum TradeType
        
        Equity
        
        FixedIncome
    End Enum
    
    ''' <summary>
    ''' Valid is 0, so an unassigned value of this type reads as Valid. Any check that relies on the
    ''' default should account for that.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute()>  _
    Public Enum ValidInvalidResponse
        
        Valid
        
        Invalid
    End Enum
    
    ''' <summary>
    ''' Yes is declared first, so the default value is Yes, not No. Code that assumes an unset
    ''' indicator means No will get the opposite.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute()>  _
    Public Enum YesNoIndicator
        
        Yes
        
        No
    End Enum
    
End Namespace
