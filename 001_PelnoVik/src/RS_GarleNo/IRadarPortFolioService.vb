' Declares the client-side WCF contract for one remote portfolio service, so that a proxy or
' channel built on it turns each method call into a SOAP request whose Action header names the
' server operation. Almost every method takes a single request wrapper and returns a response
' wrapper. The two Subs instead send a bare Date and get back an empty reply. Every operation is
' serialized with XmlSerializer, faults included, and every one declares the same typed
' ServiceFault. Nothing here holds state, so any ordering between calls, such as reading before
' updating, is left to callers and the server.
Namespace RS_GarleNo

    ''' <summary>
    ''' ConfigurationName is the contract name that client endpoint configuration must quote, so
    ''' config lookup depends on this string and not on the type's name. Any edit to it must be
    ''' matched in configuration. No Namespace is given, so the contract sits in WCF's default
    ''' namespace, which is why every Action below begins with that namespace followed by this
    ''' interface name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_GarleNo.IRadarPortFolioService")>  _
    Public Interface IRadarPortFolioService
        
        ''' <summary>
        ''' The server picks the method to run by comparing the incoming Action exactly, and
        ''' ReplyAction labels the response it sends back, so both strings must equal the server's
        ''' contract letter for letter. A ServiceFault sent by the server arrives as
        ''' FaultException(Of ServiceFault); other server errors reach the caller as untyped faults
        ''' or communication exceptions. SupportFaults:=true makes the fault detail go through
        ''' XmlSerializer like the messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetGSTByUploadFlag", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetGSTByUploadFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetGSTByUploadFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGSTByUploadFlag(ByVal request As GetGSTByUploadFlagRequest) As GetGSTByUploadFlagResponse
        
        ''' <summary>
        ''' This operation and GetGSTClientCalsavo differ by one word in their Actions. Swapping them
        ''' sends the request to the other server operation without any compile-time error, because
        ''' each takes its own request type only by declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetGSTRateCalsavo", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetGSTRateCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetGSTRateCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGSTRateCalsavo(ByVal request As GetGSTRateCalsavoRequest) As GetGSTRateCalsavoResponse
        
        ''' <summary>
        ''' Every fault Action in this contract follows one rule: the operation's Action with
        ''' ServiceFaultFault appended. When an Action is edited, its fault Action should be changed
        ''' in the same way so both describe the same operation. GetGSTRateCalsavo above follows the
        ''' same pattern on the rate side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetGSTClientCalsavo", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetGSTClientCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetGSTClientCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGSTClientCalsavo(ByVal request As GetGSTClientCalsavoRequest) As GetGSTClientCalsavoResponse
        
        ''' <summary>
        ''' The fault Action is split with &amp; _ only for line length. The two literals are
        ''' constants joined into one string, so an edit must keep the halves joining to this
        ''' operation's Action followed by ServiceFaultFault. Country and date both travel inside
        ''' the request wrapper rather than as separate parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetGSTRateCalsavoByCountryNDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetGSTRateCalsavoByCountryNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetGSTRateCalsavoByCountryNDateServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGSTRateCalsavoByCountryNDate(ByVal request As GetGSTRateCalsavoByCountryNDateRequest) As GetGSTRateCalsavoByCountryNDateResponse
        
        ''' <summary>
        ''' Keyed variant of GetGSTClientCalsavo, with the client code travelling in the request
        ''' wrapper. Because that wrapper is serialized, nothing the server changes in it ever comes
        ''' back to the caller. Results reach the caller only through the response wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetGSTClientCalsavoByClientCode", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetGSTClientCalsavoByClientCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetGSTClientCalsavoByClientCodeServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGSTClientCalsavoByClientCode(ByVal request As GetGSTClientCalsavoByClientCodeRequest) As GetGSTClientCalsavoByClientCodeResponse
        
        ''' <summary>
        ''' Request-reply write: the call blocks until the reply or a fault arrives, or until the
        ''' binding's send timeout fires. A timeout tells the caller nothing about whether the
        ''' server applied the rate update, so a blind retry may apply it a second time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateGSTRate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateGSTRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateGSTRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateGSTRate(ByVal request As UpdateGSTRateRequest) As UpdateGSTRateResponse
        
        ''' <summary>
        ''' This is a separate message from UpdateGSTRate, and nothing in this contract flows a
        ''' transaction. Calling the two in sequence is therefore not atomic: a fault on the second
        ''' leaves the first in place.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateGSTClient", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateGSTClientResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateGSTClientServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateGSTClient(ByVal request As UpdateGSTClientRequest) As UpdateGSTClientResponse
        
        ''' <summary>
        ''' The date filter travels inside the request wrapper. XmlSerializer writes a Date as a
        ''' full date-time, so a value that carries a time of day is sent with that time and not
        ''' truncated to the day.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetGAFByDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetGAFByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetGAFByDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGAFByDate(ByVal request As GetGAFByDateRequest) As GetGAFByDateResponse
        
        ''' <summary>
        ''' As with every read here, the call is synchronous and request-reply, so a slow server
        ''' query blocks the calling thread for up to the binding's timeout. This interface offers
        ''' no asynchronous form of it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetEqtImpairmentHolding", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetEqtImpairmentHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetEqtImpairmentHoldingServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEqtImpairmentHolding(ByVal request As GetEqtImpairmentHoldingRequest) As GetEqtImpairmentHoldingResponse
        
        ''' <summary>
        ''' This is not the same operation as GetMultiPurposeHolding further down. The Actions
        ''' differ by CorpEvt and each has its own wrapper types, so passing the other's request
        ''' does not compile, but calling the wrong method of the pair with its own request does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetMultiPurposeCorpEvtHolding", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetMultiPurposeCorpEvtHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetMultiPurposeCorpEvtHoldingServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMultiPurposeCorpEvtHolding(ByVal request As GetMultiPurposeCorpEvtHoldingRequest) As GetMultiPurposeCorpEvtHoldingResponse
        
        ''' <summary>
        ''' First of two collateral reads that differ only in the key they take. The key is chosen
        ''' by which method is called, because each has its own Action and its own request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetCollateralByMasterID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetCollateralByMasterIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetCollateralByMasterIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCollateralByMasterID(ByVal request As GetCollateralByMasterIDRequest) As GetCollateralByMasterIDResponse
        
        ''' <summary>
        ''' Companion of GetCollateralByMasterID. A facility ID used here and in
        ''' GetFacilityByFacilityID or ReverseFacility has to be set separately in each operation's
        ''' own request wrapper, since the contract shares no type between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetCollateralByFacilityID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetCollateralByFacilityIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetCollateralByFacilityIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCollateralByFacilityID(ByVal request As GetCollateralByFacilityIDRequest) As GetCollateralByFacilityIDResponse
        
        ''' <summary>
        ''' The lowercase q in qFundCode is part of the Action, and Action matching is
        ''' case-sensitive. Restyling it to a capital Q would send a message the server does not
        ''' dispatch. The fault Action is split inside the word Service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetCollateralHoldingByqFundCode", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetCollateralHoldingByqFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetCollateralHoldingByqFundCodeService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCollateralHoldingByqFundCode(ByVal request As GetCollateralHoldingByqFundCodeRequest) As GetCollateralHoldingByqFundCodeResponse
        
        ''' <summary>
        ''' Write with request-reply semantics: the caller learns that the freeze update failed only
        ''' through a fault. A normal reply means the server finished without raising one, and
        ''' anything more it reports comes only in the response wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateFreezeControl", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateFreezeControlResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateFreezeControlServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFreezeControl(ByVal request As UpdateFreezeControlRequest) As UpdateFreezeControlResponse
        
        ''' <summary>
        ''' Creation call. Because the request is serialized, any identifier the server assigns to
        ''' the new collateral can reach the caller only through AddNewCollateralResponse, never by
        ''' the server setting a field on the request object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddNewCollateral", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddNewCollateralResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddNewCollateralServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddNewCollateral(ByVal request As AddNewCollateralRequest) As AddNewCollateralResponse
        
        ''' <summary>
        ''' Creation counterpart to ReverseFacility below. The contract does not require a facility
        ''' to exist before it is reversed or read back, so any such check can only happen on the
        ''' server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddNewFacility", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddNewFacilityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddNewFacilityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddNewFacility(ByVal request As AddNewFacilityRequest) As AddNewFacilityResponse
        
        ''' <summary>
        ''' The reversal is a separate request-reply message. If the reply is lost, calling again
        ''' reaches the server a second time, and the contract itself does not say whether that is
        ''' harmless.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/ReverseFacility", ReplyAction:="http://tempuri.org/IRadarPortFolioService/ReverseFacilityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/ReverseFacilityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseFacility(ByVal request As ReverseFacilityRequest) As ReverseFacilityResponse
        
        ''' <summary>
        ''' Its wrapper types carry a trailing 1, and this signature accepts only
        ''' GetFacilityByFacilityIDRequest1, so callers must build exactly that type. The server
        ''' still dispatches on the Action, not on the wrapper's name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetFacilityByFacilityID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetFacilityByFacilityIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetFacilityByFacilityIDServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFacilityByFacilityID(ByVal request As GetFacilityByFacilityIDRequest1) As GetFacilityByFacilityIDResponse1
        
        ''' <summary>
        ''' Read whose contents are defined by GetCorpEvtSplitListResponse. GetCorpEventAfterSplit
        ''' and SaveSplitCorpEvtTrn below are separate calls, and the contract enforces no order
        ''' among the three.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetCorpEvtSplitList", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetCorpEvtSplitListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetCorpEvtSplitListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCorpEvtSplitList(ByVal request As GetCorpEvtSplitListRequest) As GetCorpEvtSplitListResponse
        
        ''' <summary>
        ''' Spelled CorpEvent, not CorpEvt like its neighbours. The Action keeps that spelling, so
        ''' aligning the name with GetCorpEvtSplitList would break dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetCorpEventAfterSplit", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetCorpEventAfterSplitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetCorpEventAfterSplitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCorpEventAfterSplit(ByVal request As GetCorpEventAfterSplitRequest) As GetCorpEventAfterSplitResponse
        
        ''' <summary>
        ''' Each call is its own message, and no session or transaction is declared on this
        ''' contract. Any state from earlier reads must therefore be carried by the caller inside
        ''' this request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/SaveSplitCorpEvtTrn", ReplyAction:="http://tempuri.org/IRadarPortFolioService/SaveSplitCorpEvtTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/SaveSplitCorpEvtTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveSplitCorpEvtTrn(ByVal request As SaveSplitCorpEvtTrnRequest) As SaveSplitCorpEvtTrnResponse
        
        ''' <summary>
        ''' Note the lowercase by in GetTranbyAssetClassTrnCodeFundStock, which the case-sensitive
        ''' Action must keep. Asset class, TrnCode, fund and stock all travel in one request
        ''' wrapper, so which of them may be left empty is decided by the server, not by this
        ''' signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetTranbyAssetClassTrnCodeFundStock", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetTranbyAssetClassTrnCodeFundStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetTranbyAssetClassTrnCodeFundStockServi"& _ 
            "ceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranbyAssetClassTrnCodeFundStock(ByVal request As GetTranbyAssetClassTrnCodeFundStockRequest) As GetTranbyAssetClassTrnCodeFundStockResponse
        
        ''' <summary>
        ''' Spelled Capitalisation here but Capitalise in CouponCapitaliseReverse. Each Action keeps
        ''' its own spelling, and neither may be normalised to match the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddCouponCapitalisation", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddCouponCapitalisationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddCouponCapitalisationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddCouponCapitalisation(ByVal request As AddCouponCapitalisationRequest) As AddCouponCapitalisationResponse
        
        ''' <summary>
        ''' The BND prefix is upper case here and in AddBNDP2PTrn, while
        ''' UpdateBndTrnNCDduringSecurityChange uses Bnd. Each Action must keep its own case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddBNDMultipurposeTrn", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddBNDMultipurposeTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddBNDMultipurposeTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddBNDMultipurposeTrn(ByVal request As AddBNDMultipurposeTrnRequest) As AddBNDMultipurposeTrnResponse
        
        ''' <summary>
        ''' Separate Action from AddBNDMultipurposeTrn. The wrapper types differ too, so the
        ''' compiler stops a request of one kind from being sent through the other method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddBNDP2PTrn", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddBNDP2PTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddBNDP2PTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddBNDP2PTrn(ByVal request As AddBNDP2PTrnRequest) As AddBNDP2PTrnResponse
        
        ''' <summary>
        ''' Another creation call. Like every write here it is request-reply, so a normal reply and
        ''' a fault are the only outcomes the caller can tell apart, and a timeout leaves the
        ''' outcome unknown.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddMultiFRXTrn", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddMultiFRXTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddMultiFRXTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddMultiFRXTrn(ByVal request As AddMultiFRXTrnRequest) As AddMultiFRXTrnResponse
        
        ''' <summary>
        ''' Multipurpose has a lowercase p here and in AddBNDMultipurposeTrn, but an upper-case P in
        ''' GetMultiPurposeHolding and GetMultiPurposeCorpEvtHolding. The Actions differ accordingly
        ''' and must stay as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddMultipurposeTrn", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddMultipurposeTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddMultipurposeTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddMultipurposeTrn(ByVal request As AddMultipurposeTrnRequest) As AddMultipurposeTrnResponse
        
        ''' <summary>
        ''' Takes a bare Date instead of a wrapper, so the parameter name GenDate is written into
        ''' the message as the element name. Renaming the parameter changes the wire format even
        ''' though the code still compiles. Being a Sub without IsOneWay, it still waits for an
        ''' empty reply, so the call blocks until the server finishes and faults reach the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GenCSVRamEcl", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GenCSVRamEclResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GenCSVRamEclServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub GenCSVRamEcl(ByVal GenDate As Date)
        
        ''' <summary>
        ''' Request-reply update whose inputs live entirely in UpdateMstWithSPPIRequest. SPPI is
        ''' spelled so here, unlike the SSPI of the BoAAA operations, and the Action must keep it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstWithSPPI", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateMstWithSPPIResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstWithSPPIServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateMstWithSPPI(ByVal request As UpdateMstWithSPPIRequest) As UpdateMstWithSPPIResponse
        
        ''' <summary>
        ''' Sibling of UpdateMstWithSPPI with its own Action and wrapper. Neither call depends on
        ''' the other at the contract level, so callers that need both must sequence them and deal
        ''' with a fault between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstWithPSECL", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateMstWithPSECLResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstWithPSECLServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateMstWithPSECL(ByVal request As UpdateMstWithPSECLRequest) As UpdateMstWithPSECLResponse
        
        ''' <summary>
        ''' The report comes back through GenerateSPPIPassFailReportResponse, so its size counts
        ''' against the client binding's maximum received message size. Exceeding that limit
        ''' surfaces as a communication error, not as a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GenerateSPPIPassFailReport", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GenerateSPPIPassFailReportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GenerateSPPIPassFailReportServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateSPPIPassFailReport(ByVal request As GenerateSPPIPassFailReportRequest) As GenerateSPPIPassFailReportResponse
        
        ''' <summary>
        ''' LorvoVex and SSPI are kept exactly as in the published Action. Note that the
        ''' UpdateMstFromSPPIHst operation spells it SPPI, so the two spellings are not
        ''' interchangeable. The fault Action is split.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetBoAAASSPIHstByDateStock", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetBoAAASSPIHstByDateStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetBoAAASSPIHstByDateStockServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBoAAASSPIHstByDateStock(ByVal request As GetBoAAASSPIHstByDateStockRequest) As GetBoAAASSPIHstByDateStockResponse
        
        ''' <summary>
        ''' Write counterpart of GetBoAAASSPIHstByDateStock, sharing its SSPI spelling. A reply
        ''' means the server returned normally, and whatever it reports about the rows it changed
        ''' comes only in the response wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateBoAAASSPIHst", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateBoAAASSPIHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateBoAAASSPIHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBoAAASSPIHst(ByVal request As UpdateBoAAASSPIHstRequest) As UpdateBoAAASSPIHstResponse
        
        ''' <summary>
        ''' Sub taking a bare Date, so v_dtDate is the element name on the wire and must match what
        ''' the server expects. It returns no data: success is known only by the empty reply
        ''' arriving without a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstFromSPPIHst", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateMstFromSPPIHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstFromSPPIHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub UpdateMstFromSPPIHst(ByVal v_dtDate As Date)
        
        ''' <summary>
        ''' The underscore in ImportTmpBPAMERS_Staging is part of the Action and must stay. The
        ''' import payload travels inside the request wrapper, so a large import is bounded by the
        ''' bindings' message size limits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/ImportTmpBPAMERS_Staging", ReplyAction:="http://tempuri.org/IRadarPortFolioService/ImportTmpBPAMERS_StagingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/ImportTmpBPAMERS_StagingServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportTmpBPAMERS_Staging(ByVal request As ImportTmpBPAMERS_StagingRequest) As ImportTmpBPAMERS_StagingResponse
        
        ''' <summary>
        ''' Same underscore rule as ImportTmpBPAMERS_Staging. The two imports are independent
        ''' messages: the contract neither orders them nor rolls one back when the other faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/ImportECL_StagingPolicy", ReplyAction:="http://tempuri.org/IRadarPortFolioService/ImportECL_StagingPolicyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/ImportECL_StagingPolicyServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportECL_StagingPolicy(ByVal request As ImportECL_StagingPolicyRequest) As ImportECL_StagingPolicyResponse
        
        ''' <summary>
        ''' Report generation through a request-reply call. A long-running report must finish within
        ''' the client binding's send timeout, or the caller sees a timeout even though the server
        ''' may still complete the work.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GenerateECLDiminutionReport", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GenerateECLDiminutionReportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GenerateECLDiminutionReportServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateECLDiminutionReport(ByVal request As GenerateECLDiminutionReportRequest) As GenerateECLDiminutionReportResponse
        
        ''' <summary>
        ''' Differs from GetMultiPurposeCorpEvtHolding only by the missing CorpEvt, with separate
        ''' wrapper types. The server reaches each only through its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetMultiPurposeHolding", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetMultiPurposeHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetMultiPurposeHoldingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMultiPurposeHolding(ByVal request As GetMultiPurposeHoldingRequest) As GetMultiPurposeHoldingResponse
        
        ''' <summary>
        ''' Single-ID read among the FoDORDAVIO instruction operations. The other reads filter by
        ''' product type, status or several IDs, each through its own Action and wrapper, so the
        ''' filter is fixed by which method is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByIDServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOInstructionTrnByID(ByVal request As GetFoDORDAVIOInstructionTrnByIDRequest) As GetFoDORDAVIOInstructionTrnByIDResponse
        
        ''' <summary>
        ''' This is the unfiltered variant of the FoDORDAVIO instruction reads. It returns only what the
        ''' response type defines; filtering happens through the other operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrn", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOInstructionTrn(ByVal request As GetFoDORDAVIOInstructionTrnRequest) As GetFoDORDAVIOInstructionTrnResponse
        
        ''' <summary>
        ''' Product-type filter over the same instruction data. The fault Action is split inside the
        ''' word Service, so both literals must be kept intact when editing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByProductType", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByProductTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByProductTypeServi"& _ 
            "ceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOInstructionTrnByProductType(ByVal request As GetFoDORDAVIOInstructionTrnByProductTypeRequest) As GetFoDORDAVIOInstructionTrnByProductTypeResponse
        
        ''' <summary>
        ''' This is the write for FoDORDAVIO instructions. It is request-reply, so a timeout leaves the
        ''' caller unsure whether the update was applied. The fault Action is split.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateFoDORDAVIOInstructionTrn", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateFoDORDAVIOInstructionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateFoDORDAVIOInstructionTrnServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoDORDAVIOInstructionTrn(ByVal request As UpdateFoDORDAVIOInstructionTrnRequest) As UpdateFoDORDAVIOInstructionTrnResponse
        
        ''' <summary>
        ''' Status filter for the instruction reads. The status value is sent as whatever type the
        ''' request wrapper declares, and an unexpected value can be rejected by the server only
        ''' through a fault or the response contents.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByStatus", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByStatusServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOInstructionTrnByStatus(ByVal request As GetFoDORDAVIOInstructionTrnByStatusRequest) As GetFoDORDAVIOInstructionTrnByStatusResponse
        
        ''' <summary>
        ''' This read takes several IDs in one request, as opposed to GetFoDORDAVIOInstructionTrnByID.
        ''' The fault Action is split.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByMultipleID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByMultipleIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByMultipleIDServiceF"& _ 
            "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOInstructionTrnByMultipleID(ByVal request As GetFoDORDAVIOInstructionTrnByMultipleIDRequest) As GetFoDORDAVIOInstructionTrnByMultipleIDResponse
        
        ''' <summary>
        ''' Separate Action from UpdateMstHstBNDMaturityDateMstFlagOne below, so the choice between
        ''' the two maturity-date updates is made on the caller's side. The fault Action is split
        ''' inside the word Fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstHstBNDMaturityDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateMstHstBNDMaturityDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstHstBNDMaturityDateServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateMstHstBNDMaturityDate(ByVal request As UpdateMstHstBNDMaturityDateRequest) As UpdateMstHstBNDMaturityDateResponse
        
        ''' <summary>
        ''' Variant whose Action carries MstFlagOne. The server routes by Action, so each of the two
        ''' maturity-date updates is reached only through its own method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstHstBNDMaturityDateMstFlagOne", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateMstHstBNDMaturityDateMstFlagOneResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstHstBNDMaturityDateMstFlagOneServ"& _ 
            "iceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateMstHstBNDMaturityDateMstFlagOne(ByVal request As UpdateMstHstBNDMaturityDateMstFlagOneRequest) As UpdateMstHstBNDMaturityDateMstFlagOneResponse
        
        ''' <summary>
        ''' Lorvovex is spelled with a lowercase v here but LorvoVex in the PositionTrn operations,
        ''' and both spellings are fixed by their Actions. The fault Action is split just before
        ''' ServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetLorvovexPositionMstHstByMasterFlagMasterID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetLorvovexPositionMstHstByMasterFlagMasterIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetLorvovexPositionMstHstByMasterFlagMasterID"& _ 
            "ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvovexPositionMstHstByMasterFlagMasterID(ByVal request As GetLorvovexPositionMstHstByMasterFlagMasterIDRequest) As GetLorvovexPositionMstHstByMasterFlagMasterIDResponse
        
        ''' <summary>
        ''' Common-criteria read for Mst data. GetAllTrnByCommonCriteria is the Trn counterpart with
        ''' its own wrapper types, so criteria objects are not shared between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetMstByCommonCriteria", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetMstByCommonCriteriaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetMstByCommonCriteriaServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMstByCommonCriteria(ByVal request As GetMstByCommonCriteriaRequest) As GetMstByCommonCriteriaResponse
        
        ''' <summary>
        ''' The digit 2 in GetValuation2SpecDate is part of the Action. The date goes in the request
        ''' wrapper and is serialized with its time part, as for every Date here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetValuation2SpecDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetValuation2SpecDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetValuation2SpecDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetValuation2SpecDate(ByVal request As GetValuation2SpecDateRequest) As GetValuation2SpecDateResponse
        
        ''' <summary>
        ''' Plain stock read. The only typed fault it declares is ServiceFault, so callers catching
        ''' FaultException(Of ServiceFault) still need a general handler for timeouts and transport
        ''' errors.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetStock", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStock(ByVal request As GetStockRequest) As GetStockResponse
        
        ''' <summary>
        ''' GetDataByStock and GetDataByStockCodeWithdrawalFlag are distinct Actions. The flag
        ''' variant is reached only through its own method and wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetDataByStock", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetDataByStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetDataByStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByStock(ByVal request As GetDataByStockRequest) As GetDataByStockResponse
        
        ''' <summary>
        ''' Creation call distinct from AddPositionTrn further down. The contract does not link the
        ''' two, so each is its own message with its own outcome.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddPositionMstHst", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddPositionMstHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddPositionMstHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddPositionMstHst(ByVal request As AddPositionMstHstRequest) As AddPositionMstHstResponse
        
        ''' <summary>
        ''' The underscore before UnderlyingUpload is part of the Action. The fault Action is split
        ''' inside the word Fault, and both halves must be kept.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstHst_UnderlyingUpload", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateMstHst_UnderlyingUploadResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstHst_UnderlyingUploadServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateMstHst_UnderlyingUpload(ByVal request As UpdateMstHst_UnderlyingUploadRequest) As UpdateMstHst_UnderlyingUploadResponse
        
        ''' <summary>
        ''' The history date and the master ID both travel inside the request wrapper. The N in
        ''' DateNMasterID is part of the Action and must stay as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetDataByHistoryDateNMasterID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetDataByHistoryDateNMasterIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetDataByHistoryDateNMasterIDServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByHistoryDateNMasterID(ByVal request As GetDataByHistoryDateNMasterIDRequest) As GetDataByHistoryDateNMasterIDResponse
        
        ''' <summary>
        ''' BY is upper case in this Action, unlike GetBonusFreezeTrnByMasterID and
        ''' GetBonusFreezeTrnByqFreezeID. Action matching is exact, so the casing must stay.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetBonusFreezeTrnBYStockCode", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetBonusFreezeTrnBYStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetBonusFreezeTrnBYStockCodeServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBonusFreezeTrnBYStockCode(ByVal request As GetBonusFreezeTrnBYStockCodeRequest) As GetBonusFreezeTrnBYStockCodeResponse
        
        ''' <summary>
        ''' GetTranSettMasterDetails, GetSettMasterDetails and GetSettlementMasterDetails are three
        ''' separate Actions with similar names. Each has its own wrapper types, so passing one's
        ''' request to another does not compile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetTranSettMasterDetails", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetTranSettMasterDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetTranSettMasterDetailsServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranSettMasterDetails(ByVal request As GetTranSettMasterDetailsRequest) As GetTranSettMasterDetailsResponse
        
        ''' <summary>
        ''' GenAccountMov, AccountMovement and AccountMovDtl are separate operations. The contract
        ''' imposes no order, so a caller that depends on GenAccountMov having run first must
        ''' sequence the calls itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GenAccountMov", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GenAccountMovResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GenAccountMovServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenAccountMov(ByVal request As GenAccountMovRequest) As GenAccountMovResponse
        
        ''' <summary>
        ''' Distinct Action from GenAccountMov and AccountMovDtl despite the shared stem. The
        ''' shortened Mov and the full Movement are not interchangeable on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AccountMovement", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AccountMovementResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AccountMovementServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AccountMovement(ByVal request As AccountMovementRequest) As AccountMovementResponse
        
        ''' <summary>
        ''' Dtl variant of the account movement reads. Its response wrapper alone defines what comes
        ''' back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AccountMovDtl", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AccountMovDtlResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AccountMovDtlServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AccountMovDtl(ByVal request As AccountMovDtlRequest) As AccountMovDtlResponse
        
        ''' <summary>
        ''' Sett is abbreviated here but spelled out in GetSettlementMasterDetails. The Actions
        ''' differ by that word, and each must keep its own form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetSettMasterDetails", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetSettMasterDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetSettMasterDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettMasterDetails(ByVal request As GetSettMasterDetailsRequest) As GetSettMasterDetailsResponse
        
        ''' <summary>
        ''' The fault Action is split inside the word Fault. The halves must join to this
        ''' operation's Action followed by ServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetSettlementMasterDetails", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetSettlementMasterDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetSettlementMasterDetailsServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettlementMasterDetails(ByVal request As GetSettlementMasterDetailsRequest) As GetSettlementMasterDetailsResponse
        
        ''' <summary>
        ''' Note Unsettle and the lowercase and in PayDateandProductType; both are part of the
        ''' Action. Pay date and product type travel together in one wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetUnsettleTrnByPayDateandProductType", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetUnsettleTrnByPayDateandProductTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetUnsettleTrnByPayDateandProductTypeServi"& _ 
            "ceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnsettleTrnByPayDateandProductType(ByVal request As GetUnsettleTrnByPayDateandProductTypeRequest) As GetUnsettleTrnByPayDateandProductTypeResponse
        
        ''' <summary>
        ''' Same lowercase and as GetUnsettleTrnByPayDateandProductType, but keyed by trade date,
        ''' with UnReversed using a capital R. The casing of each must be kept.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetUnReversedTrnByTradeDateandProductType", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetUnReversedTrnByTradeDateandProductTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetUnReversedTrnByTradeDateandProductTypeS"& _ 
            "erviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnReversedTrnByTradeDateandProductType(ByVal request As GetUnReversedTrnByTradeDateandProductTypeRequest) As GetUnReversedTrnByTradeDateandProductTypeResponse
        
        ''' <summary>
        ''' Transaction read by event ID, with the ID in the wrapper. The contract does not say how
        ''' the server answers an unknown ID, so callers should inspect the response rather than
        ''' expect a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetTranByEventID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetTranByEventIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetTranByEventIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranByEventID(ByVal request As GetTranByEventIDRequest) As GetTranByEventIDResponse
        
        ''' <summary>
        ''' Settlement read by settlement ID, the Sett counterpart of GetTranByEventID. Each is a
        ''' separate request-reply message with its own wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetSettBySettID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetSettBySettIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetSettBySettIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettBySettID(ByVal request As GetSettBySettIDRequest) As GetSettBySettIDResponse
        
        ''' <summary>
        ''' Trade-date read. The Date travels with its time-of-day part, as in every date-bearing
        ''' wrapper serialized by XmlSerializer here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetTranByTradeDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetTranByTradeDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetTranByTradeDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranByTradeDate(ByVal request As GetTranByTradeDateRequest) As GetTranByTradeDateResponse
        
        ''' <summary>
        ''' GetSettByAccDate and GetsettleTrnByAccDate further down share the AccDate key but are
        ''' different Actions with different casing. Callers cannot use one in place of the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetSettByAccDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetSettByAccDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetSettByAccDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettByAccDate(ByVal request As GetSettByAccDateRequest) As GetSettByAccDateResponse
        
        ''' <summary>
        ''' UpdateTranReverse and TranReverse are different Actions. The Update prefix is part of
        ''' the name on the wire, so neither can stand in for the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateTranReverse", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateTranReverseResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateTranReverseServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTranReverse(ByVal request As UpdateTranReverseRequest) As UpdateTranReverseResponse
        
        ''' <summary>
        ''' Settlement counterpart of UpdateTranReverse, also distinct from SettReverse further
        ''' down. A lost reply leaves the caller unsure whether the reversal took effect.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateSettReverse", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateSettReverseResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateSettReverseServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSettReverse(ByVal request As UpdateSettReverseRequest) As UpdateSettReverseResponse
        
        ''' <summary>
        ''' Pay-date update for a transaction. The new date is serialized with its time part, so the
        ''' caller controls exactly what value the server receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateTranPayDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateTranPayDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateTranPayDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTranPayDate(ByVal request As UpdateTranPayDateRequest) As UpdateTranPayDateResponse
        
        ''' <summary>
        ''' The fault Action is split in the middle of the word Maturity, and the halves must join
        ''' exactly. The long name, CshMaturity included, is the Action itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateSettlementTrnBySettleIDForCshMaturity", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateSettlementTrnBySettleIDForCshMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateSettlementTrnBySettleIDForCshMatu"& _ 
            "rityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSettlementTrnBySettleIDForCshMaturity(ByVal request As UpdateSettlementTrnBySettleIDForCshMaturityRequest) As UpdateSettlementTrnBySettleIDForCshMaturityResponse
        
        ''' <summary>
        ''' Settlement view read. GetSettlementViewbyTrnCode below narrows it by TrnCode through a
        ''' separate Action with a lowercase by.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetSettlementView", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetSettlementViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetSettlementViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettlementView(ByVal request As GetSettlementViewRequest) As GetSettlementViewResponse
        
        ''' <summary>
        ''' Lowercase by is part of this Action and must stay. The fault Action is split inside the
        ''' word Fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetSettlementViewbyTrnCode", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetSettlementViewbyTrnCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetSettlementViewbyTrnCodeServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettlementViewbyTrnCode(ByVal request As GetSettlementViewbyTrnCodeRequest) As GetSettlementViewbyTrnCodeResponse
        
        ''' <summary>
        ''' Also uses a lowercase by. It writes by TrnID, while
        ''' UpdateSettlementTrnBySettleIDForCshMaturity writes by SettleID with a capital B, and the
        ''' two are not interchangeable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateSettlementTrnbyTrnID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateSettlementTrnbyTrnIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateSettlementTrnbyTrnIDServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSettlementTrnbyTrnID(ByVal request As UpdateSettlementTrnbyTrnIDRequest) As UpdateSettlementTrnbyTrnIDResponse
        
        ''' <summary>
        ''' TranReverse without the Update prefix is its own Action; compare UpdateTranReverse. Like
        ''' every write here it is synchronous and request-reply, so the caller waits for the server
        ''' to finish.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/TranReverse", ReplyAction:="http://tempuri.org/IRadarPortFolioService/TranReverseResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/TranReverseServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function TranReverse(ByVal request As TranReverseRequest) As TranReverseResponse
        
        ''' <summary>
        ''' Reversal paired with AddCouponCapitalisation, with the different spelling Capitalise.
        ''' The contract does not link the two, so whatever identifies the original must be supplied
        ''' by the caller in this request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/CouponCapitaliseReverse", ReplyAction:="http://tempuri.org/IRadarPortFolioService/CouponCapitaliseReverseResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/CouponCapitaliseReverseServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CouponCapitaliseReverse(ByVal request As CouponCapitaliseReverseRequest) As CouponCapitaliseReverseResponse
        
        ''' <summary>
        ''' Short Action name AddAcc, which must stay exactly so. Creation results come back only
        ''' through AddAccResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddAcc", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddAccResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddAccServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddAcc(ByVal request As AddAccRequest) As AddAccResponse
        
        ''' <summary>
        ''' CommitTran is an ordinary request-reply operation, not a WCF transaction, and nothing in
        ''' this contract flows a transaction. Any commit it performs is the server's own, and a
        ''' fault here does not undo other calls at the WCF level.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/CommitTran", ReplyAction:="http://tempuri.org/IRadarPortFolioService/CommitTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/CommitTranServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CommitTran(ByVal request As CommitTranRequest) As CommitTranResponse
        
        ''' <summary>
        ''' Bonus-freeze read by master ID. The fault Action is split inside the word Fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetBonusFreezeTrnByMasterID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetBonusFreezeTrnByMasterIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetBonusFreezeTrnByMasterIDServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBonusFreezeTrnByMasterID(ByVal request As GetBonusFreezeTrnByMasterIDRequest) As GetBonusFreezeTrnByMasterIDResponse
        
        ''' <summary>
        ''' The lowercase q in qFreezeID is part of the Action, as with qFundCode elsewhere, and
        ''' Action matching is case-sensitive.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetBonusFreezeTrnByqFreezeID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetBonusFreezeTrnByqFreezeIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetBonusFreezeTrnByqFreezeIDServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBonusFreezeTrnByqFreezeID(ByVal request As GetBonusFreezeTrnByqFreezeIDRequest) As GetBonusFreezeTrnByqFreezeIDResponse
        
        ''' <summary>
        ''' Creation of a bonus-freeze transaction. The new record reaches the caller only through
        ''' the response wrapper or a later read such as GetBonusFreezeTrnByqFreezeID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddNewBonusFreezeTrn", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddNewBonusFreezeTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddNewBonusFreezeTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddNewBonusFreezeTrn(ByVal request As AddNewBonusFreezeTrnRequest) As AddNewBonusFreezeTrnResponse
        
        ''' <summary>
        ''' Trn counterpart of GetMstByCommonCriteria. The criteria wrapper is its own type, and how
        ''' unset criteria are treated is decided by the server, not by this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetAllTrnByCommonCriteria", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetAllTrnByCommonCriteriaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetAllTrnByCommonCriteriaServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllTrnByCommonCriteria(ByVal request As GetAllTrnByCommonCriteriaRequest) As GetAllTrnByCommonCriteriaResponse
        
        ''' <summary>
        ''' The leading lowercase p is part of the Action, as for pGetLimitPercentage. Renaming it
        ''' to PriceChangeCheck would break dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/pPriceChangeCheck", ReplyAction:="http://tempuri.org/IRadarPortFolioService/pPriceChangeCheckResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/pPriceChangeCheckServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function pPriceChangeCheck(ByVal request As pPriceChangeCheckRequest) As pPriceChangeCheckResponse
        
        ''' <summary>
        ''' Same lowercase p prefix rule applies. GetPriceChangeLimitByCorpEvtType below is a
        ''' separate Action with no prefix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/pGetLimitPercentage", ReplyAction:="http://tempuri.org/IRadarPortFolioService/pGetLimitPercentageResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/pGetLimitPercentageServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function pGetLimitPercentage(ByVal request As pGetLimitPercentageRequest) As pGetLimitPercentageResponse
        
        ''' <summary>
        ''' Limit lookup keyed by CorpEvt type. The fault Action is split inside the word Service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetPriceChangeLimitByCorpEvtType", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetPriceChangeLimitByCorpEvtTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetPriceChangeLimitByCorpEvtTypeService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPriceChangeLimitByCorpEvtType(ByVal request As GetPriceChangeLimitByCorpEvtTypeRequest) As GetPriceChangeLimitByCorpEvtTypeResponse
        
        ''' <summary>
        ''' Trn counterpart to AddPositionMstHst. Each is a separate message, so calling both makes
        ''' two writes that can succeed or fault independently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddPositionTrn", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddPositionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddPositionTrn(ByVal request As AddPositionTrnRequest) As AddPositionTrnResponse
        
        ''' <summary>
        ''' The capital U in LookUp is part of the Action, unlike GetInvEvtGrpIDLookup, which uses
        ''' Lookup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetCshTranLookUp", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetCshTranLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetCshTranLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshTranLookUp(ByVal request As GetCshTranLookUpRequest) As GetCshTranLookUpResponse
        
        ''' <summary>
        ''' Check call made through request-reply. Its answer comes back in CheckExtUploadResponse,
        ''' and a ServiceFault is a separate path from whatever that answer says.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/CheckExtUpload", ReplyAction:="http://tempuri.org/IRadarPortFolioService/CheckExtUploadResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/CheckExtUploadServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckExtUpload(ByVal request As CheckExtUploadRequest) As CheckExtUploadResponse
        
        ''' <summary>
        ''' The whole result arrives as one response message, so its size is limited by the client
        ''' binding's maximum received message size like any other response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetDashBoardInfo", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetDashBoardInfoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetDashBoardInfoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDashBoardInfo(ByVal request As GetDashBoardInfoRequest) As GetDashBoardInfoResponse
        
        ''' <summary>
        ''' The fault Action is split with only the final t on the second line. The halves must
        ''' still join to this Action followed by ServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstLCDNCDByStock", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateMstLCDNCDByStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstLCDNCDByStockServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateMstLCDNCDByStock(ByVal request As UpdateMstLCDNCDByStockRequest) As UpdateMstLCDNCDByStockResponse
        
        ''' <summary>
        ''' The lowercase s in Getsettle is part of the Action and must stay. GetSettByAccDate is a
        ''' different operation despite the shared AccDate key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetsettleTrnByAccDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetsettleTrnByAccDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetsettleTrnByAccDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetsettleTrnByAccDate(ByVal request As GetsettleTrnByAccDateRequest) As GetsettleTrnByAccDateResponse
        
        ''' <summary>
        ''' Tran here and Trn in GetsettleTrnByAccDate are different spellings, each fixed by its
        ''' Action. A lost reply leaves the outcome of this date-based update unknown to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateSettleTranByDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateSettleTranByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateSettleTranByDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSettleTranByDate(ByVal request As UpdateSettleTranByDateRequest) As UpdateSettleTranByDateResponse
        
        ''' <summary>
        ''' Processing call with request-reply semantics. A long run on the server must finish
        ''' within the client's send timeout, or the caller sees a timeout while the server may
        ''' carry on.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/PerfAttrProcess", ReplyAction:="http://tempuri.org/IRadarPortFolioService/PerfAttrProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/PerfAttrProcessServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PerfAttrProcess(ByVal request As PerfAttrProcessRequest) As PerfAttrProcessResponse
        
        ''' <summary>
        ''' GetIRSCashFlow and IRSCshFlow further down are separate Actions. One has the Get prefix
        ''' and the full CashFlow, the other abbreviates to CshFlow, and they cannot be swapped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetIRSCashFlow", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetIRSCashFlowResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetIRSCashFlowServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIRSCashFlow(ByVal request As GetIRSCashFlowRequest) As GetIRSCashFlowResponse
        
        ''' <summary>
        ''' SettReverse, UpdateSettReverse and the Tran reversals are all distinct Actions. Which
        ''' one a caller uses decides which server method runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/SettReverse", ReplyAction:="http://tempuri.org/IRadarPortFolioService/SettReverseResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/SettReverseServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SettReverse(ByVal request As SettReverseRequest) As SettReverseResponse
        
        ''' <summary>
        ''' UpdateHstStockCode and UpdateStockCode further down are separate Actions. A caller
        ''' needing both must make two calls, and either can fault alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateHstStockCode", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateHstStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateHstStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateHstStockCode(ByVal request As UpdateHstStockCodeRequest) As UpdateHstStockCodeResponse
        
        ''' <summary>
        ''' Bnd is mixed case here but upper case in AddBNDMultipurposeTrn and AddBNDP2PTrn, and
        ''' during is lowercase; each spelling is fixed by its Action. The fault Action is split
        ''' inside the word Service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateBndTrnNCDduringSecurityChange", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateBndTrnNCDduringSecurityChangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateBndTrnNCDduringSecurityChangeServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBndTrnNCDduringSecurityChange(ByVal request As UpdateBndTrnNCDduringSecurityChangeRequest) As UpdateBndTrnNCDduringSecurityChangeResponse
        
        ''' <summary>
        ''' LorvoVex has a capital V here, unlike GetLorvovexPositionMstHstByMasterFlagMasterID. The
        ''' fault Action is split inside the word Fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetLorvoVexPositionTrnByStockCode", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetLorvoVexPositionTrnByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetLorvoVexPositionTrnByStockCodeServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexPositionTrnByStockCode(ByVal request As GetLorvoVexPositionTrnByStockCodeRequest) As GetLorvoVexPositionTrnByStockCodeResponse
        
        ''' <summary>
        ''' Flag variant of GetDataByStock, with its own Action and wrapper, so the server reaches
        ''' it only through this method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetDataByStockCodeWithdrawalFlag", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetDataByStockCodeWithdrawalFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetDataByStockCodeWithdrawalFlagServiceFa"& _ 
            "ultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByStockCodeWithdrawalFlag(ByVal request As GetDataByStockCodeWithdrawalFlagRequest) As GetDataByStockCodeWithdrawalFlagResponse
        
        ''' <summary>
        ''' CP list read by trade date. LorvoVex keeps its capital V, and the fault Action is split
        ''' inside the word Service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetLorvoVexPositionTrnCPListByTradeDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetLorvoVexPositionTrnCPListByTradeDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetLorvoVexPositionTrnCPListByTradeDateSer"& _ 
            "viceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexPositionTrnCPListByTradeDate(ByVal request As GetLorvoVexPositionTrnCPListByTradeDateRequest) As GetLorvoVexPositionTrnCPListByTradeDateResponse
        
        ''' <summary>
        ''' Stock-code update distinct from UpdateHstStockCode. It is request-reply, so the caller
        ''' waits for completion and sees a ServiceFault as a typed exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateStockCode", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateStockCode(ByVal request As UpdateStockCodeRequest) As UpdateStockCodeResponse
        
        ''' <summary>
        ''' The name begins with lowercase aa followed by DORDAVIO, and it must stay exactly so for
        ''' dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateaaDORDAVIOSqlEnqCalsavo", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateaaDORDAVIOSqlEnqCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateaaDORDAVIOSqlEnqCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaDORDAVIOSqlEnqCalsavo(ByVal request As UpdateaaDORDAVIOSqlEnqCalsavoRequest) As UpdateaaDORDAVIOSqlEnqCalsavoResponse
        
        ''' <summary>
        ''' This read is keyed by ID. SqlEnq here and EnquiryCalsavo in the next operation are different
        ''' Actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetaaDORDAVIOSqlEnqCalsavoByID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetaaDORDAVIOSqlEnqCalsavoByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetaaDORDAVIOSqlEnqCalsavoByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOSqlEnqCalsavoByID(ByVal request As GetaaDORDAVIOSqlEnqCalsavoByIDRequest) As GetaaDORDAVIOSqlEnqCalsavoByIDResponse
        
        ''' <summary>
        ''' This read is keyed by ID. It is distinct from GetaaDORDAVIOSqlEnqCalsavoByID despite the similar
        ''' name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetaaDORDAVIOEnquiryCalsavoByID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetaaDORDAVIOEnquiryCalsavoByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetaaDORDAVIOEnquiryCalsavoByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOEnquiryCalsavoByID(ByVal request As GetaaDORDAVIOEnquiryCalsavoByIDRequest) As GetaaDORDAVIOEnquiryCalsavoByIDResponse
        
        ''' <summary>
        ''' The lowercase and inside AssignIRSVetoandLimitTable is part of the Action. Being
        ''' request-reply, the assignment's outcome is reported only through the response wrapper or
        ''' a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AssignIRSVetoandLimitTable", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AssignIRSVetoandLimitTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AssignIRSVetoandLimitTableServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AssignIRSVetoandLimitTable(ByVal request As AssignIRSVetoandLimitTableRequest) As AssignIRSVetoandLimitTableResponse
        
        ''' <summary>
        ''' Note the lowercase by in LoadIRSHoldingbyStock. LoadIRSHoldingbyFundNStock is the
        ''' fund-and-stock variant, reached through its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/LoadIRSHoldingbyStock", ReplyAction:="http://tempuri.org/IRadarPortFolioService/LoadIRSHoldingbyStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/LoadIRSHoldingbyStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadIRSHoldingbyStock(ByVal request As LoadIRSHoldingbyStockRequest) As LoadIRSHoldingbyStockResponse
        
        ''' <summary>
        ''' Short Action with a lowercase with, while IRSDT must keep its capitals. Its inputs and
        ''' outputs are defined entirely by its wrapper types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/IRSDTwithLimit", ReplyAction:="http://tempuri.org/IRadarPortFolioService/IRSDTwithLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/IRSDTwithLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function IRSDTwithLimit(ByVal request As IRSDTwithLimitRequest) As IRSDTwithLimitResponse
        
        ''' <summary>
        ''' IRS listing read. GetFWDTrnListing is the FWD counterpart with separate wrapper types,
        ''' so a request for one cannot be sent through the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetIRSTrnListing", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetIRSTrnListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetIRSTrnListingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIRSTrnListing(ByVal request As GetIRSTrnListingRequest) As GetIRSTrnListingResponse
        
        ''' <summary>
        ''' Reversal for IRS events, separate from ReverseFWDEvent. A lost reply leaves the caller
        ''' unsure whether this reversal ran.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/ReverseIRSEvent", ReplyAction:="http://tempuri.org/IRadarPortFolioService/ReverseIRSEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/ReverseIRSEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseIRSEvent(ByVal request As ReverseIRSEventRequest) As ReverseIRSEventResponse
        
        ''' <summary>
        ''' Like every operation here it is synchronous, so a slow server computation blocks the
        ''' caller until the reply, a fault or a timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/IRSInterest", ReplyAction:="http://tempuri.org/IRadarPortFolioService/IRSInterestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/IRSInterestServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function IRSInterest(ByVal request As IRSInterestRequest) As IRSInterestResponse
        
        ''' <summary>
        ''' Fund-and-stock variant of LoadIRSHoldingbyStock, where the N in FundNStock is part of
        ''' the Action. The fault Action is split inside the word Fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/LoadIRSHoldingbyFundNStock", ReplyAction:="http://tempuri.org/IRadarPortFolioService/LoadIRSHoldingbyFundNStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/LoadIRSHoldingbyFundNStockServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadIRSHoldingbyFundNStock(ByVal request As LoadIRSHoldingbyFundNStockRequest) As LoadIRSHoldingbyFundNStockResponse
        
        ''' <summary>
        ''' IRSFixing is a short Action that must stay exactly so. Its result returns only through
        ''' IRSFixingResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/IRSFixing", ReplyAction:="http://tempuri.org/IRadarPortFolioService/IRSFixingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/IRSFixingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function IRSFixing(ByVal request As IRSFixingRequest) As IRSFixingResponse
        
        ''' <summary>
        ''' FWD counterpart to LoadIRSHoldingbyFundNStock, with the same lowercase by. The fault
        ''' Action is split inside the word Fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/LoadFWDHoldingbyFundNStock", ReplyAction:="http://tempuri.org/IRadarPortFolioService/LoadFWDHoldingbyFundNStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/LoadFWDHoldingbyFundNStockServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadFWDHoldingbyFundNStock(ByVal request As LoadFWDHoldingbyFundNStockRequest) As LoadFWDHoldingbyFundNStockResponse
        
        ''' <summary>
        ''' FWD listing read, paired with GetIRSTrnListing on the IRS side through separate wrapper
        ''' types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetFWDTrnListing", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetFWDTrnListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetFWDTrnListingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFWDTrnListing(ByVal request As GetFWDTrnListingRequest) As GetFWDTrnListingResponse
        
        ''' <summary>
        ''' FWD reversal, separate from ReverseIRSEvent. Each must be called through its own method,
        ''' since the server dispatches on the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/ReverseFWDEvent", ReplyAction:="http://tempuri.org/IRadarPortFolioService/ReverseFWDEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/ReverseFWDEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseFWDEvent(ByVal request As ReverseFWDEventRequest) As ReverseFWDEventResponse
        
        ''' <summary>
        ''' Cash-flow call with the abbreviated Csh, distinct from GetIRSCashFlow. Each is reached
        ''' only through its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/IRSCshFlow", ReplyAction:="http://tempuri.org/IRadarPortFolioService/IRSCshFlowResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/IRSCshFlowServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function IRSCshFlow(ByVal request As IRSCshFlowRequest) As IRSCshFlowResponse
        
        ''' <summary>
        ''' Writes InvEvent transactions. Note InvEvent here versus InvEvt in the two group reads
        ''' that follow, each fixed by its Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateInvEventTrn", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateInvEventTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateInvEventTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateInvEventTrn(ByVal request As UpdateInvEventTrnRequest) As UpdateInvEventTrnResponse
        
        ''' <summary>
        ''' Lookup of InvEvt group IDs, with a lowercase u in Lookup, unlike GetCshTranLookUp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetInvEvtGrpIDLookup", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetInvEvtGrpIDLookupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetInvEvtGrpIDLookupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetInvEvtGrpIDLookup(ByVal request As GetInvEvtGrpIDLookupRequest) As GetInvEvtGrpIDLookupResponse
        
        ''' <summary>
        ''' Group record read that pairs with GetInvEvtGrpIDLookup. The contract does not require
        ''' the lookup first, so any ID sent here is taken as the caller gives it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetInvEvtGrpRec", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetInvEvtGrpRecResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetInvEvtGrpRecServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetInvEvtGrpRec(ByVal request As GetInvEvtGrpRecRequest) As GetInvEvtGrpRecResponse
        
        ''' <summary>
        ''' GST transaction read by fund and pay date. The N in FundNPayDate is part of the Action,
        ''' and the pay date travels with its time part.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetGSTTrnByFundNPayDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetGSTTrnByFundNPayDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetGSTTrnByFundNPayDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGSTTrnByFundNPayDate(ByVal request As GetGSTTrnByFundNPayDateRequest) As GetGSTTrnByFundNPayDateResponse
        
        ''' <summary>
        ''' Long Action with a lowercase by and a q in TBDateqFundCodeGLCode. The fault Action is
        ''' split between GL and Code, and the halves must join exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetDailyTrialBalancebyTBDateqFundCodeGLCode", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetDailyTrialBalancebyTBDateqFundCodeGLCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetDailyTrialBalancebyTBDateqFundCodeGL"& _ 
            "CodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDailyTrialBalancebyTBDateqFundCodeGLCode(ByVal request As GetDailyTrialBalancebyTBDateqFundCodeGLCodeRequest) As GetDailyTrialBalancebyTBDateqFundCodeGLCodeResponse
        
        ''' <summary>
        ''' Read keyed by TB date and short GL. The fault Action is split inside the word Service,
        ''' so edits must keep both literals.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetGSTAmtNServAmtbyTBDateNShortGL", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetGSTAmtNServAmtbyTBDateNShortGLResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetGSTAmtNServAmtbyTBDateNShortGLServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGSTAmtNServAmtbyTBDateNShortGL(ByVal request As GetGSTAmtNServAmtbyTBDateNShortGLRequest) As GetGSTAmtNServAmtbyTBDateNShortGLResponse
        
        ''' <summary>
        ''' GST transaction read keyed by InvNo through its own wrapper. Like every operation here,
        ''' it may return a typed ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetGSTTrnByInvNo", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetGSTTrnByInvNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_GarleNo.ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetGSTTrnByInvNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGSTTrnByInvNo(ByVal request As GetGSTTrnByInvNoRequest) As GetGSTTrnByInvNoResponse
        
    End Interface
    
End Namespace
