' Client-side proxy that turns plain typed calls into request and response message objects for
' IGarleNoService and back. Each operation comes as a pair: a public overload copies its ordinary
' arguments one by one into a new request object, then calls the contract method through a cast on
' Me. That call lands on the Implements function, which hands the request to the Channel that
' ClientBase supplies. The overload returns the response's single Result property, or drops the
' response when it is a Sub. The only state is the channel held by ClientBase, which every call on
' one instance shares, so they all use the same endpoint and binding.
Option Strict On
Option Explicit On


Namespace RS_GarleNo
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class GarleNoServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_GarleNo.IGarleNoService)
        Implements PelnoVik.RS_GarleNo.IGarleNoService
        
        ''' <summary>
        ''' Generated WCF proxy for IGarleNoService. Regenerating the service reference overwrites
        ''' this file, so additions belong in a separate Partial Class file. This constructor reads
        ''' the one client endpoint for this contract from config and fails if there is none or more
        ''' than one. Each public method makes one blocking call. It can throw
        ''' CommunicationException, TimeoutException or FaultException, and a client whose channel
        ''' has Faulted must be aborted and replaced.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named client endpoint element from configuration instead of relying on a single
        ''' default one, so config can hold several endpoints for this contract and the caller
        ''' chooses among them.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string address replaces the address given in the named endpoint, while binding and
        ''' behaviors still come from that config element.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the caller builds the EndpointAddress, which can carry
        ''' identity or headers a plain string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint wholly in code, so no configuration is read; a binding or address
        ''' that does not match the service only shows up on the first call, since the channel is
        ''' not opened here.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Contract implementation hidden from IntelliSense by the attribute but still callable; it
        ''' passes the message object untouched to the channel, which serializes it, so this is the
        ''' one line per operation where the remote call actually happens.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IGarleNoService_GetSecAgentCode(ByVal request As PelnoVik.RS_GarleNo.GetSecAgentCodeRequest) As PelnoVik.RS_GarleNo.GetSecAgentCodeResponse Implements PelnoVik.RS_GarleNo.IGarleNoService.GetSecAgentCode
            Return MyBase.Channel.GetSecAgentCode(request)
        End Function
        
        ''' <summary>
        ''' Example: GetSecAgentCode("A1") builds a request whose v_sSecAgentCode is "A1", sends it,
        ''' and returns the typed table from GetSecAgentCodeResult; a Nothing code is sent as is,
        ''' because nothing here checks it.
        ''' </summary>
        Public Function GetSecAgentCode(ByVal v_sSecAgentCode As String) As DSProLonBo.BoLonSecAgentCalsavoDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetSecAgentCodeRequest = New PelnoVik.RS_GarleNo.GetSecAgentCodeRequest()
            inValue.v_sSecAgentCode = v_sSecAgentCode
            ' The cast routes the call to whichever method Implements the contract member,
            ' whatever its name; without it this would have to name the RS_GarleNo_ prefixed
            ' function directly.
            Dim retVal As PelnoVik.RS_GarleNo.GetSecAgentCodeResponse = CType(Me,PelnoVik.RS_GarleNo.IGarleNoService).GetSecAgentCode(inValue)
            Return retVal.GetSecAgentCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IGarleNoService_UpdateSecAgentCode(ByVal request As PelnoVik.RS_GarleNo.UpdateSecAgentCodeRequest) As PelnoVik.RS_GarleNo.UpdateSecAgentCodeResponse Implements PelnoVik.RS_GarleNo.IGarleNoService.UpdateSecAgentCode
            Return MyBase.Channel.UpdateSecAgentCode(request)
        End Function
        
        ''' <summary>
        ''' The response carries nothing this method uses, so it returns nothing; success is only
        ''' the absence of an exception.
        ''' </summary>
        Public Sub UpdateSecAgentCode(ByVal v_DT As DSProLonBo.BoLonSecAgentCalsavoDataTable)
            Dim inValue As PelnoVik.RS_GarleNo.UpdateSecAgentCodeRequest = New PelnoVik.RS_GarleNo.UpdateSecAgentCodeRequest()
            inValue.v_DT = v_DT
            ' The returned response object is ignored, but a service fault still surfaces as an
            ' exception thrown from this line.
            CType(Me,PelnoVik.RS_GarleNo.IGarleNoService).UpdateSecAgentCode(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IGarleNoService_GetBorrowerCode(ByVal request As PelnoVik.RS_GarleNo.GetBorrowerCodeRequest) As PelnoVik.RS_GarleNo.GetBorrowerCodeResponse Implements PelnoVik.RS_GarleNo.IGarleNoService.GetBorrowerCode
            Return MyBase.Channel.GetBorrowerCode(request)
        End Function
        
        ''' <summary>
        ''' Same shape as GetSecAgentCode, but for the borrower table; the borrower code string is
        ''' the only field set on the request.
        ''' </summary>
        Public Function GetBorrowerCode(ByVal v_sBorrowerCode As String) As DSProLonBo.BoLonBorrowerCalsavoDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetBorrowerCodeRequest = New PelnoVik.RS_GarleNo.GetBorrowerCodeRequest()
            inValue.v_sBorrowerCode = v_sBorrowerCode
            Dim retVal As PelnoVik.RS_GarleNo.GetBorrowerCodeResponse = CType(Me,PelnoVik.RS_GarleNo.IGarleNoService).GetBorrowerCode(inValue)
            Return retVal.GetBorrowerCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IGarleNoService_UpdateBorrowerCode(ByVal request As PelnoVik.RS_GarleNo.UpdateBorrowerCodeRequest) As PelnoVik.RS_GarleNo.UpdateBorrowerCodeResponse Implements PelnoVik.RS_GarleNo.IGarleNoService.UpdateBorrowerCode
            Return MyBase.Channel.UpdateBorrowerCode(request)
        End Function
        
        ''' <summary>
        ''' The table is serialized into the request, so the caller's own table object is not
        ''' replaced or updated by anything the service does with its copy.
        ''' </summary>
        Public Sub UpdateBorrowerCode(ByVal v_DT As DSProLonBo.BoLonBorrowerCalsavoDataTable)
            Dim inValue As PelnoVik.RS_GarleNo.UpdateBorrowerCodeRequest = New PelnoVik.RS_GarleNo.UpdateBorrowerCodeRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_GarleNo.IGarleNoService).UpdateBorrowerCode(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IGarleNoService_GetLoanAppDetails(ByVal request As PelnoVik.RS_GarleNo.GetLoanAppDetailsRequest) As PelnoVik.RS_GarleNo.GetLoanAppDetailsResponse Implements PelnoVik.RS_GarleNo.IGarleNoService.GetLoanAppDetails
            Return MyBase.Channel.GetLoanAppDetails(request)
        End Function
        
        ''' <summary>
        ''' Returns the application table taken from GetLoanAppDetailsResult; the loan account code
        ''' is copied unchanged and no other field of the request is set.
        ''' </summary>
        Public Function GetLoanAppDetails(ByVal v_sLoanAccCode As String) As DSProLonBo.BoLonApplicationCalsavoDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetLoanAppDetailsRequest = New PelnoVik.RS_GarleNo.GetLoanAppDetailsRequest()
            inValue.v_sLoanAccCode = v_sLoanAccCode
            Dim retVal As PelnoVik.RS_GarleNo.GetLoanAppDetailsResponse = CType(Me,PelnoVik.RS_GarleNo.IGarleNoService).GetLoanAppDetails(inValue)
            Return retVal.GetLoanAppDetailsResult
        End Function
        
        ''' <summary>
        ''' Here the Implements function has the operation's own name, so it overloads the public
        ''' Sub below; the request-typed version is chosen only when one UpdateLonAppRequest is
        ''' passed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateLonApp(ByVal request As PelnoVik.RS_GarleNo.UpdateLonAppRequest) As PelnoVik.RS_GarleNo.UpdateLonAppResponse Implements PelnoVik.RS_GarleNo.IGarleNoService.UpdateLonApp
            Return MyBase.Channel.UpdateLonApp(request)
        End Function
        
        ''' <summary>
        ''' All four arguments are ByVal and the response is dropped, so the ov_ values only travel
        ''' outward in the request and the caller's variables keep exactly what it passed in.
        ''' </summary>
        Public Sub UpdateLonApp(ByVal v_DT As DSProLonBo.BoLonApplicationCalsavoDataTable, ByVal v_bUpdCollateral As Boolean, ByVal ov_sLoanAccCode As String, ByVal ov_DTCollateral As DSProLonBo.BoLonCollateralMstDataTable)
            Dim inValue As PelnoVik.RS_GarleNo.UpdateLonAppRequest = New PelnoVik.RS_GarleNo.UpdateLonAppRequest()
            inValue.v_DT = v_DT
            ' The flag and the collateral table are copied independently; this method does not
            ' check that a table is given when the flag is True, or that none is given when it is
            ' False.
            inValue.v_bUpdCollateral = v_bUpdCollateral
            inValue.ov_sLoanAccCode = ov_sLoanAccCode
            inValue.ov_DTCollateral = ov_DTCollateral
            CType(Me,PelnoVik.RS_GarleNo.IGarleNoService).UpdateLonApp(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLoanAppByLoanAccCodeNAppDate(ByVal request As PelnoVik.RS_GarleNo.GetLoanAppByLoanAccCodeNAppDateRequest) As PelnoVik.RS_GarleNo.GetLoanAppByLoanAccCodeNAppDateResponse Implements PelnoVik.RS_GarleNo.IGarleNoService.GetLoanAppByLoanAccCodeNAppDate
            Return MyBase.Channel.GetLoanAppByLoanAccCodeNAppDate(request)
        End Function
        
        ''' <summary>
        ''' The two Date parameters are value types and always carry a value (an unset Date is
        ''' Date.MinValue), while the account code and status strings may be Nothing; all four are
        ''' copied field by field without validation.
        ''' </summary>
        Public Function GetLoanAppByLoanAccCodeNAppDate(ByVal v_sLoanAccCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sStatus As String) As DSProLonBo.pvGetLoanAppDataForApprovalDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetLoanAppByLoanAccCodeNAppDateRequest = New PelnoVik.RS_GarleNo.GetLoanAppByLoanAccCodeNAppDateRequest()
            inValue.v_sLoanAccCode = v_sLoanAccCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sStatus = v_sStatus
            Dim retVal As PelnoVik.RS_GarleNo.GetLoanAppByLoanAccCodeNAppDateResponse = CType(Me,PelnoVik.RS_GarleNo.IGarleNoService).GetLoanAppByLoanAccCodeNAppDate(inValue)
            Return retVal.GetLoanAppByLoanAccCodeNAppDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateLonAppMst(ByVal request As PelnoVik.RS_GarleNo.UpdateLonAppMstRequest) As PelnoVik.RS_GarleNo.UpdateLonAppMstResponse Implements PelnoVik.RS_GarleNo.IGarleNoService.UpdateLonAppMst
            Return MyBase.Channel.UpdateLonAppMst(request)
        End Function
        
        ''' <summary>
        ''' Unlike UpdateLonApp, this update returns the service's Boolean result, so a caller can
        ''' tell a False outcome apart from an exception.
        ''' </summary>
        Public Function UpdateLonAppMst(ByVal v_DTApp As DSProLonBo.BoLonApplicationCalsavoDataTable, ByVal v_DTAppMst As DSProLonBo.BoLonApplicationMstCalsavoDataTable) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.UpdateLonAppMstRequest = New PelnoVik.RS_GarleNo.UpdateLonAppMstRequest()
            inValue.v_DTApp = v_DTApp
            inValue.v_DTAppMst = v_DTAppMst
            Dim retVal As PelnoVik.RS_GarleNo.UpdateLonAppMstResponse = CType(Me,PelnoVik.RS_GarleNo.IGarleNoService).UpdateLonAppMst(inValue)
            Return retVal.UpdateLonAppMstResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IGarleNoService_GetLoanAppMstByAccCode(ByVal request As PelnoVik.RS_GarleNo.GetLoanAppMstByAccCodeRequest) As PelnoVik.RS_GarleNo.GetLoanAppMstByAccCodeResponse Implements PelnoVik.RS_GarleNo.IGarleNoService.GetLoanAppMstByAccCode
            Return MyBase.Channel.GetLoanAppMstByAccCode(request)
        End Function
        
        ''' <summary>
        ''' Takes only the loan account code and returns the master table type, the same type that
        ''' UpdateLonAppMst accepts as its second argument.
        ''' </summary>
        Public Function GetLoanAppMstByAccCode(ByVal v_sLoanAccCode As String) As DSProLonBo.BoLonApplicationMstCalsavoDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetLoanAppMstByAccCodeRequest = New PelnoVik.RS_GarleNo.GetLoanAppMstByAccCodeRequest()
            inValue.v_sLoanAccCode = v_sLoanAccCode
            Dim retVal As PelnoVik.RS_GarleNo.GetLoanAppMstByAccCodeResponse = CType(Me,PelnoVik.RS_GarleNo.IGarleNoService).GetLoanAppMstByAccCode(inValue)
            Return retVal.GetLoanAppMstByAccCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IGarleNoService_GetFreqSelectedIndex(ByVal request As PelnoVik.RS_GarleNo.GetFreqSelectedIndexRequest) As PelnoVik.RS_GarleNo.GetFreqSelectedIndexResponse Implements PelnoVik.RS_GarleNo.IGarleNoService.GetFreqSelectedIndex
            Return MyBase.Channel.GetFreqSelectedIndex(request)
        End Function
        
        ''' <summary>
        ''' Returns the Integer from GetFreqSelectedIndexResult as is; no range check is made on it
        ''' here before it reaches the caller.
        ''' </summary>
        Public Function GetFreqSelectedIndex(ByVal v_sCalcFreq As String) As Integer
            Dim inValue As PelnoVik.RS_GarleNo.GetFreqSelectedIndexRequest = New PelnoVik.RS_GarleNo.GetFreqSelectedIndexRequest()
            inValue.v_sCalcFreq = v_sCalcFreq
            Dim retVal As PelnoVik.RS_GarleNo.GetFreqSelectedIndexResponse = CType(Me,PelnoVik.RS_GarleNo.IGarleNoService).GetFreqSelectedIndex(inValue)
            Return retVal.GetFreqSelectedIndexResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IGarleNoService_GetLoanAppMstByAccCodeView(ByVal request As PelnoVik.RS_GarleNo.GetLoanAppMstByAccCodeViewRequest) As PelnoVik.RS_GarleNo.GetLoanAppMstByAccCodeViewResponse Implements PelnoVik.RS_GarleNo.IGarleNoService.GetLoanAppMstByAccCodeView
            Return MyBase.Channel.GetLoanAppMstByAccCodeView(request)
        End Function
        
        ''' <summary>
        ''' Same input as GetLoanAppMstByAccCode, but the result is the pv-prefixed table type, so
        ''' the two results are not interchangeable.
        ''' </summary>
        Public Function GetLoanAppMstByAccCodeView(ByVal v_sLoanAccCode As String) As DSProLonBo.pvBoLonApplicationMstCalsavoDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetLoanAppMstByAccCodeViewRequest = New PelnoVik.RS_GarleNo.GetLoanAppMstByAccCodeViewRequest()
            inValue.v_sLoanAccCode = v_sLoanAccCode
            Dim retVal As PelnoVik.RS_GarleNo.GetLoanAppMstByAccCodeViewResponse = CType(Me,PelnoVik.RS_GarleNo.IGarleNoService).GetLoanAppMstByAccCodeView(inValue)
            Return retVal.GetLoanAppMstByAccCodeViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCurLoanHolding(ByVal request As PelnoVik.RS_GarleNo.GetCurLoanHoldingRequest) As PelnoVik.RS_GarleNo.GetCurLoanHoldingResponse Implements PelnoVik.RS_GarleNo.IGarleNoService.GetCurLoanHolding
            Return MyBase.Channel.GetCurLoanHolding(request)
        End Function
        
        ''' <summary>
        ''' The result type lives in DsProGenBo rather than DSProLonBo, so both typed datasets must
        ''' be referenced by callers of this method.
        ''' </summary>
        Public Function GetCurLoanHolding(ByVal v_sLoanAccCode As String, ByVal v_sFundCode As String) As DsProGenBo.pvLorvoVexPositionMstExtHstDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetCurLoanHoldingRequest = New PelnoVik.RS_GarleNo.GetCurLoanHoldingRequest()
            inValue.v_sLoanAccCode = v_sLoanAccCode
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_GarleNo.GetCurLoanHoldingResponse = CType(Me,PelnoVik.RS_GarleNo.IGarleNoService).GetCurLoanHolding(inValue)
            Return retVal.GetCurLoanHoldingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCurLoanHoldingForLoanMaturity(ByVal request As PelnoVik.RS_GarleNo.GetCurLoanHoldingForLoanMaturityRequest) As PelnoVik.RS_GarleNo.GetCurLoanHoldingForLoanMaturityResponse Implements PelnoVik.RS_GarleNo.IGarleNoService.GetCurLoanHoldingForLoanMaturity
            Return MyBase.Channel.GetCurLoanHoldingForLoanMaturity(request)
        End Function
        
        ''' <summary>
        ''' Same inputs as GetCurLoanHolding plus a maturity date, and the same result table type,
        ''' so callers can handle both results with one code path.
        ''' </summary>
        Public Function GetCurLoanHoldingForLoanMaturity(ByVal v_sLoanAccCode As String, ByVal v_sFundCode As String, ByVal v_dtMaturityDate As Date) As DsProGenBo.pvLorvoVexPositionMstExtHstDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetCurLoanHoldingForLoanMaturityRequest = New PelnoVik.RS_GarleNo.GetCurLoanHoldingForLoanMaturityRequest()
            inValue.v_sLoanAccCode = v_sLoanAccCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtMaturityDate = v_dtMaturityDate
            Dim retVal As PelnoVik.RS_GarleNo.GetCurLoanHoldingForLoanMaturityResponse = CType(Me,PelnoVik.RS_GarleNo.IGarleNoService).GetCurLoanHoldingForLoanMaturity(inValue)
            Return retVal.GetCurLoanHoldingForLoanMaturityResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLoanTrn(ByVal request As PelnoVik.RS_GarleNo.GetLoanTrnRequest) As PelnoVik.RS_GarleNo.GetLoanTrnResponse Implements PelnoVik.RS_GarleNo.IGarleNoService.GetLoanTrn
            Return MyBase.Channel.GetLoanTrn(request)
        End Function
        
        ''' <summary>
        ''' Arguments are copied into request fields by name, so their order here (account, trade
        ''' date, fund, transaction code) only matters for callers of this overload, not on the
        ''' wire.
        ''' </summary>
        Public Function GetLoanTrn(ByVal v_sLoanAccCode As String, ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String, ByVal v_sTrnCode As String) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetLoanTrnRequest = New PelnoVik.RS_GarleNo.GetLoanTrnRequest()
            inValue.v_sLoanAccCode = v_sLoanAccCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As PelnoVik.RS_GarleNo.GetLoanTrnResponse = CType(Me,PelnoVik.RS_GarleNo.IGarleNoService).GetLoanTrn(inValue)
            Return retVal.GetLoanTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ReverseLoanEvent(ByVal request As PelnoVik.RS_GarleNo.ReverseLoanEventRequest) As PelnoVik.RS_GarleNo.ReverseLoanEventResponse Implements PelnoVik.RS_GarleNo.IGarleNoService.ReverseLoanEvent
            Return MyBase.Channel.ReverseLoanEvent(request)
        End Function
        
        ''' <summary>
        ''' v_DT is an untyped DataTable, unlike every other table parameter in this class; a
        ''' DataTable can only be serialized into the request if its TableName is set, otherwise the
        ''' call fails before reaching the service.
        ''' </summary>
        Public Function ReverseLoanEvent(ByVal v_DT As System.Data.DataTable, ByVal v_dtAccDate As Date, ByVal v_dtRevDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.ReverseLoanEventRequest = New PelnoVik.RS_GarleNo.ReverseLoanEventRequest()
            inValue.v_DT = v_DT
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtRevDate = v_dtRevDate
            Dim retVal As PelnoVik.RS_GarleNo.ReverseLoanEventResponse = CType(Me,PelnoVik.RS_GarleNo.IGarleNoService).ReverseLoanEvent(inValue)
            ' Returns the Boolean from ReverseLoanEventResult; both dates are sent as given, and
            ' nothing here checks that the reversal date relates to the accounting date.
            Return retVal.ReverseLoanEventResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IGarleNoService_GetCollateralMst(ByVal request As PelnoVik.RS_GarleNo.GetCollateralMstRequest) As PelnoVik.RS_GarleNo.GetCollateralMstResponse Implements PelnoVik.RS_GarleNo.IGarleNoService.GetCollateralMst
            Return MyBase.Channel.GetCollateralMst(request)
        End Function
        
        ''' <summary>
        ''' Returns the same collateral table type that UpdateLonApp accepts as ov_DTCollateral, so
        ''' a fetched table can be edited and passed back through that call.
        ''' </summary>
        Public Function GetCollateralMst(ByVal v_sLoanAccCode As String) As DSProLonBo.BoLonCollateralMstDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetCollateralMstRequest = New PelnoVik.RS_GarleNo.GetCollateralMstRequest()
            inValue.v_sLoanAccCode = v_sLoanAccCode
            Dim retVal As PelnoVik.RS_GarleNo.GetCollateralMstResponse = CType(Me,PelnoVik.RS_GarleNo.IGarleNoService).GetCollateralMst(inValue)
            Return retVal.GetCollateralMstResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLoanProjSchedule(ByVal request As PelnoVik.RS_GarleNo.GetLoanProjScheduleRequest) As PelnoVik.RS_GarleNo.GetLoanProjScheduleResponse Implements PelnoVik.RS_GarleNo.IGarleNoService.GetLoanProjSchedule
            Return MyBase.Channel.GetLoanProjSchedule(request)
        End Function
        
        ''' <summary>
        ''' Both inputs are required by the signature; the Date always carries a value even if the
        ''' caller never set it, in which case Date.MinValue is sent.
        ''' </summary>
        Public Function GetLoanProjSchedule(ByVal v_sLoanAccCode As String, ByVal v_dtCFDate As Date) As DSProLonBo.spGenLoanProjScheduleDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetLoanProjScheduleRequest = New PelnoVik.RS_GarleNo.GetLoanProjScheduleRequest()
            inValue.v_sLoanAccCode = v_sLoanAccCode
            inValue.v_dtCFDate = v_dtCFDate
            Dim retVal As PelnoVik.RS_GarleNo.GetLoanProjScheduleResponse = CType(Me,PelnoVik.RS_GarleNo.IGarleNoService).GetLoanProjSchedule(inValue)
            Return retVal.GetLoanProjScheduleResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IGarleNoService_GetFreqDesc(ByVal request As PelnoVik.RS_GarleNo.GetFreqDescRequest) As PelnoVik.RS_GarleNo.GetFreqDescResponse Implements PelnoVik.RS_GarleNo.IGarleNoService.GetFreqDesc
            Return MyBase.Channel.GetFreqDesc(request)
        End Function
        
        ''' <summary>
        ''' Returns the plain string from GetFreqDescResult, which can be Nothing if the response
        ''' carries no value for it.
        ''' </summary>
        Public Function GetFreqDesc(ByVal v_sFreq As String) As String
            Dim inValue As PelnoVik.RS_GarleNo.GetFreqDescRequest = New PelnoVik.RS_GarleNo.GetFreqDescRequest()
            inValue.v_sFreq = v_sFreq
            Dim retVal As PelnoVik.RS_GarleNo.GetFreqDescResponse = CType(Me,PelnoVik.RS_GarleNo.IGarleNoService).GetFreqDesc(inValue)
            Return retVal.GetFreqDescResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_GarleNo_IGarleNoService_GetPymtStructure(ByVal request As PelnoVik.RS_GarleNo.GetPymtStructureRequest) As PelnoVik.RS_GarleNo.GetPymtStructureResponse Implements PelnoVik.RS_GarleNo.IGarleNoService.GetPymtStructure
            Return MyBase.Channel.GetPymtStructure(request)
        End Function
        
        ''' <summary>
        ''' The Integer index is sent unchecked, so any value, including negatives, reaches the
        ''' service.
        ''' </summary>
        Public Function GetPymtStructure(ByVal v_iPymtIndex As Integer) As String
            Dim inValue As PelnoVik.RS_GarleNo.GetPymtStructureRequest = New PelnoVik.RS_GarleNo.GetPymtStructureRequest()
            inValue.v_iPymtIndex = v_iPymtIndex
            Dim retVal As PelnoVik.RS_GarleNo.GetPymtStructureResponse = CType(Me,PelnoVik.RS_GarleNo.IGarleNoService).GetPymtStructure(inValue)
            Return retVal.GetPymtStructureResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenAgingAnalysis(ByVal request As PelnoVik.RS_GarleNo.GenAgingAnalysisRequest) As PelnoVik.RS_GarleNo.GenAgingAnalysisResponse Implements PelnoVik.RS_GarleNo.IGarleNoService.GenAgingAnalysis
            Return MyBase.Channel.GenAgingAnalysis(request)
        End Function
        
        ''' <summary>
        ''' Copies the value date, the Integer tenor and the account code into the request in that
        ''' order and returns the aging table from GenAgingAnalysisResult.
        ''' </summary>
        Public Function GenAgingAnalysis(ByVal v_dtValueDate As Date, ByVal v_iTenor As Integer, ByVal v_sLoanAccCode As String) As DSProLonBo.spLonAgingAnalysisDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GenAgingAnalysisRequest = New PelnoVik.RS_GarleNo.GenAgingAnalysisRequest()
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_iTenor = v_iTenor
            inValue.v_sLoanAccCode = v_sLoanAccCode
            Dim retVal As PelnoVik.RS_GarleNo.GenAgingAnalysisResponse = CType(Me,PelnoVik.RS_GarleNo.IGarleNoService).GenAgingAnalysis(inValue)
            Return retVal.GenAgingAnalysisResult
        End Function
    End Class
    
End Namespace
