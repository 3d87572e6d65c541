' Gives callers a typed proxy for the service contract, with every remote operation sent through
' MyBase.Channel, which ClientBase builds from the constructor's endpoint settings and shares
' across all calls on one instance. Most operations come in pairs: an interface member hands a
' whole request object to the channel and returns the response, while a public member takes plain
' parameters, fills a new request, reaches the first member by casting Me to the interface and
' unwraps one result field. Three operations pass their arguments to the channel directly. A call
' that faults the shared channel leaves the instance unusable, so callers then abort it and build
' a new client.
Option Strict On
Option Explicit On


Namespace RS_MatchingEngine
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class MatchingEngineServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_MatchingEngine.IMatchingEngineService)
        Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService
        
        ''' <summary>
        ''' Uses the single client endpoint for this contract in the application's configuration;
        ''' ClientBase throws when the configuration has none, or more than one, for the contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configuration endpoint element whose name attribute equals
        ''' endpointConfigurationName; binding and address both come from that element.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviours from the named configuration endpoint but replaces its
        ''' address with remoteAddress, given here as a URI string, so one configured element can
        ''' point at several servers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the address is an EndpointAddress, which can carry an
        ''' identity and headers beyond the plain URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from code alone, with no configuration lookup; the binding passed in
        ''' must match what the service exposes at remoteAddress, or calls fail.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract operation: the request object is sent unchanged
        ''' over the shared channel and the response object comes back. The EditorBrowsable
        ''' attribute keeps it out of ordinary IntelliSense lists, so the public wrapper below is
        ''' the usual entry point.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MatchingEngine_IMatchingEngineService_UpdateFoCTMPositionTrn(ByVal request As PelnoVik.RS_MatchingEngine.UpdateFoCTMPositionTrnRequest) As PelnoVik.RS_MatchingEngine.UpdateFoCTMPositionTrnResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.UpdateFoCTMPositionTrn
            Return MyBase.Channel.UpdateFoCTMPositionTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends a whole FoCTMPositionTrn table for the service to save. The table is serialized
        ''' into the request message, so changes the service makes are not written back into v_DT,
        ''' and the response is dropped, so no count of saved rows comes back.
        ''' </summary>
        Public Sub UpdateFoCTMPositionTrn(ByVal v_DT As DsProGenFo.FoCTMPositionTrnDataTable)
            Dim inValue As PelnoVik.RS_MatchingEngine.UpdateFoCTMPositionTrnRequest = New PelnoVik.RS_MatchingEngine.UpdateFoCTMPositionTrnRequest()
            inValue.v_DT = v_DT
            ' Casting Me to the interface is what reaches the explicit member above, because that
            ' member is bound to the interface under a different name and is called through the
            ' interface rather than directly.
            CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).UpdateFoCTMPositionTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' This interface member shares its name with the parameterless wrapper below; VB tells the
        ''' two apart by signature, one taking a request object and one taking nothing.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoCTMPositionTrn(ByVal request As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnRequest) As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetFoCTMPositionTrn
            Return MyBase.Channel.GetFoCTMPositionTrn(request)
        End Function
        
        ''' <summary>
        ''' Fetches FoCTMPositionTrn rows with no filter; the request object is created empty
        ''' because the operation takes no arguments, yet the contract still needs one to be sent.
        ''' </summary>
        Public Function GetFoCTMPositionTrn() As DsProGenFo.FoCTMPositionTrnDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnRequest = New PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnRequest()
            Dim retVal As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetFoCTMPositionTrn(inValue)
            ' The typed table inside the response is returned as received, with no check for
            ' Nothing, so callers that read its Rows must handle a missing result themselves.
            Return retVal.GetFoCTMPositionTrnResult
        End Function
        
        ''' <summary>
        ''' Explicit implementation reached only through the interface cast in
        ''' GetFoCTMPositionTrnByNotMatch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MatchingEngine_IMatchingEngineService_GetFoCTMPositionTrnByNotMatch(ByVal request As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByNotMatchRequest) As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByNotMatchResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetFoCTMPositionTrnByNotMatch
            Return MyBase.Channel.GetFoCTMPositionTrnByNotMatch(request)
        End Function
        
        ''' <summary>
        ''' Asks for FoCTMPositionTrn rows filtered by one cycle number, which the service receives
        ''' as v_iCycle.
        ''' </summary>
        Public Function GetFoCTMPositionTrnByNotMatch(ByVal v_iCycle As Integer) As DsProGenFo.FoCTMPositionTrnDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByNotMatchRequest = New PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByNotMatchRequest()
            ' Integer is a value type, so a caller passing Nothing sends 0 here rather than
            ' leaving the field unset; the service cannot tell 0 from an absent cycle.
            inValue.v_iCycle = v_iCycle
            Dim retVal As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByNotMatchResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetFoCTMPositionTrnByNotMatch(inValue)
            Return retVal.GetFoCTMPositionTrnByNotMatchResult
        End Function
        
        ''' <summary>
        ''' Request-object form of the six-field trade lookup, sharing its name with the wrapper
        ''' that follows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoCTMPositionTrnByMatchTrade(ByVal request As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByMatchTradeRequest) As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByMatchTradeResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetFoCTMPositionTrnByMatchTrade
            Return MyBase.Channel.GetFoCTMPositionTrnByMatchTrade(request)
        End Function
        
        ''' <summary>
        ''' Fills six request fields by name. Five are Strings, so swapping, for example,
        ''' v_sBrokerBIC and v_sClientBIC in a call still compiles and simply sends each value under
        ''' the other field.
        ''' </summary>
        Public Function GetFoCTMPositionTrnByMatchTrade(ByVal v_sBrokerBIC As String, ByVal v_sClientBIC As String, ByVal v_sStockCode As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_iCycle As Integer) As DsProGenFo.FoCTMPositionTrnDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByMatchTradeRequest = New PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByMatchTradeRequest()
            inValue.v_sBrokerBIC = v_sBrokerBIC
            inValue.v_sClientBIC = v_sClientBIC
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_iCycle = v_iCycle
            ' One round trip carries all six values; the response holds only the resulting table.
            Dim retVal As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByMatchTradeResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetFoCTMPositionTrnByMatchTrade(inValue)
            Return retVal.GetFoCTMPositionTrnByMatchTradeResult
        End Function
        
        ''' <summary>
        ''' Request-object form used by the three-argument delete wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteFoCTMPositionTrnByBrokerBIC(ByVal request As PelnoVik.RS_MatchingEngine.DeleteFoCTMPositionTrnByBrokerBICRequest) As PelnoVik.RS_MatchingEngine.DeleteFoCTMPositionTrnByBrokerBICResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.DeleteFoCTMPositionTrnByBrokerBIC
            Return MyBase.Channel.DeleteFoCTMPositionTrnByBrokerBIC(request)
        End Function
        
        ''' <summary>
        ''' Deletes FoCTMPositionTrn rows for one broker BIC, trade date and cycle, all sent
        ''' together in one request; the response is discarded, so callers learn of a failure only
        ''' through an exception.
        ''' </summary>
        Public Sub DeleteFoCTMPositionTrnByBrokerBIC(ByVal v_sBrokerBIC As String, ByVal v_dtTradeDate As Date, ByVal v_iCycle As Integer)
            Dim inValue As PelnoVik.RS_MatchingEngine.DeleteFoCTMPositionTrnByBrokerBICRequest = New PelnoVik.RS_MatchingEngine.DeleteFoCTMPositionTrnByBrokerBICRequest()
            inValue.v_sBrokerBIC = v_sBrokerBIC
            ' Date is a value type: passing Nothing sends DateTime.MinValue, midnight on 1 January
            ' of year 1, not an empty date.
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_iCycle = v_iCycle
            CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).DeleteFoCTMPositionTrnByBrokerBIC(inValue)
        End Sub
        
        ''' <summary>
        ''' Unlike most operations here, this one is declared on the interface with plain
        ''' parameters, so no request object is built and this public method is itself the interface
        ''' implementation.
        ''' </summary>
        Public Sub DeleteFoCTMPositionTrnByUnMatched(ByVal v_dtTradeDate As Date, ByVal v_iCycle As Integer) Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.DeleteFoCTMPositionTrnByUnMatched
            ' Arguments go to the channel in the order date then cycle; the call returns nothing
            ' to check.
            MyBase.Channel.DeleteFoCTMPositionTrnByUnMatched(v_dtTradeDate, v_iCycle)
        End Sub
        
        ''' <summary>
        ''' Request-object form of the broker BIC, date and cycle lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoCTMPositionTrnByBIC_Date_Cycle(ByVal request As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByBIC_Date_CycleRequest) As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByBIC_Date_CycleResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetFoCTMPositionTrnByBIC_Date_Cycle
            Return MyBase.Channel.GetFoCTMPositionTrnByBIC_Date_Cycle(request)
        End Function
        
        ''' <summary>
        ''' Takes the same three values in the same order as DeleteFoCTMPositionTrnByBrokerBIC, but
        ''' returns a FoCTMPositionTrn table instead of deleting.
        ''' </summary>
        Public Function GetFoCTMPositionTrnByBIC_Date_Cycle(ByVal v_sBrokerBIC As String, ByVal v_dtTradeDate As Date, ByVal v_iCycle As Integer) As DsProGenFo.FoCTMPositionTrnDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByBIC_Date_CycleRequest = New PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByBIC_Date_CycleRequest()
            inValue.v_sBrokerBIC = v_sBrokerBIC
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_iCycle = v_iCycle
            Dim retVal As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByBIC_Date_CycleResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetFoCTMPositionTrnByBIC_Date_Cycle(inValue)
            Return retVal.GetFoCTMPositionTrnByBIC_Date_CycleResult
        End Function
        
        ''' <summary>
        ''' Reached only through the interface cast in GetFoCTMPositionTrnByCTMID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MatchingEngine_IMatchingEngineService_GetFoCTMPositionTrnByCTMID(ByVal request As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByCTMIDRequest) As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByCTMIDResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetFoCTMPositionTrnByCTMID
            Return MyBase.Channel.GetFoCTMPositionTrnByCTMID(request)
        End Function
        
        ''' <summary>
        ''' Looks up FoCTMPositionTrn rows by one string key, v_sCTMID; the return is a table, not a
        ''' single row, so callers check its row count before reading.
        ''' </summary>
        Public Function GetFoCTMPositionTrnByCTMID(ByVal v_sCTMID As String) As DsProGenFo.FoCTMPositionTrnDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByCTMIDRequest = New PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByCTMIDRequest()
            inValue.v_sCTMID = v_sCTMID
            Dim retVal As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByCTMIDResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetFoCTMPositionTrnByCTMID(inValue)
            Return retVal.GetFoCTMPositionTrnByCTMIDResult
        End Function
        
        ''' <summary>
        ''' Request-object form of the trade date and cycle lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoCTMPositionTrnByMatchedTrade_Cycle(ByVal request As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByMatchedTrade_CycleRequest) As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByMatchedTrade_CycleResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetFoCTMPositionTrnByMatchedTrade_Cycle
            Return MyBase.Channel.GetFoCTMPositionTrnByMatchedTrade_Cycle(request)
        End Function
        
        ''' <summary>
        ''' Parameter order here is date then cycle, the reverse of CTMMatchedTradeReport; because
        ''' the two types differ, a swapped call does not compile.
        ''' </summary>
        Public Function GetFoCTMPositionTrnByMatchedTrade_Cycle(ByVal v_dtTradeDate As Date, ByVal v_iCycle As Integer) As DsProGenFo.FoCTMPositionTrnDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByMatchedTrade_CycleRequest = New PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByMatchedTrade_CycleRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_iCycle = v_iCycle
            Dim retVal As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByMatchedTrade_CycleResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetFoCTMPositionTrnByMatchedTrade_Cycle(inValue)
            Return retVal.GetFoCTMPositionTrnByMatchedTrade_CycleResult
        End Function
        
        ''' <summary>
        ''' Request-object form of the broker BIC and trade date lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoCTMPositionTrnByBrokerBIC_TradeDate_All(ByVal request As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByBrokerBIC_TradeDate_AllRequest) As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByBrokerBIC_TradeDate_AllResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetFoCTMPositionTrnByBrokerBIC_TradeDate_All
            Return MyBase.Channel.GetFoCTMPositionTrnByBrokerBIC_TradeDate_All(request)
        End Function
        
        ''' <summary>
        ''' Takes the same broker BIC, date and cycle triple as GetFoCTMPositionTrnByBIC_Date_Cycle
        ''' and returns the same table type, but it is a separate contract operation, and what
        ''' separates the two results is decided by the service.
        ''' </summary>
        Public Function GetFoCTMPositionTrnByBrokerBIC_TradeDate_All(ByVal v_sBrokerBIC As String, ByVal v_dtTradeDate As Date, ByVal v_iCycle As Integer) As DsProGenFo.FoCTMPositionTrnDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByBrokerBIC_TradeDate_AllRequest = New PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByBrokerBIC_TradeDate_AllRequest()
            inValue.v_sBrokerBIC = v_sBrokerBIC
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_iCycle = v_iCycle
            Dim retVal As PelnoVik.RS_MatchingEngine.GetFoCTMPositionTrnByBrokerBIC_TradeDate_AllResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetFoCTMPositionTrnByBrokerBIC_TradeDate_All(inValue)
            Return retVal.GetFoCTMPositionTrnByBrokerBIC_TradeDate_AllResult
        End Function
        
        ''' <summary>
        ''' Request-object form of the reference number update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateRefNumber(ByVal request As PelnoVik.RS_MatchingEngine.UpdateRefNumberRequest) As PelnoVik.RS_MatchingEngine.UpdateRefNumberResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.UpdateRefNumber
            Return MyBase.Channel.UpdateRefNumber(request)
        End Function
        
        ''' <summary>
        ''' Sends two Strings, the first into v_sRefNumber and the second into v_sqCTMID; because
        ''' both are Strings, the compiler does not catch them passed in the wrong order.
        ''' </summary>
        Public Sub UpdateRefNumber(ByVal v_sRefNumber As String, ByVal v_sqCTMID As String)
            Dim inValue As PelnoVik.RS_MatchingEngine.UpdateRefNumberRequest = New PelnoVik.RS_MatchingEngine.UpdateRefNumberRequest()
            inValue.v_sRefNumber = v_sRefNumber
            inValue.v_sqCTMID = v_sqCTMID
            CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).UpdateRefNumber(inValue)
        End Sub
        
        ''' <summary>
        ''' Reached only through the interface cast in GetStockLocalCodeByExtCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MatchingEngine_IMatchingEngineService_GetStockLocalCodeByExtCode(ByVal request As PelnoVik.RS_MatchingEngine.GetStockLocalCodeByExtCodeRequest) As PelnoVik.RS_MatchingEngine.GetStockLocalCodeByExtCodeResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetStockLocalCodeByExtCode
            Return MyBase.Channel.GetStockLocalCodeByExtCode(request)
        End Function
        
        ''' <summary>
        ''' Translates one external stock code into a local code through the service and returns the
        ''' plain String from the response; each call is its own round trip, whereas
        ''' GetFoCTMMapStockPdf returns a FoCTMMapStockPdf table in one call.
        ''' </summary>
        Public Function GetStockLocalCodeByExtCode(ByVal v_sExtCode As String) As String
            Dim inValue As PelnoVik.RS_MatchingEngine.GetStockLocalCodeByExtCodeRequest = New PelnoVik.RS_MatchingEngine.GetStockLocalCodeByExtCodeRequest()
            inValue.v_sExtCode = v_sExtCode
            Dim retVal As PelnoVik.RS_MatchingEngine.GetStockLocalCodeByExtCodeResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetStockLocalCodeByExtCode(inValue)
            Return retVal.GetStockLocalCodeByExtCodeResult
        End Function
        
        ''' <summary>
        ''' Request-object form of the reverse stock code lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetExtCodeByLocalCodeAndSourceType(ByVal request As PelnoVik.RS_MatchingEngine.GetExtCodeByLocalCodeAndSourceTypeRequest) As PelnoVik.RS_MatchingEngine.GetExtCodeByLocalCodeAndSourceTypeResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetExtCodeByLocalCodeAndSourceType
            Return MyBase.Channel.GetExtCodeByLocalCodeAndSourceType(request)
        End Function
        
        ''' <summary>
        ''' Takes a local code plus a source type and returns a String; the source type is part of
        ''' the key sent, so both values must be supplied.
        ''' </summary>
        Public Function GetExtCodeByLocalCodeAndSourceType(ByVal v_sLocalCode As String, ByVal v_sSourceType As String) As String
            Dim inValue As PelnoVik.RS_MatchingEngine.GetExtCodeByLocalCodeAndSourceTypeRequest = New PelnoVik.RS_MatchingEngine.GetExtCodeByLocalCodeAndSourceTypeRequest()
            inValue.v_sLocalCode = v_sLocalCode
            inValue.v_sSourceType = v_sSourceType
            Dim retVal As PelnoVik.RS_MatchingEngine.GetExtCodeByLocalCodeAndSourceTypeResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetExtCodeByLocalCodeAndSourceType(inValue)
            Return retVal.GetExtCodeByLocalCodeAndSourceTypeResult
        End Function
        
        ''' <summary>
        ''' Request-object form of the unfiltered stock map read, overloaded by name with the
        ''' wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoCTMMapStockPdf(ByVal request As PelnoVik.RS_MatchingEngine.GetFoCTMMapStockPdfRequest) As PelnoVik.RS_MatchingEngine.GetFoCTMMapStockPdfResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetFoCTMMapStockPdf
            Return MyBase.Channel.GetFoCTMMapStockPdf(request)
        End Function
        
        ''' <summary>
        ''' Returns FoCTMMapStockPdf rows with no filter. The three filtered reads that follow, by
        ''' external code, source type and local code, return this same table type, so code that
        ''' handles the result can be shared.
        ''' </summary>
        Public Function GetFoCTMMapStockPdf() As DsProGenFo.FoCTMMapStockPdfDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetFoCTMMapStockPdfRequest = New PelnoVik.RS_MatchingEngine.GetFoCTMMapStockPdfRequest()
            Dim retVal As PelnoVik.RS_MatchingEngine.GetFoCTMMapStockPdfResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetFoCTMMapStockPdf(inValue)
            Return retVal.GetFoCTMMapStockPdfResult
        End Function
        
        ''' <summary>
        ''' Reached only through the interface cast in GetFoCTMMapStockByExtCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MatchingEngine_IMatchingEngineService_GetFoCTMMapStockByExtCode(ByVal request As PelnoVik.RS_MatchingEngine.GetFoCTMMapStockByExtCodeRequest) As PelnoVik.RS_MatchingEngine.GetFoCTMMapStockByExtCodeResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetFoCTMMapStockByExtCode
            Return MyBase.Channel.GetFoCTMMapStockByExtCode(request)
        End Function
        
        ''' <summary>
        ''' Filters the stock map by external code and returns a table that may hold zero, one or
        ''' several rows, while GetStockLocalCodeByExtCode gives a single String for the same kind
        ''' of key.
        ''' </summary>
        Public Function GetFoCTMMapStockByExtCode(ByVal v_sExtCode As String) As DsProGenFo.FoCTMMapStockPdfDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetFoCTMMapStockByExtCodeRequest = New PelnoVik.RS_MatchingEngine.GetFoCTMMapStockByExtCodeRequest()
            inValue.v_sExtCode = v_sExtCode
            Dim retVal As PelnoVik.RS_MatchingEngine.GetFoCTMMapStockByExtCodeResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetFoCTMMapStockByExtCode(inValue)
            Return retVal.GetFoCTMMapStockByExtCodeResult
        End Function
        
        ''' <summary>
        ''' Reached only through the interface cast in GetFoCTMMapStockBySourceType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MatchingEngine_IMatchingEngineService_GetFoCTMMapStockBySourceType(ByVal request As PelnoVik.RS_MatchingEngine.GetFoCTMMapStockBySourceTypeRequest) As PelnoVik.RS_MatchingEngine.GetFoCTMMapStockBySourceTypeResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetFoCTMMapStockBySourceType
            Return MyBase.Channel.GetFoCTMMapStockBySourceType(request)
        End Function
        
        ''' <summary>
        ''' Filters the stock map by v_sSourceType, the same kind of value taken by
        ''' GetExtCodeByLocalCodeAndSourceType and InsertFoCTMMapStock.
        ''' </summary>
        Public Function GetFoCTMMapStockBySourceType(ByVal v_sSourceType As String) As DsProGenFo.FoCTMMapStockPdfDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetFoCTMMapStockBySourceTypeRequest = New PelnoVik.RS_MatchingEngine.GetFoCTMMapStockBySourceTypeRequest()
            inValue.v_sSourceType = v_sSourceType
            Dim retVal As PelnoVik.RS_MatchingEngine.GetFoCTMMapStockBySourceTypeResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetFoCTMMapStockBySourceType(inValue)
            Return retVal.GetFoCTMMapStockBySourceTypeResult
        End Function
        
        ''' <summary>
        ''' Bound to the interface under a prefixed name, so it is reached only through the cast in
        ''' GetFoCTMMapStockByLocalCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MatchingEngine_IMatchingEngineService_GetFoCTMMapStockByLocalCode(ByVal request As PelnoVik.RS_MatchingEngine.GetFoCTMMapStockByLocalCodeRequest) As PelnoVik.RS_MatchingEngine.GetFoCTMMapStockByLocalCodeResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetFoCTMMapStockByLocalCode
            Return MyBase.Channel.GetFoCTMMapStockByLocalCode(request)
        End Function
        
        ''' <summary>
        ''' Filters the stock map by local code and returns the same FoCTMMapStockPdf table type as
        ''' the other stock map reads.
        ''' </summary>
        Public Function GetFoCTMMapStockByLocalCode(ByVal v_sLocalCode As String) As DsProGenFo.FoCTMMapStockPdfDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetFoCTMMapStockByLocalCodeRequest = New PelnoVik.RS_MatchingEngine.GetFoCTMMapStockByLocalCodeRequest()
            inValue.v_sLocalCode = v_sLocalCode
            Dim retVal As PelnoVik.RS_MatchingEngine.GetFoCTMMapStockByLocalCodeResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetFoCTMMapStockByLocalCode(inValue)
            Return retVal.GetFoCTMMapStockByLocalCodeResult
        End Function
        
        ''' <summary>
        ''' Explicit implementation for the stock map save; the public Sub below is its only caller
        ''' in this class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MatchingEngine_IMatchingEngineService_UpdateFoCTMMapStockPdf(ByVal request As PelnoVik.RS_MatchingEngine.UpdateFoCTMMapStockPdfRequest) As PelnoVik.RS_MatchingEngine.UpdateFoCTMMapStockPdfResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.UpdateFoCTMMapStockPdf
            Return MyBase.Channel.UpdateFoCTMMapStockPdf(request)
        End Function
        
        ''' <summary>
        ''' Saves a FoCTMMapStockPdf table, the type the stock map reads return, so a table read,
        ''' edited and passed back fits directly. The parameter is named DT rather than v_DT, and
        ''' the request field uses that same name.
        ''' </summary>
        Public Sub UpdateFoCTMMapStockPdf(ByVal DT As DsProGenFo.FoCTMMapStockPdfDataTable)
            Dim inValue As PelnoVik.RS_MatchingEngine.UpdateFoCTMMapStockPdfRequest = New PelnoVik.RS_MatchingEngine.UpdateFoCTMMapStockPdfRequest()
            inValue.DT = DT
            CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).UpdateFoCTMMapStockPdf(inValue)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation for the stock map delete by external code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MatchingEngine_IMatchingEngineService_DeleteFoCTMMapStockByExtCode(ByVal request As PelnoVik.RS_MatchingEngine.DeleteFoCTMMapStockByExtCodeRequest) As PelnoVik.RS_MatchingEngine.DeleteFoCTMMapStockByExtCodeResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.DeleteFoCTMMapStockByExtCode
            Return MyBase.Channel.DeleteFoCTMMapStockByExtCode(request)
        End Function
        
        ''' <summary>
        ''' Deletes stock map entries by external code alone, with no date or cycle filter; the
        ''' response is ignored and no count comes back.
        ''' </summary>
        Public Sub DeleteFoCTMMapStockByExtCode(ByVal v_sExtCode As String)
            Dim inValue As PelnoVik.RS_MatchingEngine.DeleteFoCTMMapStockByExtCodeRequest = New PelnoVik.RS_MatchingEngine.DeleteFoCTMMapStockByExtCodeRequest()
            inValue.v_sExtCode = v_sExtCode
            CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).DeleteFoCTMMapStockByExtCode(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-object form of the single stock map insert.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function InsertFoCTMMapStock(ByVal request As PelnoVik.RS_MatchingEngine.InsertFoCTMMapStockRequest) As PelnoVik.RS_MatchingEngine.InsertFoCTMMapStockResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.InsertFoCTMMapStock
            Return MyBase.Channel.InsertFoCTMMapStock(request)
        End Function
        
        ''' <summary>
        ''' Adds one stock map entry from five separate values instead of a table, so no DataTable
        ''' has to be built for a single row. v_sKeyInDate is a Date, and the other four are Strings
        ''' whose order the compiler does not check.
        ''' </summary>
        Public Sub InsertFoCTMMapStock(ByVal v_sExtCode As String, ByVal v_sLocalCode As String, ByVal v_sSourceType As String, ByVal v_sKeyInDate As Date, ByVal v_sKeyInBy As String)
            Dim inValue As PelnoVik.RS_MatchingEngine.InsertFoCTMMapStockRequest = New PelnoVik.RS_MatchingEngine.InsertFoCTMMapStockRequest()
            inValue.v_sExtCode = v_sExtCode
            inValue.v_sLocalCode = v_sLocalCode
            inValue.v_sSourceType = v_sSourceType
            ' As a value type, a Date of Nothing sends DateTime.MinValue rather than the current
            ' time, so callers pass the time they want recorded, such as Now.
            inValue.v_sKeyInDate = v_sKeyInDate
            inValue.v_sKeyInBy = v_sKeyInBy
            CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).InsertFoCTMMapStock(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-object form of the cash mapping read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetNorrotorCashMappingCode(ByVal request As PelnoVik.RS_MatchingEngine.GetNorrotorCashMappingCodeRequest) As PelnoVik.RS_MatchingEngine.GetNorrotorCashMappingCodeResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetNorrotorCashMappingCode
            Return MyBase.Channel.GetNorrotorCashMappingCode(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns the same FoCTMMapStockPdf table type as the stock map
        ''' reads, so its rows carry the stock map's columns.
        ''' </summary>
        Public Function GetNorrotorCashMappingCode() As DsProGenFo.FoCTMMapStockPdfDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetNorrotorCashMappingCodeRequest = New PelnoVik.RS_MatchingEngine.GetNorrotorCashMappingCodeRequest()
            Dim retVal As PelnoVik.RS_MatchingEngine.GetNorrotorCashMappingCodeResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetNorrotorCashMappingCode(inValue)
            Return retVal.GetNorrotorCashMappingCodeResult
        End Function
        
        ''' <summary>
        ''' Reached only through the interface cast in GetFundLocalCodeByExtCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MatchingEngine_IMatchingEngineService_GetFundLocalCodeByExtCode(ByVal request As PelnoVik.RS_MatchingEngine.GetFundLocalCodeByExtCodeRequest) As PelnoVik.RS_MatchingEngine.GetFundLocalCodeByExtCodeResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetFundLocalCodeByExtCode
            Return MyBase.Channel.GetFundLocalCodeByExtCode(request)
        End Function
        
        ''' <summary>
        ''' Fund counterpart of GetStockLocalCodeByExtCode: one external code in, one String out,
        ''' one round trip per call.
        ''' </summary>
        Public Function GetFundLocalCodeByExtCode(ByVal v_sExtCode As String) As String
            Dim inValue As PelnoVik.RS_MatchingEngine.GetFundLocalCodeByExtCodeRequest = New PelnoVik.RS_MatchingEngine.GetFundLocalCodeByExtCodeRequest()
            inValue.v_sExtCode = v_sExtCode
            Dim retVal As PelnoVik.RS_MatchingEngine.GetFundLocalCodeByExtCodeResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetFundLocalCodeByExtCode(inValue)
            Return retVal.GetFundLocalCodeByExtCodeResult
        End Function
        
        ''' <summary>
        ''' Request-object form of the unfiltered fund map read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoCTMMapFundPdf(ByVal request As PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfRequest) As PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetFoCTMMapFundPdf
            Return MyBase.Channel.GetFoCTMMapFundPdf(request)
        End Function
        
        ''' <summary>
        ''' Returns FoCTMMapFundPdf rows with no filter; FoCTMMapFundPdfDataTable is a distinct type
        ''' from the stock map tables, and one cannot be passed where the other is expected.
        ''' </summary>
        Public Function GetFoCTMMapFundPdf() As DsProGenFo.FoCTMMapFundPdfDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfRequest = New PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfRequest()
            Dim retVal As PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetFoCTMMapFundPdf(inValue)
            Return retVal.GetFoCTMMapFundPdfResult
        End Function
        
        ''' <summary>
        ''' Reached only through the interface cast in GetFoCTMMapFundPdfByExtCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MatchingEngine_IMatchingEngineService_GetFoCTMMapFundPdfByExtCode(ByVal request As PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfByExtCodeRequest) As PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfByExtCodeResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetFoCTMMapFundPdfByExtCode
            Return MyBase.Channel.GetFoCTMMapFundPdfByExtCode(request)
        End Function
        
        ''' <summary>
        ''' Filters the fund map by external code and returns a table rather than the single String
        ''' that GetFundLocalCodeByExtCode gives.
        ''' </summary>
        Public Function GetFoCTMMapFundPdfByExtCode(ByVal v_sExtCode As String) As DsProGenFo.FoCTMMapFundPdfDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfByExtCodeRequest = New PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfByExtCodeRequest()
            inValue.v_sExtCode = v_sExtCode
            Dim retVal As PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfByExtCodeResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetFoCTMMapFundPdfByExtCode(inValue)
            Return retVal.GetFoCTMMapFundPdfByExtCodeResult
        End Function
        
        ''' <summary>
        ''' Explicit implementation for the fund map save.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MatchingEngine_IMatchingEngineService_UpdateFoCTMMapFundPdf(ByVal request As PelnoVik.RS_MatchingEngine.UpdateFoCTMMapFundPdfRequest) As PelnoVik.RS_MatchingEngine.UpdateFoCTMMapFundPdfResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.UpdateFoCTMMapFundPdf
            Return MyBase.Channel.UpdateFoCTMMapFundPdf(request)
        End Function
        
        ''' <summary>
        ''' Saves a FoCTMMapFundPdf table, the type all five FoCTMMapFundPdf reads here return; like
        ''' UpdateFoCTMMapStockPdf it fills a request field named DT and discards the response.
        ''' </summary>
        Public Sub UpdateFoCTMMapFundPdf(ByVal DT As DsProGenFo.FoCTMMapFundPdfDataTable)
            Dim inValue As PelnoVik.RS_MatchingEngine.UpdateFoCTMMapFundPdfRequest = New PelnoVik.RS_MatchingEngine.UpdateFoCTMMapFundPdfRequest()
            inValue.DT = DT
            CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).UpdateFoCTMMapFundPdf(inValue)
        End Sub
        
        ''' <summary>
        ''' Reached only through the interface cast in GetFoCTMMapFundPdfByLocalCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MatchingEngine_IMatchingEngineService_GetFoCTMMapFundPdfByLocalCode(ByVal request As PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfByLocalCodeRequest) As PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfByLocalCodeResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetFoCTMMapFundPdfByLocalCode
            Return MyBase.Channel.GetFoCTMMapFundPdfByLocalCode(request)
        End Function
        
        ''' <summary>
        ''' Filters the fund map by local code alone; GetFoCTMMapFundPdfBySourceType_LocalCode sends
        ''' a source type as well.
        ''' </summary>
        Public Function GetFoCTMMapFundPdfByLocalCode(ByVal v_sLocalCode As String) As DsProGenFo.FoCTMMapFundPdfDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfByLocalCodeRequest = New PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfByLocalCodeRequest()
            inValue.v_sLocalCode = v_sLocalCode
            Dim retVal As PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfByLocalCodeResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetFoCTMMapFundPdfByLocalCode(inValue)
            Return retVal.GetFoCTMMapFundPdfByLocalCodeResult
        End Function
        
        ''' <summary>
        ''' Request-object form of the combined fund and stock upload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UploadFoCTMMapFundandStock(ByVal request As PelnoVik.RS_MatchingEngine.UploadFoCTMMapFundandStockRequest) As PelnoVik.RS_MatchingEngine.UploadFoCTMMapFundandStockResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.UploadFoCTMMapFundandStock
            Return MyBase.Channel.UploadFoCTMMapFundandStock(request)
        End Function
        
        ''' <summary>
        ''' The only wrapper that returns a Boolean and the only one taking an untyped
        ''' System.Data.DataTable, so nothing at compile time or in this method checks the columns
        ''' of v_sDT.
        ''' </summary>
        Public Function UploadFoCTMMapFundandStock(ByVal v_sDT As System.Data.DataTable, ByVal v_sUser As String) As Boolean
            Dim inValue As PelnoVik.RS_MatchingEngine.UploadFoCTMMapFundandStockRequest = New PelnoVik.RS_MatchingEngine.UploadFoCTMMapFundandStockRequest()
            inValue.v_sDT = v_sDT
            ' v_sUser travels in the same request as the table, one user name for the whole
            ' upload.
            inValue.v_sUser = v_sUser
            Dim retVal As PelnoVik.RS_MatchingEngine.UploadFoCTMMapFundandStockResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).UploadFoCTMMapFundandStock(inValue)
            ' The Boolean is passed through as the response holds it; a False result arrives as a
            ' normal return, not an exception, so callers must test it.
            Return retVal.UploadFoCTMMapFundandStockResult
        End Function
        
        ''' <summary>
        ''' Request-object form of the source type and local code fund lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoCTMMapFundPdfBySourceType_LocalCode(ByVal request As PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfBySourceType_LocalCodeRequest) As PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfBySourceType_LocalCodeResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetFoCTMMapFundPdfBySourceType_LocalCode
            Return MyBase.Channel.GetFoCTMMapFundPdfBySourceType_LocalCode(request)
        End Function
        
        ''' <summary>
        ''' Sends source type first, then local code; both are Strings, so reversing them compiles
        ''' and queries with each value in the other field.
        ''' </summary>
        Public Function GetFoCTMMapFundPdfBySourceType_LocalCode(ByVal v_sSourceType As String, ByVal v_sLocalCode As String) As DsProGenFo.FoCTMMapFundPdfDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfBySourceType_LocalCodeRequest = New PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfBySourceType_LocalCodeRequest()
            inValue.v_sSourceType = v_sSourceType
            inValue.v_sLocalCode = v_sLocalCode
            Dim retVal As PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfBySourceType_LocalCodeResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetFoCTMMapFundPdfBySourceType_LocalCode(inValue)
            Return retVal.GetFoCTMMapFundPdfBySourceType_LocalCodeResult
        End Function
        
        ''' <summary>
        ''' Request-object form of the source type and external code fund lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoCTMMapFundPdfBySourceType_ExtCode(ByVal request As PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfBySourceType_ExtCodeRequest) As PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfBySourceType_ExtCodeResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetFoCTMMapFundPdfBySourceType_ExtCode
            Return MyBase.Channel.GetFoCTMMapFundPdfBySourceType_ExtCode(request)
        End Function
        
        ''' <summary>
        ''' Mirror of the previous lookup keyed by external code; source type still comes first in
        ''' the parameter list.
        ''' </summary>
        Public Function GetFoCTMMapFundPdfBySourceType_ExtCode(ByVal v_sSourceType As String, ByVal v_sExtCode As String) As DsProGenFo.FoCTMMapFundPdfDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfBySourceType_ExtCodeRequest = New PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfBySourceType_ExtCodeRequest()
            inValue.v_sSourceType = v_sSourceType
            inValue.v_sExtCode = v_sExtCode
            Dim retVal As PelnoVik.RS_MatchingEngine.GetFoCTMMapFundPdfBySourceType_ExtCodeResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetFoCTMMapFundPdfBySourceType_ExtCode(inValue)
            Return retVal.GetFoCTMMapFundPdfBySourceType_ExtCodeResult
        End Function
        
        ''' <summary>
        ''' Request-object form of the holding match read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPortHoldingMatchByCP(ByVal request As PelnoVik.RS_MatchingEngine.GetPortHoldingMatchByCPRequest) As PelnoVik.RS_MatchingEngine.GetPortHoldingMatchByCPResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetPortHoldingMatchByCP
            Return MyBase.Channel.GetPortHoldingMatchByCP(request)
        End Function
        
        ''' <summary>
        ''' Reads holding match rows for one value date, CP code and fund code, returning a
        ''' DsProGenBo table rather than the DsProGenFo tables the CTM reads return.
        ''' </summary>
        Public Function GetPortHoldingMatchByCP(ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_sFundCode As String) As DsProGenBo.spGetPortHoldingMatchDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetPortHoldingMatchByCPRequest = New PelnoVik.RS_MatchingEngine.GetPortHoldingMatchByCPRequest()
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_MatchingEngine.GetPortHoldingMatchByCPResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetPortHoldingMatchByCP(inValue)
            Return retVal.GetPortHoldingMatchByCPResult
        End Function
        
        ''' <summary>
        ''' Second of the three operations implemented with plain parameters; it takes none, so no
        ''' request object exists and the call goes straight to the channel.
        ''' </summary>
        Public Sub DeleteAllExtRec() Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.DeleteAllExtRec
            ' Nothing is sent or returned, so the scope of the operation is decided wholly by the
            ' service.
            MyBase.Channel.DeleteAllExtRec
        End Sub
        
        ''' <summary>
        ''' Reached only through the interface cast in UpdatePHMExtRec.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MatchingEngine_IMatchingEngineService_UpdatePHMExtRec(ByVal request As PelnoVik.RS_MatchingEngine.UpdatePHMExtRecRequest) As PelnoVik.RS_MatchingEngine.UpdatePHMExtRecResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.UpdatePHMExtRec
            Return MyBase.Channel.UpdatePHMExtRec(request)
        End Function
        
        ''' <summary>
        ''' Sends a BoAAAPHMTempTrn table; the response is not read, so no outcome of the save
        ''' reaches the caller unless the channel throws.
        ''' </summary>
        Public Sub UpdatePHMExtRec(ByVal v_DT As DsProGenBo.BoAAAPHMTempTrnDataTable)
            Dim inValue As PelnoVik.RS_MatchingEngine.UpdatePHMExtRecRequest = New PelnoVik.RS_MatchingEngine.UpdatePHMExtRecRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).UpdatePHMExtRec(inValue)
        End Sub
        
        ''' <summary>
        ''' Reached only through the interface cast in GetPHMSettLegByCPCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MatchingEngine_IMatchingEngineService_GetPHMSettLegByCPCode(ByVal request As PelnoVik.RS_MatchingEngine.GetPHMSettLegByCPCodeRequest) As PelnoVik.RS_MatchingEngine.GetPHMSettLegByCPCodeResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetPHMSettLegByCPCode
            Return MyBase.Channel.GetPHMSettLegByCPCode(request)
        End Function
        
        ''' <summary>
        ''' This returns pBoAAAPHMSettLegSelectByCPCodeDataTable, while UpdatePHMSettLeg takes
        ''' BoAAAPHMSettleLegCalsavoDataTable. Rows read here must be copied into the other type before
        ''' they can be saved.
        ''' </summary>
        Public Function GetPHMSettLegByCPCode(ByVal v_sCPCode As String) As dsCALSAVOSystem.pBoAAAPHMSettLegSelectByCPCodeDataTable
            ' The CP code is the only field sent; UpdatePHMSettLeg takes the same v_sCPCode
            ' alongside its table.
            Dim inValue As PelnoVik.RS_MatchingEngine.GetPHMSettLegByCPCodeRequest = New PelnoVik.RS_MatchingEngine.GetPHMSettLegByCPCodeRequest()
            inValue.v_sCPCode = v_sCPCode
            Dim retVal As PelnoVik.RS_MatchingEngine.GetPHMSettLegByCPCodeResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetPHMSettLegByCPCode(inValue)
            Return retVal.GetPHMSettLegByCPCodeResult
        End Function
        
        ''' <summary>
        ''' Request-object form of the settle-leg save; the wrapper below shares its name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdatePHMSettLeg(ByVal request As PelnoVik.RS_MatchingEngine.UpdatePHMSettLegRequest) As PelnoVik.RS_MatchingEngine.UpdatePHMSettLegResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.UpdatePHMSettLeg
            Return MyBase.Channel.UpdatePHMSettLeg(request)
        End Function
        
        ''' <summary>
        ''' Sends the CP code next to the table, so the service receives the key separately from the
        ''' rows; nothing here compares v_sCPCode with values inside the rows.
        ''' </summary>
        Public Sub UpdatePHMSettLeg(ByVal v_sCPCode As String, ByVal v_DT As dsCALSAVOSystem.BoAAAPHMSettleLegCalsavoDataTable)
            Dim inValue As PelnoVik.RS_MatchingEngine.UpdatePHMSettLegRequest = New PelnoVik.RS_MatchingEngine.UpdatePHMSettLegRequest()
            inValue.v_sCPCode = v_sCPCode
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).UpdatePHMSettLeg(inValue)
        End Sub
        
        ''' <summary>
        ''' Reached only through the interface cast in UpdatePHMTrn.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MatchingEngine_IMatchingEngineService_UpdatePHMTrn(ByVal request As PelnoVik.RS_MatchingEngine.UpdatePHMTrnRequest) As PelnoVik.RS_MatchingEngine.UpdatePHMTrnResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.UpdatePHMTrn
            Return MyBase.Channel.UpdatePHMTrn(request)
        End Function
        
        ''' <summary>
        ''' Saves a BoAAAPHMTrn table, the same type GetPHMTable returns, so a table read with
        ''' GetPHMTable can be passed back here after edits.
        ''' </summary>
        Public Sub UpdatePHMTrn(ByVal v_DT As DsProGenBo.BoAAAPHMTrnDataTable)
            Dim inValue As PelnoVik.RS_MatchingEngine.UpdatePHMTrnRequest = New PelnoVik.RS_MatchingEngine.UpdatePHMTrnRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).UpdatePHMTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Third operation implemented directly, with no parameters and no request object.
        ''' </summary>
        Public Sub DeleteAll() Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.DeleteAll
            ' No argument limits the call, so its effect is fixed by the service; DeleteAllExtRec
            ' is a separate operation, and calling one does not invoke the other.
            MyBase.Channel.DeleteAll
        End Sub
        
        ''' <summary>
        ''' Reached only through the interface cast in GetDataByCPCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MatchingEngine_IMatchingEngineService_GetDataByCPCode(ByVal request As PelnoVik.RS_MatchingEngine.GetDataByCPCodeRequest) As PelnoVik.RS_MatchingEngine.GetDataByCPCodeResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetDataByCPCode
            Return MyBase.Channel.GetDataByCPCode(request)
        End Function
        
        ''' <summary>
        ''' Returns BoAAAPHMExcelCol rows for one CP code; GetPHMExcelCol returns the same type with
        ''' no filter, and UpdatePHMExcelCol saves it.
        ''' </summary>
        Public Function GetDataByCPCode(ByVal v_sCPCode As String) As DsProGenBo.BoAAAPHMExcelColDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetDataByCPCodeRequest = New PelnoVik.RS_MatchingEngine.GetDataByCPCodeRequest()
            inValue.v_sCPCode = v_sCPCode
            Dim retVal As PelnoVik.RS_MatchingEngine.GetDataByCPCodeResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetDataByCPCode(inValue)
            Return retVal.GetDataByCPCodeResult
        End Function
        
        ''' <summary>
        ''' Reached only through the interface cast in UpdatePHMExcelCol.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MatchingEngine_IMatchingEngineService_UpdatePHMExcelCol(ByVal request As PelnoVik.RS_MatchingEngine.UpdatePHMExcelColRequest) As PelnoVik.RS_MatchingEngine.UpdatePHMExcelColResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.UpdatePHMExcelCol
            Return MyBase.Channel.UpdatePHMExcelCol(request)
        End Function
        
        ''' <summary>
        ''' Accepts the BoAAAPHMExcelCol type that both GetDataByCPCode and GetPHMExcelCol return;
        ''' the response is not read.
        ''' </summary>
        Public Sub UpdatePHMExcelCol(ByVal v_DT As DsProGenBo.BoAAAPHMExcelColDataTable)
            Dim inValue As PelnoVik.RS_MatchingEngine.UpdatePHMExcelColRequest = New PelnoVik.RS_MatchingEngine.UpdatePHMExcelColRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).UpdatePHMExcelCol(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-object form of the unfiltered excel column read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPHMExcelCol(ByVal request As PelnoVik.RS_MatchingEngine.GetPHMExcelColRequest) As PelnoVik.RS_MatchingEngine.GetPHMExcelColResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetPHMExcelCol
            Return MyBase.Channel.GetPHMExcelCol(request)
        End Function
        
        ''' <summary>
        ''' Needs no arguments; an empty request object is still built and sent because the contract
        ''' operation expects one.
        ''' </summary>
        Public Function GetPHMExcelCol() As DsProGenBo.BoAAAPHMExcelColDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetPHMExcelColRequest = New PelnoVik.RS_MatchingEngine.GetPHMExcelColRequest()
            Dim retVal As PelnoVik.RS_MatchingEngine.GetPHMExcelColResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetPHMExcelCol(inValue)
            Return retVal.GetPHMExcelColResult
        End Function
        
        ''' <summary>
        ''' Request-object form of the PHM table read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPHMTable(ByVal request As PelnoVik.RS_MatchingEngine.GetPHMTableRequest) As PelnoVik.RS_MatchingEngine.GetPHMTableResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetPHMTable
            Return MyBase.Channel.GetPHMTable(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole BoAAAPHMTrn table in one response with no filter, so a large table can
        ''' exceed the binding's maximum received message size, which makes the call throw.
        ''' </summary>
        Public Function GetPHMTable() As DsProGenBo.BoAAAPHMTrnDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetPHMTableRequest = New PelnoVik.RS_MatchingEngine.GetPHMTableRequest()
            Dim retVal As PelnoVik.RS_MatchingEngine.GetPHMTableResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetPHMTable(inValue)
            Return retVal.GetPHMTableResult
        End Function
        
        ''' <summary>
        ''' Reached only through the interface cast in GetMapDataBySourceID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MatchingEngine_IMatchingEngineService_GetMapDataBySourceID(ByVal request As PelnoVik.RS_MatchingEngine.GetMapDataBySourceIDRequest) As PelnoVik.RS_MatchingEngine.GetMapDataBySourceIDResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetMapDataBySourceID
            Return MyBase.Channel.GetMapDataBySourceID(request)
        End Function
        
        ''' <summary>
        ''' Reads upload map rows for one source id; the table of source ids is read separately by
        ''' GetSourceIDTable.
        ''' </summary>
        Public Function GetMapDataBySourceID(ByVal v_sSourceID As String) As DsProGenFo.FoDORDAVIOUploadMapCalsavoDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetMapDataBySourceIDRequest = New PelnoVik.RS_MatchingEngine.GetMapDataBySourceIDRequest()
            inValue.v_sSourceID = v_sSourceID
            Dim retVal As PelnoVik.RS_MatchingEngine.GetMapDataBySourceIDResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetMapDataBySourceID(inValue)
            Return retVal.GetMapDataBySourceIDResult
        End Function
        
        ''' <summary>
        ''' Explicit implementation reached through the interface cast in UpdateUploadMap.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_MatchingEngine_IMatchingEngineService_UpdateUploadMap(ByVal request As PelnoVik.RS_MatchingEngine.UpdateUploadMapRequest) As PelnoVik.RS_MatchingEngine.UpdateUploadMapResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.UpdateUploadMap
            Return MyBase.Channel.UpdateUploadMap(request)
        End Function
        
        ''' <summary>
        ''' This accepts the same FoDORDAVIOUploadMapCalsavoDataTable type that GetMapDataBySourceID returns.
        ''' The response is dropped.
        ''' </summary>
        Public Sub UpdateUploadMap(ByVal v_DT As DsProGenFo.FoDORDAVIOUploadMapCalsavoDataTable)
            ' A new request is built on each call, so this client keeps no table from an earlier
            ' call.
            Dim inValue As PelnoVik.RS_MatchingEngine.UpdateUploadMapRequest = New PelnoVik.RS_MatchingEngine.UpdateUploadMapRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).UpdateUploadMap(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-object form of the source id read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSourceIDTable(ByVal request As PelnoVik.RS_MatchingEngine.GetSourceIDTableRequest) As PelnoVik.RS_MatchingEngine.GetSourceIDTableResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.GetSourceIDTable
            Return MyBase.Channel.GetSourceIDTable(request)
        End Function
        
        ''' <summary>
        ''' Returns the FoDORDAVIOUploadSourceIDCalsavo table with no filter; its type differs from
        ''' the upload map table, so it cannot be passed to UpdateUploadMap.
        ''' </summary>
        Public Function GetSourceIDTable() As DsProGenFo.FoDORDAVIOUploadSourceIDCalsavoDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.GetSourceIDTableRequest = New PelnoVik.RS_MatchingEngine.GetSourceIDTableRequest()
            Dim retVal As PelnoVik.RS_MatchingEngine.GetSourceIDTableResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).GetSourceIDTable(inValue)
            Return retVal.GetSourceIDTableResult
        End Function
        
        ''' <summary>
        ''' Request-object form of the matched trade report.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CTMMatchedTradeReport(ByVal request As PelnoVik.RS_MatchingEngine.CTMMatchedTradeReportRequest) As PelnoVik.RS_MatchingEngine.CTMMatchedTradeReportResponse Implements PelnoVik.RS_MatchingEngine.IMatchingEngineService.CTMMatchedTradeReport
            Return MyBase.Channel.CTMMatchedTradeReport(request)
        End Function
        
        ''' <summary>
        ''' Takes cycle first and date second and returns CTMMatchedTradeRpt rows, a report table
        ''' type that no other operation here uses.
        ''' </summary>
        Public Function CTMMatchedTradeReport(ByVal v_iCycle As Integer, ByVal v_dtTradeDate As Date) As DsProGenFo.CTMMatchedTradeRptDataTable
            Dim inValue As PelnoVik.RS_MatchingEngine.CTMMatchedTradeReportRequest = New PelnoVik.RS_MatchingEngine.CTMMatchedTradeReportRequest()
            ' For example, CTMMatchedTradeReport(2, tradeDate) sends v_iCycle = 2 with that date;
            ' passing the date first fails to compile under Option Strict On, because a Date does
            ' not convert to Integer.
            inValue.v_iCycle = v_iCycle
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_MatchingEngine.CTMMatchedTradeReportResponse = CType(Me,PelnoVik.RS_MatchingEngine.IMatchingEngineService).CTMMatchedTradeReport(inValue)
            Return retVal.CTMMatchedTradeReportResult
        End Function
    End Class
End Namespace
