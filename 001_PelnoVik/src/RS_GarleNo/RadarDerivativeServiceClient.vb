' A typed client for the remote contract IRadarDerivativeService, built on ClientBase so that one
' instance keeps one endpoint and the channel used by all of its calls. Each operation appears
' twice. One member takes a request message object, forwards it unchanged over MyBase.Channel and
' returns the response message. The other is a public overload that takes plain arguments, copies
' them field by field into a new request, calls the first member through the interface, and
' returns the single result field, or returns nothing for a Sub. ByRef arguments make a round
' trip: they go out in the request and are overwritten from the response. No call catches
' exceptions, so service faults and communication errors reach the caller.
Namespace RS_GarleNo
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, so stepping into a call
    ''' skips these forwarding lines and does not stop in them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class RadarDerivativeServiceClient
        Inherits System.ServiceModel.ClientBase(Of IRadarDerivativeService)
        Implements IRadarDerivativeService
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application's configuration file.
        ''' ClientBase throws at construction if the configuration has no endpoint for the contract,
        ''' or more than one.
        ''' </summary>
        Public Sub New()
            ' Every later call uses the endpoint chosen here. To point an instance somewhere else,
            ' create a new instance with another constructor.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configuration endpoint element whose name matches endpointConfigurationName.
        ''' This is the way to choose when the configuration lists several endpoints for this
        ''' contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The binding and behaviours still come from the named element. Only the constructors
            ' below can override the address.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the binding and behaviours of the named configuration element but sends to
        ''' remoteAddress, given as a URI string, in place of the address in the configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' ClientBase turns the string into an endpoint address. A malformed URI therefore
            ' fails here, when the client is constructed, not on the first call.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the caller builds the EndpointAddress itself, which
        ''' also lets it carry an identity or headers with the address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file: the binding and the address both come from code. Timeouts
        ''' and message size limits are therefore whatever the supplied binding object holds.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-level form of GetLNKFoList. It passes the request object to the channel
        ''' unchanged and returns the response object. Members like this are public but hidden from
        ''' IntelliSense by EditorBrowsable Advanced, so callers normally use the plain overload
        ''' below. A caller that already has a request object can call this member directly,
        ''' skipping the field copying.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLNKFoList(ByVal request As GetLNKFoListRequest) As GetLNKFoListResponse Implements IRadarDerivativeService.GetLNKFoList
            Return MyBase.Channel.GetLNKFoList(request)
        End Function
        
        ''' <summary>
        ''' Sends the trade date and fund code and returns the position table the service fills in.
        ''' No check is made here: an empty or Nothing fund code goes to the service as it is.
        ''' </summary>
        Public Function GetLNKFoList(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String) As DsProDevFo.FoLnkPositionTrnDataTable
            ' A fresh request for each call, so no values carry over from earlier calls on the
            ' same client instance.
            Dim inValue As GetLNKFoListRequest = New GetLNKFoListRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sFundCode = v_sFundCode
            ' Casting Me to the interface dispatches to whichever member Implements GetLNKFoList,
            ' whatever that member's name is. Every wrapper here uses this same route, including
            ' the ones whose message-level member has a prefixed name.
            Dim retVal As GetLNKFoListResponse = CType(Me,IRadarDerivativeService).GetLNKFoList(inValue)
            ' Only the result field is passed back. The caller never sees the response envelope.
            Return retVal.GetLNKFoListResult
        End Function
        
        ''' <summary>
        ''' Message-level save for a single transaction record. It forwards the request built by the
        ''' overload below, or one built by the caller, straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveLNKFoTrn(ByVal request As SaveLNKFoTrnRequest) As SaveLNKFoTrnResponse Implements IRadarDerivativeService.SaveLNKFoTrn
            Return MyBase.Channel.SaveLNKFoTrn(request)
        End Function
        
        ''' <summary>
        ''' Takes 39 positional arguments, and many of them share a type (String, Date, Double).
        ''' Swapping two of them still compiles: a principal of 1000000 and a yield of 0.05 given in
        ''' reverse order would reach the service as a yield of 1000000. The Boolean is whatever the
        ''' service returns in SaveLNKFoTrnResult, so the caller must check it as well as handle
        ''' exceptions.
        ''' </summary>
        Public Function SaveLNKFoTrn(ByVal v_sTrnID As String, ByVal v_sOrderID As String, ByVal v_sFundCode As String, ByVal v_sBaseCurr As String, ByVal v_sAltCurr As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtExpiryDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtPayDate As Date, ByVal v_iTenor As Integer, ByVal v_dPrincipalAmt As Double, ByVal v_dYield As Double, ByVal v_dWSYield As Double, ByVal v_dSpotRate As Double, ByVal v_dStrikeRate As Double, ByVal v_dSettleAmount As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettleValue As Double, ByVal v_sRepresentativeID As String, ByVal v_sCPCode As String, ByVal v_sRemarks As String, ByVal v_sUploaded As String, ByVal v_dCurrentMktYield As Double, ByVal v_sBankAccNo As String, ByVal v_sInstructionID As String, ByVal v_sTreasuryDealer As String, ByVal v_sCurrencyPair As String, ByVal v_sSettCurr As String, ByVal v_dPriceMultiple As Double, ByVal v_sUnderlyingAsset As String, ByVal v_iExcelBasis As Integer, ByVal v_sValCode As String, ByVal v_sDerType As String, ByVal v_sTrnCode As String, ByVal v_dLNPrice As Double, ByVal v_dUnderlyingUnit As Double, ByVal v_dExchgRate As Double) As Boolean
            ' Each request field is set exactly once in the lines below. A field added to
            ' SaveLNKFoTrnRequest but not assigned here would go out with its type's default value
            ' (Nothing, 0, or the minimum Date).
            Dim inValue As SaveLNKFoTrnRequest = New SaveLNKFoTrnRequest()
            inValue.v_sTrnID = v_sTrnID
            inValue.v_sOrderID = v_sOrderID
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sBaseCurr = v_sBaseCurr
            inValue.v_sAltCurr = v_sAltCurr
            inValue.v_sStockCode = v_sStockCode
            ' The five dates that follow are copied as they stand. No ordering check is made
            ' locally, for example that value date comes before maturity date.
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_dtExpiryDate = v_dtExpiryDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_dtPayDate = v_dtPayDate
            inValue.v_iTenor = v_iTenor
            inValue.v_dPrincipalAmt = v_dPrincipalAmt
            inValue.v_dYield = v_dYield
            inValue.v_dWSYield = v_dWSYield
            inValue.v_dSpotRate = v_dSpotRate
            inValue.v_dStrikeRate = v_dStrikeRate
            inValue.v_dSettleAmount = v_dSettleAmount
            inValue.v_dWSProfit = v_dWSProfit
            inValue.v_dWSSettleValue = v_dWSSettleValue
            inValue.v_sRepresentativeID = v_sRepresentativeID
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sRemarks = v_sRemarks
            inValue.v_sUploaded = v_sUploaded
            inValue.v_dCurrentMktYield = v_dCurrentMktYield
            inValue.v_sBankAccNo = v_sBankAccNo
            inValue.v_sInstructionID = v_sInstructionID
            inValue.v_sTreasuryDealer = v_sTreasuryDealer
            inValue.v_sCurrencyPair = v_sCurrencyPair
            inValue.v_sSettCurr = v_sSettCurr
            inValue.v_dPriceMultiple = v_dPriceMultiple
            inValue.v_sUnderlyingAsset = v_sUnderlyingAsset
            inValue.v_iExcelBasis = v_iExcelBasis
            inValue.v_sValCode = v_sValCode
            inValue.v_sDerType = v_sDerType
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dLNPrice = v_dLNPrice
            inValue.v_dUnderlyingUnit = v_dUnderlyingUnit
            inValue.v_dExchgRate = v_dExchgRate
            ' The cast goes through the interface as in GetLNKFoList, so this overload and the
            ' message-level member above cannot be confused even though they share a name.
            Dim retVal As SaveLNKFoTrnResponse = CType(Me,IRadarDerivativeService).SaveLNKFoTrn(inValue)
            Return retVal.SaveLNKFoTrnResult
        End Function
        
        ''' <summary>
        ''' The message-level member here has a prefixed name, so a call to GetLNKFoTrnByTrnID by
        ''' name on the client always reaches the String overload. This member is reached only
        ''' through the interface, or by its own long name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IRadarDerivativeService_GetLNKFoTrnByTrnID(ByVal request As GetLNKFoTrnByTrnIDRequest) As GetLNKFoTrnByTrnIDResponse Implements IRadarDerivativeService.GetLNKFoTrnByTrnID
            Return MyBase.Channel.GetLNKFoTrnByTrnID(request)
        End Function
        
        ''' <summary>
        ''' Looks up records by one transaction ID and returns them in the same
        ''' FoLnkPositionTrnDataTable type used by GetLNKFoList, GetLNKFoTrnByOrderID, GetLNKFoTrn
        ''' and GetLNKFoTrnByFund. A table from any of these lookups can therefore be edited and
        ''' handed to UpdateFOLNKTran.
        ''' </summary>
        Public Function GetLNKFoTrnByTrnID(ByVal v_sTrnID As String) As DsProDevFo.FoLnkPositionTrnDataTable
            Dim inValue As GetLNKFoTrnByTrnIDRequest = New GetLNKFoTrnByTrnIDRequest()
            inValue.v_sTrnID = v_sTrnID
            Dim retVal As GetLNKFoTrnByTrnIDResponse = CType(Me,IRadarDerivativeService).GetLNKFoTrnByTrnID(inValue)
            Return retVal.GetLNKFoTrnByTrnIDResult
        End Function
        
        ''' <summary>
        ''' Message-level update that takes the whole table. Its response type exists, but the plain
        ''' overload below ignores the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IRadarDerivativeService_UpdateFOLNKTran(ByVal request As UpdateFOLNKTranRequest) As UpdateFOLNKTranResponse Implements IRadarDerivativeService.UpdateFOLNKTran
            Return MyBase.Channel.UpdateFOLNKTran(request)
        End Function
        
        ''' <summary>
        ''' A Sub: it gives no success flag. A failed update shows up only as an exception from the
        ''' channel, so a caller that needs a result must catch exceptions.
        ''' </summary>
        Public Sub UpdateFOLNKTran(ByVal v_DT As DsProDevFo.FoLnkPositionTrnDataTable)
            Dim inValue As UpdateFOLNKTranRequest = New UpdateFOLNKTranRequest()
            inValue.v_DT = v_DT
            ' The response is discarded. Anything the service puts in it beyond the call
            ' completing is lost in this overload.
            CType(Me,IRadarDerivativeService).UpdateFOLNKTran(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level lookup by order ID, reached only through the interface because of its
        ''' prefixed name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IRadarDerivativeService_GetLNKFoTrnByOrderID(ByVal request As GetLNKFoTrnByOrderIDRequest) As GetLNKFoTrnByOrderIDResponse Implements IRadarDerivativeService.GetLNKFoTrnByOrderID
            Return MyBase.Channel.GetLNKFoTrnByOrderID(request)
        End Function
        
        ''' <summary>
        ''' The same call shape as GetLNKFoTrnByTrnID, keyed by order ID. Since one order may have
        ''' several transactions, the table the service returns can hold any number of rows.
        ''' </summary>
        Public Function GetLNKFoTrnByOrderID(ByVal v_sOrderID As String) As DsProDevFo.FoLnkPositionTrnDataTable
            Dim inValue As GetLNKFoTrnByOrderIDRequest = New GetLNKFoTrnByOrderIDRequest()
            inValue.v_sOrderID = v_sOrderID
            Dim retVal As GetLNKFoTrnByOrderIDResponse = CType(Me,IRadarDerivativeService).GetLNKFoTrnByOrderID(inValue)
            Return retVal.GetLNKFoTrnByOrderIDResult
        End Function
        
        ''' <summary>
        ''' Message-level status lookup, reached only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IRadarDerivativeService_GetLNKStatusDesc(ByVal request As GetLNKStatusDescRequest) As GetLNKStatusDescResponse Implements IRadarDerivativeService.GetLNKStatusDesc
            Return MyBase.Channel.GetLNKStatusDesc(request)
        End Function
        
        ''' <summary>
        ''' Unlike the table lookups, this returns a single String. Whatever description the service
        ''' produces for v_sStatus, including Nothing, comes back unchanged.
        ''' </summary>
        Public Function GetLNKStatusDesc(ByVal v_sStatus As String) As String
            Dim inValue As GetLNKStatusDescRequest = New GetLNKStatusDescRequest()
            inValue.v_sStatus = v_sStatus
            Dim retVal As GetLNKStatusDescResponse = CType(Me,IRadarDerivativeService).GetLNKStatusDesc(inValue)
            Return retVal.GetLNKStatusDescResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the no-argument transaction fetch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLNKFoTrn(ByVal request As GetLNKFoTrnRequest) As GetLNKFoTrnResponse Implements IRadarDerivativeService.GetLNKFoTrn
            Return MyBase.Channel.GetLNKFoTrn(request)
        End Function
        
        ''' <summary>
        ''' Takes no filter. An empty request object is still built and sent, because every
        ''' operation in this contract is carried in a request message.
        ''' </summary>
        Public Function GetLNKFoTrn() As DsProDevFo.FoLnkPositionTrnDataTable
            ' A request with no fields set. Whatever the service returns for an unfiltered fetch
            ' comes back in the FoLnkPositionTrnDataTable.
            Dim inValue As GetLNKFoTrnRequest = New GetLNKFoTrnRequest()
            Dim retVal As GetLNKFoTrnResponse = CType(Me,IRadarDerivativeService).GetLNKFoTrn(inValue)
            Return retVal.GetLNKFoTrnResult
        End Function
        
        ''' <summary>
        ''' Message-level fund filter, reached only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IRadarDerivativeService_GetLNKFoTrnByFund(ByVal request As GetLNKFoTrnByFundRequest) As GetLNKFoTrnByFundResponse Implements IRadarDerivativeService.GetLNKFoTrnByFund
            Return MyBase.Channel.GetLNKFoTrnByFund(request)
        End Function
        
        ''' <summary>
        ''' Filters only by fund code. Unlike GetLNKFoList, no trade date is sent.
        ''' </summary>
        Public Function GetLNKFoTrnByFund(ByVal v_sFundCode As String) As DsProDevFo.FoLnkPositionTrnDataTable
            Dim inValue As GetLNKFoTrnByFundRequest = New GetLNKFoTrnByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As GetLNKFoTrnByFundResponse = CType(Me,IRadarDerivativeService).GetLNKFoTrnByFund(inValue)
            Return retVal.GetLNKFoTrnByFundResult
        End Function
        
        ''' <summary>
        ''' Message-level listing call. Its request carries three fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLNKTrnListing(ByVal request As GetLNKTrnListingRequest) As GetLNKTrnListingResponse Implements IRadarDerivativeService.GetLNKTrnListing
            Return MyBase.Channel.GetLNKTrnListing(request)
        End Function
        
        ''' <summary>
        ''' The result comes from the DsProGenBo dataset, not from DsProDevFo like the other LNK
        ''' lookups, so it cannot be passed to UpdateFOLNKTran.
        ''' </summary>
        Public Function GetLNKTrnListing(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String) As DsProGenBo.pvLorvoVexPositionTrnGetTrnMstExtDataTable
            Dim inValue As GetLNKTrnListingRequest = New GetLNKTrnListingRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As GetLNKTrnListingResponse = CType(Me,IRadarDerivativeService).GetLNKTrnListing(inValue)
            Return retVal.GetLNKTrnListingResult
        End Function
        
        ''' <summary>
        ''' Message-level reversal. The request carries an untyped DataTable together with the flag
        ''' and the two dates.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ReverseLNKEvent(ByVal request As ReverseLNKEventRequest) As ReverseLNKEventResponse Implements IRadarDerivativeService.ReverseLNKEvent
            Return MyBase.Channel.ReverseLNKEvent(request)
        End Function
        
        ''' <summary>
        ''' Both dates are always sent. v_dtRevMatDate goes in the request even when
        ''' v_bReplaceMatDate is False, and this code does not decide whether the service uses it.
        ''' </summary>
        Public Function ReverseLNKEvent(ByVal v_DT As System.Data.DataTable, ByVal v_bReplaceMatDate As Boolean, ByVal v_dtRevAccDate As Date, ByVal v_dtRevMatDate As Date) As Boolean
            Dim inValue As ReverseLNKEventRequest = New ReverseLNKEventRequest()
            ' v_DT is an untyped System.Data.DataTable, so the client cannot check its columns at
            ' compile time. A wrong shape surfaces only when the service reads the table.
            inValue.v_DT = v_DT
            inValue.v_bReplaceMatDate = v_bReplaceMatDate
            inValue.v_dtRevAccDate = v_dtRevAccDate
            inValue.v_dtRevMatDate = v_dtRevMatDate
            Dim retVal As ReverseLNKEventResponse = CType(Me,IRadarDerivativeService).ReverseLNKEvent(inValue)
            Return retVal.ReverseLNKEventResult
        End Function
        
        ''' <summary>
        ''' Message-level accrued interest call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAccrInterest(ByVal request As GetAccrInterestRequest) As GetAccrInterestResponse Implements IRadarDerivativeService.GetAccrInterest
            Return MyBase.Channel.GetAccrInterest(request)
        End Function
        
        ''' <summary>
        ''' No interest is computed in this client. The six inputs are sent and the Double in
        ''' GetAccrInterestResult is returned as it stands, so a change to the formula or to the
        ''' meaning of v_iBasis needs no change here.
        ''' </summary>
        Public Function GetAccrInterest(ByVal v_dtPurchaseDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dPar As Double, ByVal v_dRate As Double, ByVal v_iBasis As Integer, ByVal v_sSettCur As String) As Double
            Dim inValue As GetAccrInterestRequest = New GetAccrInterestRequest()
            inValue.v_dtPurchaseDate = v_dtPurchaseDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_dPar = v_dPar
            inValue.v_dRate = v_dRate
            inValue.v_iBasis = v_iBasis
            inValue.v_sSettCur = v_sSettCur
            Dim retVal As GetAccrInterestResponse = CType(Me,IRadarDerivativeService).GetAccrInterest(inValue)
            Return retVal.GetAccrInterestResult
        End Function
        
        ''' <summary>
        ''' Message-level hedge data lookup, reached only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IRadarDerivativeService_GetCurrencyHedgeData(ByVal request As GetCurrencyHedgeDataRequest) As GetCurrencyHedgeDataResponse Implements IRadarDerivativeService.GetCurrencyHedgeData
            Return MyBase.Channel.GetCurrencyHedgeData(request)
        End Function
        
        ''' <summary>
        ''' Fund code is the only filter. The result type is specific to this operation and is
        ''' shared with no other call in this class.
        ''' </summary>
        Public Function GetCurrencyHedgeData(ByVal v_sFundCode As String) As DsProDevFo.spFoFWDGetCurHedgeDataDataTable
            Dim inValue As GetCurrencyHedgeDataRequest = New GetCurrencyHedgeDataRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As GetCurrencyHedgeDataResponse = CType(Me,IRadarDerivativeService).GetCurrencyHedgeData(inValue)
            Return retVal.GetCurrencyHedgeDataResult
        End Function
        
        ''' <summary>
        ''' Message-level drill-down for the forward side of a currency hedge.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCurHedgeFWDMstDrill(ByVal request As GetCurHedgeFWDMstDrillRequest) As GetCurHedgeFWDMstDrillResponse Implements IRadarDerivativeService.GetCurHedgeFWDMstDrill
            Return MyBase.Channel.GetCurHedgeFWDMstDrill(request)
        End Function
        
        ''' <summary>
        ''' The second key is a hedge currency, where GetCurHedgeOthMstDrill takes an asset
        ''' currency. The two calls have the same shape but are keyed differently and return
        ''' different table types.
        ''' </summary>
        Public Function GetCurHedgeFWDMstDrill(ByVal v_sFundCode As String, ByVal v_sHedgeCurrency As String) As DsProDevFo.pGetCurHedgeFWDMstListDataTable
            Dim inValue As GetCurHedgeFWDMstDrillRequest = New GetCurHedgeFWDMstDrillRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sHedgeCurrency = v_sHedgeCurrency
            Dim retVal As GetCurHedgeFWDMstDrillResponse = CType(Me,IRadarDerivativeService).GetCurHedgeFWDMstDrill(inValue)
            Return retVal.GetCurHedgeFWDMstDrillResult
        End Function
        
        ''' <summary>
        ''' Message-level drill-down for other assets.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCurHedgeOthMstDrill(ByVal request As GetCurHedgeOthMstDrillRequest) As GetCurHedgeOthMstDrillResponse Implements IRadarDerivativeService.GetCurHedgeOthMstDrill
            Return MyBase.Channel.GetCurHedgeOthMstDrill(request)
        End Function
        
        ''' <summary>
        ''' Pairs with GetCurHedgeFWDMstDrill. Passing a hedge currency in v_sAssetCurrency
        ''' compiles, because both keys are plain Strings.
        ''' </summary>
        Public Function GetCurHedgeOthMstDrill(ByVal v_sFundCode As String, ByVal v_sAssetCurrency As String) As DsProDevFo.pGetCurHedgeOthAssetMstListDataTable
            Dim inValue As GetCurHedgeOthMstDrillRequest = New GetCurHedgeOthMstDrillRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sAssetCurrency = v_sAssetCurrency
            Dim retVal As GetCurHedgeOthMstDrillResponse = CType(Me,IRadarDerivativeService).GetCurHedgeOthMstDrill(inValue)
            Return retVal.GetCurHedgeOthMstDrillResult
        End Function
        
        ''' <summary>
        ''' Message-level forward save. It carries the table and both flags.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveFOFWDTrn(ByVal request As SaveFOFWDTrnRequest) As SaveFOFWDTrnResponse Implements IRadarDerivativeService.SaveFOFWDTrn
            Return MyBase.Channel.SaveFOFWDTrn(request)
        End Function
        
        ''' <summary>
        ''' v_bAllocate and v_bRollover are sent on their own terms. Nothing here stops both being
        ''' True or both False, and the returned Boolean is whatever the service reports.
        ''' </summary>
        Public Function SaveFOFWDTrn(ByVal v_DT As System.Data.DataTable, ByVal v_bAllocate As Boolean, ByVal v_bRollover As Boolean) As Boolean
            Dim inValue As SaveFOFWDTrnRequest = New SaveFOFWDTrnRequest()
            inValue.v_DT = v_DT
            inValue.v_bAllocate = v_bAllocate
            inValue.v_bRollover = v_bRollover
            Dim retVal As SaveFOFWDTrnResponse = CType(Me,IRadarDerivativeService).SaveFOFWDTrn(inValue)
            Return retVal.SaveFOFWDTrnResult
        End Function
        
        ''' <summary>
        ''' Message-level currency order update, reached only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IRadarDerivativeService_UpdateFoCurOrdTrn(ByVal request As UpdateFoCurOrdTrnRequest) As UpdateFoCurOrdTrnResponse Implements IRadarDerivativeService.UpdateFoCurOrdTrn
            Return MyBase.Channel.UpdateFoCurOrdTrn(request)
        End Function
        
        ''' <summary>
        ''' The parameter and the request field are both named DT, without the v_ prefix used
        ''' elsewhere. Like UpdateFOLNKTran this is a Sub, so failure shows only as an exception.
        ''' </summary>
        Public Sub UpdateFoCurOrdTrn(ByVal DT As DsProDevFo.FoCurOrderTrnDataTable)
            Dim inValue As UpdateFoCurOrdTrnRequest = New UpdateFoCurOrdTrnRequest()
            inValue.DT = DT
            CType(Me,IRadarDerivativeService).UpdateFoCurOrdTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level currency order save, reached only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IRadarDerivativeService_SaveFoCurrencyOrderTrn(ByVal request As SaveFoCurrencyOrderTrnRequest) As SaveFoCurrencyOrderTrnResponse Implements IRadarDerivativeService.SaveFoCurrencyOrderTrn
            Return MyBase.Channel.SaveFoCurrencyOrderTrn(request)
        End Function
        
        ''' <summary>
        ''' Takes the same table type as UpdateFoCurOrdTrn but returns the service's Boolean. When a
        ''' caller needs a success flag, this is the one of the pair to use.
        ''' </summary>
        Public Function SaveFoCurrencyOrderTrn(ByVal DT As DsProDevFo.FoCurOrderTrnDataTable) As Boolean
            Dim inValue As SaveFoCurrencyOrderTrnRequest = New SaveFoCurrencyOrderTrnRequest()
            inValue.DT = DT
            Dim retVal As SaveFoCurrencyOrderTrnResponse = CType(Me,IRadarDerivativeService).SaveFoCurrencyOrderTrn(inValue)
            Return retVal.SaveFoCurrencyOrderTrnResult
        End Function
        
        ''' <summary>
        ''' Message-level query by fund and trade date.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoCurOrdTrnByFundNTradeDate(ByVal request As GetFoCurOrdTrnByFundNTradeDateRequest) As GetFoCurOrdTrnByFundNTradeDateResponse Implements IRadarDerivativeService.GetFoCurOrdTrnByFundNTradeDate
            Return MyBase.Channel.GetFoCurOrdTrnByFundNTradeDate(request)
        End Function
        
        ''' <summary>
        ''' Takes the same four arguments as GetFoCurOrdTrnByFundNTradeDateForOrder and returns the
        ''' same table type. Only the operation name sent to the service differs, so the caller
        ''' chooses between them by name alone.
        ''' </summary>
        Public Function GetFoCurOrdTrnByFundNTradeDate(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String, ByVal v_sStatus As String, ByVal v_sProductType As String) As DsProDevFo.FoCurOrderTrnDataTable
            Dim inValue As GetFoCurOrdTrnByFundNTradeDateRequest = New GetFoCurOrdTrnByFundNTradeDateRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStatus = v_sStatus
            inValue.v_sProductType = v_sProductType
            Dim retVal As GetFoCurOrdTrnByFundNTradeDateResponse = CType(Me,IRadarDerivativeService).GetFoCurOrdTrnByFundNTradeDate(inValue)
            Return retVal.GetFoCurOrdTrnByFundNTradeDateResult
        End Function
        
        ''' <summary>
        ''' Message-level form of the variant that ends in ForOrder.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoCurOrdTrnByFundNTradeDateForOrder(ByVal request As GetFoCurOrdTrnByFundNTradeDateForOrderRequest) As GetFoCurOrdTrnByFundNTradeDateForOrderResponse Implements IRadarDerivativeService.GetFoCurOrdTrnByFundNTradeDateForOrder
            Return MyBase.Channel.GetFoCurOrdTrnByFundNTradeDateForOrder(request)
        End Function
        
        ''' <summary>
        ''' Its arguments and fields match GetFoCurOrdTrnByFundNTradeDate one for one. Any
        ''' difference in the rows returned comes from the service.
        ''' </summary>
        Public Function GetFoCurOrdTrnByFundNTradeDateForOrder(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String, ByVal v_sStatus As String, ByVal v_sProductType As String) As DsProDevFo.FoCurOrderTrnDataTable
            Dim inValue As GetFoCurOrdTrnByFundNTradeDateForOrderRequest = New GetFoCurOrdTrnByFundNTradeDateForOrderRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStatus = v_sStatus
            inValue.v_sProductType = v_sProductType
            Dim retVal As GetFoCurOrdTrnByFundNTradeDateForOrderResponse = CType(Me,IRadarDerivativeService).GetFoCurOrdTrnByFundNTradeDateForOrder(inValue)
            Return retVal.GetFoCurOrdTrnByFundNTradeDateForOrderResult
        End Function
        
        ''' <summary>
        ''' Message-level query by fund and product type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoCurOrdTrnByFundUploadedFT(ByVal request As GetFoCurOrdTrnByFundUploadedFTRequest) As GetFoCurOrdTrnByFundUploadedFTResponse Implements IRadarDerivativeService.GetFoCurOrdTrnByFundUploadedFT
            Return MyBase.Channel.GetFoCurOrdTrnByFundUploadedFT(request)
        End Function
        
        ''' <summary>
        ''' Sends no date and no status, only fund code and product type.
        ''' </summary>
        Public Function GetFoCurOrdTrnByFundUploadedFT(ByVal v_sFundCode As String, ByVal v_sProductType As String) As DsProDevFo.FoCurOrderTrnDataTable
            Dim inValue As GetFoCurOrdTrnByFundUploadedFTRequest = New GetFoCurOrdTrnByFundUploadedFTRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sProductType = v_sProductType
            Dim retVal As GetFoCurOrdTrnByFundUploadedFTResponse = CType(Me,IRadarDerivativeService).GetFoCurOrdTrnByFundUploadedFT(inValue)
            Return retVal.GetFoCurOrdTrnByFundUploadedFTResult
        End Function
        
        ''' <summary>
        ''' Message-level group lookup, reached only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IRadarDerivativeService_GetCurGrpID(ByVal request As GetCurGrpIDRequest) As GetCurGrpIDResponse Implements IRadarDerivativeService.GetCurGrpID
            Return MyBase.Channel.GetCurGrpID(request)
        End Function
        
        ''' <summary>
        ''' Despite its name, this returns currency order rows (FoCurOrderTrnDataTable) for the
        ''' given group ID, not a single ID.
        ''' </summary>
        Public Function GetCurGrpID(ByVal v_sCurGrpID As String) As DsProDevFo.FoCurOrderTrnDataTable
            Dim inValue As GetCurGrpIDRequest = New GetCurGrpIDRequest()
            inValue.v_sCurGrpID = v_sCurGrpID
            Dim retVal As GetCurGrpIDResponse = CType(Me,IRadarDerivativeService).GetCurGrpID(inValue)
            Return retVal.GetCurGrpIDResult
        End Function
        
        ''' <summary>
        ''' Message-level lookup by single ID, reached only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IRadarDerivativeService_GetFoCurOrdTrnByCurOrdID(ByVal request As GetFoCurOrdTrnByCurOrdIDRequest) As GetFoCurOrdTrnByCurOrdIDResponse Implements IRadarDerivativeService.GetFoCurOrdTrnByCurOrdID
            Return MyBase.Channel.GetFoCurOrdTrnByCurOrdID(request)
        End Function
        
        ''' <summary>
        ''' The key is sent in the request field v_ID. The service's table comes back even when no
        ''' row matches.
        ''' </summary>
        Public Function GetFoCurOrdTrnByCurOrdID(ByVal v_ID As String) As DsProDevFo.FoCurOrderTrnDataTable
            Dim inValue As GetFoCurOrdTrnByCurOrdIDRequest = New GetFoCurOrdTrnByCurOrdIDRequest()
            inValue.v_ID = v_ID
            Dim retVal As GetFoCurOrdTrnByCurOrdIDResponse = CType(Me,IRadarDerivativeService).GetFoCurOrdTrnByCurOrdID(inValue)
            Return retVal.GetFoCurOrdTrnByCurOrdIDResult
        End Function
        
        ''' <summary>
        ''' Message-level fund analytics call. This and the calls that follow return tables from
        ''' dsProRskPa.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFundAnalyticsData(ByVal request As GetFundAnalyticsDataRequest) As GetFundAnalyticsDataResponse Implements IRadarDerivativeService.GetFundAnalyticsData
            Return MyBase.Channel.GetFundAnalyticsData(request)
        End Function
        
        ''' <summary>
        ''' The start date, end date and v_sSimMethod are passed through unchecked. An end date
        ''' before the start date reaches the service as it is.
        ''' </summary>
        Public Function GetFundAnalyticsData(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sSimMethod As String) As dsProRskPa.spFundAnalyticsDataTable
            Dim inValue As GetFundAnalyticsDataRequest = New GetFundAnalyticsDataRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sSimMethod = v_sSimMethod
            Dim retVal As GetFundAnalyticsDataResponse = CType(Me,IRadarDerivativeService).GetFundAnalyticsData(inValue)
            Return retVal.GetFundAnalyticsDataResult
        End Function
        
        ''' <summary>
        ''' Message-level single-stock analytics call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFundAnalyticsSingleStock(ByVal request As GetFundAnalyticsSingleStockRequest) As GetFundAnalyticsSingleStockResponse Implements IRadarDerivativeService.GetFundAnalyticsSingleStock
            Return MyBase.Channel.GetFundAnalyticsSingleStock(request)
        End Function
        
        ''' <summary>
        ''' Takes the fund and date arguments of GetFundAnalyticsData plus a stock code, but no
        ''' simulation method.
        ''' </summary>
        Public Function GetFundAnalyticsSingleStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As dsProRskPa.spFundAnalyticsSingleStockDataTable
            Dim inValue As GetFundAnalyticsSingleStockRequest = New GetFundAnalyticsSingleStockRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As GetFundAnalyticsSingleStockResponse = CType(Me,IRadarDerivativeService).GetFundAnalyticsSingleStock(inValue)
            Return retVal.GetFundAnalyticsSingleStockResult
        End Function
        
        ''' <summary>
        ''' Message-level stock return lookup, reached only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IRadarDerivativeService_GetSimDailyStockRtn(ByVal request As GetSimDailyStockRtnRequest) As GetSimDailyStockRtnResponse Implements IRadarDerivativeService.GetSimDailyStockRtn
            Return MyBase.Channel.GetSimDailyStockRtn(request)
        End Function
        
        ''' <summary>
        ''' Several stock codes travel as one String in v_sStockCodeList. This client neither splits
        ''' nor joins codes, so the caller must build the string in the form the service expects.
        ''' </summary>
        Public Function GetSimDailyStockRtn(ByVal v_sStockCodeList As String) As dsProRskPa.pGetSimDailyStockRtnDataTable
            Dim inValue As GetSimDailyStockRtnRequest = New GetSimDailyStockRtnRequest()
            inValue.v_sStockCodeList = v_sStockCodeList
            Dim retVal As GetSimDailyStockRtnResponse = CType(Me,IRadarDerivativeService).GetSimDailyStockRtn(inValue)
            Return retVal.GetSimDailyStockRtnResult
        End Function
        
        ''' <summary>
        ''' Message-level fund return lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFundTWRR(ByVal request As GetFundTWRRRequest) As GetFundTWRRResponse Implements IRadarDerivativeService.GetFundTWRR
            Return MyBase.Channel.GetFundTWRR(request)
        End Function
        
        ''' <summary>
        ''' Needs only a fund code and a single value date.
        ''' </summary>
        Public Function GetFundTWRR(ByVal v_sFundCode As String, ByVal v_dtValueDate As Date) As dsProRskPa.sp_GetFundTWRRDataTable
            Dim inValue As GetFundTWRRRequest = New GetFundTWRRRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtValueDate = v_dtValueDate
            Dim retVal As GetFundTWRRResponse = CType(Me,IRadarDerivativeService).GetFundTWRR(inValue)
            Return retVal.GetFundTWRRResult
        End Function
        
        ''' <summary>
        ''' Message-level mining run.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RunDeepMining(ByVal request As RunDeepMiningRequest) As RunDeepMiningResponse Implements IRadarDerivativeService.RunDeepMining
            Return MyBase.Channel.RunDeepMining(request)
        End Function
        
        ''' <summary>
        ''' v_dTargetPerc and v_iTop are sent without a range check. A zero or negative v_iTop
        ''' reaches the service as it is.
        ''' </summary>
        Public Function RunDeepMining(ByVal v_sFundCode As String, ByVal v_dtValueDate As Date, ByVal v_sProductType As String, ByVal v_dTargetPerc As Double, ByVal v_iTop As Integer) As dsProRskPa.spFADeepMiningDataTable
            Dim inValue As RunDeepMiningRequest = New RunDeepMiningRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sProductType = v_sProductType
            inValue.v_dTargetPerc = v_dTargetPerc
            inValue.v_iTop = v_iTop
            Dim retVal As RunDeepMiningResponse = CType(Me,IRadarDerivativeService).RunDeepMining(inValue)
            Return retVal.RunDeepMiningResult
        End Function
        
        ''' <summary>
        ''' Message-level bond analytics call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBondAnalyticsData(ByVal request As GetBondAnalyticsDataRequest) As GetBondAnalyticsDataResponse Implements IRadarDerivativeService.GetBondAnalyticsData
            Return MyBase.Channel.GetBondAnalyticsData(request)
        End Function
        
        ''' <summary>
        ''' Has the same shape as GetFundAnalyticsData, but its fourth argument is a benchmark code,
        ''' not a simulation method.
        ''' </summary>
        Public Function GetBondAnalyticsData(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sBenchmarkCode As String) As dsProRskPa.spBondAnalyticsDataTable
            Dim inValue As GetBondAnalyticsDataRequest = New GetBondAnalyticsDataRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sBenchmarkCode = v_sBenchmarkCode
            Dim retVal As GetBondAnalyticsDataResponse = CType(Me,IRadarDerivativeService).GetBondAnalyticsData(inValue)
            Return retVal.GetBondAnalyticsDataResult
        End Function
        
        ''' <summary>
        ''' Message-level single-bond analytics call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBondAnalyticsSingleBond(ByVal request As GetBondAnalyticsSingleBondRequest) As GetBondAnalyticsSingleBondResponse Implements IRadarDerivativeService.GetBondAnalyticsSingleBond
            Return MyBase.Channel.GetBondAnalyticsSingleBond(request)
        End Function
        
        ''' <summary>
        ''' Of the eight arguments, the last three are Doubles (v_dUFV, v_dBndPrice, v_dYTM) that
        ''' sit next to each other, so the order they are given in matters and is not checked.
        ''' </summary>
        Public Function GetBondAnalyticsSingleBond(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sBenchmarkCode As String, ByVal v_dUFV As Double, ByVal v_dBndPrice As Double, ByVal v_dYTM As Double) As dsProRskPa.spBondAnalyticsSingleBondDataTable
            Dim inValue As GetBondAnalyticsSingleBondRequest = New GetBondAnalyticsSingleBondRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sBenchmarkCode = v_sBenchmarkCode
            inValue.v_dUFV = v_dUFV
            inValue.v_dBndPrice = v_dBndPrice
            inValue.v_dYTM = v_dYTM
            Dim retVal As GetBondAnalyticsSingleBondResponse = CType(Me,IRadarDerivativeService).GetBondAnalyticsSingleBond(inValue)
            Return retVal.GetBondAnalyticsSingleBondResult
        End Function
        
        ''' <summary>
        ''' Message-level analytic data lookup. The name GetaAnalytic is used as it stands
        ''' throughout, in the member, the request and the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaAnalyticDataByAnalyticIDNType(ByVal request As GetaAnalyticDataByAnalyticIDNTypeRequest) As GetaAnalyticDataByAnalyticIDNTypeResponse Implements IRadarDerivativeService.GetaAnalyticDataByAnalyticIDNType
            Return MyBase.Channel.GetaAnalyticDataByAnalyticIDNType(request)
        End Function
        
        ''' <summary>
        ''' The second parameter, v_AnalyticType, has no type letter in its name, unlike the others,
        ''' and the request field matches that exact name.
        ''' </summary>
        Public Function GetaAnalyticDataByAnalyticIDNType(ByVal v_sAnalyticsID As String, ByVal v_AnalyticType As String) As dsProRskPa.aaDORDAVIOAnalyticDataCalsavoDataTable
            Dim inValue As GetaAnalyticDataByAnalyticIDNTypeRequest = New GetaAnalyticDataByAnalyticIDNTypeRequest()
            inValue.v_sAnalyticsID = v_sAnalyticsID
            inValue.v_AnalyticType = v_AnalyticType
            Dim retVal As GetaAnalyticDataByAnalyticIDNTypeResponse = CType(Me,IRadarDerivativeService).GetaAnalyticDataByAnalyticIDNType(inValue)
            Return retVal.GetaAnalyticDataByAnalyticIDNTypeResult
        End Function
        
        ''' <summary>
        ''' Message-level yield curve query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetYieldCurveByDate(ByVal request As GetYieldCurveByDateRequest) As GetYieldCurveByDateResponse Implements IRadarDerivativeService.GetYieldCurveByDate
            Return MyBase.Channel.GetYieldCurveByDate(request)
        End Function
        
        ''' <summary>
        ''' Takes the same three values as GetSelectedYCurve but returns
        ''' pGetYieldCurveByDateDataTable.
        ''' </summary>
        Public Function GetYieldCurveByDate(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sBenchmarkCode As String) As dsProRskPa.pGetYieldCurveByDateDataTable
            Dim inValue As GetYieldCurveByDateRequest = New GetYieldCurveByDateRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sBenchmarkCode = v_sBenchmarkCode
            Dim retVal As GetYieldCurveByDateResponse = CType(Me,IRadarDerivativeService).GetYieldCurveByDate(inValue)
            Return retVal.GetYieldCurveByDateResult
        End Function
        
        ''' <summary>
        ''' Message-level bond mining run.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RunBADeepMining(ByVal request As RunBADeepMiningRequest) As RunBADeepMiningResponse Implements IRadarDerivativeService.RunBADeepMining
            Return MyBase.Channel.RunBADeepMining(request)
        End Function
        
        ''' <summary>
        ''' v_dDuration and v_dDurTolerance are adjacent Doubles. Swapping them compiles and would
        ''' send the tolerance as the duration.
        ''' </summary>
        Public Function RunBADeepMining(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtValueDate As Date, ByVal v_dDuration As Double, ByVal v_dDurTolerance As Double, ByVal v_iTop As Integer) As dsProRskPa.spBADeepMiningDataTable
            Dim inValue As RunBADeepMiningRequest = New RunBADeepMiningRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_dDuration = v_dDuration
            inValue.v_dDurTolerance = v_dDurTolerance
            inValue.v_iTop = v_iTop
            Dim retVal As RunBADeepMiningResponse = CType(Me,IRadarDerivativeService).RunBADeepMining(inValue)
            Return retVal.RunBADeepMiningResult
        End Function
        
        ''' <summary>
        ''' Message-level fund view query by group and history date.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDEVMstFundView(ByVal request As GetDEVMstFundViewRequest) As GetDEVMstFundViewResponse Implements IRadarDerivativeService.GetDEVMstFundView
            Return MyBase.Channel.GetDEVMstFundView(request)
        End Function
        
        ''' <summary>
        ''' Its keys are a fund group code and a history date, not a fund code.
        ''' </summary>
        Public Function GetDEVMstFundView(ByVal v_strFundGrpCode As String, ByVal v_dtHistoryDate As Date) As DsProDevFo.sp_GetDevMstFundViewDataTable
            Dim inValue As GetDEVMstFundViewRequest = New GetDEVMstFundViewRequest()
            inValue.v_strFundGrpCode = v_strFundGrpCode
            inValue.v_dtHistoryDate = v_dtHistoryDate
            Dim retVal As GetDEVMstFundViewResponse = CType(Me,IRadarDerivativeService).GetDEVMstFundView(inValue)
            Return retVal.GetDEVMstFundViewResult
        End Function
        
        ''' <summary>
        ''' Message-level fund view query by group, reached only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IRadarDerivativeService_GetFoDEVMstFundView(ByVal request As GetFoDEVMstFundViewRequest) As GetFoDEVMstFundViewResponse Implements IRadarDerivativeService.GetFoDEVMstFundView
            Return MyBase.Channel.GetFoDEVMstFundView(request)
        End Function
        
        ''' <summary>
        ''' Takes the group code alone, and its result table type differs from GetDEVMstFundView's.
        ''' </summary>
        Public Function GetFoDEVMstFundView(ByVal v_strFundGrpCode As String) As DsProDevFo.FoDevMstFundViewDataTable
            Dim inValue As GetFoDEVMstFundViewRequest = New GetFoDEVMstFundViewRequest()
            inValue.v_strFundGrpCode = v_strFundGrpCode
            Dim retVal As GetFoDEVMstFundViewResponse = CType(Me,IRadarDerivativeService).GetFoDEVMstFundView(inValue)
            Return retVal.GetFoDEVMstFundViewResult
        End Function
        
        ''' <summary>
        ''' Message-level maturity list query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCurFWDMaturityList(ByVal request As GetCurFWDMaturityListRequest) As GetCurFWDMaturityListResponse Implements IRadarDerivativeService.GetCurFWDMaturityList
            Return MyBase.Channel.GetCurFWDMaturityList(request)
        End Function
        
        ''' <summary>
        ''' v_iCycle is an Integer passed through unchanged. Its allowed values are not checked
        ''' here.
        ''' </summary>
        Public Function GetCurFWDMaturityList(ByVal v_iCycle As Integer, ByVal v_sFundCode As String) As DsProDevFo.pGetCurFWDMaturityListDataTable
            Dim inValue As GetCurFWDMaturityListRequest = New GetCurFWDMaturityListRequest()
            inValue.v_iCycle = v_iCycle
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As GetCurFWDMaturityListResponse = CType(Me,IRadarDerivativeService).GetCurFWDMaturityList(inValue)
            Return retVal.GetCurFWDMaturityListResult
        End Function
        
        ''' <summary>
        ''' Message-level maturity amount update, reached only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IRadarDerivativeService_UpdFWDMaturityAmt(ByVal request As UpdFWDMaturityAmtRequest) As UpdFWDMaturityAmtResponse Implements IRadarDerivativeService.UpdFWDMaturityAmt
            Return MyBase.Channel.UpdFWDMaturityAmt(request)
        End Function
        
        ''' <summary>
        ''' Unlike the typed Update Subs, this one takes an untyped DataTable and returns the
        ''' service's Boolean.
        ''' </summary>
        Public Function UpdFWDMaturityAmt(ByVal v_DT As System.Data.DataTable) As Boolean
            Dim inValue As UpdFWDMaturityAmtRequest = New UpdFWDMaturityAmtRequest()
            inValue.v_DT = v_DT
            Dim retVal As UpdFWDMaturityAmtResponse = CType(Me,IRadarDerivativeService).UpdFWDMaturityAmt(inValue)
            Return retVal.UpdFWDMaturityAmtResult
        End Function
        
        ''' <summary>
        ''' Message-level valuation code listing.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFWDTrnListValCode(ByVal request As GetFWDTrnListValCodeRequest) As GetFWDTrnListValCodeResponse Implements IRadarDerivativeService.GetFWDTrnListValCode
            Return MyBase.Channel.GetFWDTrnListValCode(request)
        End Function
        
        ''' <summary>
        ''' The result comes from the DsProDevBo dataset, the only call here that uses it.
        ''' </summary>
        Public Function GetFWDTrnListValCode(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date) As DsProDevBo.pGetFWDTrnValCodeDataTable
            Dim inValue As GetFWDTrnListValCodeRequest = New GetFWDTrnListValCodeRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As GetFWDTrnListValCodeResponse = CType(Me,IRadarDerivativeService).GetFWDTrnListValCode(inValue)
            Return retVal.GetFWDTrnListValCodeResult
        End Function
        
        ''' <summary>
        ''' Message-level valuation code update. Its response carries r_sMsg back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateFWDValCode(ByVal request As UpdateFWDValCodeRequest) As UpdateFWDValCodeResponse Implements IRadarDerivativeService.UpdateFWDValCode
            Return MyBase.Channel.UpdateFWDValCode(request)
        End Function
        
        ''' <summary>
        ''' r_sMsg is ByRef: the caller's value is sent and then replaced by the service's message,
        ''' so check it after the call as well as the Boolean.
        ''' </summary>
        Public Function UpdateFWDValCode(ByVal v_DT As System.Data.DataTable, ByRef r_sMsg As String) As Boolean
            Dim inValue As UpdateFWDValCodeRequest = New UpdateFWDValCodeRequest()
            inValue.v_DT = v_DT
            ' The current message goes out as input, so a caller reusing one variable across calls
            ' sends the previous message with the next one.
            inValue.r_sMsg = r_sMsg
            Dim retVal As UpdateFWDValCodeResponse = CType(Me,IRadarDerivativeService).UpdateFWDValCode(inValue)
            ' Overwrites the caller's variable with whatever the response holds, including
            ' Nothing.
            r_sMsg = retVal.r_sMsg
            Return retVal.UpdateFWDValCodeResult
        End Function
        
        ''' <summary>
        ''' Message-level yield curve selection.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSelectedYCurve(ByVal request As GetSelectedYCurveRequest) As GetSelectedYCurveResponse Implements IRadarDerivativeService.GetSelectedYCurve
            Return MyBase.Channel.GetSelectedYCurve(request)
        End Function
        
        ''' <summary>
        ''' This returns aaDORDAVIOYieldCurveHstDataTable. GetYieldCurveByDate takes the same three
        ''' inputs but returns pGetYieldCurveByDateDataTable, and only this method's table fits
        ''' UpdateaaDORDAVIOYieldCurveHst.
        ''' </summary>
        Public Function GetSelectedYCurve(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_qBenchmarkCode As String) As dsProRskPa.aaDORDAVIOYieldCurveHstDataTable
            ' The three arguments go into request fields named v_dtStart, v_dtEnd and
            ' v_qBenchmarkCode, which are not the field names GetYieldCurveByDate uses.
            Dim inValue As GetSelectedYCurveRequest = New GetSelectedYCurveRequest()
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            inValue.v_qBenchmarkCode = v_qBenchmarkCode
            Dim retVal As GetSelectedYCurveResponse = CType(Me,IRadarDerivativeService).GetSelectedYCurve(inValue)
            Return retVal.GetSelectedYCurveResult
        End Function
        
        ''' <summary>
        ''' Message-level yield curve history update, reached only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IRadarDerivativeService_UpdateaaDORDAVIOYieldCurveHst(ByVal request As UpdateaaDORDAVIOYieldCurveHstRequest) As UpdateaaDORDAVIOYieldCurveHstResponse Implements IRadarDerivativeService.UpdateaaDORDAVIOYieldCurveHst
            Return MyBase.Channel.UpdateaaDORDAVIOYieldCurveHst(request)
        End Function
        
        ''' <summary>
        ''' A Sub taking the typed history table. Errors arrive only as exceptions.
        ''' </summary>
        Public Sub UpdateaaDORDAVIOYieldCurveHst(ByVal v_DT As dsProRskPa.aaDORDAVIOYieldCurveHstDataTable)
            Dim inValue As UpdateaaDORDAVIOYieldCurveHstRequest = New UpdateaaDORDAVIOYieldCurveHstRequest()
            inValue.v_DT = v_DT
            CType(Me,IRadarDerivativeService).UpdateaaDORDAVIOYieldCurveHst(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level curve point delete.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteYCurve(ByVal request As DeleteYCurveRequest) As DeleteYCurveResponse Implements IRadarDerivativeService.DeleteYCurve
            Return MyBase.Channel.DeleteYCurve(request)
        End Function
        
        ''' <summary>
        ''' v_dtTenor is a Double despite its prefix, and it is sent as the tenor of the single
        ''' point to delete along with the date and benchmark code. There is no return value.
        ''' </summary>
        Public Sub DeleteYCurve(ByVal v_dtValdate As Date, ByVal v_qBenchmarkCode As String, ByVal v_dtTenor As Double)
            Dim inValue As DeleteYCurveRequest = New DeleteYCurveRequest()
            inValue.v_dtValdate = v_dtValdate
            inValue.v_qBenchmarkCode = v_qBenchmarkCode
            inValue.v_dtTenor = v_dtTenor
            CType(Me,IRadarDerivativeService).DeleteYCurve(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level event generation. The request carries a table, 26 scalar values and the
        ''' message field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GENEvent(ByVal request As GENEventRequest) As GENEventResponse Implements IRadarDerivativeService.GENEvent
            Return MyBase.Channel.GENEvent(request)
        End Function
        
        ''' <summary>
        ''' Takes 27 inputs and one ByRef message. Being a Sub, it reports its outcome only through
        ''' r_sMessage or an exception. Several Dates and Integers sit next to each other (v_iBasis,
        ''' v_iFreq, v_iPmtMethod), so argument order is not checked.
        ''' </summary>
        Public Sub GENEvent(ByVal v_DT As System.Data.DataTable, ByVal v_sParcelID As String, ByVal v_sTrnCode As String, ByVal v_sStockCode As String, ByVal v_sDerType As String, ByVal v_dtTradeDate As Date, ByVal v_dtAccDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtPurchaseDate As Date, ByVal v_sRiskCPCode As String, ByVal v_sTradeCPCode As String, ByVal v_sSettCur As String, ByVal v_sAssetAccType As String, ByVal v_sParcelAve As String, ByVal v_sValMethod As String, ByVal v_sInvType As String, ByVal v_dPrice As Double, ByVal v_dYield As Double, ByVal v_iBasis As Integer, ByVal v_dIntRate As Double, ByVal v_iFreq As Integer, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dt1stPmtDate As Date, ByVal v_iPmtMethod As Integer, ByVal v_sRemarks As String, ByRef r_sMessage As String)
            Dim inValue As GENEventRequest = New GENEventRequest()
            inValue.v_DT = v_DT
            inValue.v_sParcelID = v_sParcelID
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sDerType = v_sDerType
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_dtPurchaseDate = v_dtPurchaseDate
            inValue.v_sRiskCPCode = v_sRiskCPCode
            inValue.v_sTradeCPCode = v_sTradeCPCode
            inValue.v_sSettCur = v_sSettCur
            inValue.v_sAssetAccType = v_sAssetAccType
            inValue.v_sParcelAve = v_sParcelAve
            inValue.v_sValMethod = v_sValMethod
            inValue.v_sInvType = v_sInvType
            inValue.v_dPrice = v_dPrice
            inValue.v_dYield = v_dYield
            inValue.v_iBasis = v_iBasis
            inValue.v_dIntRate = v_dIntRate
            inValue.v_iFreq = v_iFreq
            inValue.v_dtLCD = v_dtLCD
            inValue.v_dtNCD = v_dtNCD
            inValue.v_dt1stPmtDate = v_dt1stPmtDate
            inValue.v_iPmtMethod = v_iPmtMethod
            inValue.v_sRemarks = v_sRemarks
            ' The caller's current message is sent as input before the call.
            inValue.r_sMessage = r_sMessage
            Dim retVal As GENEventResponse = CType(Me,IRadarDerivativeService).GENEvent(inValue)
            ' The service's message replaces the caller's, even when the call otherwise succeeds.
            r_sMessage = retVal.r_sMessage
        End Sub
        
        ''' <summary>
        ''' Message-level holding lookup by fund and stock.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function LoadGENHoldingbyFundNStock(ByVal request As LoadGENHoldingbyFundNStockRequest) As LoadGENHoldingbyFundNStockResponse Implements IRadarDerivativeService.LoadGENHoldingbyFundNStock
            Return MyBase.Channel.LoadGENHoldingbyFundNStock(request)
        End Function
        
        ''' <summary>
        ''' Returns a DsProGenBo holding table keyed by fund code and stock code.
        ''' </summary>
        Public Function LoadGENHoldingbyFundNStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As DsProGenBo.pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable
            Dim inValue As LoadGENHoldingbyFundNStockRequest = New LoadGENHoldingbyFundNStockRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As LoadGENHoldingbyFundNStockResponse = CType(Me,IRadarDerivativeService).LoadGENHoldingbyFundNStock(inValue)
            Return retVal.LoadGENHoldingbyFundNStockResult
        End Function
        
        ''' <summary>
        ''' Message-level limit assignment. Its response carries the table back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AssignGENLimit(ByVal request As AssignGENLimitRequest) As AssignGENLimitResponse Implements IRadarDerivativeService.AssignGENLimit
            Return MyBase.Channel.AssignGENLimit(request)
        End Function
        
        ''' <summary>
        ''' r_DT is ByRef: the table goes out in the request, and the caller's variable is then
        ''' reassigned to the table in the response. The caller should read the results from that
        ''' variable, not from another reference to the table it passed.
        ''' </summary>
        Public Sub AssignGENLimit(ByRef r_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String, ByVal v_iRange As Integer, ByVal v_dtAccDate As Date, ByVal v_sAction As String)
            Dim inValue As AssignGENLimitRequest = New AssignGENLimitRequest()
            inValue.r_DT = r_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrn = v_sTrn
            inValue.v_iRange = v_iRange
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sAction = v_sAction
            Dim retVal As AssignGENLimitResponse = CType(Me,IRadarDerivativeService).AssignGENLimit(inValue)
            ' This reassignment is the only way the results of this Sub reach the caller.
            r_DT = retVal.r_DT
        End Sub
        
        ''' <summary>
        ''' Message-level reversal with a single date.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ReverseGENEvent(ByVal request As ReverseGENEventRequest) As ReverseGENEventResponse Implements IRadarDerivativeService.ReverseGENEvent
            Return MyBase.Channel.ReverseGENEvent(request)
        End Function
        
        ''' <summary>
        ''' Unlike ReverseLNKEvent it takes one reversal date and no flag, and it returns the
        ''' service's Boolean.
        ''' </summary>
        Public Function ReverseGENEvent(ByVal v_DT As System.Data.DataTable, ByVal v_dtRevDate As Date) As Boolean
            Dim inValue As ReverseGENEventRequest = New ReverseGENEventRequest()
            inValue.v_DT = v_DT
            inValue.v_dtRevDate = v_dtRevDate
            Dim retVal As ReverseGENEventResponse = CType(Me,IRadarDerivativeService).ReverseGENEvent(inValue)
            Return retVal.ReverseGENEventResult
        End Function
        
        ''' <summary>
        ''' Message-level listing call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetGENTrnListing(ByVal request As GetGENTrnListingRequest) As GetGENTrnListingResponse Implements IRadarDerivativeService.GetGENTrnListing
            Return MyBase.Channel.GetGENTrnListing(request)
        End Function
        
        ''' <summary>
        ''' Keyed by fund, stock and trade date. It returns the base LorvoVexPositionTrnDataTable
        ''' from DsProGenBo, where GetLNKTrnListing returns a different table type from the same
        ''' dataset.
        ''' </summary>
        Public Function GetGENTrnListing(ByVal v_sFundCode As String, ByVal v_sStockcode As String, ByVal v_dtTradeDate As Date) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As GetGENTrnListingRequest = New GetGENTrnListingRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockcode = v_sStockcode
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As GetGENTrnListingResponse = CType(Me,IRadarDerivativeService).GetGENTrnListing(inValue)
            Return retVal.GetGENTrnListingResult
        End Function
    End Class
End Namespace
