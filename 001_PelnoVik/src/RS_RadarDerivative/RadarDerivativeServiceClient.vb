Namespace RS_RadarDerivative
    
    ''' <summary>
    ''' Each instance owns one channel to the service, created and opened on the first call through
    ''' MyBase.Channel. Once that channel is Faulted, every later call on the same instance throws,
    ''' so the instance must be aborted and replaced. Close, or the Dispose run at the end of a
    ''' Using block, throws on a faulted client and can hide the exception that faulted it; call
    ''' Abort instead of Close on the error path.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class RadarDerivativeServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarDerivative.IRadarDerivativeService)
        Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService
        
        ''' <summary>
        ''' Takes the one endpoint for IRadarDerivativeService from the application configuration.
        ''' It throws InvalidOperationException if the configuration has no such endpoint, or more
        ''' than one, because it cannot choose.
        ''' </summary>
        Public Sub New()
            ' The configuration lookup runs inside this base constructor, so a missing or
            ' duplicated endpoint throws while the client is being created, before any operation
            ' is called. A Try block that wraps only the operation calls does not catch that
            ' error; the construction itself has to be inside it.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the endpoint element by its name attribute. Binding, address and behaviours all
        ''' come from that element, so the name must match the configuration exactly.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' If no endpoint element carries this name, the base constructor throws and no
            ' instance exists, so there is nothing to Abort or Close afterwards. The same holds
            ' when Nothing is passed as the name.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The binding and behaviours still come from the named configuration element; only the
        ''' address is replaced. The string must be a valid absolute URI, and its scheme must suit
        ''' the configured binding.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The base class turns the string into an EndpointAddress here, so a malformed URI
            ' throws at construction. A well-formed address that points at the wrong or an
            ' unreachable host is not noticed until the first operation opens the channel.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the EndpointAddress can also carry an identity or
        ''' headers that a plain string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Only the address part of the named endpoint is replaced. EndpointAddress cannot be
            ' changed once built, so any headers or identity have to be on it before it is passed
            ' in; the headers then go with each message on the channel this instance opens.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Ignores the configuration file entirely. Any endpoint behaviour the configuration would
        ''' have added has to be attached to Endpoint before the first call.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Timeouts, message size limits and security settings all come from the Binding object
            ' passed here, because nothing is read from configuration. Changes to the binding or
            ' to Endpoint that should take effect must be made before the first operation, since
            ' that call builds the channel from them.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Advanced hides the request/response forms from IntelliSense under default editor
        ''' settings, so callers normally see only the flat overload below. Both forms still compile
        ''' and reach the same operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLNKFoList(ByVal request As PelnoVik.RS_RadarDerivative.GetLNKFoListRequest) As PelnoVik.RS_RadarDerivative.GetLNKFoListResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetLNKFoList
            ' The first access to MyBase.Channel creates the channel factory and opens the
            ' channel. Endpoint behaviours and ClientCredentials must be set before the first call
            ' of any operation on this instance, because after the factory opens they are
            ' read-only. A CommunicationException or TimeoutException thrown from here can leave
            ' the channel Faulted for all later calls.
            Return MyBase.Channel.GetLNKFoList(request)
        End Function
        
        ''' <summary>
        ''' Wraps the trade date and fund code in a new GetLNKFoListRequest, sends it through the
        ''' interface member above, and returns only the table the response carries. A fresh request
        ''' object is built on every call, so no value from an earlier call is reused, and the
        ''' method keeps no state of its own between calls.
        ''' </summary>
        Public Function GetLNKFoList(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String) As DsProDevFo.FoLnkPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetLNKFoListRequest = New PelnoVik.RS_RadarDerivative.GetLNKFoListRequest()
            ' v_dtTradeDate is a Date, a value type, so the field always gets some date; a caller
            ' who passes Nothing sends Date.MinValue rather than leaving the field empty.
            inValue.v_dtTradeDate = v_dtTradeDate
            ' The fund code is copied as given. Nothing is not turned into an empty string, and no
            ' trimming or case change happens, so any matching rule belongs to the service.
            inValue.v_sFundCode = v_sFundCode
            ' The call goes through the interface, not by name. The request-form method that
            ' implements IRadarDerivativeService.GetLNKFoList is the only one that touches the
            ' channel, so this line always ends up there. Calling Me.GetLNKFoList with a request
            ' would also work here only because the names match; the cast keeps the pattern the
            ' same for the operations whose implementing method has a different name.
            Dim retVal As PelnoVik.RS_RadarDerivative.GetLNKFoListResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetLNKFoList(inValue)
            ' Only the result field is handed back, and the response wrapper is dropped. Whatever
            ' that field holds, an empty table, a filled one or Nothing, reaches the caller
            ' without substitution, so a caller that reads rows directly must handle Nothing
            ' itself.
            Return retVal.GetLNKFoListResult
        End Function
        
        ''' <summary>
        ''' Request form of SaveLNKFoTrn. A caller can fill a SaveLNKFoTrnRequest field by field, by
        ''' name, and pass it here, which avoids the positional order of the flat overload. Both
        ''' forms can share one name because an argument list of one can never be confused with one
        ''' of forty-four.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveLNKFoTrn(ByVal request As PelnoVik.RS_RadarDerivative.SaveLNKFoTrnRequest) As PelnoVik.RS_RadarDerivative.SaveLNKFoTrnResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.SaveLNKFoTrn
            ' No exception is caught here, so a fault from the service or the transport reaches
            ' the caller of whichever form was used, flat or request.
            Return MyBase.Channel.SaveLNKFoTrn(request)
        End Function
        
        ''' <summary>
        ''' SaveLNKFoTrn has forty-four positional parameters, and many adjacent ones share a type:
        ''' the Double yields, rates and amounts, and the five Date values. Arguments passed in the
        ''' wrong order still compile and are saved as given. Named arguments at the call site keep
        ''' them aligned. Every Date must be supplied, and passing Nothing sends the default Date
        ''' value (Date.MinValue), not an empty date. Nothing for a Double or Integer sends 0, and
        ''' for v_bConvUnderlying it sends False.
        ''' </summary>
        Public Function SaveLNKFoTrn(ByVal v_sTrnID As String, ByVal v_sOrderID As String, ByVal v_sFundCode As String, ByVal v_sBaseCurr As String, ByVal v_sAltCurr As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtExpiryDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtPayDate As Date, ByVal v_iTenor As Integer, ByVal v_dPrincipalAmt As Double, ByVal v_dYield As Double, ByVal v_dWSYield As Double, ByVal v_dSpotRate As Double, ByVal v_dStrikeRate As Double, ByVal v_dSettleAmount As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettleValue As Double, ByVal v_sRepresentativeID As String, ByVal v_sCPCode As String, ByVal v_sRemarks As String, ByVal v_sUploaded As String, ByVal v_dCurrentMktYield As Double, ByVal v_sBankAccNo As String, ByVal v_sInstructionID As String, ByVal v_sTreasuryDealer As String, ByVal v_sCurrencyPair As String, ByVal v_sSettCurr As String, ByVal v_dPriceMultiple As Double, ByVal v_sUnderlyingAsset As String, ByVal v_iExcelBasis As Integer, ByVal v_sValCode As String, ByVal v_sDerType As String, ByVal v_sTrnCode As String, ByVal v_dLNPrice As Double, ByVal v_dUnderlyingUnit As Double, ByVal v_dExchgRate As Double, ByVal v_dMaturityProfit As Double, ByVal v_bConvUnderlying As Boolean, ByVal v_dHandlingRate As Double, ByVal v_dHandlingFee As Double, ByVal v_sMaturityMasterID As String) As Boolean
            ' Each request field below is set once, from the parameter of the same name, in
            ' parameter order. A request field with no assignment here would go out with the
            ' request type's default, so a new field on the operation needs both a new parameter
            ' and a new assignment.
            Dim inValue As PelnoVik.RS_RadarDerivative.SaveLNKFoTrnRequest = New PelnoVik.RS_RadarDerivative.SaveLNKFoTrnRequest()
            inValue.v_sTrnID = v_sTrnID
            inValue.v_sOrderID = v_sOrderID
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sBaseCurr = v_sBaseCurr
            inValue.v_sAltCurr = v_sAltCurr
            inValue.v_sStockCode = v_sStockCode
            ' The five Dates from trade date to pay date follow one another. For example, swapping
            ' the value date and the expiry date in the call compiles, and the saved record then
            ' has each date in the other's field.
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_dtExpiryDate = v_dtExpiryDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_dtPayDate = v_dtPayDate
            ' v_iTenor is an Integer. A Double argument is narrowed only when Option Strict is
            ' Off, and then with rounding to even, so a tenor of 2.5 would be sent as 2.
            inValue.v_iTenor = v_iTenor
            ' Eight Doubles run from v_dPrincipalAmt to v_dWSSettleValue. Passing a yield of 3.5
            ' and a WS yield of 3.2 in each other's slots compiles and saves 3.2 as v_dYield and
            ' 3.5 as v_dWSYield.
            inValue.v_dPrincipalAmt = v_dPrincipalAmt
            inValue.v_dYield = v_dYield
            inValue.v_dWSYield = v_dWSYield
            inValue.v_dSpotRate = v_dSpotRate
            inValue.v_dStrikeRate = v_dStrikeRate
            inValue.v_dSettleAmount = v_dSettleAmount
            inValue.v_dWSProfit = v_dWSProfit
            inValue.v_dWSSettleValue = v_dWSSettleValue
            ' Four Strings follow the amounts. v_sUploaded is a String, not a Boolean, so whatever
            ' text the caller passes, including Nothing, is sent without conversion.
            inValue.v_sRepresentativeID = v_sRepresentativeID
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sRemarks = v_sRemarks
            inValue.v_sUploaded = v_sUploaded
            ' v_dCurrentMktYield sits alone between Strings. A call that is off by one position
            ' around it passes a String where a Double is expected, which Option Strict On rejects
            ' at compile time.
            inValue.v_dCurrentMktYield = v_dCurrentMktYield
            inValue.v_sBankAccNo = v_sBankAccNo
            inValue.v_sInstructionID = v_sInstructionID
            inValue.v_sTreasuryDealer = v_sTreasuryDealer
            inValue.v_sCurrencyPair = v_sCurrencyPair
            inValue.v_sSettCurr = v_sSettCurr
            inValue.v_dPriceMultiple = v_dPriceMultiple
            ' v_iExcelBasis is an Integer sent unchecked between two Strings; any value, including
            ' 0 or a negative number, reaches the service as given.
            inValue.v_sUnderlyingAsset = v_sUnderlyingAsset
            inValue.v_iExcelBasis = v_iExcelBasis
            inValue.v_sValCode = v_sValCode
            inValue.v_sDerType = v_sDerType
            inValue.v_sTrnCode = v_sTrnCode
            ' v_dLNPrice, v_dUnderlyingUnit, v_dExchgRate and v_dMaturityProfit form a second run
            ' of four Doubles, with the same risk of silent swaps as the first run.
            inValue.v_dLNPrice = v_dLNPrice
            inValue.v_dUnderlyingUnit = v_dUnderlyingUnit
            inValue.v_dExchgRate = v_dExchgRate
            inValue.v_dMaturityProfit = v_dMaturityProfit
            ' v_bConvUnderlying is the only Boolean. Under Option Strict Off a numeric argument
            ' here converts, and 0 is sent as False while any other number is sent as True.
            inValue.v_bConvUnderlying = v_bConvUnderlying
            inValue.v_dHandlingRate = v_dHandlingRate
            inValue.v_dHandlingFee = v_dHandlingFee
            inValue.v_sMaturityMasterID = v_sMaturityMasterID
            ' A False result and an exception are separate outcomes. Callers have to handle both,
            ' because a service fault or transport failure never comes back as False.
            Dim retVal As PelnoVik.RS_RadarDerivative.SaveLNKFoTrnResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).SaveLNKFoTrn(inValue)
            ' The Boolean is returned as the service set it, with no interpretation on this side.
            Return retVal.SaveLNKFoTrnResult
        End Function
        
        ''' <summary>
        ''' The interface member is implemented under this prefixed name, not as GetLNKFoTrnByTrnID.
        ''' Both forms of this operation take one reference-type argument, so two public
        ''' GetLNKFoTrnByTrnID overloads would make a call with Nothing ambiguous. With this naming,
        ''' the String overload is the only one-argument GetLNKFoTrnByTrnID. The same holds for
        ''' every other operation below whose request form carries the prefix.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IRadarDerivativeService_GetLNKFoTrnByTrnID(ByVal request As PelnoVik.RS_RadarDerivative.GetLNKFoTrnByTrnIDRequest) As PelnoVik.RS_RadarDerivative.GetLNKFoTrnByTrnIDResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetLNKFoTrnByTrnID
            ' Like every request form in this class, it adds no checks and no error handling. The
            ' request reaches the channel exactly as the caller built it, including any field left
            ' at its default.
            Return MyBase.Channel.GetLNKFoTrnByTrnID(request)
        End Function
        
        ''' <summary>
        ''' This can only reach the request form through the interface cast, because no public
        ''' GetLNKFoTrnByTrnID takes the request type.
        ''' </summary>
        Public Overloads Function GetLNKFoTrnByTrnID(ByVal v_sTrnID As String) As DsProDevFo.FoLnkPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetLNKFoTrnByTrnIDRequest = New PelnoVik.RS_RadarDerivative.GetLNKFoTrnByTrnIDRequest()
            inValue.v_sTrnID = v_sTrnID
            Dim retVal As PelnoVik.RS_RadarDerivative.GetLNKFoTrnByTrnIDResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetLNKFoTrnByTrnID(inValue)
            ' The result has the same FoLnkPositionTrnDataTable type as GetLNKFoList,
            ' GetLNKFoTrnByOrderID, GetLNKFoTrn and GetLNKFoTrnByFund, so code that reads one of
            ' these results can read the others. The table can also be passed to UpdateFOLNKTran,
            ' whose parameter has that type.
            Return retVal.GetLNKFoTrnByTrnIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IRadarDerivativeService_UpdateFOLNKTran(ByVal request As PelnoVik.RS_RadarDerivative.UpdateFOLNKTranRequest) As PelnoVik.RS_RadarDerivative.UpdateFOLNKTranResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.UpdateFOLNKTran
            ' The response is returned to callers of this request form, while the flat
            ' UpdateFOLNKTran below discards it, so only this form lets a caller see it.
            Return MyBase.Channel.UpdateFOLNKTran(request)
        End Function
        
        ''' <summary>
        ''' Sub: the response is discarded, so the only sign of failure is an exception. The same
        ''' applies to UpdateFoCurOrdTrn, UpdateaaDORDAVIOYieldCurveHst, DeleteYCurve, GENEvent and
        ''' AssignGENLimit.
        ''' </summary>
        Public Overloads Sub UpdateFOLNKTran(ByVal v_DT As DsProDevFo.FoLnkPositionTrnDataTable)
            Dim inValue As PelnoVik.RS_RadarDerivative.UpdateFOLNKTranRequest = New PelnoVik.RS_RadarDerivative.UpdateFOLNKTranRequest()
            ' Only one request field is set. The whole table goes in one request, so all of its
            ' rows travel in a single round trip.
            inValue.v_DT = v_DT
            ' The response from the interface call is ignored on purpose, since it carries no
            ' result value.
            CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).UpdateFOLNKTran(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IRadarDerivativeService_GetLNKFoTrnByOrderID(ByVal request As PelnoVik.RS_RadarDerivative.GetLNKFoTrnByOrderIDRequest) As PelnoVik.RS_RadarDerivative.GetLNKFoTrnByOrderIDResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetLNKFoTrnByOrderID
            ' Prefixed for the same reason as GetLNKFoTrnByTrnID: the flat form also takes one
            ' String, so two public overloads would clash on a call with Nothing.
            Return MyBase.Channel.GetLNKFoTrnByOrderID(request)
        End Function
        
        ''' <summary>
        ''' Keyed by order ID rather than transaction ID. Both lookups take one String and return
        ''' the same table type, so passing a transaction ID here compiles and simply queries by the
        ''' wrong key.
        ''' </summary>
        Public Overloads Function GetLNKFoTrnByOrderID(ByVal v_sOrderID As String) As DsProDevFo.FoLnkPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetLNKFoTrnByOrderIDRequest = New PelnoVik.RS_RadarDerivative.GetLNKFoTrnByOrderIDRequest()
            inValue.v_sOrderID = v_sOrderID
            Dim retVal As PelnoVik.RS_RadarDerivative.GetLNKFoTrnByOrderIDResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetLNKFoTrnByOrderID(inValue)
            Return retVal.GetLNKFoTrnByOrderIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IRadarDerivativeService_GetLNKStatusDesc(ByVal request As PelnoVik.RS_RadarDerivative.GetLNKStatusDescRequest) As PelnoVik.RS_RadarDerivative.GetLNKStatusDescResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetLNKStatusDesc
            Return MyBase.Channel.GetLNKStatusDesc(request)
        End Function
        
        ''' <summary>
        ''' Returns a String, not a table. Nothing is cached, so every call for the same status
        ''' makes a new round trip to the service.
        ''' </summary>
        Public Overloads Function GetLNKStatusDesc(ByVal v_sStatus As String) As String
            Dim inValue As PelnoVik.RS_RadarDerivative.GetLNKStatusDescRequest = New PelnoVik.RS_RadarDerivative.GetLNKStatusDescRequest()
            inValue.v_sStatus = v_sStatus
            Dim retVal As PelnoVik.RS_RadarDerivative.GetLNKStatusDescResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetLNKStatusDesc(inValue)
            Return retVal.GetLNKStatusDescResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLNKFoTrn(ByVal request As PelnoVik.RS_RadarDerivative.GetLNKFoTrnRequest) As PelnoVik.RS_RadarDerivative.GetLNKFoTrnResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetLNKFoTrn
            ' This request form keeps the plain operation name because the flat overload takes no
            ' arguments, so the two can never be confused at a call site.
            Return MyBase.Channel.GetLNKFoTrn(request)
        End Function
        
        ''' <summary>
        ''' GetLNKFoTrn sends a request that has no fields. The rows returned depend only on the
        ''' service, not on anything this caller passes.
        ''' </summary>
        Public Function GetLNKFoTrn() As DsProDevFo.FoLnkPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetLNKFoTrnRequest = New PelnoVik.RS_RadarDerivative.GetLNKFoTrnRequest()
            Dim retVal As PelnoVik.RS_RadarDerivative.GetLNKFoTrnResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetLNKFoTrn(inValue)
            ' The unfiltered call ends in the same FoLnkPositionTrnDataTable as the filtered
            ' lookups, so any narrowing of the rows is left to the caller.
            Return retVal.GetLNKFoTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IRadarDerivativeService_GetLNKFoTrnByFund(ByVal request As PelnoVik.RS_RadarDerivative.GetLNKFoTrnByFundRequest) As PelnoVik.RS_RadarDerivative.GetLNKFoTrnByFundResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetLNKFoTrnByFund
            Return MyBase.Channel.GetLNKFoTrnByFund(request)
        End Function
        
        ''' <summary>
        ''' Looks up by fund code only. GetLNKFoList takes the same fund code plus a trade date and
        ''' calls a separate operation.
        ''' </summary>
        Public Overloads Function GetLNKFoTrnByFund(ByVal v_sFundCode As String) As DsProDevFo.FoLnkPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetLNKFoTrnByFundRequest = New PelnoVik.RS_RadarDerivative.GetLNKFoTrnByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_RadarDerivative.GetLNKFoTrnByFundResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetLNKFoTrnByFund(inValue)
            Return retVal.GetLNKFoTrnByFundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLNKTrnListing(ByVal request As PelnoVik.RS_RadarDerivative.GetLNKTrnListingRequest) As PelnoVik.RS_RadarDerivative.GetLNKTrnListingResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetLNKTrnListing
            ' In this class, every request form whose flat overload takes exactly one argument
            ' carries the prefix, and every other one keeps the plain operation name. The flat
            ' GetLNKTrnListing takes three, so no prefix is needed.
            Return MyBase.Channel.GetLNKTrnListing(request)
        End Function
        
        ''' <summary>
        ''' The result is a DsProGenBo table, not the DsProDevFo FoLnkPositionTrnDataTable the other
        ''' LNK lookups return, so rows from it cannot be added to those tables directly.
        ''' </summary>
        Public Function GetLNKTrnListing(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String) As RS_JALVIVIK.DsProGenBo.pvLorvoVexPositionTrnGetTrnMstExtDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetLNKTrnListingRequest = New PelnoVik.RS_RadarDerivative.GetLNKTrnListingRequest()
            inValue.v_sFundCode = v_sFundCode
            ' GetLNKFoList takes the trade date first and the fund code second, and this method
            ' takes them the other way round. A swap passes a String where a Date is expected,
            ' which Option Strict On rejects at compile time and Option Strict Off tries to
            ' convert when the call runs.
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As PelnoVik.RS_RadarDerivative.GetLNKTrnListingResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetLNKTrnListing(inValue)
            Return retVal.GetLNKTrnListingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ReverseLNKEvent(ByVal request As PelnoVik.RS_RadarDerivative.ReverseLNKEventRequest) As PelnoVik.RS_RadarDerivative.ReverseLNKEventResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.ReverseLNKEvent
            Return MyBase.Channel.ReverseLNKEvent(request)
        End Function
        
        ''' <summary>
        ''' ReverseLNKEvent always sends v_dtRevMatDate, even when v_bReplaceMatDate is False, so
        ''' some Date must be passed either way. Passing Nothing sends Date.MinValue.
        ''' </summary>
        Public Function ReverseLNKEvent(ByVal v_DT As System.Data.DataTable, ByVal v_bReplaceMatDate As Boolean, ByVal v_dtRevAccDate As Date, ByVal v_dtRevMatDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_RadarDerivative.ReverseLNKEventRequest = New PelnoVik.RS_RadarDerivative.ReverseLNKEventRequest()
            ' v_DT is an untyped DataTable, so any table compiles in this position, including a
            ' typed one fetched by another method. The columns the service will read are not
            ' checked on this side.
            inValue.v_DT = v_DT
            inValue.v_bReplaceMatDate = v_bReplaceMatDate
            ' v_dtRevAccDate and v_dtRevMatDate are adjacent Dates, so passing them in swapped
            ' order compiles and sends each date in the other's field.
            inValue.v_dtRevAccDate = v_dtRevAccDate
            inValue.v_dtRevMatDate = v_dtRevMatDate
            Dim retVal As PelnoVik.RS_RadarDerivative.ReverseLNKEventResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).ReverseLNKEvent(inValue)
            Return retVal.ReverseLNKEventResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAccrInterest(ByVal request As PelnoVik.RS_RadarDerivative.GetAccrInterestRequest) As PelnoVik.RS_RadarDerivative.GetAccrInterestResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetAccrInterest
            Return MyBase.Channel.GetAccrInterest(request)
        End Function
        
        ''' <summary>
        ''' GetAccrInterest passes v_iBasis and v_sSettCur through unchecked. Any Integer basis
        ''' reaches the service, and an unknown value is caught only there, if at all.
        ''' </summary>
        Public Function GetAccrInterest(ByVal v_dtPurchaseDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dPar As Double, ByVal v_dRate As Double, ByVal v_iBasis As Integer, ByVal v_sSettCur As String) As Double
            Dim inValue As PelnoVik.RS_RadarDerivative.GetAccrInterestRequest = New PelnoVik.RS_RadarDerivative.GetAccrInterestRequest()
            ' Neither the order nor the span of the two dates is checked. A maturity date earlier
            ' than the purchase date is sent as given, and any result for it comes from the
            ' service.
            inValue.v_dtPurchaseDate = v_dtPurchaseDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            ' v_dPar and v_dRate are adjacent Doubles. A par of 1000000 and a rate of 0.05 passed
            ' in swapped order compiles, and the service is then asked for interest on a par of
            ' 0.05 at a rate of 1000000.
            inValue.v_dPar = v_dPar
            inValue.v_dRate = v_dRate
            inValue.v_iBasis = v_iBasis
            inValue.v_sSettCur = v_sSettCur
            Dim retVal As PelnoVik.RS_RadarDerivative.GetAccrInterestResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetAccrInterest(inValue)
            ' The Double is returned exactly as the response holds it; this method applies no
            ' rounding for the settlement currency.
            Return retVal.GetAccrInterestResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IRadarDerivativeService_GetCurrencyHedgeData(ByVal request As PelnoVik.RS_RadarDerivative.GetCurrencyHedgeDataRequest) As PelnoVik.RS_RadarDerivative.GetCurrencyHedgeDataResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetCurrencyHedgeData
            Return MyBase.Channel.GetCurrencyHedgeData(request)
        End Function
        
        ''' <summary>
        ''' Keyed by fund alone, it returns spFoFWDGetCurHedgeDataDataTable. The two drill-down
        ''' methods below take the same fund code plus one currency and return their own table
        ''' types.
        ''' </summary>
        Public Overloads Function GetCurrencyHedgeData(ByVal v_sFundCode As String) As DsProDevFo.spFoFWDGetCurHedgeDataDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCurrencyHedgeDataRequest = New PelnoVik.RS_RadarDerivative.GetCurrencyHedgeDataRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCurrencyHedgeDataResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetCurrencyHedgeData(inValue)
            Return retVal.GetCurrencyHedgeDataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCurHedgeFWDMstDrill(ByVal request As PelnoVik.RS_RadarDerivative.GetCurHedgeFWDMstDrillRequest) As PelnoVik.RS_RadarDerivative.GetCurHedgeFWDMstDrillResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetCurHedgeFWDMstDrill
            Return MyBase.Channel.GetCurHedgeFWDMstDrill(request)
        End Function
        
        ''' <summary>
        ''' Fund code comes first and hedge currency second, and both are Strings, so a reversed
        ''' call compiles and sends the currency as the fund code.
        ''' </summary>
        Public Function GetCurHedgeFWDMstDrill(ByVal v_sFundCode As String, ByVal v_sHedgeCurrency As String) As DsProDevFo.pGetCurHedgeFWDMstListDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCurHedgeFWDMstDrillRequest = New PelnoVik.RS_RadarDerivative.GetCurHedgeFWDMstDrillRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sHedgeCurrency = v_sHedgeCurrency
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCurHedgeFWDMstDrillResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetCurHedgeFWDMstDrill(inValue)
            Return retVal.GetCurHedgeFWDMstDrillResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCurHedgeOthMstDrill(ByVal request As PelnoVik.RS_RadarDerivative.GetCurHedgeOthMstDrillRequest) As PelnoVik.RS_RadarDerivative.GetCurHedgeOthMstDrillResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetCurHedgeOthMstDrill
            Return MyBase.Channel.GetCurHedgeOthMstDrill(request)
        End Function
        
        ''' <summary>
        ''' Same shape as GetCurHedgeFWDMstDrill, but the second String is an asset currency and the
        ''' result is pGetCurHedgeOthAssetMstListDataTable.
        ''' </summary>
        Public Function GetCurHedgeOthMstDrill(ByVal v_sFundCode As String, ByVal v_sAssetCurrency As String) As DsProDevFo.pGetCurHedgeOthAssetMstListDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCurHedgeOthMstDrillRequest = New PelnoVik.RS_RadarDerivative.GetCurHedgeOthMstDrillRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sAssetCurrency = v_sAssetCurrency
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCurHedgeOthMstDrillResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetCurHedgeOthMstDrill(inValue)
            Return retVal.GetCurHedgeOthMstDrillResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveFOFWDTrn(ByVal request As PelnoVik.RS_RadarDerivative.SaveFOFWDTrnRequest) As PelnoVik.RS_RadarDerivative.SaveFOFWDTrnResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.SaveFOFWDTrn
            Return MyBase.Channel.SaveFOFWDTrn(request)
        End Function
        
        ''' <summary>
        ''' v_bAllocate and v_bRollover are sent as separate flags. Nothing here stops both being
        ''' True or both being False.
        ''' </summary>
        Public Function SaveFOFWDTrn(ByVal v_DT As System.Data.DataTable, ByVal v_bAllocate As Boolean, ByVal v_bRollover As Boolean) As Boolean
            Dim inValue As PelnoVik.RS_RadarDerivative.SaveFOFWDTrnRequest = New PelnoVik.RS_RadarDerivative.SaveFOFWDTrnRequest()
            inValue.v_DT = v_DT
            ' The two flags are positional Booleans, so SaveFOFWDTrn(dt, True, False) sends
            ' allocate True and rollover False. Swapping the literals compiles and sends the
            ' opposite pair.
            inValue.v_bAllocate = v_bAllocate
            inValue.v_bRollover = v_bRollover
            Dim retVal As PelnoVik.RS_RadarDerivative.SaveFOFWDTrnResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).SaveFOFWDTrn(inValue)
            Return retVal.SaveFOFWDTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IRadarDerivativeService_UpdateFoCurOrdTrn(ByVal request As PelnoVik.RS_RadarDerivative.UpdateFoCurOrdTrnRequest) As PelnoVik.RS_RadarDerivative.UpdateFoCurOrdTrnResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.UpdateFoCurOrdTrn
            Return MyBase.Channel.UpdateFoCurOrdTrn(request)
        End Function
        
        ''' <summary>
        ''' The parameter here is named DT, not v_DT as in the neighbouring methods. Named-argument
        ''' calls must use DT.
        ''' </summary>
        Public Overloads Sub UpdateFoCurOrdTrn(ByVal DT As DsProDevFo.FoCurOrderTrnDataTable)
            Dim inValue As PelnoVik.RS_RadarDerivative.UpdateFoCurOrdTrnRequest = New PelnoVik.RS_RadarDerivative.UpdateFoCurOrdTrnRequest()
            inValue.DT = DT
            ' The response is dropped, so anything it carries can be read only by calling the
            ' request form above.
            CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).UpdateFoCurOrdTrn(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IRadarDerivativeService_SaveFoCurrencyOrderTrn(ByVal request As PelnoVik.RS_RadarDerivative.SaveFoCurrencyOrderTrnRequest) As PelnoVik.RS_RadarDerivative.SaveFoCurrencyOrderTrnResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.SaveFoCurrencyOrderTrn
            Return MyBase.Channel.SaveFoCurrencyOrderTrn(request)
        End Function
        
        ''' <summary>
        ''' SaveFoCurrencyOrderTrn also uses the parameter name DT. It is a separate operation from
        ''' UpdateFoCurOrdTrn, even though both send the same table type.
        ''' </summary>
        Public Overloads Function SaveFoCurrencyOrderTrn(ByVal DT As DsProDevFo.FoCurOrderTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_RadarDerivative.SaveFoCurrencyOrderTrnRequest = New PelnoVik.RS_RadarDerivative.SaveFoCurrencyOrderTrnRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_RadarDerivative.SaveFoCurrencyOrderTrnResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).SaveFoCurrencyOrderTrn(inValue)
            ' UpdateFoCurOrdTrn is a Sub. Of the two methods that send a FoCurOrderTrnDataTable,
            ' only this one reports a Boolean outcome besides exceptions.
            Return retVal.SaveFoCurrencyOrderTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoCurOrdTrnByFundNTradeDate(ByVal request As PelnoVik.RS_RadarDerivative.GetFoCurOrdTrnByFundNTradeDateRequest) As PelnoVik.RS_RadarDerivative.GetFoCurOrdTrnByFundNTradeDateResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetFoCurOrdTrnByFundNTradeDate
            Return MyBase.Channel.GetFoCurOrdTrnByFundNTradeDate(request)
        End Function
        
        ''' <summary>
        ''' This has the same parameters and return type as GetFoCurOrdTrnByFundNTradeDateForOrder,
        ''' but it calls a different service operation. Swapping one for the other compiles
        ''' silently.
        ''' </summary>
        Public Function GetFoCurOrdTrnByFundNTradeDate(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String, ByVal v_sStatus As String, ByVal v_sProductType As String) As DsProDevFo.FoCurOrderTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFoCurOrdTrnByFundNTradeDateRequest = New PelnoVik.RS_RadarDerivative.GetFoCurOrdTrnByFundNTradeDateRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sFundCode = v_sFundCode
            ' v_sStatus and v_sProductType are adjacent Strings, so swapping them compiles and
            ' sends the product type as the status filter.
            inValue.v_sStatus = v_sStatus
            inValue.v_sProductType = v_sProductType
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFoCurOrdTrnByFundNTradeDateResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetFoCurOrdTrnByFundNTradeDate(inValue)
            Return retVal.GetFoCurOrdTrnByFundNTradeDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoCurOrdTrnByFundNTradeDateForOrder(ByVal request As PelnoVik.RS_RadarDerivative.GetFoCurOrdTrnByFundNTradeDateForOrderRequest) As PelnoVik.RS_RadarDerivative.GetFoCurOrdTrnByFundNTradeDateForOrderResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetFoCurOrdTrnByFundNTradeDateForOrder
            Return MyBase.Channel.GetFoCurOrdTrnByFundNTradeDateForOrder(request)
        End Function
        
        ''' <summary>
        ''' See GetFoCurOrdTrnByFundNTradeDate: the signatures are identical, and only the operation
        ''' name picks which server query runs.
        ''' </summary>
        Public Function GetFoCurOrdTrnByFundNTradeDateForOrder(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String, ByVal v_sStatus As String, ByVal v_sProductType As String) As DsProDevFo.FoCurOrderTrnDataTable
            ' This request class has the same field names as
            ' GetFoCurOrdTrnByFundNTradeDateRequest, so lines copied between the two methods
            ' compile unchanged. Only the request type and the interface member decide which
            ' operation runs.
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFoCurOrdTrnByFundNTradeDateForOrderRequest = New PelnoVik.RS_RadarDerivative.GetFoCurOrdTrnByFundNTradeDateForOrderRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStatus = v_sStatus
            inValue.v_sProductType = v_sProductType
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFoCurOrdTrnByFundNTradeDateForOrderResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetFoCurOrdTrnByFundNTradeDateForOrder(inValue)
            Return retVal.GetFoCurOrdTrnByFundNTradeDateForOrderResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoCurOrdTrnByFundUploadedFT(ByVal request As PelnoVik.RS_RadarDerivative.GetFoCurOrdTrnByFundUploadedFTRequest) As PelnoVik.RS_RadarDerivative.GetFoCurOrdTrnByFundUploadedFTResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetFoCurOrdTrnByFundUploadedFT
            Return MyBase.Channel.GetFoCurOrdTrnByFundUploadedFT(request)
        End Function
        
        ''' <summary>
        ''' Only the fund code and product type are sent. The trade-date lookups return the same
        ''' FoCurOrderTrnDataTable type but also send a date and a status, so results from both can
        ''' be read by the same code.
        ''' </summary>
        Public Function GetFoCurOrdTrnByFundUploadedFT(ByVal v_sFundCode As String, ByVal v_sProductType As String) As DsProDevFo.FoCurOrderTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFoCurOrdTrnByFundUploadedFTRequest = New PelnoVik.RS_RadarDerivative.GetFoCurOrdTrnByFundUploadedFTRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sProductType = v_sProductType
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFoCurOrdTrnByFundUploadedFTResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetFoCurOrdTrnByFundUploadedFT(inValue)
            Return retVal.GetFoCurOrdTrnByFundUploadedFTResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IRadarDerivativeService_GetCurGrpID(ByVal request As PelnoVik.RS_RadarDerivative.GetCurGrpIDRequest) As PelnoVik.RS_RadarDerivative.GetCurGrpIDResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetCurGrpID
            Return MyBase.Channel.GetCurGrpID(request)
        End Function
        
        ''' <summary>
        ''' Despite the name, the result is a FoCurOrderTrnDataTable, the same type as the other
        ''' currency order lookups, not a single identifier.
        ''' </summary>
        Public Overloads Function GetCurGrpID(ByVal v_sCurGrpID As String) As DsProDevFo.FoCurOrderTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCurGrpIDRequest = New PelnoVik.RS_RadarDerivative.GetCurGrpIDRequest()
            inValue.v_sCurGrpID = v_sCurGrpID
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCurGrpIDResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetCurGrpID(inValue)
            Return retVal.GetCurGrpIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IRadarDerivativeService_GetFoCurOrdTrnByCurOrdID(ByVal request As PelnoVik.RS_RadarDerivative.GetFoCurOrdTrnByCurOrdIDRequest) As PelnoVik.RS_RadarDerivative.GetFoCurOrdTrnByCurOrdIDResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetFoCurOrdTrnByCurOrdID
            Return MyBase.Channel.GetFoCurOrdTrnByCurOrdID(request)
        End Function
        
        ''' <summary>
        ''' The parameter is named v_ID, so named-argument calls must use that name. The result is a
        ''' whole FoCurOrderTrnDataTable, so a caller that expects one order has to read it from the
        ''' table's rows and handle an empty table.
        ''' </summary>
        Public Overloads Function GetFoCurOrdTrnByCurOrdID(ByVal v_ID As String) As DsProDevFo.FoCurOrderTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFoCurOrdTrnByCurOrdIDRequest = New PelnoVik.RS_RadarDerivative.GetFoCurOrdTrnByCurOrdIDRequest()
            inValue.v_ID = v_ID
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFoCurOrdTrnByCurOrdIDResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetFoCurOrdTrnByCurOrdID(inValue)
            Return retVal.GetFoCurOrdTrnByCurOrdIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLNKHoldingForMaturity(ByVal request As PelnoVik.RS_RadarDerivative.GetLNKHoldingForMaturityRequest) As PelnoVik.RS_RadarDerivative.GetLNKHoldingForMaturityResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetLNKHoldingForMaturity
            Return MyBase.Channel.GetLNKHoldingForMaturity(request)
        End Function
        
        ''' <summary>
        ''' v_iCycle is sent as given, without a local range check.
        ''' </summary>
        Public Function GetLNKHoldingForMaturity(ByVal v_sStockCode As String, ByVal v_sFundCode As String, ByVal v_iCycle As Integer, ByVal v_dtMaturityDate As Date, ByVal v_sDerType As String) As RS_JALVIVIK.DsProGenBo.pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable
            ' Stock code comes first and fund code second, the reverse of
            ' LoadGENHoldingbyFundNStock. Both are Strings, so copying an argument list from one
            ' method to the other compiles and queries with the codes swapped.
            Dim inValue As PelnoVik.RS_RadarDerivative.GetLNKHoldingForMaturityRequest = New PelnoVik.RS_RadarDerivative.GetLNKHoldingForMaturityRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_iCycle = v_iCycle
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sDerType = v_sDerType
            Dim retVal As PelnoVik.RS_RadarDerivative.GetLNKHoldingForMaturityResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetLNKHoldingForMaturity(inValue)
            ' The result is a DsProGenBo table, as with GetLNKTrnListing, rather than a DsProDevFo
            ' table like the one GetLNKFoList returns.
            Return retVal.GetLNKHoldingForMaturityResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenLNKMaturity(ByVal request As PelnoVik.RS_RadarDerivative.GenLNKMaturityRequest) As PelnoVik.RS_RadarDerivative.GenLNKMaturityResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GenLNKMaturity
            Return MyBase.Channel.GenLNKMaturity(request)
        End Function
        
        ''' <summary>
        ''' The account date and the settlement date are separate parameters of the same type, so
        ''' passing them in the wrong order compiles.
        ''' </summary>
        Public Function GenLNKMaturity(ByVal v_DT As System.Data.DataTable, ByVal v_dtAccDate As Date, ByVal v_dtSettDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_RadarDerivative.GenLNKMaturityRequest = New PelnoVik.RS_RadarDerivative.GenLNKMaturityRequest()
            inValue.v_DT = v_DT
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtSettDate = v_dtSettDate
            Dim retVal As PelnoVik.RS_RadarDerivative.GenLNKMaturityResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GenLNKMaturity(inValue)
            ' Nothing here retries or undoes work after a False. A second call with the same table
            ' and dates sends an identical request.
            Return retVal.GenLNKMaturityResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundAnalyticsData(ByVal request As PelnoVik.RS_RadarDerivative.GetFundAnalyticsDataRequest) As PelnoVik.RS_RadarDerivative.GetFundAnalyticsDataResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetFundAnalyticsData
            Return MyBase.Channel.GetFundAnalyticsData(request)
        End Function
        
        Public Function GetFundAnalyticsData(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sSimMethod As String) As dsProRskPa.spFundAnalyticsDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFundAnalyticsDataRequest = New PelnoVik.RS_RadarDerivative.GetFundAnalyticsDataRequest()
            inValue.v_sFundCode = v_sFundCode
            ' Nothing here checks that the start date is on or before the end date, so a reversed
            ' range is sent as given.
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            ' v_sSimMethod is free text. No list of accepted values is checked on this side, and
            ' Nothing is sent as is.
            inValue.v_sSimMethod = v_sSimMethod
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFundAnalyticsDataResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetFundAnalyticsData(inValue)
            Return retVal.GetFundAnalyticsDataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundAnalyticsSingleStock(ByVal request As PelnoVik.RS_RadarDerivative.GetFundAnalyticsSingleStockRequest) As PelnoVik.RS_RadarDerivative.GetFundAnalyticsSingleStockResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetFundAnalyticsSingleStock
            Return MyBase.Channel.GetFundAnalyticsSingleStock(request)
        End Function
        
        ''' <summary>
        ''' Argument order differs from GetFundAnalyticsData: the stock code sits between the fund
        ''' code and the dates, and there is no simulation method.
        ''' </summary>
        Public Function GetFundAnalyticsSingleStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As dsProRskPa.spFundAnalyticsSingleStockDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFundAnalyticsSingleStockRequest = New PelnoVik.RS_RadarDerivative.GetFundAnalyticsSingleStockRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFundAnalyticsSingleStockResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetFundAnalyticsSingleStock(inValue)
            Return retVal.GetFundAnalyticsSingleStockResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IRadarDerivativeService_GetSimDailyStockRtn(ByVal request As PelnoVik.RS_RadarDerivative.GetSimDailyStockRtnRequest) As PelnoVik.RS_RadarDerivative.GetSimDailyStockRtnResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetSimDailyStockRtn
            Return MyBase.Channel.GetSimDailyStockRtn(request)
        End Function
        
        ''' <summary>
        ''' The stock code list goes to the service as one String. Nothing in this method splits,
        ''' trims or validates it.
        ''' </summary>
        Public Overloads Function GetSimDailyStockRtn(ByVal v_sStockCodeList As String) As dsProRskPa.pGetSimDailyStockRtnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetSimDailyStockRtnRequest = New PelnoVik.RS_RadarDerivative.GetSimDailyStockRtnRequest()
            inValue.v_sStockCodeList = v_sStockCodeList
            Dim retVal As PelnoVik.RS_RadarDerivative.GetSimDailyStockRtnResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetSimDailyStockRtn(inValue)
            Return retVal.GetSimDailyStockRtnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundTWRR(ByVal request As PelnoVik.RS_RadarDerivative.GetFundTWRRRequest) As PelnoVik.RS_RadarDerivative.GetFundTWRRResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetFundTWRR
            Return MyBase.Channel.GetFundTWRR(request)
        End Function
        
        ''' <summary>
        ''' Takes a single value date rather than a range. The result is still a table,
        ''' sp_GetFundTWRRDataTable, so the caller reads values from its rows.
        ''' </summary>
        Public Function GetFundTWRR(ByVal v_sFundCode As String, ByVal v_dtValueDate As Date) As dsProRskPa.sp_GetFundTWRRDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFundTWRRRequest = New PelnoVik.RS_RadarDerivative.GetFundTWRRRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtValueDate = v_dtValueDate
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFundTWRRResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetFundTWRR(inValue)
            Return retVal.GetFundTWRRResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RunDeepMining(ByVal request As PelnoVik.RS_RadarDerivative.RunDeepMiningRequest) As PelnoVik.RS_RadarDerivative.RunDeepMiningResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.RunDeepMining
            Return MyBase.Channel.RunDeepMining(request)
        End Function
        
        ''' <summary>
        ''' v_dTargetPerc and v_iTop are sent unchanged. Zero or negative values are not rejected
        ''' here.
        ''' </summary>
        Public Function RunDeepMining(ByVal v_sFundCode As String, ByVal v_dtValueDate As Date, ByVal v_sProductType As String, ByVal v_dTargetPerc As Double, ByVal v_iTop As Integer) As dsProRskPa.spFADeepMiningDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.RunDeepMiningRequest = New PelnoVik.RS_RadarDerivative.RunDeepMiningRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sProductType = v_sProductType
            ' v_dTargetPerc is not rescaled here, so a target of 0.8 and one of 80 reach the
            ' service as different numbers. The caller has to use whichever scale the service
            ' expects. A v_iTop of 10 is likewise sent as 10.
            inValue.v_dTargetPerc = v_dTargetPerc
            inValue.v_iTop = v_iTop
            Dim retVal As PelnoVik.RS_RadarDerivative.RunDeepMiningResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).RunDeepMining(inValue)
            Return retVal.RunDeepMiningResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBondAnalyticsData(ByVal request As PelnoVik.RS_RadarDerivative.GetBondAnalyticsDataRequest) As PelnoVik.RS_RadarDerivative.GetBondAnalyticsDataResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetBondAnalyticsData
            Return MyBase.Channel.GetBondAnalyticsData(request)
        End Function
        
        ''' <summary>
        ''' Same argument order as GetFundAnalyticsData, but the last String is a benchmark code
        ''' rather than a simulation method. Calling the wrong one of the two with the same four
        ''' arguments compiles and runs a different operation.
        ''' </summary>
        Public Function GetBondAnalyticsData(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sBenchmarkCode As String) As dsProRskPa.spBondAnalyticsDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetBondAnalyticsDataRequest = New PelnoVik.RS_RadarDerivative.GetBondAnalyticsDataRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sBenchmarkCode = v_sBenchmarkCode
            Dim retVal As PelnoVik.RS_RadarDerivative.GetBondAnalyticsDataResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetBondAnalyticsData(inValue)
            Return retVal.GetBondAnalyticsDataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBondAnalyticsSingleBond(ByVal request As PelnoVik.RS_RadarDerivative.GetBondAnalyticsSingleBondRequest) As PelnoVik.RS_RadarDerivative.GetBondAnalyticsSingleBondResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetBondAnalyticsSingleBond
            Return MyBase.Channel.GetBondAnalyticsSingleBond(request)
        End Function
        
        Public Function GetBondAnalyticsSingleBond(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sBenchmarkCode As String, ByVal v_dUFV As Double, ByVal v_dBndPrice As Double, ByVal v_dYTM As Double) As dsProRskPa.spBondAnalyticsSingleBondDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetBondAnalyticsSingleBondRequest = New PelnoVik.RS_RadarDerivative.GetBondAnalyticsSingleBondRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sBenchmarkCode = v_sBenchmarkCode
            ' v_dUFV, v_dBndPrice and v_dYTM are three adjacent Doubles. Passing a price of 101.5
            ' and a yield of 4.2 in each other's slots compiles and sends a price of 4.2.
            inValue.v_dUFV = v_dUFV
            inValue.v_dBndPrice = v_dBndPrice
            inValue.v_dYTM = v_dYTM
            Dim retVal As PelnoVik.RS_RadarDerivative.GetBondAnalyticsSingleBondResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetBondAnalyticsSingleBond(inValue)
            Return retVal.GetBondAnalyticsSingleBondResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaAnalyticDataByAnalyticIDNType(ByVal request As PelnoVik.RS_RadarDerivative.GetaAnalyticDataByAnalyticIDNTypeRequest) As PelnoVik.RS_RadarDerivative.GetaAnalyticDataByAnalyticIDNTypeResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetaAnalyticDataByAnalyticIDNType
            Return MyBase.Channel.GetaAnalyticDataByAnalyticIDNType(request)
        End Function
        
        ''' <summary>
        ''' The second parameter, v_AnalyticType, has no s after the prefix, unlike the other String
        ''' parameters, so named-argument calls must spell it exactly this way.
        ''' </summary>
        Public Function GetaAnalyticDataByAnalyticIDNType(ByVal v_sAnalyticsID As String, ByVal v_AnalyticType As String) As dsProRskPa.aaDORDAVIOAnalyticDataCalsavoDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetaAnalyticDataByAnalyticIDNTypeRequest = New PelnoVik.RS_RadarDerivative.GetaAnalyticDataByAnalyticIDNTypeRequest()
            inValue.v_sAnalyticsID = v_sAnalyticsID
            inValue.v_AnalyticType = v_AnalyticType
            Dim retVal As PelnoVik.RS_RadarDerivative.GetaAnalyticDataByAnalyticIDNTypeResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetaAnalyticDataByAnalyticIDNType(inValue)
            Return retVal.GetaAnalyticDataByAnalyticIDNTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetYieldCurveByDate(ByVal request As PelnoVik.RS_RadarDerivative.GetYieldCurveByDateRequest) As PelnoVik.RS_RadarDerivative.GetYieldCurveByDateResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetYieldCurveByDate
            Return MyBase.Channel.GetYieldCurveByDate(request)
        End Function
        
        ''' <summary>
        ''' Same argument order and types as GetSelectedYCurve (start, end, benchmark), but this is
        ''' a separate operation. Its result type is pGetYieldCurveByDateDataTable rather than
        ''' aaDORDAVIOYieldCurveHstDataTable.
        ''' </summary>
        Public Function GetYieldCurveByDate(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sBenchmarkCode As String) As dsProRskPa.pGetYieldCurveByDateDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetYieldCurveByDateRequest = New PelnoVik.RS_RadarDerivative.GetYieldCurveByDateRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sBenchmarkCode = v_sBenchmarkCode
            Dim retVal As PelnoVik.RS_RadarDerivative.GetYieldCurveByDateResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetYieldCurveByDate(inValue)
            Return retVal.GetYieldCurveByDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RunBADeepMining(ByVal request As PelnoVik.RS_RadarDerivative.RunBADeepMiningRequest) As PelnoVik.RS_RadarDerivative.RunBADeepMiningResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.RunBADeepMining
            Return MyBase.Channel.RunBADeepMining(request)
        End Function
        
        ''' <summary>
        ''' v_dDuration and v_dDurTolerance are adjacent Doubles; swapping them compiles and changes
        ''' the request.
        ''' </summary>
        Public Function RunBADeepMining(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtValueDate As Date, ByVal v_dDuration As Double, ByVal v_dDurTolerance As Double, ByVal v_iTop As Integer) As dsProRskPa.spBADeepMiningDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.RunBADeepMiningRequest = New PelnoVik.RS_RadarDerivative.RunBADeepMiningRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            ' Like RunDeepMining, v_iTop comes last, but the arguments before it differ: a stock
            ' code and two duration Doubles here, a product type and a target percentage there.
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_dDuration = v_dDuration
            inValue.v_dDurTolerance = v_dDurTolerance
            inValue.v_iTop = v_iTop
            Dim retVal As PelnoVik.RS_RadarDerivative.RunBADeepMiningResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).RunBADeepMining(inValue)
            Return retVal.RunBADeepMiningResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDEVMstFundView(ByVal request As PelnoVik.RS_RadarDerivative.GetDEVMstFundViewRequest) As PelnoVik.RS_RadarDerivative.GetDEVMstFundViewResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetDEVMstFundView
            Return MyBase.Channel.GetDEVMstFundView(request)
        End Function
        
        ''' <summary>
        ''' GetDEVMstFundView returns a different table type from GetFoDEVMstFundView, which takes
        ''' only the fund group code and no history date.
        ''' </summary>
        Public Function GetDEVMstFundView(ByVal v_strFundGrpCode As String, ByVal v_dtHistoryDate As Date) As DsProDevFo.sp_GetDevMstFundViewDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetDEVMstFundViewRequest = New PelnoVik.RS_RadarDerivative.GetDEVMstFundViewRequest()
            inValue.v_strFundGrpCode = v_strFundGrpCode
            ' No overload leaves out v_dtHistoryDate, so every call supplies one; no default date
            ' is chosen on this side.
            inValue.v_dtHistoryDate = v_dtHistoryDate
            Dim retVal As PelnoVik.RS_RadarDerivative.GetDEVMstFundViewResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetDEVMstFundView(inValue)
            Return retVal.GetDEVMstFundViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IRadarDerivativeService_GetFoDEVMstFundView(ByVal request As PelnoVik.RS_RadarDerivative.GetFoDEVMstFundViewRequest) As PelnoVik.RS_RadarDerivative.GetFoDEVMstFundViewResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetFoDEVMstFundView
            Return MyBase.Channel.GetFoDEVMstFundView(request)
        End Function
        
        Public Overloads Function GetFoDEVMstFundView(ByVal v_strFundGrpCode As String) As DsProDevFo.FoDevMstFundViewDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFoDEVMstFundViewRequest = New PelnoVik.RS_RadarDerivative.GetFoDEVMstFundViewRequest()
            inValue.v_strFundGrpCode = v_strFundGrpCode
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFoDEVMstFundViewResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetFoDEVMstFundView(inValue)
            Return retVal.GetFoDEVMstFundViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCurFWDMaturityList(ByVal request As PelnoVik.RS_RadarDerivative.GetCurFWDMaturityListRequest) As PelnoVik.RS_RadarDerivative.GetCurFWDMaturityListResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetCurFWDMaturityList
            Return MyBase.Channel.GetCurFWDMaturityList(request)
        End Function
        
        ''' <summary>
        ''' The Integer cycle comes first here, while GetLNKHoldingForMaturity takes v_iCycle third.
        ''' In both methods it is sent without a range check.
        ''' </summary>
        Public Function GetCurFWDMaturityList(ByVal v_iCycle As Integer, ByVal v_sFundCode As String) As DsProDevFo.pGetCurFWDMaturityListDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCurFWDMaturityListRequest = New PelnoVik.RS_RadarDerivative.GetCurFWDMaturityListRequest()
            inValue.v_iCycle = v_iCycle
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCurFWDMaturityListResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetCurFWDMaturityList(inValue)
            Return retVal.GetCurFWDMaturityListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IRadarDerivativeService_UpdFWDMaturityAmt(ByVal request As PelnoVik.RS_RadarDerivative.UpdFWDMaturityAmtRequest) As PelnoVik.RS_RadarDerivative.UpdFWDMaturityAmtResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.UpdFWDMaturityAmt
            Return MyBase.Channel.UpdFWDMaturityAmt(request)
        End Function
        
        ''' <summary>
        ''' UpdFWDMaturityAmt takes an untyped DataTable, so nothing here checks at compile time
        ''' that its columns match what the service expects.
        ''' </summary>
        Public Overloads Function UpdFWDMaturityAmt(ByVal v_DT As System.Data.DataTable) As Boolean
            Dim inValue As PelnoVik.RS_RadarDerivative.UpdFWDMaturityAmtRequest = New PelnoVik.RS_RadarDerivative.UpdFWDMaturityAmtRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_RadarDerivative.UpdFWDMaturityAmtResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).UpdFWDMaturityAmt(inValue)
            ' Only the service's Boolean comes back. No count of changed rows is returned, so how
            ' many rows the service changed cannot be read from this result.
            Return retVal.UpdFWDMaturityAmtResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFWDTrnListValCode(ByVal request As PelnoVik.RS_RadarDerivative.GetFWDTrnListValCodeRequest) As PelnoVik.RS_RadarDerivative.GetFWDTrnListValCodeResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetFWDTrnListValCode
            Return MyBase.Channel.GetFWDTrnListValCode(request)
        End Function
        
        ''' <summary>
        ''' The result is a typed DsProDevBo table. Because typed tables derive from DataTable, it
        ''' can be passed as v_DT to UpdateFWDValCode, which accepts any DataTable.
        ''' </summary>
        Public Function GetFWDTrnListValCode(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date) As DsProDevBo.pGetFWDTrnValCodeDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFWDTrnListValCodeRequest = New PelnoVik.RS_RadarDerivative.GetFWDTrnListValCodeRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFWDTrnListValCodeResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetFWDTrnListValCode(inValue)
            Return retVal.GetFWDTrnListValCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFWDValCode(ByVal request As PelnoVik.RS_RadarDerivative.UpdateFWDValCodeRequest) As PelnoVik.RS_RadarDerivative.UpdateFWDValCodeResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.UpdateFWDValCode
            Return MyBase.Channel.UpdateFWDValCode(request)
        End Function
        
        ''' <summary>
        ''' UpdateFWDValCode returns both a Boolean and a message. The message travels both ways:
        ''' whatever the caller's r_sMsg holds is sent to the service, then replaced.
        ''' </summary>
        Public Function UpdateFWDValCode(ByVal v_DT As System.Data.DataTable, ByRef r_sMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_RadarDerivative.UpdateFWDValCodeRequest = New PelnoVik.RS_RadarDerivative.UpdateFWDValCodeRequest()
            inValue.v_DT = v_DT
            inValue.r_sMsg = r_sMsg
            Dim retVal As PelnoVik.RS_RadarDerivative.UpdateFWDValCodeResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).UpdateFWDValCode(inValue)
            ' The caller's variable is overwritten with the service's message even when the result
            ' is True. If the call throws, this line never runs and r_sMsg keeps the value it had
            ' before.
            r_sMsg = retVal.r_sMsg
            ' The message has already been written back to the caller's variable before this
            ' Boolean is returned, so after a completed call both are set together.
            Return retVal.UpdateFWDValCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSelectedYCurve(ByVal request As PelnoVik.RS_RadarDerivative.GetSelectedYCurveRequest) As PelnoVik.RS_RadarDerivative.GetSelectedYCurveResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetSelectedYCurve
            Return MyBase.Channel.GetSelectedYCurve(request)
        End Function
        
        ''' <summary>
        ''' v_qBenchmarkCode is sent as given; the start and end dates are not checked for order
        ''' here.
        ''' </summary>
        Public Function GetSelectedYCurve(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_qBenchmarkCode As String) As dsProRskPa.aaDORDAVIOYieldCurveHstDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetSelectedYCurveRequest = New PelnoVik.RS_RadarDerivative.GetSelectedYCurveRequest()
            inValue.v_dtStart = v_dtStart
            inValue.v_dtEnd = v_dtEnd
            ' This method spells the benchmark parameter v_qBenchmarkCode, while
            ' GetYieldCurveByDate uses v_sBenchmarkCode in the same position. Named arguments must
            ' match each method's own spelling.
            inValue.v_qBenchmarkCode = v_qBenchmarkCode
            Dim retVal As PelnoVik.RS_RadarDerivative.GetSelectedYCurveResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetSelectedYCurve(inValue)
            Return retVal.GetSelectedYCurveResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_RadarDerivative_IRadarDerivativeService_UpdateaaDORDAVIOYieldCurveHst(ByVal request As PelnoVik.RS_RadarDerivative.UpdateaaDORDAVIOYieldCurveHstRequest) As PelnoVik.RS_RadarDerivative.UpdateaaDORDAVIOYieldCurveHstResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.UpdateaaDORDAVIOYieldCurveHst
            Return MyBase.Channel.UpdateaaDORDAVIOYieldCurveHst(request)
        End Function
        
        ''' <summary>
        ''' Takes the aaDORDAVIOYieldCurveHstDataTable type that GetSelectedYCurve returns, so a
        ''' table fetched there can be edited and sent back here in one call.
        ''' </summary>
        Public Overloads Sub UpdateaaDORDAVIOYieldCurveHst(ByVal v_DT As dsProRskPa.aaDORDAVIOYieldCurveHstDataTable)
            Dim inValue As PelnoVik.RS_RadarDerivative.UpdateaaDORDAVIOYieldCurveHstRequest = New PelnoVik.RS_RadarDerivative.UpdateaaDORDAVIOYieldCurveHstRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).UpdateaaDORDAVIOYieldCurveHst(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteYCurve(ByVal request As PelnoVik.RS_RadarDerivative.DeleteYCurveRequest) As PelnoVik.RS_RadarDerivative.DeleteYCurveResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.DeleteYCurve
            Return MyBase.Channel.DeleteYCurve(request)
        End Function
        
        ''' <summary>
        ''' v_dtTenor is a Double despite its prefix. Passing a Date here does not compile, so the
        ''' tenor has to be given as a number.
        ''' </summary>
        Public Sub DeleteYCurve(ByVal v_dtValdate As Date, ByVal v_qBenchmarkCode As String, ByVal v_dtTenor As Double)
            Dim inValue As PelnoVik.RS_RadarDerivative.DeleteYCurveRequest = New PelnoVik.RS_RadarDerivative.DeleteYCurveRequest()
            ' The value date, benchmark code and tenor are the only inputs sent. None is checked,
            ' so a Nothing benchmark code or a tenor of 0 goes out as given.
            inValue.v_dtValdate = v_dtValdate
            inValue.v_qBenchmarkCode = v_qBenchmarkCode
            inValue.v_dtTenor = v_dtTenor
            ' No result comes back. Whether anything was deleted cannot be told from this call,
            ' and an exception is the only failure signal.
            CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).DeleteYCurve(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GENEvent(ByVal request As PelnoVik.RS_RadarDerivative.GENEventRequest) As PelnoVik.RS_RadarDerivative.GENEventResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GENEvent
            Return MyBase.Channel.GENEvent(request)
        End Function
        
        ''' <summary>
        ''' GENEvent takes twenty-eight parameters, including six Dates, several Strings and two
        ''' Integers next to each other, so a misordered call compiles. Named arguments help here.
        ''' Passing Nothing for any Date sends Date.MinValue; no Date parameter can be left out.
        ''' </summary>
        Public Sub GENEvent(ByVal v_DT As System.Data.DataTable, ByVal v_sParcelID As String, ByVal v_sTrnCode As String, ByVal v_sStockCode As String, ByVal v_sDerType As String, ByVal v_dtTradeDate As Date, ByVal v_dtAccDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtPurchaseDate As Date, ByVal v_sRiskCPCode As String, ByVal v_sTradeCPCode As String, ByVal v_sSettCur As String, ByVal v_sAssetAccType As String, ByVal v_sParcelAve As String, ByVal v_sValMethod As String, ByVal v_sInvType As String, ByVal v_dPrice As Double, ByVal v_dYield As Double, ByVal v_iBasis As Integer, ByVal v_dIntRate As Double, ByVal v_iFreq As Integer, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dt1stPmtDate As Date, ByVal v_iPmtMethod As Integer, ByVal v_sRemarks As String, ByRef r_sMessage As String)
            Dim inValue As PelnoVik.RS_RadarDerivative.GENEventRequest = New PelnoVik.RS_RadarDerivative.GENEventRequest()
            inValue.v_DT = v_DT
            ' v_DT goes in the same request as the scalar fields, so the table and all
            ' twenty-seven other values reach the service in a single call.
            inValue.v_sParcelID = v_sParcelID
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sDerType = v_sDerType
            ' The Dates come in two runs: five adjacent ones here, from trade date to purchase
            ' date, and three more after v_iFreq. Within each run a swap compiles.
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_dtPurchaseDate = v_dtPurchaseDate
            ' Seven Strings run in a row from v_sRiskCPCode to v_sInvType. An argument shifted by
            ' one position inside that run moves each following String into the wrong field
            ' without any compile error.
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
            ' An Integer widens to Double without complaint, so an Integer meant for v_iFreq but
            ' passed in v_dIntRate's slot compiles under any Option Strict setting.
            inValue.v_dIntRate = v_dIntRate
            inValue.v_iFreq = v_iFreq
            inValue.v_dtLCD = v_dtLCD
            inValue.v_dtNCD = v_dtNCD
            inValue.v_dt1stPmtDate = v_dt1stPmtDate
            inValue.v_iPmtMethod = v_iPmtMethod
            inValue.v_sRemarks = v_sRemarks
            ' r_sMessage is also sent to the service as input, not only received, so a stale value
            ' left in the caller's variable goes out with the request.
            inValue.r_sMessage = r_sMessage
            Dim retVal As PelnoVik.RS_RadarDerivative.GENEventResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GENEvent(inValue)
            ' This is the only output of GENEvent. The method is a Sub, so failure shows either as
            ' an exception or as whatever text the service puts here.
            r_sMessage = retVal.r_sMessage
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadGENHoldingbyFundNStock(ByVal request As PelnoVik.RS_RadarDerivative.LoadGENHoldingbyFundNStockRequest) As PelnoVik.RS_RadarDerivative.LoadGENHoldingbyFundNStockResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.LoadGENHoldingbyFundNStock
            Return MyBase.Channel.LoadGENHoldingbyFundNStock(request)
        End Function
        
        ''' <summary>
        ''' Fund code comes first and stock code second. No date is sent, so only these two keys
        ''' select the rows.
        ''' </summary>
        Public Function LoadGENHoldingbyFundNStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As RS_JALVIVIK.DsProGenBo.pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.LoadGENHoldingbyFundNStockRequest = New PelnoVik.RS_RadarDerivative.LoadGENHoldingbyFundNStockRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_RadarDerivative.LoadGENHoldingbyFundNStockResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).LoadGENHoldingbyFundNStock(inValue)
            Return retVal.LoadGENHoldingbyFundNStockResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AssignGENLimit(ByVal request As PelnoVik.RS_RadarDerivative.AssignGENLimitRequest) As PelnoVik.RS_RadarDerivative.AssignGENLimitResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.AssignGENLimit
            Return MyBase.Channel.AssignGENLimit(request)
        End Function
        
        ''' <summary>
        ''' r_DT is sent to the service and the variable is then repointed at the table the response
        ''' carries. Code that kept a reference to the original table, or to its rows, no longer
        ''' sees what r_DT holds after the call.
        ''' </summary>
        Public Sub AssignGENLimit(ByRef r_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String, ByVal v_iRange As Integer, ByVal v_dtAccDate As Date, ByVal v_sAction As String)
            Dim inValue As PelnoVik.RS_RadarDerivative.AssignGENLimitRequest = New PelnoVik.RS_RadarDerivative.AssignGENLimitRequest()
            ' r_DT is ByRef, so it is meant to be a variable. If a function result or another
            ' expression that cannot be assigned is passed, the call still compiles, but the table
            ' from the response goes to a temporary and is lost.
            inValue.r_DT = r_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrn = v_sTrn
            ' v_iRange is an Integer sent unchecked, so 0 or a negative value reaches the service
            ' as given.
            inValue.v_iRange = v_iRange
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sAction = v_sAction
            Dim retVal As PelnoVik.RS_RadarDerivative.AssignGENLimitResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).AssignGENLimit(inValue)
            ' Runs only if the call returned. If it throws, r_DT still refers to the caller's
            ' original table.
            r_DT = retVal.r_DT
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ReverseGENEvent(ByVal request As PelnoVik.RS_RadarDerivative.ReverseGENEventRequest) As PelnoVik.RS_RadarDerivative.ReverseGENEventResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.ReverseGENEvent
            Return MyBase.Channel.ReverseGENEvent(request)
        End Function
        
        ''' <summary>
        ''' Counterpart of ReverseLNKEvent with one Date and no replace flag. Both take an untyped
        ''' DataTable first, so passing a table meant for one to the other compiles.
        ''' </summary>
        Public Function ReverseGENEvent(ByVal v_DT As System.Data.DataTable, ByVal v_dtRevDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_RadarDerivative.ReverseGENEventRequest = New PelnoVik.RS_RadarDerivative.ReverseGENEventRequest()
            inValue.v_DT = v_DT
            inValue.v_dtRevDate = v_dtRevDate
            Dim retVal As PelnoVik.RS_RadarDerivative.ReverseGENEventResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).ReverseGENEvent(inValue)
            Return retVal.ReverseGENEventResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGENTrnListing(ByVal request As PelnoVik.RS_RadarDerivative.GetGENTrnListingRequest) As PelnoVik.RS_RadarDerivative.GetGENTrnListingResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GetGENTrnListing
            Return MyBase.Channel.GetGENTrnListing(request)
        End Function
        
        ''' <summary>
        ''' The parameter is spelled v_sStockcode, with a lower-case c. Named-argument calls must
        ''' match that spelling exactly, because VB parameter names are case-insensitive but are
        ''' still checked against the declaration.
        ''' </summary>
        Public Function GetGENTrnListing(ByVal v_sFundCode As String, ByVal v_sStockcode As String, ByVal v_dtTradeDate As Date) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            ' Returns DsProGenBo's LorvoVexPositionTrnDataTable, not the
            ' pvLorvoVexPositionTrnGetTrnMstExtDataTable that GetLNKTrnListing returns, although
            ' both take a fund code and a trade date.
            Dim inValue As PelnoVik.RS_RadarDerivative.GetGENTrnListingRequest = New PelnoVik.RS_RadarDerivative.GetGENTrnListingRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockcode = v_sStockcode
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_RadarDerivative.GetGENTrnListingResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GetGENTrnListing(inValue)
            Return retVal.GetGENTrnListingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenDerEvent(ByVal request As PelnoVik.RS_RadarDerivative.GenDerEventRequest) As PelnoVik.RS_RadarDerivative.GenDerEventResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GenDerEvent
            Return MyBase.Channel.GenDerEvent(request)
        End Function
        
        ''' <summary>
        ''' All six arguments go to the service unchanged. Any String may be Nothing, and it is sent
        ''' as a missing value.
        ''' </summary>
        Public Function GenDerEvent(ByVal v_dtBizDate As Date, ByVal v_sDerType As String, ByVal v_sFundGrp As String, ByVal v_sStockCode As String, ByVal v_sFundCoID As String, ByVal v_sAgentCode As String) As DsProDevBo.spGenDerEventDataTable
            ' GENEvent is a Sub with a ByRef message and a table input. This method, by contrast,
            ' takes only scalar values and returns a spGenDerEventDataTable.
            Dim inValue As PelnoVik.RS_RadarDerivative.GenDerEventRequest = New PelnoVik.RS_RadarDerivative.GenDerEventRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sDerType = v_sDerType
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sFundCoID = v_sFundCoID
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As PelnoVik.RS_RadarDerivative.GenDerEventResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GenDerEvent(inValue)
            Return retVal.GenDerEventResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExecuteDevEvent(ByVal request As PelnoVik.RS_RadarDerivative.ExecuteDevEventRequest) As PelnoVik.RS_RadarDerivative.ExecuteDevEventResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.ExecuteDevEvent
            Return MyBase.Channel.ExecuteDevEvent(request)
        End Function
        
        ''' <summary>
        ''' r_sMsg is ByRef and sits between ordinary ByVal arguments. If a literal or an expression
        ''' is passed in that position, VB still compiles it and the returned message is lost.
        ''' </summary>
        Public Function ExecuteDevEvent(ByVal v_DT As System.Data.DataTable, ByVal v_bKO As Boolean, ByVal v_dtTradeDate As Date, ByVal v_dtAccDate As Date, ByVal v_dtSettleDate As Date, ByRef r_sMsg As String, ByVal v_dHandlingFee As Double, ByVal v_sHFSplitMethod As String, ByVal v_bCoupon As Boolean, ByVal v_bFixing As Boolean) As Boolean
            Dim inValue As PelnoVik.RS_RadarDerivative.ExecuteDevEventRequest = New PelnoVik.RS_RadarDerivative.ExecuteDevEventRequest()
            inValue.v_DT = v_DT
            inValue.v_bKO = v_bKO
            ' Trade, accounting and settle dates come in the same order as the first three Dates
            ' of GENEvent, so arguments copied between the two calls stay aligned. Within this run
            ' a swap still compiles.
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.r_sMsg = r_sMsg
            inValue.v_dHandlingFee = v_dHandlingFee
            ' v_sHFSplitMethod is free text sent unchecked, and v_dHandlingFee is sent as given,
            ' including 0 or a negative value.
            inValue.v_sHFSplitMethod = v_sHFSplitMethod
            ' v_bCoupon and v_bFixing, together with v_bKO at the start, are independent Booleans.
            ' Nothing here rejects any combination, such as all three True.
            inValue.v_bCoupon = v_bCoupon
            inValue.v_bFixing = v_bFixing
            Dim retVal As PelnoVik.RS_RadarDerivative.ExecuteDevEventResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).ExecuteDevEvent(inValue)
            ' Overwritten only after a successful round trip. If the call throws, the caller keeps
            ' its old value.
            r_sMsg = retVal.r_sMsg
            Return retVal.ExecuteDevEventResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateDevEventReport(ByVal request As PelnoVik.RS_RadarDerivative.GenerateDevEventReportRequest) As PelnoVik.RS_RadarDerivative.GenerateDevEventReportResponse Implements PelnoVik.RS_RadarDerivative.IRadarDerivativeService.GenerateDevEventReport
            Return MyBase.Channel.GenerateDevEventReport(request)
        End Function
        
        ''' <summary>
        ''' destination is passed as a plain String, and nothing in this method checks its form. The
        ''' Boolean result is the only feedback besides an exception.
        ''' </summary>
        Public Function GenerateDevEventReport(ByVal eventType As String, ByVal fundGrpCode As String, ByVal startDate As Date, ByVal endDate As Date, ByVal destination As String) As Boolean
            ' These parameters drop the v_ prefix, so named-argument calls use eventType,
            ' fundGrpCode, startDate, endDate and destination as written.
            Dim inValue As PelnoVik.RS_RadarDerivative.GenerateDevEventReportRequest = New PelnoVik.RS_RadarDerivative.GenerateDevEventReportRequest()
            inValue.eventType = eventType
            inValue.fundGrpCode = fundGrpCode
            ' startDate and endDate are sent without an order check, so a reversed range reaches
            ' the service as given.
            inValue.startDate = startDate
            inValue.endDate = endDate
            inValue.destination = destination
            Dim retVal As PelnoVik.RS_RadarDerivative.GenerateDevEventReportResponse = CType(Me,PelnoVik.RS_RadarDerivative.IRadarDerivativeService).GenerateDevEventReport(inValue)
            Return retVal.GenerateDevEventReportResult
        End Function
    End Class
End Namespace
