' Wraps calls to a remote service described by ISDFSystemService, so callers can pass plain values
' and get typed dsCALSAVOSystem tables back; a second namespace defines a serializable fault
' record. Most operations appear twice on the client. A public overload takes plain arguments,
' packs them into a matching Request object, calls the operation through the ISDFSystemService
' interface and returns the Result field of the response. The interface implementation it reaches
' hands that request straight to the ClientBase channel. Operations declared as Sub throw the
' response away, RollPendingList copies a message back into its ByRef argument, and
' GetLorvoVexRollPendingListCount goes to the channel with no request object at all. The client
' keeps no fields of its own, so it adds no required order between calls.
Option Strict On
Option Explicit On
Option Infer Off

Imports GZipEncoder
Imports RiskkCommonLib
Namespace RS_CALSAVOSystem
    ''' <summary>
    ''' ClientBase(Of ISDFSystemService) supplies the Channel proxy built from the endpoint
    ''' configuration or binding passed to the constructor. Implementing the same interface here
    ''' lets every operation be reached through one typed cast. DebuggerStepThrough makes the
    ''' debugger step over these members rather than stop inside them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CALSAVOSystemServiceClient
        Inherits System.ServiceModel.ClientBase(Of ISDFSystemService)
        Implements ISDFSystemService
        
        ''' <summary>
        ''' With no arguments, ClientBase looks in the application configuration for an endpoint of
        ''' the ISDFSystemService contract. If it cannot settle on one, it throws here, before any
        ''' call is made.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the client endpoint element with this name from configuration and takes both
        ''' binding and address from it.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint's binding but replaces its address with this string, which must
        ''' parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but an EndpointAddress object can also carry identity and
        ''' headers alongside the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file: the caller supplies the whole binding and address in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation under a prefixed name. It only forwards the request, and
        ''' EditorBrowsable Advanced keeps it out of IntelliSense lists that filter advanced
        ''' members, steering callers to the plain-argument overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOSystem_ISDFSystemService_GetTranCodeByProductType(ByVal request As GetTranCodeByProductTypeRequest) As GetTranCodeByProductTypeResponse Implements ISDFSystemService.GetTranCodeByProductType
            ' Reading Channel lets ClientBase open the client on first use. Once the client has
            ' faulted, calls through it throw instead of reaching the service.
            Return MyBase.Channel.GetTranCodeByProductType(request)
        End Function
        
        ''' <summary>
        ''' Example: GetTranCodeByProductType(p) builds a request with ProductType = p, sends it and
        ''' returns response.GetTranCodeByProductTypeResult. A Nothing argument is passed on as
        ''' Nothing without any check.
        ''' </summary>
        Public Function GetTranCodeByProductType(ByVal ProductType As String) As dsCALSAVOSystem.aaDORDAVIOTransactionCalsavoDataTable
            Dim inValue As GetTranCodeByProductTypeRequest = New GetTranCodeByProductTypeRequest()
            inValue.ProductType = ProductType
            ' Option Strict On needs this explicit CType. Calling through the interface reaches
            ' whichever member carries the Implements clause, whether it is named with a prefix or
            ' shares this overload's name.
            Dim retVal As GetTranCodeByProductTypeResponse = CType(Me, ISDFSystemService).GetTranCodeByProductType(inValue)
            ' Returns whatever table the response carries, including Nothing, with no check here.
            Return retVal.GetTranCodeByProductTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOSystem_ISDFSystemService_GetTransactionLookUp(ByVal request As GetTransactionLookUpRequest) As GetTransactionLookUpResponse Implements ISDFSystemService.GetTransactionLookUp
            Return MyBase.Channel.GetTransactionLookUp(request)
        End Function
        
        ''' <summary>
        ''' Same flow as GetTranCodeByProductType, but the argument goes into v_sProductType and the
        ''' result is the list table type, not the transaction table.
        ''' </summary>
        Public Function GetTransactionLookUp(ByVal v_sProductType As String) As dsCALSAVOSystem.paaDORDAVIOTransactionCalsavoListDataTable
            Dim inValue As GetTransactionLookUpRequest = New GetTransactionLookUpRequest()
            inValue.v_sProductType = v_sProductType
            Dim retVal As GetTransactionLookUpResponse = CType(Me, ISDFSystemService).GetTransactionLookUp(inValue)
            Return retVal.GetTransactionLookUpResult
        End Function
        
        ''' <summary>
        ''' This implementation shares its name with the two-string overload below. VB tells them
        ''' apart only by parameter list, so a rename must keep the Implements clause pointing at
        ''' the interface member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCorpTransactionLookup(ByVal request As GetCorpTransactionLookupRequest) As GetCorpTransactionLookupResponse Implements ISDFSystemService.GetCorpTransactionLookup
            Return MyBase.Channel.GetCorpTransactionLookup(request)
        End Function
        
        ''' <summary>
        ''' v_sSelectTop is sent as text exactly as given; nothing here parses it or checks that it
        ''' is numeric.
        ''' </summary>
        Public Function GetCorpTransactionLookup(ByVal v_sTranCode As String, ByVal v_sSelectTop As String) As dsCALSAVOSystem.paaDORDAVIOTransactionCalsavoCorpLookUpDataTable
            Dim inValue As GetCorpTransactionLookupRequest = New GetCorpTransactionLookupRequest()
            inValue.v_sTranCode = v_sTranCode
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As GetCorpTransactionLookupResponse = CType(Me, ISDFSystemService).GetCorpTransactionLookup(inValue)
            Return retVal.GetCorpTransactionLookupResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTransactionCodeDetail(ByVal request As GetTransactionCodeDetailRequest) As GetTransactionCodeDetailResponse Implements ISDFSystemService.GetTransactionCodeDetail
            Return MyBase.Channel.GetTransactionCodeDetail(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as GetTranCodeByProductType, so code that reads one result
        ''' can read the other. Product type and transaction code are copied in that order.
        ''' </summary>
        Public Function GetTransactionCodeDetail(ByVal v_sPrdType As String, ByVal v_sTranCode As String) As dsCALSAVOSystem.aaDORDAVIOTransactionCalsavoDataTable
            Dim inValue As GetTransactionCodeDetailRequest = New GetTransactionCodeDetailRequest()
            inValue.v_sPrdType = v_sPrdType
            inValue.v_sTranCode = v_sTranCode
            Dim retVal As GetTransactionCodeDetailResponse = CType(Me, ISDFSystemService).GetTransactionCodeDetail(inValue)
            Return retVal.GetTransactionCodeDetailResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOSystem_ISDFSystemService_GetChargeByFundCode(ByVal request As GetChargeByFundCodeRequest) As GetChargeByFundCodeResponse Implements ISDFSystemService.GetChargeByFundCode
            Return MyBase.Channel.GetChargeByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the charges chart table keyed only by fund code. GetFundCharge returns the same
        ''' table type narrowed by ChargeType as well.
        ''' </summary>
        Public Function GetChargeByFundCode(ByVal FundCode As String) As dsCALSAVOSystem.LorvoVexChargesChartDataTable
            Dim inValue As GetChargeByFundCodeRequest = New GetChargeByFundCodeRequest()
            inValue.FundCode = FundCode
            Dim retVal As GetChargeByFundCodeResponse = CType(Me, ISDFSystemService).GetChargeByFundCode(inValue)
            Return retVal.GetChargeByFundCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundCharge(ByVal request As GetFundChargeRequest) As GetFundChargeResponse Implements ISDFSystemService.GetFundCharge
            Return MyBase.Channel.GetFundCharge(request)
        End Function
        
        ''' <summary>
        ''' FundCode and ChargeType go into separate request fields, so swapping the two String
        ''' arguments still compiles and is only caught by the service.
        ''' </summary>
        Public Function GetFundCharge(ByVal FundCode As String, ByVal ChargeType As String) As dsCALSAVOSystem.LorvoVexChargesChartDataTable
            Dim inValue As GetFundChargeRequest = New GetFundChargeRequest()
            inValue.FundCode = FundCode
            inValue.ChargeType = ChargeType
            Dim retVal As GetFundChargeResponse = CType(Me, ISDFSystemService).GetFundCharge(inValue)
            Return retVal.GetFundChargeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddFundCharge(ByVal request As AddFundChargeRequest) As AddFundChargeResponse Implements ISDFSystemService.AddFundCharge
            Return MyBase.Channel.AddFundCharge(request)
        End Function
        
        ''' <summary>
        ''' The caller gets no result value back, so a failed add can only show up as an exception
        ''' thrown from the channel call.
        ''' </summary>
        Public Sub AddFundCharge(ByVal FundCode As String, ByVal ChargeType As String)
            Dim inValue As AddFundChargeRequest = New AddFundChargeRequest()
            inValue.FundCode = FundCode
            inValue.ChargeType = ChargeType
            CType(Me, ISDFSystemService).AddFundCharge(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DelFundCharge(ByVal request As DelFundChargeRequest) As DelFundChargeResponse Implements ISDFSystemService.DelFundCharge
            Return MyBase.Channel.DelFundCharge(request)
        End Function
        
        ''' <summary>
        ''' Takes the same two fields as AddFundCharge, so a pair passed to one can be passed
        ''' unchanged to the other.
        ''' </summary>
        Public Sub DelFundCharge(ByVal FundCode As String, ByVal ChargeType As String)
            Dim inValue As DelFundChargeRequest = New DelFundChargeRequest()
            inValue.FundCode = FundCode
            inValue.ChargeType = ChargeType
            CType(Me, ISDFSystemService).DelFundCharge(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetChargesCode(ByVal request As GetChargesCodeRequest) As GetChargesCodeResponse Implements ISDFSystemService.GetChargesCode
            Return MyBase.Channel.GetChargesCode(request)
        End Function
        
        ''' <summary>
        ''' No field is set, but an empty request object is still built and sent because the
        ''' interface operation takes one.
        ''' </summary>
        Public Function GetChargesCode() As dsCALSAVOSystem.LorvoVexChargesCodeDataTable
            Dim inValue As GetChargesCodeRequest = New GetChargesCodeRequest()
            Dim retVal As GetChargesCodeResponse = CType(Me, ISDFSystemService).GetChargesCode(inValue)
            Return retVal.GetChargesCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetInvestmentType(ByVal request As GetInvestmentTypeRequest) As GetInvestmentTypeResponse Implements ISDFSystemService.GetInvestmentType
            Return MyBase.Channel.GetInvestmentType(request)
        End Function
        
        ''' <summary>
        ''' Same parameterless pattern as GetChargesCode, returning the investment type table.
        ''' </summary>
        Public Function GetInvestmentType() As dsCALSAVOSystem.aaDORDAVIOInvestmentTypeCalsavoDataTable
            Dim inValue As GetInvestmentTypeRequest = New GetInvestmentTypeRequest()
            Dim retVal As GetInvestmentTypeResponse = CType(Me, ISDFSystemService).GetInvestmentType(inValue)
            Return retVal.GetInvestmentTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetProductType(ByVal request As GetProductTypeRequest) As GetProductTypeResponse Implements ISDFSystemService.GetProductType
            Return MyBase.Channel.GetProductType(request)
        End Function
        
        ''' <summary>
        ''' Same parameterless pattern, returning the full product type table. GetProductTypeLookUp
        ''' returns a separate lookup table type.
        ''' </summary>
        Public Function GetProductType() As dsCALSAVOSystem.aaDORDAVIOProductTypeCalsavoDataTable
            Dim inValue As GetProductTypeRequest = New GetProductTypeRequest()
            Dim retVal As GetProductTypeResponse = CType(Me, ISDFSystemService).GetProductType(inValue)
            Return retVal.GetProductTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetProductTypeLookUp(ByVal request As GetProductTypeLookUpRequest) As GetProductTypeLookUpResponse Implements ISDFSystemService.GetProductTypeLookUp
            Return MyBase.Channel.GetProductTypeLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_sTop, like v_sSelectTop, travels as a string with no conversion or range check on the
        ''' client.
        ''' </summary>
        Public Function GetProductTypeLookUp(ByVal v_sProductType As String, ByVal v_sTop As String) As dsCALSAVOSystem.paaDORDAVIOProductTypeCalsavoLookUpDataTable
            Dim inValue As GetProductTypeLookUpRequest = New GetProductTypeLookUpRequest()
            inValue.v_sProductType = v_sProductType
            inValue.v_sTop = v_sTop
            Dim retVal As GetProductTypeLookUpResponse = CType(Me, ISDFSystemService).GetProductTypeLookUp(inValue)
            Return retVal.GetProductTypeLookUpResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DBEventLog(ByVal request As DBEventLogRequest) As DBEventLogResponse Implements ISDFSystemService.DBEventLog
            Return MyBase.Channel.DBEventLog(request)
        End Function
        
        ''' <summary>
        ''' The six strings are copied field by field into the request. Because every parameter is
        ''' String, a call with arguments out of order compiles cleanly; named arguments avoid that.
        ''' </summary>
        Public Sub DBEventLog(ByVal v_sEventType As String, ByVal v_sEventPC As String, ByVal v_sEventDesc As String, ByVal v_sMethod As String, ByVal v_sEventNum As String, ByVal v_sSource As String)
            Dim inValue As DBEventLogRequest = New DBEventLogRequest()
            inValue.v_sEventType = v_sEventType
            inValue.v_sEventPC = v_sEventPC
            inValue.v_sEventDesc = v_sEventDesc
            inValue.v_sMethod = v_sMethod
            inValue.v_sEventNum = v_sEventNum
            inValue.v_sSource = v_sSource
            CType(Me, ISDFSystemService).DBEventLog(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOSystem_ISDFSystemService_GetLorvoVexDiminutionPctTrnByDate(ByVal request As GetLorvoVexDiminutionPctTrnByDateRequest) As GetLorvoVexDiminutionPctTrnByDateResponse Implements ISDFSystemService.GetLorvoVexDiminutionPctTrnByDate
            Return MyBase.Channel.GetLorvoVexDiminutionPctTrnByDate(request)
        End Function
        
        ''' <summary>
        ''' Date is a value type, so a caller cannot send "no date". Passing Nothing gives the
        ''' earliest Date value, which is then sent as is.
        ''' </summary>
        Public Function GetLorvoVexDiminutionPctTrnByDate(ByVal v_dtDiminutionDate As Date) As dsCALSAVOSystem.LorvoVexDiminutionPctTrnDataTable
            Dim inValue As GetLorvoVexDiminutionPctTrnByDateRequest = New GetLorvoVexDiminutionPctTrnByDateRequest()
            inValue.v_dtDiminutionDate = v_dtDiminutionDate
            Dim retVal As GetLorvoVexDiminutionPctTrnByDateResponse = CType(Me, ISDFSystemService).GetLorvoVexDiminutionPctTrnByDate(inValue)
            Return retVal.GetLorvoVexDiminutionPctTrnByDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLorvoVexDiminutionPctTrnByDateStock(ByVal request As GetLorvoVexDiminutionPctTrnByDateStockRequest) As GetLorvoVexDiminutionPctTrnByDateStockResponse Implements ISDFSystemService.GetLorvoVexDiminutionPctTrnByDateStock
            Return MyBase.Channel.GetLorvoVexDiminutionPctTrnByDateStock(request)
        End Function
        
        ''' <summary>
        ''' v_sStage and v_sSecured are Integer and v_sRank is Double despite their prefixes. They
        ''' are copied into the request unchanged, with no range checks.
        ''' </summary>
        Public Function GetLorvoVexDiminutionPctTrnByDateStock(ByVal v_dtDiminutionDate As Date, ByVal v_sAgency As String, ByVal v_sStage As Integer, ByVal v_sSecured As Integer, ByVal v_sRank As Double) As dsCALSAVOSystem.LorvoVexDiminutionPctTrnDataTable
            Dim inValue As GetLorvoVexDiminutionPctTrnByDateStockRequest = New GetLorvoVexDiminutionPctTrnByDateStockRequest()
            inValue.v_dtDiminutionDate = v_dtDiminutionDate
            inValue.v_sAgency = v_sAgency
            inValue.v_sStage = v_sStage
            inValue.v_sSecured = v_sSecured
            inValue.v_sRank = v_sRank
            Dim retVal As GetLorvoVexDiminutionPctTrnByDateStockResponse = CType(Me, ISDFSystemService).GetLorvoVexDiminutionPctTrnByDateStock(inValue)
            Return retVal.GetLorvoVexDiminutionPctTrnByDateStockResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOSystem_ISDFSystemService_UpdateLorvoVexDiminutionPctTrn(ByVal request As UpdateLorvoVexDiminutionPctTrnRequest) As UpdateLorvoVexDiminutionPctTrnResponse Implements ISDFSystemService.UpdateLorvoVexDiminutionPctTrn
            Return MyBase.Channel.UpdateLorvoVexDiminutionPctTrn(request)
        End Function
        
        ''' <summary>
        ''' The whole table object goes into the request, and nothing from the response is copied
        ''' back into v_DT afterwards.
        ''' </summary>
        Public Sub UpdateLorvoVexDiminutionPctTrn(ByVal v_DT As dsCALSAVOSystem.LorvoVexDiminutionPctTrnDataTable)
            Dim inValue As UpdateLorvoVexDiminutionPctTrnRequest = New UpdateLorvoVexDiminutionPctTrnRequest()
            inValue.v_DT = v_DT
            CType(Me, ISDFSystemService).UpdateLorvoVexDiminutionPctTrn(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOSystem_ISDFSystemService_GetNotificationByU_ID(ByVal request As GetNotificationByU_IDRequest) As GetNotificationByU_IDResponse Implements ISDFSystemService.GetNotificationByU_ID
            Return MyBase.Channel.GetNotificationByU_ID(request)
        End Function
        
        ''' <summary>
        ''' Returns the notification table for one user id. UpdateaaDORDAVIONotification takes the
        ''' same table type, so a fetched table can be edited and sent back.
        ''' </summary>
        Public Function GetNotificationByU_ID(ByVal v_sU_ID As String) As dsCALSAVOSystem.aaDORDAVIONotificationDataTable
            Dim inValue As GetNotificationByU_IDRequest = New GetNotificationByU_IDRequest()
            inValue.v_sU_ID = v_sU_ID
            Dim retVal As GetNotificationByU_IDResponse = CType(Me, ISDFSystemService).GetNotificationByU_ID(inValue)
            Return retVal.GetNotificationByU_IDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOSystem_ISDFSystemService_UpdateaaDORDAVIONotification(ByVal request As UpdateaaDORDAVIONotificationRequest) As UpdateaaDORDAVIONotificationResponse Implements ISDFSystemService.UpdateaaDORDAVIONotification
            Return MyBase.Channel.UpdateaaDORDAVIONotification(request)
        End Function
        
        ''' <summary>
        ''' Same send-a-table pattern as UpdateLorvoVexDiminutionPctTrn: the response is dropped and
        ''' v_DT is not touched after the call.
        ''' </summary>
        Public Sub UpdateaaDORDAVIONotification(ByVal v_DT As dsCALSAVOSystem.aaDORDAVIONotificationDataTable)
            Dim inValue As UpdateaaDORDAVIONotificationRequest = New UpdateaaDORDAVIONotificationRequest()
            inValue.v_DT = v_DT
            CType(Me, ISDFSystemService).UpdateaaDORDAVIONotification(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateNotification(ByVal request As GenerateNotificationRequest) As GenerateNotificationResponse Implements ISDFSystemService.GenerateNotification
            Return MyBase.Channel.GenerateNotification(request)
        End Function
        
        ''' <summary>
        ''' Addresses one notification to v_sUser. GenerateNotificationGroup takes the same title
        ''' and message but a v_sFunction in place of the user.
        ''' </summary>
        Public Sub GenerateNotification(ByVal v_sUser As String, ByVal v_sTitle As String, ByVal v_sMessage As String)
            Dim inValue As GenerateNotificationRequest = New GenerateNotificationRequest()
            inValue.v_sUser = v_sUser
            inValue.v_sTitle = v_sTitle
            inValue.v_sMessage = v_sMessage
            CType(Me, ISDFSystemService).GenerateNotification(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateNotificationGroup(ByVal request As GenerateNotificationGroupRequest) As GenerateNotificationGroupResponse Implements ISDFSystemService.GenerateNotificationGroup
            Return MyBase.Channel.GenerateNotificationGroup(request)
        End Function
        
        ''' <summary>
        ''' Differs from GenerateNotification only in that the first string goes into v_sFunction
        ''' rather than v_sUser.
        ''' </summary>
        Public Sub GenerateNotificationGroup(ByVal v_sFunction As String, ByVal v_sTitle As String, ByVal v_sMessage As String)
            Dim inValue As GenerateNotificationGroupRequest = New GenerateNotificationGroupRequest()
            inValue.v_sFunction = v_sFunction
            inValue.v_sTitle = v_sTitle
            inValue.v_sMessage = v_sMessage
            CType(Me, ISDFSystemService).GenerateNotificationGroup(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIONotification_FunctionRolePdf(ByVal request As GetaaDORDAVIONotification_FunctionRolePdfRequest) As GetaaDORDAVIONotification_FunctionRolePdfResponse Implements ISDFSystemService.GetaaDORDAVIONotification_FunctionRolePdf
            Return MyBase.Channel.GetaaDORDAVIONotification_FunctionRolePdf(request)
        End Function
        
        ''' <summary>
        ''' Returns every function/role row. The ByFunctionRole overload below returns the same
        ''' table type filtered by function and role.
        ''' </summary>
        Public Function GetaaDORDAVIONotification_FunctionRolePdf() As dsCALSAVOSystem.aaDORDAVIONotification_FunctionRolePdfDataTable
            Dim inValue As GetaaDORDAVIONotification_FunctionRolePdfRequest = New GetaaDORDAVIONotification_FunctionRolePdfRequest()
            Dim retVal As GetaaDORDAVIONotification_FunctionRolePdfResponse = CType(Me, ISDFSystemService).GetaaDORDAVIONotification_FunctionRolePdf(inValue)
            Return retVal.GetaaDORDAVIONotification_FunctionRolePdfResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIONotification_FunctionRolePdfByFunctionRole(ByVal request As GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleRequest) As GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleResponse Implements ISDFSystemService.GetaaDORDAVIONotification_FunctionRolePdfByFunctionRole
            Return MyBase.Channel.GetaaDORDAVIONotification_FunctionRolePdfByFunctionRole(request)
        End Function
        
        ''' <summary>
        ''' v_sFunction and v_sRole are both String, so passing them in the wrong order compiles.
        ''' The result can be fed to UpdateaaDORDAVIONotification_FunctionRolePdf because the table
        ''' types match.
        ''' </summary>
        Public Function GetaaDORDAVIONotification_FunctionRolePdfByFunctionRole(ByVal v_sFunction As String, ByVal v_sRole As String) As dsCALSAVOSystem.aaDORDAVIONotification_FunctionRolePdfDataTable
            Dim inValue As GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleRequest = New GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleRequest()
            inValue.v_sFunction = v_sFunction
            inValue.v_sRole = v_sRole
            Dim retVal As GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleResponse = CType(Me, ISDFSystemService).GetaaDORDAVIONotification_FunctionRolePdfByFunctionRole(inValue)
            Return retVal.GetaaDORDAVIONotification_FunctionRolePdfByFunctionRoleResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOSystem_ISDFSystemService_UpdateaaDORDAVIONotification_FunctionRolePdf(ByVal request As UpdateaaDORDAVIONotification_FunctionRolePdfRequest) As UpdateaaDORDAVIONotification_FunctionRolePdfResponse Implements ISDFSystemService.UpdateaaDORDAVIONotification_FunctionRolePdf
            Return MyBase.Channel.UpdateaaDORDAVIONotification_FunctionRolePdf(request)
        End Function
        
        ''' <summary>
        ''' Accepts the table returned by either function/role getter above; nothing is read back
        ''' from the response.
        ''' </summary>
        Public Sub UpdateaaDORDAVIONotification_FunctionRolePdf(ByVal v_DT As dsCALSAVOSystem.aaDORDAVIONotification_FunctionRolePdfDataTable)
            Dim inValue As UpdateaaDORDAVIONotification_FunctionRolePdfRequest = New UpdateaaDORDAVIONotification_FunctionRolePdfRequest()
            inValue.v_DT = v_DT
            CType(Me, ISDFSystemService).UpdateaaDORDAVIONotification_FunctionRolePdf(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLorvoVexRollPendingList(ByVal request As GetLorvoVexRollPendingListRequest) As GetLorvoVexRollPendingListResponse Implements ISDFSystemService.GetLorvoVexRollPendingList
            Return MyBase.Channel.GetLorvoVexRollPendingList(request)
        End Function
        
        ''' <summary>
        ''' This returns the full pending list. GetLorvoVexRollPendingListByKey narrows it by roll
        ''' index, fund code and stock code, and returns the same table type.
        ''' </summary>
        Public Function GetLorvoVexRollPendingList() As dsCALSAVOSystem.LorvoVexRollPendingListDataTable
            Dim inValue As GetLorvoVexRollPendingListRequest = New GetLorvoVexRollPendingListRequest()
            ' The request carries no fields; all filtering by key is left to
            ' GetLorvoVexRollPendingListByKey.
            Dim retVal As GetLorvoVexRollPendingListResponse = CType(Me, ISDFSystemService).GetLorvoVexRollPendingList(inValue)
            Return retVal.GetLorvoVexRollPendingListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteLorvoVexRollPendingListByKeyStartDate(ByVal request As DeleteLorvoVexRollPendingListByKeyStartDateRequest) As DeleteLorvoVexRollPendingListByKeyStartDateResponse Implements ISDFSystemService.DeleteLorvoVexRollPendingListByKeyStartDate
            Return MyBase.Channel.DeleteLorvoVexRollPendingListByKeyStartDate(request)
        End Function
        
        ''' <summary>
        ''' v_dtRollStartDate is part of the delete key here, but it is not used by
        ''' GetLorvoVexRollPendingListByKey. A lookup by key can therefore return rows that this delete
        ''' would not match.
        ''' </summary>
        Public Sub DeleteLorvoVexRollPendingListByKeyStartDate(ByVal v_iRollIndex As Integer, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtRollStartDate As Date, ByVal v_bFundGrp As Boolean)
            ' v_bFundGrp appears only in this delete request; neither the add nor the key lookup
            ' sends it.
            Dim inValue As DeleteLorvoVexRollPendingListByKeyStartDateRequest = New DeleteLorvoVexRollPendingListByKeyStartDateRequest()
            inValue.v_iRollIndex = v_iRollIndex
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtRollStartDate = v_dtRollStartDate
            inValue.v_bFundGrp = v_bFundGrp
            CType(Me, ISDFSystemService).DeleteLorvoVexRollPendingListByKeyStartDate(inValue)
        End Sub
        
        ''' <summary>
        ''' The only operation here with no request or response wrapper. The interface member itself
        ''' takes no arguments and returns an Integer, so one method serves both roles and carries
        ''' no EditorBrowsable attribute.
        ''' </summary>
        Public Function GetLorvoVexRollPendingListCount() As Integer Implements ISDFSystemService.GetLorvoVexRollPendingListCount
            Return MyBase.Channel.GetLorvoVexRollPendingListCount()
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLorvoVexRollPendingListByKey(ByVal request As GetLorvoVexRollPendingListByKeyRequest) As GetLorvoVexRollPendingListByKeyResponse Implements ISDFSystemService.GetLorvoVexRollPendingListByKey
            Return MyBase.Channel.GetLorvoVexRollPendingListByKey(request)
        End Function
        
        ''' <summary>
        ''' Sends roll index, fund code and stock code, the first three fields of the delete key,
        ''' and returns the same table type as the unfiltered GetLorvoVexRollPendingList.
        ''' </summary>
        Public Function GetLorvoVexRollPendingListByKey(ByVal v_iRollIndex As Integer, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As dsCALSAVOSystem.LorvoVexRollPendingListDataTable
            Dim inValue As GetLorvoVexRollPendingListByKeyRequest = New GetLorvoVexRollPendingListByKeyRequest()
            inValue.v_iRollIndex = v_iRollIndex
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As GetLorvoVexRollPendingListByKeyResponse = CType(Me, ISDFSystemService).GetLorvoVexRollPendingListByKey(inValue)
            Return retVal.GetLorvoVexRollPendingListByKeyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddLorvoVexRollPendingList(ByVal request As AddLorvoVexRollPendingListRequest) As AddLorvoVexRollPendingListResponse Implements ISDFSystemService.AddLorvoVexRollPendingList
            Return MyBase.Channel.AddLorvoVexRollPendingList(request)
        End Function
        
        ''' <summary>
        ''' Sends roll index, fund code, stock code and start date, the same four values the delete
        ''' takes, plus the trigger source and v_sUserDefinetType. Passing those four to
        ''' DeleteLorvoVexRollPendingListByKeyStartDate addresses the entry built from them.
        ''' </summary>
        Public Sub AddLorvoVexRollPendingList(ByVal v_iRollIndex As Integer, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtRollStartDate As Date, ByVal v_sTriggerFrom As String, ByVal v_sUserDefinetType As String)
            Dim inValue As AddLorvoVexRollPendingListRequest = New AddLorvoVexRollPendingListRequest()
            inValue.v_iRollIndex = v_iRollIndex
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtRollStartDate = v_dtRollStartDate
            inValue.v_sTriggerFrom = v_sTriggerFrom
            inValue.v_sUserDefinetType = v_sUserDefinetType
            CType(Me, ISDFSystemService).AddLorvoVexRollPendingList(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLorvoVexRollPendingListView(ByVal request As GetLorvoVexRollPendingListViewRequest) As GetLorvoVexRollPendingListViewResponse Implements ISDFSystemService.GetLorvoVexRollPendingListView
            Return MyBase.Channel.GetLorvoVexRollPendingListView(request)
        End Function
        
        ''' <summary>
        ''' Parameterless like GetLorvoVexRollPendingList, but returns the separate view table type
        ''' rather than the pending list table.
        ''' </summary>
        Public Function GetLorvoVexRollPendingListView() As dsCALSAVOSystem.LorvoVexRollPendingListViewDataTable
            Dim inValue As GetLorvoVexRollPendingListViewRequest = New GetLorvoVexRollPendingListViewRequest()
            Dim retVal As GetLorvoVexRollPendingListViewResponse = CType(Me, ISDFSystemService).GetLorvoVexRollPendingListView(inValue)
            Return retVal.GetLorvoVexRollPendingListViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollPendingList(ByVal request As RollPendingListRequest) As RollPendingListResponse Implements ISDFSystemService.RollPendingList
            Return MyBase.Channel.RollPendingList(request)
        End Function
        
        ''' <summary>
        ''' r_sMesg goes both ways: its current value is sent in the request and then replaced by
        ''' the response's r_sMesg. Example: a variable holding "old" ends up holding the returned
        ''' text, or Nothing if the response has none.
        ''' </summary>
        Public Sub RollPendingList(ByRef r_sMesg As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            Dim inValue As RollPendingListRequest = New RollPendingListRequest()
            inValue.r_sMesg = r_sMesg
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RollPendingListResponse = CType(Me, ISDFSystemService).RollPendingList(inValue)
            ' The copy-back happens only after the call returns, so if the channel call throws,
            ' the caller's variable keeps the value it was passed with.
            r_sMesg = retVal.r_sMesg
        End Sub
    End Class
End Namespace
Namespace RS_CALSAVOTran
    
    ''' <summary>
    ''' Carries a message and a stack trace as text. The XmlType namespace sets the XML namespace
    ''' its elements are written under, and Serializable lets runtime serialization handle the type
    ''' too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.SerializableAttribute()>  _
    Public Class ServiceFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields for the two properties. Code that writes these fields directly skips the
        ''' PropertyChanged notification.
        ''' </summary>
        Private messageTextField As String
        
        Private stackTraceTextField As String
        
        ''' <summary>
        ''' Order 0 and 1 fix MessageText before StackTraceText in the XML. IsNullable:=true writes
        ''' a nil-marked element for Nothing rather than leaving the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                Return Me.messageTextField
            End Get
            Set
                Me.messageTextField = value
                ' Raised on every assignment, even when the value is unchanged. The string must
                ' match the property name exactly, or listeners bound by name will not update.
                Me.RaisePropertyChanged("MessageText")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property StackTraceText() As String
            Get
                Return Me.stackTraceTextField
            End Get
            Set
                Me.stackTraceTextField = value
                ' Same notify-on-every-set rule as MessageText, with the name string tied to this
                ' property.
                Me.RaisePropertyChanged("StackTraceText")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by RaisePropertyChanged after a property setter has stored the new value, so
        ''' handlers reading the property see the updated text.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent with no subscribers does nothing, so no null check on the handler
            ' list is needed; the sender is always this instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
