Namespace RS_Accounting
    
    ''' <summary>
    ''' Proxy for IAccountingService. Every operation has a request-level form that passes its
    ''' message object to the channel. Four operations also have a form taking plain arguments: it
    ''' builds the request, calls the request form through the interface cast, and unpacks the
    ''' result where there is one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class AccountingServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_Accounting.IAccountingService)
        Implements PelnoVik.RS_Accounting.IAccountingService
        
        ''' <summary>
        ''' Uses the single endpoint configured for IAccountingService. ClientBase throws if there
        ''' is none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint from configuration. The name must match an endpoint element's
        ''' name attribute.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string replaces the configured address and is parsed into an EndpointAddress.
        ''' Binding and behaviours still come from the named endpoint.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Binding and address are supplied from code, so nothing is read from the endpoint
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' No plain-argument form is declared for this call, so callers build
        ''' GetLorvoVexManualJournalTrnByJournalIDRequest themselves and read the reply object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLorvoVexManualJournalTrnByJournalID(ByVal request As PelnoVik.RS_Accounting.GetLorvoVexManualJournalTrnByJournalIDRequest) As PelnoVik.RS_Accounting.GetLorvoVexManualJournalTrnByJournalIDResponse Implements PelnoVik.RS_Accounting.IAccountingService.GetLorvoVexManualJournalTrnByJournalID
            Return MyBase.Channel.GetLorvoVexManualJournalTrnByJournalID(request)
        End Function
        
        ''' <summary>
        ''' Request-level update. The overload taking the table calls this member through the
        ''' interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateLorvoVexManualJournalTrn(ByVal request As PelnoVik.RS_Accounting.UpdateLorvoVexManualJournalTrnRequest) As PelnoVik.RS_Accounting.UpdateLorvoVexManualJournalTrnResponse Implements PelnoVik.RS_Accounting.IAccountingService.UpdateLorvoVexManualJournalTrn
            Return MyBase.Channel.UpdateLorvoVexManualJournalTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole table in v_DT. Nothing from the reply is returned, so success shows only
        ''' as the absence of an exception.
        ''' </summary>
        Public Sub UpdateLorvoVexManualJournalTrn(ByVal v_DT As DsProGenBo.LorvoVexManualJournalTrnDataTable)
            Dim inValue As PelnoVik.RS_Accounting.UpdateLorvoVexManualJournalTrnRequest = New PelnoVik.RS_Accounting.UpdateLorvoVexManualJournalTrnRequest
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_Accounting.UpdateLorvoVexManualJournalTrnResponse = CType(Me,PelnoVik.RS_Accounting.IAccountingService).UpdateLorvoVexManualJournalTrn(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLorvoVexManualJournalTrnByAccDate(ByVal request As PelnoVik.RS_Accounting.GetLorvoVexManualJournalTrnByAccDateRequest) As PelnoVik.RS_Accounting.GetLorvoVexManualJournalTrnByAccDateResponse Implements PelnoVik.RS_Accounting.IAccountingService.GetLorvoVexManualJournalTrnByAccDate
            Return MyBase.Channel.GetLorvoVexManualJournalTrnByAccDate(request)
        End Function
        
        ''' <summary>
        ''' Date is a value type, so v_dtAccDate is always sent. Passing Nothing sends Date.MinValue
        ''' rather than an empty value. The table comes from the reply's
        ''' GetLorvoVexManualJournalTrnByAccDateResult field.
        ''' </summary>
        Public Function GetLorvoVexManualJournalTrnByAccDate(ByVal v_dtAccDate As Date) As DsProGenBo.LorvoVexManualJournalTrnDataTable
            Dim inValue As PelnoVik.RS_Accounting.GetLorvoVexManualJournalTrnByAccDateRequest = New PelnoVik.RS_Accounting.GetLorvoVexManualJournalTrnByAccDateRequest
            inValue.v_dtAccDate = v_dtAccDate
            Dim retVal As PelnoVik.RS_Accounting.GetLorvoVexManualJournalTrnByAccDateResponse = CType(Me,PelnoVik.RS_Accounting.IAccountingService).GetLorvoVexManualJournalTrnByAccDate(inValue)
            Return retVal.GetLorvoVexManualJournalTrnByAccDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ApproveByJournalID(ByVal request As PelnoVik.RS_Accounting.ApproveByJournalIDRequest) As PelnoVik.RS_Accounting.ApproveByJournalIDResponse Implements PelnoVik.RS_Accounting.IAccountingService.ApproveByJournalID
            Return MyBase.Channel.ApproveByJournalID(request)
        End Function
        
        ''' <summary>
        ''' The ID is not checked here. Whatever is passed, including Nothing or an empty string,
        ''' goes into the request, and the service's reply gives no result back to this method.
        ''' </summary>
        Public Sub ApproveByJournalID(ByVal v_sJournalID As String)
            Dim inValue As PelnoVik.RS_Accounting.ApproveByJournalIDRequest = New PelnoVik.RS_Accounting.ApproveByJournalIDRequest
            inValue.v_sJournalID = v_sJournalID
            Dim retVal As PelnoVik.RS_Accounting.ApproveByJournalIDResponse = CType(Me,PelnoVik.RS_Accounting.IAccountingService).ApproveByJournalID(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-level only. The value date travels inside LoadNAVbyValueDateRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function LoadNAVbyValueDate(ByVal request As PelnoVik.RS_Accounting.LoadNAVbyValueDateRequest) As PelnoVik.RS_Accounting.LoadNAVbyValueDateResponse Implements PelnoVik.RS_Accounting.IAccountingService.LoadNAVbyValueDate
            Return MyBase.Channel.LoadNAVbyValueDate(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function LoadNAVDatabyFundCodeValueDate(ByVal request As PelnoVik.RS_Accounting.LoadNAVDatabyFundCodeValueDateRequest) As PelnoVik.RS_Accounting.LoadNAVDatabyFundCodeValueDateResponse Implements PelnoVik.RS_Accounting.IAccountingService.LoadNAVDatabyFundCodeValueDate
            Return MyBase.Channel.LoadNAVDatabyFundCodeValueDate(request)
        End Function
        
        ''' <summary>
        ''' Both arguments are copied into the request before the call. As with the other Date
        ''' parameters, a Nothing date becomes Date.MinValue. The table is taken from
        ''' LoadNAVDatabyFundCodeValueDateResult.
        ''' </summary>
        Public Function LoadNAVDatabyFundCodeValueDate(ByVal v_sFundCode As String, ByVal v_dtValueDate As Date) As DsProGenBo.LorvoVexNavTwrrHstDataTable
            Dim inValue As PelnoVik.RS_Accounting.LoadNAVDatabyFundCodeValueDateRequest = New PelnoVik.RS_Accounting.LoadNAVDatabyFundCodeValueDateRequest
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtValueDate = v_dtValueDate
            Dim retVal As PelnoVik.RS_Accounting.LoadNAVDatabyFundCodeValueDateResponse = CType(Me,PelnoVik.RS_Accounting.IAccountingService).LoadNAVDatabyFundCodeValueDate(inValue)
            Return retVal.LoadNAVDatabyFundCodeValueDateResult
        End Function
        
        ''' <summary>
        ''' Request-level only, like GetFundBizDateBankBal below. Neither has a plain-argument form
        ''' in this class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddNewGLChart(ByVal request As PelnoVik.RS_Accounting.AddNewGLChartRequest) As PelnoVik.RS_Accounting.AddNewGLChartResponse Implements PelnoVik.RS_Accounting.IAccountingService.AddNewGLChart
            Return MyBase.Channel.AddNewGLChart(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFundBizDateBankBal(ByVal request As PelnoVik.RS_Accounting.GetFundBizDateBankBalRequest) As PelnoVik.RS_Accounting.GetFundBizDateBankBalResponse Implements PelnoVik.RS_Accounting.IAccountingService.GetFundBizDateBankBal
            Return MyBase.Channel.GetFundBizDateBankBal(request)
        End Function
        
    End Class
End Namespace
