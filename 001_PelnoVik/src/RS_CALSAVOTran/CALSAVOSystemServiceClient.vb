' Lets callers read and save the DataTable types from dsCALSAVOSystem, and run several write-only
' operations, by passing ordinary values to a remote service contract. Each convenience method
' builds a fresh request object and copies its arguments onto it field by field. It then calls
' itself through the contract interface, so control reaches the matching Implements member, which
' passes the request to the channel held by the ClientBase base class. That channel is the only
' state the methods share, and the first call made through it opens the client if it is not yet
' open. The five constructors only decide where the binding and address come from, so nothing else
' has to be set before the first call. Option Strict Off lets this file use implicit narrowing
' conversions and late binding.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace RS_CALSAVOTran
    
    ''' <summary>
    ''' Proxy for the CALSAVO system service. Most operations appear twice. An Advanced member takes and
    ''' returns the whole request and response message and implements the contract. A plain overload
    ''' fills a request from its arguments and unwraps the result. Calls block until the reply
    ''' arrives, and a failed call raises an exception from the channel. Once the channel has
    ''' faulted, this instance cannot make further calls and has to be aborted and replaced.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CALSAVOSystemServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CALSAVOTran.ISDFSystemService)
        Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService
        
        ''' <summary>
        ''' Takes the binding and address from the application configuration entry for this
        ''' contract. ClientBase raises an error if no configured client endpoint matches the
        ''' contract, or if more than one does.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the client endpoint element whose name equals endpointConfigurationName, which
        ''' is needed when the configuration holds several endpoints for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding from the named endpoint element but replaces its address with the
        ''' given string, which has to parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but takes a ready EndpointAddress, which can also carry an
        ''' identity and address headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, so no configuration entry is read. The binding has
        ''' to match the one the service endpoint exposes, or the first call fails.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Contract member for the transaction-code query by product type. It carries a prefixed
        ''' name because the short name GetTranCodeByProductType belongs to the String overload
        ''' below. Faults from the service or the transport come out of this call unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFSystemService_GetTranCodeByProductType(ByVal request As PelnoVik.RS_CALSAVOTran.GetTranCodeByProductTypeRequest) As PelnoVik.RS_CALSAVOTran.GetTranCodeByProductTypeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GetTranCodeByProductType
            Return MyBase.Channel.GetTranCodeByProductType(request)
        End Function
        
        ''' <summary>
        ''' Example: GetTranCodeByProductType(x) creates a request, sets its ProductType to x, sends
        ''' it through the contract member above, and hands back the table held by the response.
        ''' </summary>
        Public Function GetTranCodeByProductType(ByVal ProductType As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.aaDORDAVIOTransactionCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetTranCodeByProductTypeRequest = New PelnoVik.RS_CALSAVOTran.GetTranCodeByProductTypeRequest
            inValue.ProductType = ProductType
            ' The cast to the interface makes the call reach the Implements member under its
            ' contract name, whatever that member is called on the class. On Me, the short name
            ' only refers to this String overload.
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetTranCodeByProductTypeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).GetTranCodeByProductType(inValue)
            ' The table comes straight from the deserialized response and is neither copied nor
            ' checked here.
            Return retVal.GetTranCodeByProductTypeResult
        End Function
        
        ''' <summary>
        ''' Contract member for the transaction lookup list. Like the one above, it is renamed so
        ''' that the plain overload can keep the operation's short name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFSystemService_GetTransactionLookUp(ByVal request As PelnoVik.RS_CALSAVOTran.GetTransactionLookUpRequest) As PelnoVik.RS_CALSAVOTran.GetTransactionLookUpResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GetTransactionLookUp
            Return MyBase.Channel.GetTransactionLookUp(request)
        End Function
        
        ''' <summary>
        ''' Filters the lookup by one product type string and returns the list-shaped table, not the
        ''' detail table that GetTranCodeByProductType returns.
        ''' </summary>
        Public Function GetTransactionLookUp(ByVal v_sProductType As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.paaDORDAVIOTransactionCalsavoListDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetTransactionLookUpRequest = New PelnoVik.RS_CALSAVOTran.GetTransactionLookUpRequest
            inValue.v_sProductType = v_sProductType
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetTransactionLookUpResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).GetTransactionLookUp(inValue)
            Return retVal.GetTransactionLookUpResult
        End Function
        
        ''' <summary>
        ''' Here the contract member and the convenience overload share the name
        ''' GetCorpTransactionLookup and differ only in parameter types, so passing a request object
        ''' selects this member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCorpTransactionLookup(ByVal request As PelnoVik.RS_CALSAVOTran.GetCorpTransactionLookupRequest) As PelnoVik.RS_CALSAVOTran.GetCorpTransactionLookupResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GetCorpTransactionLookup
            Return MyBase.Channel.GetCorpTransactionLookup(request)
        End Function
        
        ''' <summary>
        ''' v_sSelectTop is sent as text rather than as a number. Nothing here parses, limits or
        ''' checks it, so any value the caller gives goes out unchanged.
        ''' </summary>
        Public Function GetCorpTransactionLookup(ByVal v_sTranCode As String, ByVal v_sSelectTop As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.paaDORDAVIOTransactionCalsavoCorpLookUpDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetCorpTransactionLookupRequest = New PelnoVik.RS_CALSAVOTran.GetCorpTransactionLookupRequest
            inValue.v_sTranCode = v_sTranCode
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetCorpTransactionLookupResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).GetCorpTransactionLookup(inValue)
            Return retVal.GetCorpTransactionLookupResult
        End Function
        
        ''' <summary>
        ''' Contract member for the transaction code detail query, which keeps its short name
        ''' because the overload below takes two strings instead of a request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTransactionCodeDetail(ByVal request As PelnoVik.RS_CALSAVOTran.GetTransactionCodeDetailRequest) As PelnoVik.RS_CALSAVOTran.GetTransactionCodeDetailResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GetTransactionCodeDetail
            Return MyBase.Channel.GetTransactionCodeDetail(request)
        End Function
        
        ''' <summary>
        ''' Narrows by product type and transaction code together. The result has the same table
        ''' type as GetTranCodeByProductType, so rows from either call can be handled by the same
        ''' code.
        ''' </summary>
        Public Function GetTransactionCodeDetail(ByVal v_sPrdType As String, ByVal v_sTranCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.aaDORDAVIOTransactionCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetTransactionCodeDetailRequest = New PelnoVik.RS_CALSAVOTran.GetTransactionCodeDetailRequest
            inValue.v_sPrdType = v_sPrdType
            inValue.v_sTranCode = v_sTranCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetTransactionCodeDetailResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).GetTransactionCodeDetail(inValue)
            Return retVal.GetTransactionCodeDetailResult
        End Function
        
        ''' <summary>
        ''' Contract member for charges by fund code, renamed so that it does not clash with the
        ''' String overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFSystemService_GetChargeByFundCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetChargeByFundCodeRequest) As PelnoVik.RS_CALSAVOTran.GetChargeByFundCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GetChargeByFundCode
            Return MyBase.Channel.GetChargeByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns charge chart rows for one fund. GetFundCharge returns the same table type with a
        ''' charge type added as a second filter.
        ''' </summary>
        Public Function GetChargeByFundCode(ByVal FundCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.LorvoVexChargesChartDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetChargeByFundCodeRequest = New PelnoVik.RS_CALSAVOTran.GetChargeByFundCodeRequest
            inValue.FundCode = FundCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetChargeByFundCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).GetChargeByFundCode(inValue)
            Return retVal.GetChargeByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Contract member for the fund charge query, which shares its name with the two-string
        ''' overload and is told apart by its parameter type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundCharge(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundChargeRequest) As PelnoVik.RS_CALSAVOTran.GetFundChargeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GetFundCharge
            Return MyBase.Channel.GetFundCharge(request)
        End Function
        
        ''' <summary>
        ''' Both strings go into the request in the order FundCode, ChargeType. Swapping the
        ''' arguments still compiles, because both are String.
        ''' </summary>
        Public Function GetFundCharge(ByVal FundCode As String, ByVal ChargeType As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.LorvoVexChargesChartDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetFundChargeRequest = New PelnoVik.RS_CALSAVOTran.GetFundChargeRequest
            inValue.FundCode = FundCode
            inValue.ChargeType = ChargeType
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetFundChargeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).GetFundCharge(inValue)
            Return retVal.GetFundChargeResult
        End Function
        
        ''' <summary>
        ''' Contract member that adds a fund charge. Its response type exists only so the call has a
        ''' reply message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddFundCharge(ByVal request As PelnoVik.RS_CALSAVOTran.AddFundChargeRequest) As PelnoVik.RS_CALSAVOTran.AddFundChargeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.AddFundCharge
            Return MyBase.Channel.AddFundCharge(request)
        End Function
        
        ''' <summary>
        ''' A Sub, so the caller gets no result. The call returns once the reply arrives, and an
        ''' exception is the only failure signal the client sees.
        ''' </summary>
        Public Sub AddFundCharge(ByVal FundCode As String, ByVal ChargeType As String)
            Dim inValue As PelnoVik.RS_CALSAVOTran.AddFundChargeRequest = New PelnoVik.RS_CALSAVOTran.AddFundChargeRequest
            inValue.FundCode = FundCode
            inValue.ChargeType = ChargeType
            Dim retVal As PelnoVik.RS_CALSAVOTran.AddFundChargeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).AddFundCharge(inValue)
        End Sub
        
        ''' <summary>
        ''' Contract member for removing a fund charge, keyed the same way as AddFundCharge.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DelFundCharge(ByVal request As PelnoVik.RS_CALSAVOTran.DelFundChargeRequest) As PelnoVik.RS_CALSAVOTran.DelFundChargeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.DelFundCharge
            Return MyBase.Channel.DelFundCharge(request)
        End Function
        
        ''' <summary>
        ''' Takes the same two keys as AddFundCharge, so passing an identical pair to both calls
        ''' addresses the same charge entry.
        ''' </summary>
        Public Sub DelFundCharge(ByVal FundCode As String, ByVal ChargeType As String)
            Dim inValue As PelnoVik.RS_CALSAVOTran.DelFundChargeRequest = New PelnoVik.RS_CALSAVOTran.DelFundChargeRequest
            inValue.FundCode = FundCode
            inValue.ChargeType = ChargeType
            Dim retVal As PelnoVik.RS_CALSAVOTran.DelFundChargeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).DelFundCharge(inValue)
        End Sub
        
        ''' <summary>
        ''' Contract member for the charge code list, which takes a request with no fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetChargesCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetChargesCodeRequest) As PelnoVik.RS_CALSAVOTran.GetChargesCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GetChargesCode
            Return MyBase.Channel.GetChargesCode(request)
        End Function
        
        ''' <summary>
        ''' The request object is still created even though it has no fields, because the contract
        ''' operation expects a message.
        ''' </summary>
        Public Function GetChargesCode() As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.LorvoVexChargesCodeDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetChargesCodeRequest = New PelnoVik.RS_CALSAVOTran.GetChargesCodeRequest
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetChargesCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).GetChargesCode(inValue)
            Return retVal.GetChargesCodeResult
        End Function
        
        ''' <summary>
        ''' Contract member for the investment type list, which takes an empty request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetInvestmentType(ByVal request As PelnoVik.RS_CALSAVOTran.GetInvestmentTypeRequest) As PelnoVik.RS_CALSAVOTran.GetInvestmentTypeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GetInvestmentType
            Return MyBase.Channel.GetInvestmentType(request)
        End Function
        
        ''' <summary>
        ''' A parameterless read. Each call makes a new round trip and returns a new table, since no
        ''' results are cached on this client.
        ''' </summary>
        Public Function GetInvestmentType() As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.aaDORDAVIOInvestmentTypeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetInvestmentTypeRequest = New PelnoVik.RS_CALSAVOTran.GetInvestmentTypeRequest
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetInvestmentTypeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).GetInvestmentType(inValue)
            Return retVal.GetInvestmentTypeResult
        End Function
        
        ''' <summary>
        ''' Contract member for the product type list, which takes an empty request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetProductType(ByVal request As PelnoVik.RS_CALSAVOTran.GetProductTypeRequest) As PelnoVik.RS_CALSAVOTran.GetProductTypeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GetProductType
            Return MyBase.Channel.GetProductType(request)
        End Function
        
        ''' <summary>
        ''' Returns the full product type table. GetProductTypeLookUp below returns a filtered
        ''' lookup shape instead.
        ''' </summary>
        Public Function GetProductType() As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.aaDORDAVIOProductTypeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetProductTypeRequest = New PelnoVik.RS_CALSAVOTran.GetProductTypeRequest
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetProductTypeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).GetProductType(inValue)
            Return retVal.GetProductTypeResult
        End Function
        
        ''' <summary>
        ''' Contract member for the product type lookup, which shares its name with the two-string
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetProductTypeLookUp(ByVal request As PelnoVik.RS_CALSAVOTran.GetProductTypeLookUpRequest) As PelnoVik.RS_CALSAVOTran.GetProductTypeLookUpResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GetProductTypeLookUp
            Return MyBase.Channel.GetProductTypeLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_sTop, like v_sSelectTop, is sent as a string without conversion or range checks on
        ''' this side.
        ''' </summary>
        Public Function GetProductTypeLookUp(ByVal v_sProductType As String, ByVal v_sTop As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.paaDORDAVIOProductTypeCalsavoLookUpDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetProductTypeLookUpRequest = New PelnoVik.RS_CALSAVOTran.GetProductTypeLookUpRequest
            inValue.v_sProductType = v_sProductType
            inValue.v_sTop = v_sTop
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetProductTypeLookUpResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).GetProductTypeLookUp(inValue)
            Return retVal.GetProductTypeLookUpResult
        End Function
        
        ''' <summary>
        ''' Contract member for the event log write, which shares its name with the six-string Sub
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DBEventLog(ByVal request As PelnoVik.RS_CALSAVOTran.DBEventLogRequest) As PelnoVik.RS_CALSAVOTran.DBEventLogResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.DBEventLog
            Return MyBase.Channel.DBEventLog(request)
        End Function
        
        ''' <summary>
        ''' All six values are copied as given, with no defaults and no trimming. A Nothing argument
        ''' is sent as Nothing, and a mix-up in argument order still compiles because every
        ''' parameter is String.
        ''' </summary>
        Public Sub DBEventLog(ByVal v_sEventType As String, ByVal v_sEventPC As String, ByVal v_sEventDesc As String, ByVal v_sMethod As String, ByVal v_sEventNum As String, ByVal v_sSource As String)
            Dim inValue As PelnoVik.RS_CALSAVOTran.DBEventLogRequest = New PelnoVik.RS_CALSAVOTran.DBEventLogRequest
            inValue.v_sEventType = v_sEventType
            inValue.v_sEventPC = v_sEventPC
            inValue.v_sEventDesc = v_sEventDesc
            inValue.v_sMethod = v_sMethod
            inValue.v_sEventNum = v_sEventNum
            inValue.v_sSource = v_sSource
            Dim retVal As PelnoVik.RS_CALSAVOTran.DBEventLogResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).DBEventLog(inValue)
        End Sub
        
        ''' <summary>
        ''' Contract member for the date-based diminution query, renamed so that the Date overload
        ''' keeps the short name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFSystemService_GetLorvoVexDiminutionPctTrnByDate(ByVal request As PelnoVik.RS_CALSAVOTran.GetLorvoVexDiminutionPctTrnByDateRequest) As PelnoVik.RS_CALSAVOTran.GetLorvoVexDiminutionPctTrnByDateResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GetLorvoVexDiminutionPctTrnByDate
            Return MyBase.Channel.GetLorvoVexDiminutionPctTrnByDate(request)
        End Function
        
        ''' <summary>
        ''' Date is a value type, so the request always carries a date. A caller that passes an
        ''' uninitialised Date sends Date.MinValue, not an empty value.
        ''' </summary>
        Public Function GetLorvoVexDiminutionPctTrnByDate(ByVal v_dtDiminutionDate As Date) As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.LorvoVexDiminutionPctTrnDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetLorvoVexDiminutionPctTrnByDateRequest = New PelnoVik.RS_CALSAVOTran.GetLorvoVexDiminutionPctTrnByDateRequest
            inValue.v_dtDiminutionDate = v_dtDiminutionDate
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetLorvoVexDiminutionPctTrnByDateResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).GetLorvoVexDiminutionPctTrnByDate(inValue)
            Return retVal.GetLorvoVexDiminutionPctTrnByDateResult
        End Function
        
        ''' <summary>
        ''' Contract member for the date-and-stock diminution query, which shares its name with the
        ''' five-parameter overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLorvoVexDiminutionPctTrnByDateStock(ByVal request As PelnoVik.RS_CALSAVOTran.GetLorvoVexDiminutionPctTrnByDateStockRequest) As PelnoVik.RS_CALSAVOTran.GetLorvoVexDiminutionPctTrnByDateStockResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GetLorvoVexDiminutionPctTrnByDateStock
            Return MyBase.Channel.GetLorvoVexDiminutionPctTrnByDateStock(request)
        End Function
        
        ''' <summary>
        ''' The parameters keep their declared types in the request: a Date, a String, two Integers
        ''' and a Double. The result has the same table type as the date-only query, so
        ''' UpdateLorvoVexDiminutionPctTrn accepts rows from either one.
        ''' </summary>
        Public Function GetLorvoVexDiminutionPctTrnByDateStock(ByVal v_dtDiminutionDate As Date, ByVal v_sAgency As String, ByVal v_sStage As Integer, ByVal v_sSecured As Integer, ByVal v_sRank As Double) As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.LorvoVexDiminutionPctTrnDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetLorvoVexDiminutionPctTrnByDateStockRequest = New PelnoVik.RS_CALSAVOTran.GetLorvoVexDiminutionPctTrnByDateStockRequest
            inValue.v_dtDiminutionDate = v_dtDiminutionDate
            inValue.v_sAgency = v_sAgency
            inValue.v_sStage = v_sStage
            inValue.v_sSecured = v_sSecured
            inValue.v_sRank = v_sRank
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetLorvoVexDiminutionPctTrnByDateStockResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).GetLorvoVexDiminutionPctTrnByDateStock(inValue)
            Return retVal.GetLorvoVexDiminutionPctTrnByDateStockResult
        End Function
        
        ''' <summary>
        ''' Contract member that sends a diminution table back to the service, renamed so that the
        ''' Sub overload keeps the short name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFSystemService_UpdateLorvoVexDiminutionPctTrn(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateLorvoVexDiminutionPctTrnRequest) As PelnoVik.RS_CALSAVOTran.UpdateLorvoVexDiminutionPctTrnResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.UpdateLorvoVexDiminutionPctTrn
            Return MyBase.Channel.UpdateLorvoVexDiminutionPctTrn(request)
        End Function
        
        ''' <summary>
        ''' The caller's DataTable object is placed in the request and serialized on send. The Sub
        ''' hands nothing back, so the caller's table shows no changes from the service.
        ''' </summary>
        Public Sub UpdateLorvoVexDiminutionPctTrn(ByVal v_DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.LorvoVexDiminutionPctTrnDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateLorvoVexDiminutionPctTrnRequest = New PelnoVik.RS_CALSAVOTran.UpdateLorvoVexDiminutionPctTrnRequest
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateLorvoVexDiminutionPctTrnResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).UpdateLorvoVexDiminutionPctTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Contract member for reading notifications by U_ID, renamed so that the String overload
        ''' keeps the short name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFSystemService_GetNotificationByU_ID(ByVal request As PelnoVik.RS_CALSAVOTran.GetNotificationByU_IDRequest) As PelnoVik.RS_CALSAVOTran.GetNotificationByU_IDResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GetNotificationByU_ID
            Return MyBase.Channel.GetNotificationByU_ID(request)
        End Function
        
        ''' <summary>
        ''' Returns the notification table for one v_sU_ID. This is the same table type that
        ''' UpdateaaDORDAVIONotification accepts, so a read, edit and save cycle uses one type
        ''' throughout.
        ''' </summary>
        Public Function GetNotificationByU_ID(ByVal v_sU_ID As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.aaDORDAVIONotificationDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetNotificationByU_IDRequest = New PelnoVik.RS_CALSAVOTran.GetNotificationByU_IDRequest
            inValue.v_sU_ID = v_sU_ID
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetNotificationByU_IDResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).GetNotificationByU_ID(inValue)
            Return retVal.GetNotificationByU_IDResult
        End Function
        
        ''' <summary>
        ''' Contract member that sends a notification table to the service.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFSystemService_UpdateaaDORDAVIONotification(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateaaDORDAVIONotificationRequest) As PelnoVik.RS_CALSAVOTran.UpdateaaDORDAVIONotificationResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.UpdateaaDORDAVIONotification
            Return MyBase.Channel.UpdateaaDORDAVIONotification(request)
        End Function
        
        ''' <summary>
        ''' Takes the whole table in one request rather than row by row, so one round trip carries
        ''' every row the caller passes.
        ''' </summary>
        Public Sub UpdateaaDORDAVIONotification(ByVal v_DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.aaDORDAVIONotificationDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateaaDORDAVIONotificationRequest = New PelnoVik.RS_CALSAVOTran.UpdateaaDORDAVIONotificationRequest
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateaaDORDAVIONotificationResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).UpdateaaDORDAVIONotification(inValue)
        End Sub
        
        ''' <summary>
        ''' Contract member for creating a notification, which shares its name with the three-string
        ''' Sub.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateNotification(ByVal request As PelnoVik.RS_CALSAVOTran.GenerateNotificationRequest) As PelnoVik.RS_CALSAVOTran.GenerateNotificationResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GenerateNotification
            Return MyBase.Channel.GenerateNotification(request)
        End Function
        
        ''' <summary>
        ''' Addressed by v_sUser. GenerateNotificationGroup below takes the same title and message
        ''' but addresses v_sFunction instead.
        ''' </summary>
        Public Sub GenerateNotification(ByVal v_sUser As String, ByVal v_sTitle As String, ByVal v_sMessage As String)
            Dim inValue As PelnoVik.RS_CALSAVOTran.GenerateNotificationRequest = New PelnoVik.RS_CALSAVOTran.GenerateNotificationRequest
            inValue.v_sUser = v_sUser
            inValue.v_sTitle = v_sTitle
            inValue.v_sMessage = v_sMessage
            Dim retVal As PelnoVik.RS_CALSAVOTran.GenerateNotificationResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).GenerateNotification(inValue)
        End Sub
        
        ''' <summary>
        ''' Contract member for the group variant of notification creation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateNotificationGroup(ByVal request As PelnoVik.RS_CALSAVOTran.GenerateNotificationGroupRequest) As PelnoVik.RS_CALSAVOTran.GenerateNotificationGroupResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GenerateNotificationGroup
            Return MyBase.Channel.GenerateNotificationGroup(request)
        End Function
        
        ''' <summary>
        ''' The three strings go out in the order v_sFunction, v_sTitle, v_sMessage. Because the
        ''' types match GenerateNotification, passing a user where a function is expected still
        ''' compiles.
        ''' </summary>
        Public Sub GenerateNotificationGroup(ByVal v_sFunction As String, ByVal v_sTitle As String, ByVal v_sMessage As String)
            Dim inValue As PelnoVik.RS_CALSAVOTran.GenerateNotificationGroupRequest = New PelnoVik.RS_CALSAVOTran.GenerateNotificationGroupRequest
            inValue.v_sFunction = v_sFunction
            inValue.v_sTitle = v_sTitle
            inValue.v_sMessage = v_sMessage
            Dim retVal As PelnoVik.RS_CALSAVOTran.GenerateNotificationGroupResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).GenerateNotificationGroup(inValue)
        End Sub
        
        ''' <summary>
        ''' Contract member that reads the whole function-role PDF table from an empty request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIONotification_FunctionRolePdf(ByVal request As PelnoVik.RS_CALSAVOTran.GetaaDORDAVIONotification_FunctionRolePdfRequest) As PelnoVik.RS_CALSAVOTran.GetaaDORDAVIONotification_FunctionRolePdfResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GetaaDORDAVIONotification_FunctionRolePdf
            Return MyBase.Channel.GetaaDORDAVIONotification_FunctionRolePdf(request)
        End Function
        
        ''' <summary>
        ''' Returns every row of that table. The ByFunctionRole variant below returns the same table
        ''' type filtered by two keys.
        ''' </summary>
        Public Function GetaaDORDAVIONotification_FunctionRolePdf() As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.aaDORDAVIONotification_FunctionRolePdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetaaDORDAVIONotification_FunctionRolePdfRequest = New PelnoVik.RS_CALSAVOTran.GetaaDORDAVIONotification_FunctionRolePdfRequest
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetaaDORDAVIONotification_FunctionRolePdfResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).GetaaDORDAVIONotification_FunctionRolePdf(inValue)
            Return retVal.GetaaDORDAVIONotification_FunctionRolePdfResult
        End Function
        
        ''' <summary>
        ''' Contract member for the filtered function-role PDF read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIONotification_FunctionRolePdfByFunctionRole(ByVal request As PelnoVik.RS_CALSAVOTran.GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleRequest) As PelnoVik.RS_CALSAVOTran.GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GetaaDORDAVIONotification_FunctionRolePdfByFunctionRole
            Return MyBase.Channel.GetaaDORDAVIONotification_FunctionRolePdfByFunctionRole(request)
        End Function
        
        ''' <summary>
        ''' Filters by v_sFunction and v_sRole together, and returns the same table type that
        ''' UpdateaaDORDAVIONotification_FunctionRolePdf takes.
        ''' </summary>
        Public Function GetaaDORDAVIONotification_FunctionRolePdfByFunctionRole(ByVal v_sFunction As String, ByVal v_sRole As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.aaDORDAVIONotification_FunctionRolePdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleRequest = New PelnoVik.RS_CALSAVOTran.GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleRequest
            inValue.v_sFunction = v_sFunction
            inValue.v_sRole = v_sRole
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).GetaaDORDAVIONotification_FunctionRolePdfByFunctionRole(inValue)
            Return retVal.GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleResult
        End Function
        
        ''' <summary>
        ''' Contract member that saves a function-role PDF table, renamed so that the Sub overload
        ''' keeps the short name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFSystemService_UpdateaaDORDAVIONotification_FunctionRolePdf(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateaaDORDAVIONotification_FunctionRolePdfRequest) As PelnoVik.RS_CALSAVOTran.UpdateaaDORDAVIONotification_FunctionRolePdfResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.UpdateaaDORDAVIONotification_FunctionRolePdf
            Return MyBase.Channel.UpdateaaDORDAVIONotification_FunctionRolePdf(request)
        End Function
        
        ''' <summary>
        ''' Sends the caller's table as a single request. A table read with either Get variant above
        ''' can be passed here directly.
        ''' </summary>
        Public Sub UpdateaaDORDAVIONotification_FunctionRolePdf(ByVal v_DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.aaDORDAVIONotification_FunctionRolePdfDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateaaDORDAVIONotification_FunctionRolePdfRequest = New PelnoVik.RS_CALSAVOTran.UpdateaaDORDAVIONotification_FunctionRolePdfRequest
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateaaDORDAVIONotification_FunctionRolePdfResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).UpdateaaDORDAVIONotification_FunctionRolePdf(inValue)
        End Sub
        
        ''' <summary>
        ''' Contract member for the pending roll list, which takes an empty request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLorvoVexRollPendingList(ByVal request As PelnoVik.RS_CALSAVOTran.GetLorvoVexRollPendingListRequest) As PelnoVik.RS_CALSAVOTran.GetLorvoVexRollPendingListResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GetLorvoVexRollPendingList
            Return MyBase.Channel.GetLorvoVexRollPendingList(request)
        End Function
        
        ''' <summary>
        ''' Returns the raw pending-list table. GetLorvoVexRollPendingListView returns a separate
        ''' view-shaped table type.
        ''' </summary>
        Public Function GetLorvoVexRollPendingList() As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.LorvoVexRollPendingListDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetLorvoVexRollPendingListRequest = New PelnoVik.RS_CALSAVOTran.GetLorvoVexRollPendingListRequest
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetLorvoVexRollPendingListResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).GetLorvoVexRollPendingList(inValue)
            Return retVal.GetLorvoVexRollPendingListResult
        End Function
        
        ''' <summary>
        ''' Contract member that deletes pending roll entries by key and start date.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteLorvoVexRollPendingListByKeyStartDate(ByVal request As PelnoVik.RS_CALSAVOTran.DeleteLorvoVexRollPendingListByKeyStartDateRequest) As PelnoVik.RS_CALSAVOTran.DeleteLorvoVexRollPendingListByKeyStartDateResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.DeleteLorvoVexRollPendingListByKeyStartDate
            Return MyBase.Channel.DeleteLorvoVexRollPendingListByKeyStartDate(request)
        End Function
        
        ''' <summary>
        ''' Uses the three key parts from GetLorvoVexRollPendingListByKey plus a start date and a
        ''' Boolean, so the start date identifies one entry among those that share a key.
        ''' </summary>
        Public Sub DeleteLorvoVexRollPendingListByKeyStartDate(ByVal v_iRollIndex As Integer, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtRollStartDate As Date, ByVal v_bFundGrp As Boolean)
            Dim inValue As PelnoVik.RS_CALSAVOTran.DeleteLorvoVexRollPendingListByKeyStartDateRequest = New PelnoVik.RS_CALSAVOTran.DeleteLorvoVexRollPendingListByKeyStartDateRequest
            inValue.v_iRollIndex = v_iRollIndex
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtRollStartDate = v_dtRollStartDate
            inValue.v_bFundGrp = v_bFundGrp
            Dim retVal As PelnoVik.RS_CALSAVOTran.DeleteLorvoVexRollPendingListByKeyStartDateResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).DeleteLorvoVexRollPendingListByKeyStartDate(inValue)
        End Sub
        
        ''' <summary>
        ''' The only operation without a request or response wrapper. It takes no arguments and
        ''' returns the Integer straight from the channel, so there is no second overload.
        ''' </summary>
        Public Function GetLorvoVexRollPendingListCount() As Integer Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GetLorvoVexRollPendingListCount
            Return MyBase.Channel.GetLorvoVexRollPendingListCount
        End Function
        
        ''' <summary>
        ''' Contract member for the keyed pending roll read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLorvoVexRollPendingListByKey(ByVal request As PelnoVik.RS_CALSAVOTran.GetLorvoVexRollPendingListByKeyRequest) As PelnoVik.RS_CALSAVOTran.GetLorvoVexRollPendingListByKeyResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GetLorvoVexRollPendingListByKey
            Return MyBase.Channel.GetLorvoVexRollPendingListByKey(request)
        End Function
        
        ''' <summary>
        ''' The key is the roll index, fund code and stock code. The result is a table, not a single
        ''' row, so the caller has to handle zero or several matching rows.
        ''' </summary>
        Public Function GetLorvoVexRollPendingListByKey(ByVal v_iRollIndex As Integer, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.LorvoVexRollPendingListDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetLorvoVexRollPendingListByKeyRequest = New PelnoVik.RS_CALSAVOTran.GetLorvoVexRollPendingListByKeyRequest
            inValue.v_iRollIndex = v_iRollIndex
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetLorvoVexRollPendingListByKeyResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).GetLorvoVexRollPendingListByKey(inValue)
            Return retVal.GetLorvoVexRollPendingListByKeyResult
        End Function
        
        ''' <summary>
        ''' Contract member that adds a pending roll entry.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddLorvoVexRollPendingList(ByVal request As PelnoVik.RS_CALSAVOTran.AddLorvoVexRollPendingListRequest) As PelnoVik.RS_CALSAVOTran.AddLorvoVexRollPendingListResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.AddLorvoVexRollPendingList
            Return MyBase.Channel.AddLorvoVexRollPendingList(request)
        End Function
        
        ''' <summary>
        ''' Takes the same key and start date as the delete call, plus v_sTriggerFrom and
        ''' v_sUserDefinetType. An entry added here can therefore be deleted by passing the same
        ''' first four values.
        ''' </summary>
        Public Sub AddLorvoVexRollPendingList(ByVal v_iRollIndex As Integer, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtRollStartDate As Date, ByVal v_sTriggerFrom As String, ByVal v_sUserDefinetType As String)
            Dim inValue As PelnoVik.RS_CALSAVOTran.AddLorvoVexRollPendingListRequest = New PelnoVik.RS_CALSAVOTran.AddLorvoVexRollPendingListRequest
            inValue.v_iRollIndex = v_iRollIndex
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtRollStartDate = v_dtRollStartDate
            inValue.v_sTriggerFrom = v_sTriggerFrom
            inValue.v_sUserDefinetType = v_sUserDefinetType
            Dim retVal As PelnoVik.RS_CALSAVOTran.AddLorvoVexRollPendingListResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).AddLorvoVexRollPendingList(inValue)
        End Sub
        
        ''' <summary>
        ''' Contract member for the view-shaped pending roll list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLorvoVexRollPendingListView(ByVal request As PelnoVik.RS_CALSAVOTran.GetLorvoVexRollPendingListViewRequest) As PelnoVik.RS_CALSAVOTran.GetLorvoVexRollPendingListViewResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.GetLorvoVexRollPendingListView
            Return MyBase.Channel.GetLorvoVexRollPendingListView(request)
        End Function
        
        ''' <summary>
        ''' A parameterless read of the view table. It is a separate round trip from
        ''' GetLorvoVexRollPendingList even though both cover pending roll entries.
        ''' </summary>
        Public Function GetLorvoVexRollPendingListView() As PelnoVik.RS_CALSAVOTran.dsCALSAVOSystem.LorvoVexRollPendingListViewDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetLorvoVexRollPendingListViewRequest = New PelnoVik.RS_CALSAVOTran.GetLorvoVexRollPendingListViewRequest
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetLorvoVexRollPendingListViewResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).GetLorvoVexRollPendingListView(inValue)
            Return retVal.GetLorvoVexRollPendingListViewResult
        End Function
        
        ''' <summary>
        ''' Contract member for the roll operation. It shares its name with the Sub below, whose
        ''' first parameter is ByRef.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollPendingList(ByVal request As PelnoVik.RS_CALSAVOTran.RollPendingListRequest) As PelnoVik.RS_CALSAVOTran.RollPendingListResponse Implements PelnoVik.RS_CALSAVOTran.ISDFSystemService.RollPendingList
            Return MyBase.Channel.RollPendingList(request)
        End Function
        
        ''' <summary>
        ''' r_sMesg is both an input and an output: its current value is sent with the request, and
        ''' the caller's variable is replaced by the value in the response.
        ''' </summary>
        Public Sub RollPendingList(ByRef r_sMesg As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            Dim inValue As PelnoVik.RS_CALSAVOTran.RollPendingListRequest = New PelnoVik.RS_CALSAVOTran.RollPendingListRequest
            ' The caller's incoming message is copied into the request before the call, so the
            ' service receives it along with the fund and stock codes.
            inValue.r_sMesg = r_sMesg
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.RollPendingListResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFSystemService).RollPendingList(inValue)
            ' The caller's variable is overwritten with whatever the response holds, including
            ' Nothing. If the call throws, this line is not reached and the caller keeps the
            ' original text.
            r_sMesg = retVal.r_sMesg
        End Sub
    End Class
End Namespace
