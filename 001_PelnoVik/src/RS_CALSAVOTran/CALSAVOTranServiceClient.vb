Namespace RS_CALSAVOTran
    
    ''' <summary>
    ''' Client proxy for the ISDFTranService contract, built on ClientBase. Each remote operation
    ''' appears twice. One member implements the interface by taking the request message and passing
    ''' it straight to MyBase.Channel. The other is a wrapper with plain arguments that fills that
    ''' request, calls back through the interface and returns the single result field. Both halves,
    ''' and the request and response field names they copy, have to stay in step with the contract.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CALSAVOTranServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CALSAVOTran.ISDFTranService)
        Implements PelnoVik.RS_CALSAVOTran.ISDFTranService
        
        ''' <summary>
        ''' Takes binding and address from the single client endpoint configured for
        ''' ISDFTranService. Construction throws if the configuration has no endpoint for this
        ''' contract, or more than one.
        ''' </summary>
        Public Sub New()
            ' The parameterless base constructor reads the configuration when the client is
            ' constructed. Credentials, behaviours or a different binding have to be set on
            ' ClientCredentials or Endpoint before the first operation, because the first call
            ' opens the underlying channel factory and settings changed after that are not picked
            ' up.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must match the name of a client endpoint configured for this
        ''' contract. An unknown name throws at construction, not at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' ClientBase also accepts "*" as the name. It then selects the single configured
            ' endpoint for ISDFTranService and fails the same way as the parameterless constructor
            ' when there are none or several.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding and behaviours but replaces its address.
        ''' remoteAddress must parse as an absolute URI, otherwise construction throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The string is turned into a new EndpointAddress. Any identity or headers that
            ' configuration attached to the endpoint's address are therefore replaced along with
            ' the URI.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, except that an EndpointAddress can also carry an identity
        ''' and headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The address passed here replaces the configured address entirely. An identity must
            ' be supplied on this EndpointAddress if the binding's security needs one; it is not
            ' taken from configuration.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Nothing is read from configuration here. A binding built in code starts from its
        ''' defaults, including a MaxReceivedMessageSize of 65,536 bytes, and any larger response
        ''' fails. The reads that return whole tables are the ones that can reach that limit.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Send, receive and open timeouts, reader quotas and security settings all come from
            ' this binding object alone. A binding object reused across clients shares those
            ' settings.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The prefixed name keeps this member apart from the wrapper below. Both take exactly one
        ''' argument, so under one shared name a call passing Nothing would match both and fail to
        ''' compile. EditorBrowsable Advanced only hides the member from IntelliSense; it stays
        ''' public and callable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_UpdateAmlaTaxPayer(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateAmlaTaxPayerRequest) As PelnoVik.RS_CALSAVOTran.UpdateAmlaTaxPayerResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.UpdateAmlaTaxPayer
            ' MyBase.Channel is the contract proxy that ClientBase builds. If Open was never
            ' called, the first call through it opens the client. A communication failure here
            ' leaves the client in the Faulted state, and every later call on the same instance
            ' throws, so the caller must Abort that client and construct a new one.
            Return MyBase.Channel.UpdateAmlaTaxPayer(request)
        End Function
        
        ''' <summary>
        ''' The table is serialized together with its row states. Calling AcceptChanges before this
        ''' sends every row as unchanged. The wrapper never accepts changes itself, so sending the
        ''' same table twice sends the same pending rows twice.
        ''' </summary>
        Public Sub UpdateAmlaTaxPayer(ByVal v_DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaxPayerCalsavoDataTable)
            ' A fresh request object is built on every call and never stored in a field. The
            ' wrapper therefore holds no state between calls, and one call's arguments cannot leak
            ' into another's request.
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateAmlaTaxPayerRequest = New PelnoVik.RS_CALSAVOTran.UpdateAmlaTaxPayerRequest()
            ' Only a reference to the caller's table is stored. The rows are read when the message
            ' is serialized during the interface call, so changes made to the table after this
            ' method returns do not alter what was sent.
            inValue.v_DT = v_DT
            ' retVal is never read. A Sub wrapper shows success only by returning normally; a
            ' service fault or transport error surfaces as an exception from this line.
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateAmlaTaxPayerResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).UpdateAmlaTaxPayer(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements GetAmlaTaxPayerByPrincipal. The Implements clause, not the member's name,
        ''' binds it to the operation, and the wrapper below reaches it only through the cast to
        ''' ISDFTranService, so renaming this member does not change the wrapper's behaviour.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetAmlaTaxPayerByPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByPrincipalResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAmlaTaxPayerByPrincipal
            ' Returns the whole response message. The table the wrapper hands out is one field of
            ' that message, unpacked by the wrapper.
            Return MyBase.Channel.GetAmlaTaxPayerByPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Returns a table built from the response, separate from any table the caller already
        ''' holds. A principal with no records may come back as an empty table or as Nothing, so
        ''' check for both before reading rows.
        ''' </summary>
        Public Function GetAmlaTaxPayerByPrincipal(ByVal v_sPrincipal As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaxPayerCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByPrincipalRequest = New PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByPrincipalRequest()
            ' The principal is copied into the request unchanged. Nothing is not turned into an
            ' empty string here, so the service receives whatever a null field serializes to.
            inValue.v_sPrincipal = v_sPrincipal
            ' The cast calls the interface member on this same object, which is the prefixed
            ' function above. The wrapper never uses MyBase.Channel itself, so both call paths
            ' reach the service the same way.
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByPrincipalResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAmlaTaxPayerByPrincipal(inValue)
            ' The response message is discarded and only its result field is returned, so callers
            ' of the wrapper never handle the message type.
            Return retVal.GetAmlaTaxPayerByPrincipalResult
        End Function
        
        ''' <summary>
        ''' Not prefixed: the wrapper takes two arguments, so it cannot be confused with this
        ''' one-argument member even when Nothing is passed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaxPayerByPrincipalAndControlPerson(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByPrincipalAndControlPersonRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByPrincipalAndControlPersonResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAmlaTaxPayerByPrincipalAndControlPerson
            ' VB picks between this member and the wrapper of the same name by argument count. One
            ' request argument lands here and two strings land on the wrapper, so the shared name
            ' compiles without ambiguity.
            Return MyBase.Channel.GetAmlaTaxPayerByPrincipalAndControlPerson(request)
        End Function
        
        ''' <summary>
        ''' Both arguments are strings, so swapping principal and control person compiles and
        ''' queries the wrong pair. Named arguments avoid that.
        ''' </summary>
        Public Function GetAmlaTaxPayerByPrincipalAndControlPerson(ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaxPayerCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByPrincipalAndControlPersonRequest = New PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByPrincipalAndControlPersonRequest()
            ' The request field names, not the parameter positions, decide which value the service
            ' treats as principal and which as control person.
            inValue.v_sPrincipal = v_sPrincipal
            ' An unset control person is sent as Nothing, not as an empty string. The wrapper does
            ' not distinguish the two.
            inValue.v_sControlPerson = v_sControlPerson
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByPrincipalAndControlPersonResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAmlaTaxPayerByPrincipalAndControlPerson(inValue)
            ' Returns the same table type as GetAmlaTaxPayerByPrincipal, so the rows from either
            ' lookup can be handled by the same code and passed to UpdateAmlaTaxPayer.
            Return retVal.GetAmlaTaxPayerByPrincipalAndControlPersonResult
        End Function
        
        ''' <summary>
        ''' Prefixed for the same one-argument reason as the UpdateAmlaTaxPayer member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetAmlaTaxPayerByControlPerson(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByControlPersonRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByControlPersonResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAmlaTaxPayerByControlPerson
            ' The proxy call carries the request message as built by the wrapper or by a caller
            ' that invokes this member directly. Both routes send the same message.
            Return MyBase.Channel.GetAmlaTaxPayerByControlPerson(request)
        End Function
        
        ''' <summary>
        ''' The result has the table type UpdateAmlaTaxPayer accepts, the same as the lookups by
        ''' principal.
        ''' </summary>
        Public Function GetAmlaTaxPayerByControlPerson(ByVal v_sControlPerson As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaxPayerCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByControlPersonRequest = New PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByControlPersonRequest()
            ' Control person is the only field set on this request, so this lookup is not filtered
            ' by principal.
            inValue.v_sControlPerson = v_sControlPerson
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByControlPersonResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAmlaTaxPayerByControlPerson(inValue)
            ' The result field is returned without a Nothing check; code that reads rows from it
            ' has to make that check itself.
            Return retVal.GetAmlaTaxPayerByControlPersonResult
        End Function
        
        ''' <summary>
        ''' Prefixed because the wrapper below also takes a single argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_UpdateAddress(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateAddressRequest) As PelnoVik.RS_CALSAVOTran.UpdateAddressResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.UpdateAddress
            ' Implements UpdateAddress. A caller with its own UpdateAddressRequest may call this
            ' member directly and get the response message back, which the wrapper otherwise
            ' discards.
            Return MyBase.Channel.UpdateAddress(request)
        End Function
        
        ''' <summary>
        ''' v_DT is sent with its row states. Accepting changes beforehand would send every row as
        ''' unchanged, and success shows only as the absence of an exception.
        ''' </summary>
        Public Sub UpdateAddress(ByVal v_DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAddressCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateAddressRequest = New PelnoVik.RS_CALSAVOTran.UpdateAddressRequest()
            ' The caller's address table is stored by reference. Its row states at serialization
            ' time decide which rows the service sees as added, modified or deleted.
            inValue.v_DT = v_DT
            ' retVal is discarded; a fault throws from this line.
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateAddressResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).UpdateAddress(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements GetAddressByFundCode. It is prefixed because its wrapper takes one argument,
        ''' the same rule applied to every other one-argument operation here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetAddressByFundCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetAddressByFundCodeRequest) As PelnoVik.RS_CALSAVOTran.GetAddressByFundCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAddressByFundCode
            ' Forwarding is direct, so any timeout comes from the binding's SendTimeout and
            ' surfaces as an exception from this line.
            Return MyBase.Channel.GetAddressByFundCode(request)
        End Function
        
        ''' <summary>
        ''' v_Code is sent as given, with no trimming or case change here.
        ''' </summary>
        Public Function GetAddressByFundCode(ByVal v_Code As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAddressCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAddressByFundCodeRequest = New PelnoVik.RS_CALSAVOTran.GetAddressByFundCodeRequest()
            ' v_Code is the only field of the request. The fund code is the whole filter for this
            ' read.
            inValue.v_Code = v_Code
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAddressByFundCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAddressByFundCode(inValue)
            ' Returns aaDORDAVIOAddressCalsavoDataTable, the same type UpdateAddress accepts, so a
            ' table read here can be edited and sent back through UpdateAddress.
            Return retVal.GetAddressByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Not prefixed: the wrapper takes two arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAddressByFundCodeAndPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetAddressByFundCodeAndPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetAddressByFundCodeAndPrincipalResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAddressByFundCodeAndPrincipal
            ' Returns the response message as the channel produced it. The wrapper below relies on
            ' that message exposing GetAddressByFundCodeAndPrincipalResult.
            Return MyBase.Channel.GetAddressByFundCodeAndPrincipal(request)
        End Function
        
        ''' <summary>
        ''' v_Code comes before v_Principal. Both are strings, so the compiler does not check the
        ''' order.
        ''' </summary>
        Public Function GetAddressByFundCodeAndPrincipal(ByVal v_Code As String, ByVal v_Principal As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAddressCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAddressByFundCodeAndPrincipalRequest = New PelnoVik.RS_CALSAVOTran.GetAddressByFundCodeAndPrincipalRequest()
            ' Fund code goes into v_Code first, matching the order of the wrapper's parameters,
            ' though the field names alone decide how the service reads them.
            inValue.v_Code = v_Code
            ' Principal is sent as given. Differences of case or spacing from the stored value are
            ' not normalized here.
            inValue.v_Principal = v_Principal
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAddressByFundCodeAndPrincipalResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAddressByFundCodeAndPrincipal(inValue)
            ' The same table type as GetAddressByFundCode is returned, so both reads feed the same
            ' update path.
            Return retVal.GetAddressByFundCodeAndPrincipalResult
        End Function
        
        ''' <summary>
        ''' Not prefixed: the wrapper takes two tables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddCshStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.AddCshStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.AddCshStockSecurityWizardResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.AddCshStockSecurityWizard
            ' Non-prefixed; the wrapper's two table parameters keep the names apart in overload
            ' resolution.
            Return MyBase.Channel.AddCshStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Both tables travel in one request. The Boolean is the service's own answer: False comes
        ''' back normally and raises nothing, while a fault throws. Callers have to handle both
        ''' outcomes.
        ''' </summary>
        Public Function AddCshStockSecurityWizard(ByVal DTCsh As PelnoVik.RS_CALSAVOTran.dsCALSAVOCash.aaCshSecurityPdfDataTable, ByVal DTSec As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOTran.AddCshStockSecurityWizardRequest = New PelnoVik.RS_CALSAVOTran.AddCshStockSecurityWizardRequest()
            ' DTCsh and DTSec come from different dataset classes, so passing them in the wrong
            ' positions does not compile.
            inValue.DTCsh = DTCsh
            ' DTSec has the general security table type used by every Add and Dup wizard, so one
            ' security table layout is shared across all asset types.
            inValue.DTSec = DTSec
            Dim retVal As PelnoVik.RS_CALSAVOTran.AddCshStockSecurityWizardResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).AddCshStockSecurityWizard(inValue)
            ' The Boolean field is returned as is. A response that leaves it unset reads as False,
            ' the default for Boolean.
            Return retVal.AddCshStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Implements the bond add operation, which differs from the other Add wizards in carrying
        ''' a rating table and three scalar values besides the two tables. It is not prefixed
        ''' because the wrapper takes six arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddBndStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.AddBndStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.AddBndStockSecurityWizardResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.AddBndStockSecurityWizard
            ' Forwards the request unchanged. Everything the bond add needs, tables and scalars
            ' alike, is already inside the request object.
            Return MyBase.Channel.AddBndStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' The three tables and three scalars all go in one request. EffectMaturity and
        ''' v_qRadioIndex are value types, so Nothing arrives as 0001-01-01 and 0 rather than as a
        ''' missing value. The index is not range-checked here.
        ''' </summary>
        Public Function AddBndStockSecurityWizard(ByVal DTBnd As PelnoVik.RS_CALSAVOTran.dsCALSAVOBond.aaBndSecurityPdfDataTable, ByVal DTSec As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable, ByVal DTRating As PelnoVik.RS_CALSAVOTran.dsCALSAVOBond.aaBNDSecurityRatingPDFDataTable, ByVal EffectMaturity As Date, ByVal v_qStockCode As String, ByVal v_qRadioIndex As Integer) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOTran.AddBndStockSecurityWizardRequest = New PelnoVik.RS_CALSAVOTran.AddBndStockSecurityWizardRequest()
            ' DTBnd, DTSec and DTRating have three different table types, so the compiler checks
            ' their positions in the call.
            inValue.DTBnd = DTBnd
            inValue.DTSec = DTSec
            ' DTRating has the same type that DupBndStockSecurityWizard takes as DTSecRating, so
            ' one rating table can be built once and passed to either operation.
            inValue.DTRating = DTRating
            ' As with any Date sent through this client, the value keeps its DateTime Kind on the
            ' wire. Two maturities with the same clock time but different Kinds can reach the
            ' service as different instants.
            inValue.EffectMaturity = EffectMaturity
            ' The three scalars have three distinct types, Date, String and Integer, so their
            ' positions are checked at compile time as well.
            inValue.v_qStockCode = v_qStockCode
            ' Any Integer is passed through, including negatives. No mapping from a control's
            ' selected index to a code is done here.
            inValue.v_qRadioIndex = v_qRadioIndex
            Dim retVal As PelnoVik.RS_CALSAVOTran.AddBndStockSecurityWizardResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).AddBndStockSecurityWizard(inValue)
            ' False from the service comes back as False, and an exception means the call failed
            ' before a result arrived. Callers need to handle the two outcomes separately.
            Return retVal.AddBndStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Implements the equity add operation. It is not prefixed because the wrapper below takes
        ''' two tables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddEqtStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.AddEqtStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.AddEqtStockSecurityWizardResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.AddEqtStockSecurityWizard
            ' Returns the raw response, whose AddEqtStockSecurityWizardResult field the wrapper
            ' unpacks.
            Return MyBase.Channel.AddEqtStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Same shape as AddCshStockSecurityWizard: one request, and a False result is not an
        ''' exception.
        ''' </summary>
        Public Function AddEqtStockSecurityWizard(ByVal DTEqt As PelnoVik.RS_CALSAVOTran.dsCALSAVOEquity.aaEqtSecurityPdfDataTable, ByVal DTSec As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOTran.AddEqtStockSecurityWizardRequest = New PelnoVik.RS_CALSAVOTran.AddEqtStockSecurityWizardRequest()
            ' DTEqt comes from dsCALSAVOEquity, so a cash, bond or other asset table cannot be
            ' passed here by mistake.
            inValue.DTEqt = DTEqt
            ' DTSec goes in the same request as the equity table, so both reach the service in a
            ' single message.
            inValue.DTSec = DTSec
            Dim retVal As PelnoVik.RS_CALSAVOTran.AddEqtStockSecurityWizardResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).AddEqtStockSecurityWizard(inValue)
            ' The service's answer is passed straight through with no retry or logging. What to do
            ' on False is left to the caller.
            Return retVal.AddEqtStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Implements the add operation for the dsProProFo table. It is not prefixed because the
        ''' wrapper takes two arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddProStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.AddProStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.AddProStockSecurityWizardResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.AddProStockSecurityWizard
            ' Forwards the request through MyBase.Channel like every other implementing member
            ' here. A fault surfaces as an exception from this line.
            Return MyBase.Channel.AddProStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Same shape as AddCshStockSecurityWizard. DTPro's type comes from dsProProFo, so only a
        ''' table of that exact type is accepted.
        ''' </summary>
        Public Function AddProStockSecurityWizard(ByVal DTPro As PelnoVik.RS_CALSAVOTran.dsProProFo.aaProSecurityPdfDataTable, ByVal DTSec As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOTran.AddProStockSecurityWizardRequest = New PelnoVik.RS_CALSAVOTran.AddProStockSecurityWizardRequest()
            ' Only an aaProSecurityPdfDataTable from dsProProFo fits this field. A table of
            ' another asset type is rejected at compile time.
            inValue.DTPro = DTPro
            ' The shared security table travels alongside, as in the other Add wizards.
            inValue.DTSec = DTSec
            Dim retVal As PelnoVik.RS_CALSAVOTran.AddProStockSecurityWizardResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).AddProStockSecurityWizard(inValue)
            ' Returns the Boolean from the response unchanged.
            Return retVal.AddProStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Implements the derivative add operation. It is not prefixed because the wrapper takes
        ''' two tables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddDerStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.AddDerStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.AddDerStockSecurityWizardResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.AddDerStockSecurityWizard
            ' Forwards the request unchanged. Any failure on the channel surfaces here.
            Return MyBase.Channel.AddDerStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Same shape as AddCshStockSecurityWizard: both tables in one request, and False returned
        ''' rather than thrown.
        ''' </summary>
        Public Function AddDerStockSecurityWizard(ByVal DTDer As PelnoVik.RS_CALSAVOTran.dsCALSAVODer.aaDerSecurityPdfDataTable, ByVal DTSec As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOTran.AddDerStockSecurityWizardRequest = New PelnoVik.RS_CALSAVOTran.AddDerStockSecurityWizardRequest()
            ' DTDer comes from dsCALSAVODer. Its type keeps derivative tables from being confused
            ' with the other asset tables.
            inValue.DTDer = DTDer
            ' The general security table goes in the same request object, so the service gets both
            ' tables in one message.
            inValue.DTSec = DTSec
            Dim retVal As PelnoVik.RS_CALSAVOTran.AddDerStockSecurityWizardResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).AddDerStockSecurityWizard(inValue)
            ' Returns the Boolean from the response unchanged.
            Return retVal.AddDerStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Implements the add operation for the DsProUTFFo table. It is not prefixed because the
        ''' wrapper takes two arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddUTFStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.AddUTFStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.AddUTFStockSecurityWizardResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.AddUTFStockSecurityWizard
            ' Forwards the request unchanged.
            Return MyBase.Channel.AddUTFStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Same shape as AddCshStockSecurityWizard. DTUTF's type comes from DsProUTFFo.
        ''' </summary>
        Public Function AddUTFStockSecurityWizard(ByVal DTUTF As PelnoVik.RS_CALSAVOTran.DsProUTFFo.aaUTFSecurityPdfDataTable, ByVal DTSec As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOTran.AddUTFStockSecurityWizardRequest = New PelnoVik.RS_CALSAVOTran.AddUTFStockSecurityWizardRequest()
            ' DTUTF must be an aaUTFSecurityPdfDataTable from DsProUTFFo; the dsProProFo table
            ' type used by AddProStockSecurityWizard does not fit.
            inValue.DTUTF = DTUTF
            ' DTSec is the same security table type the other Add wizards send.
            inValue.DTSec = DTSec
            Dim retVal As PelnoVik.RS_CALSAVOTran.AddUTFStockSecurityWizardResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).AddUTFStockSecurityWizard(inValue)
            ' Returns the Boolean from the response unchanged.
            Return retVal.AddUTFStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Implements the cash duplicate operation. It is not prefixed because the wrapper takes
        ''' four tables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupCshStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.DupCshStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.DupCshStockSecurityWizardResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.DupCshStockSecurityWizard
            ' Returns the full response. Only the Boolean result is used by the wrapper.
            Return MyBase.Channel.DupCshStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' DTSec comes first here, the reverse of the Add wrappers. The table types differ, so a
        ''' wrong order fails to compile instead of sending swapped data.
        ''' </summary>
        Public Function DupCshStockSecurityWizard(ByVal DTSec As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable, ByVal DTCsh As PelnoVik.RS_CALSAVOTran.dsCALSAVOCash.aaCshSecurityPdfDataTable, ByVal DTRpt As PelnoVik.RS_CALSAVOTran.dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable, ByVal DTLimit As PelnoVik.RS_CALSAVOTran.dsCALSAVOCompliance._Limit_StockAttributeDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOTran.DupCshStockSecurityWizardRequest = New PelnoVik.RS_CALSAVOTran.DupCshStockSecurityWizardRequest()
            ' The request fields are set in parameter order, but the field names alone decide what
            ' the service reads, so the order of these assignments could change without effect.
            inValue.DTSec = DTSec
            ' DTCsh has the same cash table type that AddCshStockSecurityWizard takes, so a table
            ' prepared for an add can also feed a duplicate.
            inValue.DTCsh = DTCsh
            ' DTRpt comes from dsClReportWizard and DTLimit from dsCALSAVOCompliance. The add
            ' wizards send neither, so a duplicate carries report and limit attributes that an add
            ' does not.
            inValue.DTRpt = DTRpt
            ' All four table types differ, so every argument position is checked by the compiler.
            inValue.DTLimit = DTLimit
            Dim retVal As PelnoVik.RS_CALSAVOTran.DupCshStockSecurityWizardResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).DupCshStockSecurityWizard(inValue)
            ' Returns the Boolean from the response. False does not raise anything here.
            Return retVal.DupCshStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Implements the bond duplicate operation, the only Dup wizard with a fifth, rating table.
        ''' It is not prefixed because the wrapper takes five arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupBndStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.DupBndStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.DupBndStockSecurityWizardResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.DupBndStockSecurityWizard
            ' Forwards the request unchanged.
            Return MyBase.Channel.DupBndStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' DTSecRating has the rating table type that AddBndStockSecurityWizard calls DTRating.
        ''' Named arguments must use the parameter name of the method actually called.
        ''' </summary>
        Public Function DupBndStockSecurityWizard(ByVal DTSec As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable, ByVal DTBnd As PelnoVik.RS_CALSAVOTran.dsCALSAVOBond.aaBndSecurityPdfDataTable, ByVal DTRpt As PelnoVik.RS_CALSAVOTran.dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable, ByVal DTLimit As PelnoVik.RS_CALSAVOTran.dsCALSAVOCompliance._Limit_StockAttributeDataTable, ByVal DTSecRating As PelnoVik.RS_CALSAVOTran.dsCALSAVOBond.aaBNDSecurityRatingPDFDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOTran.DupBndStockSecurityWizardRequest = New PelnoVik.RS_CALSAVOTran.DupBndStockSecurityWizardRequest()
            ' DTSec comes first here as in the other Dup wrappers. The field name, not the
            ' assignment order, decides how the service reads it.
            inValue.DTSec = DTSec
            inValue.DTBnd = DTBnd
            ' DTRpt and DTLimit have the same types as in the other Dup wizards, so tables
            ' prepared for one duplicate can be reused for another asset type.
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            ' DTSecRating is the only rating table in any Dup request. Leaving it Nothing sends no
            ' rating rows, and nothing here stops that.
            inValue.DTSecRating = DTSecRating
            Dim retVal As PelnoVik.RS_CALSAVOTran.DupBndStockSecurityWizardResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).DupBndStockSecurityWizard(inValue)
            ' Returns the Boolean from the response unchanged.
            Return retVal.DupBndStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Implements the equity duplicate operation. It is not prefixed because the wrapper takes
        ''' four tables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupEqtStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.DupEqtStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.DupEqtStockSecurityWizardResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.DupEqtStockSecurityWizard
            ' Forwards the request unchanged.
            Return MyBase.Channel.DupEqtStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Same argument order and result rule as DupCshStockSecurityWizard.
        ''' </summary>
        Public Function DupEqtStockSecurityWizard(ByVal DTSec As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable, ByVal DTEqt As PelnoVik.RS_CALSAVOTran.dsCALSAVOEquity.aaEqtSecurityPdfDataTable, ByVal DTRpt As PelnoVik.RS_CALSAVOTran.dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable, ByVal DTLimit As PelnoVik.RS_CALSAVOTran.dsCALSAVOCompliance._Limit_StockAttributeDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOTran.DupEqtStockSecurityWizardRequest = New PelnoVik.RS_CALSAVOTran.DupEqtStockSecurityWizardRequest()
            inValue.DTSec = DTSec
            ' DTEqt has the same equity table type that AddEqtStockSecurityWizard takes.
            inValue.DTEqt = DTEqt
            inValue.DTRpt = DTRpt
            ' DTLimit goes into the same request as the security, equity and report tables, so all
            ' four reach the service together.
            inValue.DTLimit = DTLimit
            Dim retVal As PelnoVik.RS_CALSAVOTran.DupEqtStockSecurityWizardResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).DupEqtStockSecurityWizard(inValue)
            ' Returns the Boolean from the response unchanged.
            Return retVal.DupEqtStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Implements the derivative duplicate operation. It is not prefixed because the wrapper
        ''' takes four tables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupDerStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.DupDerStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.DupDerStockSecurityWizardResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.DupDerStockSecurityWizard
            ' Forwards the request unchanged.
            Return MyBase.Channel.DupDerStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Same argument order and result rule as DupCshStockSecurityWizard.
        ''' </summary>
        Public Function DupDerStockSecurityWizard(ByVal DTSec As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable, ByVal DTDer As PelnoVik.RS_CALSAVOTran.dsCALSAVODer.aaDerSecurityPdfDataTable, ByVal DTRpt As PelnoVik.RS_CALSAVOTran.dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable, ByVal DTLimit As PelnoVik.RS_CALSAVOTran.dsCALSAVOCompliance._Limit_StockAttributeDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOTran.DupDerStockSecurityWizardRequest = New PelnoVik.RS_CALSAVOTran.DupDerStockSecurityWizardRequest()
            inValue.DTSec = DTSec
            ' DTDer has the dsCALSAVODer table type also used by AddDerStockSecurityWizard.
            inValue.DTDer = DTDer
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            Dim retVal As PelnoVik.RS_CALSAVOTran.DupDerStockSecurityWizardResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).DupDerStockSecurityWizard(inValue)
            ' Returns the Boolean from the response unchanged.
            Return retVal.DupDerStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Implements the duplicate operation for the DsProUTFFo table. It is not prefixed because
        ''' the wrapper takes four tables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupUTFStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.DupUTFStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.DupUTFStockSecurityWizardResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.DupUTFStockSecurityWizard
            ' Forwards the request unchanged.
            Return MyBase.Channel.DupUTFStockSecurityWizard(request)
        End Function
        
        ''' <summary>
        ''' Same argument order and result rule as DupCshStockSecurityWizard.
        ''' </summary>
        Public Function DupUTFStockSecurityWizard(ByVal DTSec As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable, ByVal DTUTF As PelnoVik.RS_CALSAVOTran.DsProUTFFo.aaUTFSecurityPdfDataTable, ByVal DTRpt As PelnoVik.RS_CALSAVOTran.dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable, ByVal DTLimit As PelnoVik.RS_CALSAVOTran.dsCALSAVOCompliance._Limit_StockAttributeDataTable) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOTran.DupUTFStockSecurityWizardRequest = New PelnoVik.RS_CALSAVOTran.DupUTFStockSecurityWizardRequest()
            inValue.DTSec = DTSec
            ' DTUTF has the DsProUTFFo table type also used by AddUTFStockSecurityWizard.
            inValue.DTUTF = DTUTF
            inValue.DTRpt = DTRpt
            inValue.DTLimit = DTLimit
            Dim retVal As PelnoVik.RS_CALSAVOTran.DupUTFStockSecurityWizardResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).DupUTFStockSecurityWizard(inValue)
            ' Returns the Boolean from the response unchanged.
            Return retVal.DupUTFStockSecurityWizardResult
        End Function
        
        ''' <summary>
        ''' Prefixed because the wrapper takes one argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetBndSecurityByStockCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetBndSecurityByStockCodeRequest) As PelnoVik.RS_CALSAVOTran.GetBndSecurityByStockCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetBndSecurityByStockCode
            ' Forwards to the bond read. A caller who needs the response message rather than the
            ' table can call this member directly.
            Return MyBase.Channel.GetBndSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Each asset type has its own read with its own return type. The parameter is StockCode
        ''' here but v_sStockCode in GetaaProSecurityPdfByStockCode, which matters when calling with
        ''' named arguments.
        ''' </summary>
        Public Function GetBndSecurityByStockCode(ByVal StockCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOBond.aaBndSecurityPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetBndSecurityByStockCodeRequest = New PelnoVik.RS_CALSAVOTran.GetBndSecurityByStockCodeRequest()
            ' The request field is StockCode, matching the parameter name. The code goes out with
            ' no trimming or case change.
            inValue.StockCode = StockCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetBndSecurityByStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetBndSecurityByStockCode(inValue)
            ' Returns the dsCALSAVOBond table type that AddBndStockSecurityWizard and
            ' DupBndStockSecurityWizard take as DTBnd.
            Return retVal.GetBndSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Implements GetCshSecurityByStockCode. It is prefixed because the wrapper takes one
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetCshSecurityByStockCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetCshSecurityByStockCodeRequest) As PelnoVik.RS_CALSAVOTran.GetCshSecurityByStockCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetCshSecurityByStockCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetCshSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as GetBndSecurityByStockCode, returning the dsCALSAVOCash table type.
        ''' </summary>
        Public Function GetCshSecurityByStockCode(ByVal StockCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOCash.aaCshSecurityPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetCshSecurityByStockCodeRequest = New PelnoVik.RS_CALSAVOTran.GetCshSecurityByStockCodeRequest()
            ' StockCode is the whole filter for this read.
            inValue.StockCode = StockCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetCshSecurityByStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetCshSecurityByStockCode(inValue)
            ' Returns the cash table type that the cash Add and Dup wizards accept.
            Return retVal.GetCshSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Implements GetEqtSecurityByStockCode. It is prefixed because the wrapper takes one
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetEqtSecurityByStockCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetEqtSecurityByStockCodeRequest) As PelnoVik.RS_CALSAVOTran.GetEqtSecurityByStockCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetEqtSecurityByStockCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetEqtSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as GetBndSecurityByStockCode, returning the dsCALSAVOEquity table type.
        ''' </summary>
        Public Function GetEqtSecurityByStockCode(ByVal StockCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOEquity.aaEqtSecurityPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetEqtSecurityByStockCodeRequest = New PelnoVik.RS_CALSAVOTran.GetEqtSecurityByStockCodeRequest()
            ' StockCode is the whole filter for this read.
            inValue.StockCode = StockCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetEqtSecurityByStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetEqtSecurityByStockCode(inValue)
            ' Returns the equity table type that the equity Add and Dup wizards accept.
            Return retVal.GetEqtSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Implements GetDerSecurityByStockCode. It is prefixed because the wrapper takes one
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetDerSecurityByStockCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetDerSecurityByStockCodeRequest) As PelnoVik.RS_CALSAVOTran.GetDerSecurityByStockCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetDerSecurityByStockCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetDerSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as GetBndSecurityByStockCode, returning the dsCALSAVODer table type.
        ''' </summary>
        Public Function GetDerSecurityByStockCode(ByVal StockCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVODer.aaDerSecurityPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetDerSecurityByStockCodeRequest = New PelnoVik.RS_CALSAVOTran.GetDerSecurityByStockCodeRequest()
            ' StockCode is the whole filter for this read.
            inValue.StockCode = StockCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetDerSecurityByStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetDerSecurityByStockCode(inValue)
            ' Returns the derivative table type that the derivative Add and Dup wizards accept.
            Return retVal.GetDerSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Prefixed because the wrapper takes one argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetaaProSecurityPdfByStockCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetaaProSecurityPdfByStockCodeRequest) As PelnoVik.RS_CALSAVOTran.GetaaProSecurityPdfByStockCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetaaProSecurityPdfByStockCode
            ' Forwards to the dsProProFo read. The request field here is v_sStockCode, so a caller
            ' building the request by hand has to use that name.
            Return MyBase.Channel.GetaaProSecurityPdfByStockCode(request)
        End Function
        
        ''' <summary>
        ''' The parameter is v_sStockCode, unlike the StockCode of the other per-asset reads.
        ''' </summary>
        Public Function GetaaProSecurityPdfByStockCode(ByVal v_sStockCode As String) As PelnoVik.RS_CALSAVOTran.dsProProFo.aaProSecurityPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetaaProSecurityPdfByStockCodeRequest = New PelnoVik.RS_CALSAVOTran.GetaaProSecurityPdfByStockCodeRequest()
            ' This request's field carries the v_s prefix, unlike the StockCode field of the other
            ' per-asset reads.
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetaaProSecurityPdfByStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetaaProSecurityPdfByStockCode(inValue)
            ' Returns the dsProProFo table type that AddProStockSecurityWizard takes as DTPro.
            Return retVal.GetaaProSecurityPdfByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Implements GetRiskProfileByType. It is prefixed because the wrapper takes a single
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetRiskProfileByType(ByVal request As PelnoVik.RS_CALSAVOTran.GetRiskProfileByTypeRequest) As PelnoVik.RS_CALSAVOTran.GetRiskProfileByTypeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetRiskProfileByType
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetRiskProfileByType(request)
        End Function
        
        ''' <summary>
        ''' v_sType is a String sent unchanged. The rows come back as RiskProfileQuestion rows;
        ''' their selections are read separately with GetRiskProfileQuestionByQuestionId.
        ''' </summary>
        Public Function GetRiskProfileByType(ByVal v_sType As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.RiskProfileQuestionDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetRiskProfileByTypeRequest = New PelnoVik.RS_CALSAVOTran.GetRiskProfileByTypeRequest()
            ' The type string is the only filter. An unknown type is sent as given and rejected,
            ' if at all, by the service.
            inValue.v_sType = v_sType
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetRiskProfileByTypeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetRiskProfileByType(inValue)
            ' Returns RiskProfileQuestion rows, a different table type from the selection rows and
            ' from the client profile rows that UpdateClientRiskProfile takes.
            Return retVal.GetRiskProfileByTypeResult
        End Function
        
        ''' <summary>
        ''' Implements GetRiskProfileQuestionByQuestionId. It is prefixed because the wrapper takes
        ''' one argument, even though that argument is an Integer rather than a request object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetRiskProfileQuestionByQuestionId(ByVal request As PelnoVik.RS_CALSAVOTran.GetRiskProfileQuestionByQuestionIdRequest) As PelnoVik.RS_CALSAVOTran.GetRiskProfileQuestionByQuestionIdResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetRiskProfileQuestionByQuestionId
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetRiskProfileQuestionByQuestionId(request)
        End Function
        
        ''' <summary>
        ''' v_sQuestionId is an Integer. Nothing sends 0, and this signature has no way to send "no
        ''' question".
        ''' </summary>
        Public Function GetRiskProfileQuestionByQuestionId(ByVal v_sQuestionId As Integer) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.RiskProfileQuestion_SelectionDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetRiskProfileQuestionByQuestionIdRequest = New PelnoVik.RS_CALSAVOTran.GetRiskProfileQuestionByQuestionIdRequest()
            ' The id is an Integer although its name carries the s prefix used for strings
            ' elsewhere. Any Integer, including a negative one, is passed through.
            inValue.v_sQuestionId = v_sQuestionId
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetRiskProfileQuestionByQuestionIdResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetRiskProfileQuestionByQuestionId(inValue)
            ' Returns RiskProfileQuestion_Selection rows, the same type
            ' GetRiskProfileQuestionByQuestionIdAndSelectionDesc returns.
            Return retVal.GetRiskProfileQuestionByQuestionIdResult
        End Function
        
        ''' <summary>
        ''' Not prefixed: the wrapper takes two arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRiskProfileQuestionByQuestionIdAndSelectionDesc(ByVal request As PelnoVik.RS_CALSAVOTran.GetRiskProfileQuestionByQuestionIdAndSelectionDescRequest) As PelnoVik.RS_CALSAVOTran.GetRiskProfileQuestionByQuestionIdAndSelectionDescResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetRiskProfileQuestionByQuestionIdAndSelectionDesc
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetRiskProfileQuestionByQuestionIdAndSelectionDesc(request)
        End Function
        
        ''' <summary>
        ''' An Integer id is followed by a String description. The types differ, so the compiler
        ''' checks the order.
        ''' </summary>
        Public Function GetRiskProfileQuestionByQuestionIdAndSelectionDesc(ByVal v_sQuestionId As Integer, ByVal v_sSelectionDesc As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.RiskProfileQuestion_SelectionDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetRiskProfileQuestionByQuestionIdAndSelectionDescRequest = New PelnoVik.RS_CALSAVOTran.GetRiskProfileQuestionByQuestionIdAndSelectionDescRequest()
            ' As with the one-argument read, the Integer cannot be left out. Nothing here becomes
            ' question 0.
            inValue.v_sQuestionId = v_sQuestionId
            ' The selection description is matched by the service. No trimming or case change
            ' happens here.
            inValue.v_sSelectionDesc = v_sSelectionDesc
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetRiskProfileQuestionByQuestionIdAndSelectionDescResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetRiskProfileQuestionByQuestionIdAndSelectionDesc(inValue)
            ' Returns the same selection table type as the id-only read, narrowed by description.
            Return retVal.GetRiskProfileQuestionByQuestionIdAndSelectionDescResult
        End Function
        
        ''' <summary>
        ''' Implements UpdateClientRiskProfile. It is prefixed because the wrapper takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_UpdateClientRiskProfile(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateClientRiskProfileRequest) As PelnoVik.RS_CALSAVOTran.UpdateClientRiskProfileResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.UpdateClientRiskProfile
            ' Forwards the request unchanged. A caller who needs the response message can call
            ' this member directly.
            Return MyBase.Channel.UpdateClientRiskProfile(request)
        End Function
        
        ''' <summary>
        ''' v_DT is sent with its row states. Success is only the absence of an exception.
        ''' </summary>
        Public Sub UpdateClientRiskProfile(ByVal v_DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.Client_RiskProfileDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateClientRiskProfileRequest = New PelnoVik.RS_CALSAVOTran.UpdateClientRiskProfileRequest()
            ' Only a reference to the caller's table is stored. Its rows and row states are read
            ' at serialization during the interface call.
            inValue.v_DT = v_DT
            ' retVal is discarded; a fault throws from this line.
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateClientRiskProfileResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).UpdateClientRiskProfile(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements GetClientRiskProfileByPrincipal. It is prefixed because the wrapper takes one
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetClientRiskProfileByPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetClientRiskProfileByPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetClientRiskProfileByPrincipalResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetClientRiskProfileByPrincipal
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetClientRiskProfileByPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Returns the table type UpdateClientRiskProfile accepts.
        ''' </summary>
        Public Function GetClientRiskProfileByPrincipal(ByVal v_sPrincipal As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.Client_RiskProfileDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetClientRiskProfileByPrincipalRequest = New PelnoVik.RS_CALSAVOTran.GetClientRiskProfileByPrincipalRequest()
            ' The principal is the only filter, so every question for that principal comes back in
            ' one table.
            inValue.v_sPrincipal = v_sPrincipal
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetClientRiskProfileByPrincipalResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetClientRiskProfileByPrincipal(inValue)
            ' The returned table is built from the response and is separate from any table the
            ' caller already holds. Merging it with local edits is up to the caller.
            Return retVal.GetClientRiskProfileByPrincipalResult
        End Function
        
        ''' <summary>
        ''' Non-prefixed: the wrapper takes a String and an Integer, so overload resolution
        ''' separates the two members.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetClientRiskProfileByPrincipalAndQuestionId(ByVal request As PelnoVik.RS_CALSAVOTran.GetClientRiskProfileByPrincipalAndQuestionIdRequest) As PelnoVik.RS_CALSAVOTran.GetClientRiskProfileByPrincipalAndQuestionIdResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetClientRiskProfileByPrincipalAndQuestionId
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetClientRiskProfileByPrincipalAndQuestionId(request)
        End Function
        
        ''' <summary>
        ''' v_sQuestionId is an Integer, so passing Nothing queries question 0.
        ''' </summary>
        Public Function GetClientRiskProfileByPrincipalAndQuestionId(ByVal v_sPrincipal As String, ByVal v_sQuestionId As Integer) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.Client_RiskProfileDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetClientRiskProfileByPrincipalAndQuestionIdRequest = New PelnoVik.RS_CALSAVOTran.GetClientRiskProfileByPrincipalAndQuestionIdRequest()
            ' Principal goes first. Its type differs from the Integer id, so the argument order is
            ' checked by the compiler.
            inValue.v_sPrincipal = v_sPrincipal
            ' Any Integer is sent, including values that match no question.
            inValue.v_sQuestionId = v_sQuestionId
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetClientRiskProfileByPrincipalAndQuestionIdResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetClientRiskProfileByPrincipalAndQuestionId(inValue)
            ' Returns the client profile table type, the same one UpdateClientRiskProfile accepts.
            Return retVal.GetClientRiskProfileByPrincipalAndQuestionIdResult
        End Function
        
        ''' <summary>
        ''' Implements GetFATCADeclarationByType. It is prefixed because the wrapper takes one
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetFATCADeclarationByType(ByVal request As PelnoVik.RS_CALSAVOTran.GetFATCADeclarationByTypeRequest) As PelnoVik.RS_CALSAVOTran.GetFATCADeclarationByTypeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetFATCADeclarationByType
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFATCADeclarationByType(request)
        End Function
        
        ''' <summary>
        ''' v_sType is sent unchanged. The rows come back as FatcaDeclarationQuestion rows.
        ''' </summary>
        Public Function GetFATCADeclarationByType(ByVal v_sType As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.FatcaDeclarationQuestionDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetFATCADeclarationByTypeRequest = New PelnoVik.RS_CALSAVOTran.GetFATCADeclarationByTypeRequest()
            ' The type string is the only filter and is not checked against any list here.
            inValue.v_sType = v_sType
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetFATCADeclarationByTypeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetFATCADeclarationByType(inValue)
            ' Returns FatcaDeclarationQuestion rows, not the client declaration rows that
            ' UpdateClientFatcaDeclaration takes.
            Return retVal.GetFATCADeclarationByTypeResult
        End Function
        
        ''' <summary>
        ''' Implements GetFATCADeclarationById. It is prefixed because the wrapper takes one
        ''' Integer.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetFATCADeclarationById(ByVal request As PelnoVik.RS_CALSAVOTran.GetFATCADeclarationByIdRequest) As PelnoVik.RS_CALSAVOTran.GetFATCADeclarationByIdResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetFATCADeclarationById
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFATCADeclarationById(request)
        End Function
        
        ''' <summary>
        ''' The same table type as GetFATCADeclarationByType is returned, filtered by an Integer id.
        ''' Nothing sends 0.
        ''' </summary>
        Public Function GetFATCADeclarationById(ByVal v_sQuestionId As Integer) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.FatcaDeclarationQuestionDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetFATCADeclarationByIdRequest = New PelnoVik.RS_CALSAVOTran.GetFATCADeclarationByIdRequest()
            ' The request field is named v_sQuestionId even though it holds an Integer; callers
            ' building the request by hand have to use that name.
            inValue.v_sQuestionId = v_sQuestionId
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetFATCADeclarationByIdResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetFATCADeclarationById(inValue)
            ' Returns the same question table type as the by-type read.
            Return retVal.GetFATCADeclarationByIdResult
        End Function
        
        ''' <summary>
        ''' Implements UpdateClientFatcaDeclaration. It is prefixed because the wrapper takes one
        ''' table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_UpdateClientFatcaDeclaration(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateClientFatcaDeclarationRequest) As PelnoVik.RS_CALSAVOTran.UpdateClientFatcaDeclarationResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.UpdateClientFatcaDeclaration
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateClientFatcaDeclaration(request)
        End Function
        
        ''' <summary>
        ''' v_DT is sent with its row states. Success is only the absence of an exception.
        ''' </summary>
        Public Sub UpdateClientFatcaDeclaration(ByVal v_DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.ClientOB_FatcaDeclarationDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateClientFatcaDeclarationRequest = New PelnoVik.RS_CALSAVOTran.UpdateClientFatcaDeclarationRequest()
            ' The caller's declaration table is stored by reference. Its rows are read when the
            ' message is serialized, not at this assignment.
            inValue.v_DT = v_DT
            ' retVal is discarded; a fault throws from this line.
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateClientFatcaDeclarationResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).UpdateClientFatcaDeclaration(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements GetClientFatcaDeclarationByPrincipal. It is prefixed because the wrapper
        ''' takes one string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetClientFatcaDeclarationByPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetClientFatcaDeclarationByPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetClientFatcaDeclarationByPrincipalResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetClientFatcaDeclarationByPrincipal
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetClientFatcaDeclarationByPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Returns the table type UpdateClientFatcaDeclaration accepts.
        ''' </summary>
        Public Function GetClientFatcaDeclarationByPrincipal(ByVal v_sPrincipal As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.ClientOB_FatcaDeclarationDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetClientFatcaDeclarationByPrincipalRequest = New PelnoVik.RS_CALSAVOTran.GetClientFatcaDeclarationByPrincipalRequest()
            ' The principal is the only filter for this read.
            inValue.v_sPrincipal = v_sPrincipal
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetClientFatcaDeclarationByPrincipalResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetClientFatcaDeclarationByPrincipal(inValue)
            ' The table comes from the response and is independent of any declaration table the
            ' caller is editing.
            Return retVal.GetClientFatcaDeclarationByPrincipalResult
        End Function
        
        ''' <summary>
        ''' Non-prefixed: the wrapper takes two arguments of different types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetClientFatcaDeclarationByPrincipalAndQuestionId(ByVal request As PelnoVik.RS_CALSAVOTran.GetClientFatcaDeclarationByPrincipalAndQuestionIdRequest) As PelnoVik.RS_CALSAVOTran.GetClientFatcaDeclarationByPrincipalAndQuestionIdResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetClientFatcaDeclarationByPrincipalAndQuestionId
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetClientFatcaDeclarationByPrincipalAndQuestionId(request)
        End Function
        
        ''' <summary>
        ''' The principal is a String and the question id an Integer, so the order is
        ''' compiler-checked.
        ''' </summary>
        Public Function GetClientFatcaDeclarationByPrincipalAndQuestionId(ByVal v_sPrincipal As String, ByVal v_sQuestionId As Integer) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.ClientOB_FatcaDeclarationDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetClientFatcaDeclarationByPrincipalAndQuestionIdRequest = New PelnoVik.RS_CALSAVOTran.GetClientFatcaDeclarationByPrincipalAndQuestionIdRequest()
            inValue.v_sPrincipal = v_sPrincipal
            ' The id is an Integer, so passing Nothing sends question 0.
            inValue.v_sQuestionId = v_sQuestionId
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetClientFatcaDeclarationByPrincipalAndQuestionIdResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetClientFatcaDeclarationByPrincipalAndQuestionId(inValue)
            ' Returns the client declaration table type, the one UpdateClientFatcaDeclaration
            ' accepts.
            Return retVal.GetClientFatcaDeclarationByPrincipalAndQuestionIdResult
        End Function
        
        ''' <summary>
        ''' Implements UpdateStrategy. It is prefixed because the wrapper takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_UpdateStrategy(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateStrategyRequest) As PelnoVik.RS_CALSAVOTran.UpdateStrategyResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.UpdateStrategy
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateStrategy(request)
        End Function
        
        ''' <summary>
        ''' v_DT is sent with its row states. Success is only the absence of an exception.
        ''' </summary>
        Public Sub UpdateStrategy(ByVal v_DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateStrategyRequest = New PelnoVik.RS_CALSAVOTran.UpdateStrategyRequest()
            ' The table is carried by reference into the request. Edits made to it before the next
            ' line runs are included; later ones are not.
            inValue.v_DT = v_DT
            ' The response is assigned and never read. A Sub wrapper shows success only by
            ' returning without an exception.
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateStrategyResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).UpdateStrategy(inValue)
        End Sub
        
        ''' <summary>
        ''' Not prefixed: the wrapper takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyCalsavo(ByVal request As PelnoVik.RS_CALSAVOTran.GetStrategyCalsavoRequest) As PelnoVik.RS_CALSAVOTran.GetStrategyCalsavoResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetStrategyCalsavo
            ' Forwards the request unchanged. The request object carries no fields, so the message
            ' holds only the operation itself.
            Return MyBase.Channel.GetStrategyCalsavo(request)
        End Function
        
        ''' <summary>
        ''' The request carries no fields but is still built and sent, because the contract
        ''' operation takes a request message.
        ''' </summary>
        Public Function GetStrategyCalsavo() As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyCalsavoDataTable
            ' A request with no fields is still required, because the interface member's signature
            ' takes one.
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetStrategyCalsavoRequest = New PelnoVik.RS_CALSAVOTran.GetStrategyCalsavoRequest()
            ' The call goes through the interface member like every other wrapper, so only one
            ' path reaches the channel.
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetStrategyCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetStrategyCalsavo(inValue)
            ' The whole strategy table comes back in one message and is bounded by the binding's
            ' message size limit.
            Return retVal.GetStrategyCalsavoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetStrategyByCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetStrategyByCodeRequest) As PelnoVik.RS_CALSAVOTran.GetStrategyByCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetStrategyByCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetStrategyByCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the table type UpdateStrategy accepts.
        ''' </summary>
        Public Function GetStrategyByCode(ByVal v_sStrategyCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetStrategyByCodeRequest = New PelnoVik.RS_CALSAVOTran.GetStrategyByCodeRequest()
            ' The strategy code is the only filter, sent with no trimming.
            inValue.v_sStrategyCode = v_sStrategyCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetStrategyByCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetStrategyByCode(inValue)
            ' The table type matches GetStrategyCalsavo, so a filtered read and a full read
            ' produce rows of the same shape.
            Return retVal.GetStrategyByCodeResult
        End Function
        
        ''' <summary>
        ''' Implements GetModelSummary. It is prefixed because the wrapper takes one string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetModelSummary(ByVal request As PelnoVik.RS_CALSAVOTran.GetModelSummaryRequest) As PelnoVik.RS_CALSAVOTran.GetModelSummaryResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetModelSummary
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetModelSummary(request)
        End Function
        
        ''' <summary>
        ''' v_sModelCode is sent unchanged. The result is a ModelSummary table, not a strategy
        ''' table.
        ''' </summary>
        Public Function GetModelSummary(ByVal v_sModelCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.ModelSummaryDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetModelSummaryRequest = New PelnoVik.RS_CALSAVOTran.GetModelSummaryRequest()
            ' The model code is the only field set on the request.
            inValue.v_sModelCode = v_sModelCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetModelSummaryResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetModelSummary(inValue)
            ' Returns ModelSummary rows. No update in this client takes that table type, so the
            ' rows are read-only from here.
            Return retVal.GetModelSummaryResult
        End Function
        
        ''' <summary>
        ''' Implements UpdateStrategyStockCalsavo. It is prefixed because the wrapper takes one
        ''' table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_UpdateStrategyStockCalsavo(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateStrategyStockCalsavoRequest) As PelnoVik.RS_CALSAVOTran.UpdateStrategyStockCalsavoResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.UpdateStrategyStockCalsavo
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateStrategyStockCalsavo(request)
        End Function
        
        ''' <summary>
        ''' The parameter is DT, not v_DT. The table is sent with its row states.
        ''' </summary>
        Public Sub UpdateStrategyStockCalsavo(ByVal DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateStrategyStockCalsavoRequest = New PelnoVik.RS_CALSAVOTran.UpdateStrategyStockCalsavoRequest()
            ' The request field is DT, matching the parameter. The table is stored by reference
            ' and read at serialization.
            inValue.DT = DT
            ' The response is discarded. A returned call is the only sign of success.
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateStrategyStockCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).UpdateStrategyStockCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Not prefixed: the wrapper takes no arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockCalsavo(ByVal request As PelnoVik.RS_CALSAVOTran.GetStrategyStockCalsavoRequest) As PelnoVik.RS_CALSAVOTran.GetStrategyStockCalsavoResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetStrategyStockCalsavo
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetStrategyStockCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Reads the whole strategy-stock table, so the response grows with the data and is bound
        ''' by the binding's message size limit.
        ''' </summary>
        Public Function GetStrategyStockCalsavo() As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable
            ' A field-less request is built because the contract operation still takes a message.
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetStrategyStockCalsavoRequest = New PelnoVik.RS_CALSAVOTran.GetStrategyStockCalsavoRequest()
            ' Goes through the interface member, the same path as every other wrapper.
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetStrategyStockCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetStrategyStockCalsavo(inValue)
            ' Returns the strategy-stock table type that UpdateStrategyStockCalsavo accepts.
            Return retVal.GetStrategyStockCalsavoResult
        End Function
        
        ''' <summary>
        ''' Implements GetStrategyStockByStrategyCode. It is prefixed because the wrapper takes one
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetStrategyStockByStrategyCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeRequest) As PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetStrategyStockByStrategyCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetStrategyStockByStrategyCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the table type UpdateStrategyStockCalsavo accepts.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCode(ByVal v_sStrategyCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeRequest = New PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeRequest()
            ' Only the strategy code filters this read. Every stock row of that strategy comes
            ' back.
            inValue.v_sStrategyCode = v_sStrategyCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetStrategyStockByStrategyCode(inValue)
            ' The rows can be edited and sent back through UpdateStrategyStockCalsavo, since the
            ' types match.
            Return retVal.GetStrategyStockByStrategyCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockByStrategyCodeStockCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeStockCodeRequest) As PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeStockCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetStrategyStockByStrategyCodeStockCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetStrategyStockByStrategyCodeStockCode(request)
        End Function
        
        ''' <summary>
        ''' Both arguments are strings. Strategy code comes first; a swap compiles and queries the
        ''' wrong pair.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCodeStockCode(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeStockCodeRequest = New PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeStockCodeRequest()
            ' Strategy code and stock code are both strings. The field names, not the positions,
            ' decide how the service reads them.
            inValue.v_sStrategyCode = v_sStrategyCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetStrategyStockByStrategyCodeStockCode(inValue)
            ' Returns the same strategy-stock table type as the other reads of this table.
            Return retVal.GetStrategyStockByStrategyCodeStockCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyStockByStrategyCodeExchange(ByVal request As PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeExchangeRequest) As PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeExchangeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetStrategyStockByStrategyCodeExchange
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetStrategyStockByStrategyCodeExchange(request)
        End Function
        
        ''' <summary>
        ''' This read returns aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeDataTable, not the table
        ''' type UpdateStrategyStockCalsavo takes, so its result cannot be passed straight back to that
        ''' update.
        ''' </summary>
        Public Function GetStrategyStockByStrategyCodeExchange(ByVal v_sStrategyCode As String, ByVal v_sExchange As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeExchangeRequest = New PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeExchangeRequest()
            ' Strategy code goes first and exchange second. A swap compiles, since both are
            ' strings.
            inValue.v_sStrategyCode = v_sStrategyCode
            ' The exchange string is sent unchanged.
            inValue.v_sExchange = v_sExchange
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeExchangeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetStrategyStockByStrategyCodeExchange(inValue)
            ' The result's table type is used by this read alone.
            Return retVal.GetStrategyStockByStrategyCodeExchangeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStrategyPercentage(ByVal request As PelnoVik.RS_CALSAVOTran.GetStrategyPercentageRequest) As PelnoVik.RS_CALSAVOTran.GetStrategyPercentageResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetStrategyPercentage
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetStrategyPercentage(request)
        End Function
        
        ''' <summary>
        ''' A Double comes back with no separate not-found signal in this signature. For an unknown
        ''' pair the caller gets whatever value the service sends.
        ''' </summary>
        Public Function GetStrategyPercentage(ByVal v_sStrategyCode As String, ByVal v_sStockCode As String) As Double
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetStrategyPercentageRequest = New PelnoVik.RS_CALSAVOTran.GetStrategyPercentageRequest()
            ' Strategy code goes first and stock code second, the same order as
            ' GetStrategyStockByStrategyCodeStockCode.
            inValue.v_sStrategyCode = v_sStrategyCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetStrategyPercentageResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetStrategyPercentage(inValue)
            ' The Double is returned as received. NaN, infinities or 0 pass through with no check
            ' here.
            Return retVal.GetStrategyPercentageResult
        End Function
        
        ''' <summary>
        ''' Implements GetFundByShadowFlag. It is prefixed because the wrapper takes one Integer.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetFundByShadowFlag(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundByShadowFlagRequest) As PelnoVik.RS_CALSAVOTran.GetFundByShadowFlagResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetFundByShadowFlag
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFundByShadowFlag(request)
        End Function
        
        ''' <summary>
        ''' iShadowFlag is an Integer, so Nothing sends 0.
        ''' </summary>
        Public Function GetFundByShadowFlag(ByVal iShadowFlag As Integer) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOFundCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetFundByShadowFlagRequest = New PelnoVik.RS_CALSAVOTran.GetFundByShadowFlagRequest()
            ' Any Integer is sent; the wrapper does not restrict the flag to particular values.
            inValue.iShadowFlag = iShadowFlag
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetFundByShadowFlagResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetFundByShadowFlag(inValue)
            ' Returns the fund table type that UpdateFund accepts.
            Return retVal.GetFundByShadowFlagResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundListLookUp(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundListLookUpRequest) As PelnoVik.RS_CALSAVOTran.GetFundListLookUpResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetFundListLookUp
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFundListLookUp(request)
        End Function
        
        ''' <summary>
        ''' Two Booleans come first, then two Integers. A positional swap within either pair
        ''' compiles and sends a different filter. v_bFundCycle and v_iFundCycle are sent
        ''' independently; nothing here ties one to the other.
        ''' </summary>
        Public Function GetFundListLookUp(ByVal v_bAllActive As Boolean, ByVal v_bFundCycle As Boolean, ByVal v_iUTFlag As Integer, ByVal v_iFundCycle As Integer) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOFundCalsavoLookUpDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetFundListLookUpRequest = New PelnoVik.RS_CALSAVOTran.GetFundListLookUpRequest()
            ' The two Boolean flags are copied as given. False is a real value here, not an absent
            ' filter.
            inValue.v_bAllActive = v_bAllActive
            inValue.v_bFundCycle = v_bFundCycle
            ' v_iUTFlag and v_iFundCycle are both Integers, so Nothing for either sends 0.
            inValue.v_iUTFlag = v_iUTFlag
            inValue.v_iFundCycle = v_iFundCycle
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetFundListLookUpResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetFundListLookUp(inValue)
            ' Returns the fund lookup table type, which differs from the fund table that
            ' UpdateFund takes.
            Return retVal.GetFundListLookUpResult
        End Function
        
        ''' <summary>
        ''' Implements GetFundByCode. It is prefixed because the wrapper takes one string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetFundByCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundByCodeRequest) As PelnoVik.RS_CALSAVOTran.GetFundByCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetFundByCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFundByCode(request)
        End Function
        
        ''' <summary>
        ''' The parameter is Code, sent unchanged. Returns the table type UpdateFund accepts.
        ''' </summary>
        Public Function GetFundByCode(ByVal Code As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOFundCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetFundByCodeRequest = New PelnoVik.RS_CALSAVOTran.GetFundByCodeRequest()
            ' The request field is Code, with no prefix.
            inValue.Code = Code
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetFundByCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetFundByCode(inValue)
            ' A table read here can be edited and passed to UpdateFund, since the types match.
            Return retVal.GetFundByCodeResult
        End Function
        
        ''' <summary>
        ''' Implements GetFundByFundPrefix. It is prefixed because the wrapper takes one string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetFundByFundPrefix(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundByFundPrefixRequest) As PelnoVik.RS_CALSAVOTran.GetFundByFundPrefixResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetFundByFundPrefix
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFundByFundPrefix(request)
        End Function
        
        ''' <summary>
        ''' FundPrefix is sent unchanged. The result has the same table type as GetFundByCode.
        ''' </summary>
        Public Function GetFundByFundPrefix(ByVal FundPrefix As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOFundCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetFundByFundPrefixRequest = New PelnoVik.RS_CALSAVOTran.GetFundByFundPrefixRequest()
            ' The prefix string is the only filter.
            inValue.FundPrefix = FundPrefix
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetFundByFundPrefixResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetFundByFundPrefix(inValue)
            ' Rows come back in the fund table type, so they too can be sent to UpdateFund.
            Return retVal.GetFundByFundPrefixResult
        End Function
        
        ''' <summary>
        ''' Implements UpdateFund. It is prefixed because the wrapper takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_UpdateFund(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateFundRequest) As PelnoVik.RS_CALSAVOTran.UpdateFundResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.UpdateFund
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateFund(request)
        End Function
        
        ''' <summary>
        ''' DT is sent with its row states. Success is only the absence of an exception.
        ''' </summary>
        Public Sub UpdateFund(ByVal DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOFundCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateFundRequest = New PelnoVik.RS_CALSAVOTran.UpdateFundRequest()
            ' The fund table is stored by reference, and its row states at serialization decide
            ' what the service receives.
            inValue.DT = DT
            ' The response is discarded.
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateFundResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).UpdateFund(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundLookUp(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundLookUpRequest) As PelnoVik.RS_CALSAVOTran.GetFundLookUpResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetFundLookUp
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFundLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_sSelectTop is a String and goes out unchecked. Rejecting non-numeric text is up to the
        ''' service.
        ''' </summary>
        Public Function GetFundLookUp(ByVal v_sFundCode As String, ByVal v_sSelectTop As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.paaDORDAVIOFundCalsavoLookUpDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetFundLookUpRequest = New PelnoVik.RS_CALSAVOTran.GetFundLookUpRequest()
            ' The fund code is sent as typed, with no trimming.
            inValue.v_sFundCode = v_sFundCode
            ' v_sSelectTop is copied as a string. Empty text and Nothing are both passed on
            ' without conversion.
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetFundLookUpResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetFundLookUp(inValue)
            ' Returns the paaDORDAVIOFundCalsavoLookUp table type, separate from the fund table
            ' and from the aaDORDAVIOFundCalsavoLookUp type of GetFundListLookUp.
            Return retVal.GetFundLookUpResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAllFundList(ByVal request As PelnoVik.RS_CALSAVOTran.GetAllFundListRequest) As PelnoVik.RS_CALSAVOTran.GetAllFundListResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAllFundList
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAllFundList(request)
        End Function
        
        ''' <summary>
        ''' Reads the whole fund list, bound by the binding's message size limit.
        ''' </summary>
        Public Function GetAllFundList() As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.paaDORDAVIOFundCalsavoListDataTable
            ' A field-less request is built and sent.
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAllFundListRequest = New PelnoVik.RS_CALSAVOTran.GetAllFundListRequest()
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAllFundListResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAllFundList(inValue)
            ' Returns the fund list table type, which no update in this client accepts.
            Return retVal.GetAllFundListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DupFund(ByVal request As PelnoVik.RS_CALSAVOTran.DupFundRequest) As PelnoVik.RS_CALSAVOTran.DupFundResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.DupFund
            ' Forwards the request unchanged.
            Return MyBase.Channel.DupFund(request)
        End Function
        
        ''' <summary>
        ''' All fourteen arguments are strings copied field by field by name. Any positional swap
        ''' compiles and sends crossed values for the target fund, so named arguments are the safer
        ''' call form. The Boolean is the service's answer, and False does not throw.
        ''' </summary>
        Public Function DupFund(ByVal v_sSourceFundCode As String, ByVal v_sTargetFundCode As String, ByVal v_sTargetFundPrefix As String, ByVal v_sTargetFundName As String, ByVal v_sTargetFundDesc As String, ByVal v_sTargetFundCode2 As String, ByVal v_sTargetFundPrefix2 As String, ByVal v_sTargetFundName2 As String, ByVal v_sTargetFundDesc2 As String, ByVal v_sEPFInvestmentCode As String, ByVal v_sWrapFee As String, ByVal v_sFundType As String, ByVal v_sPPAAccountNo As String, ByVal v_sAgentCode As String) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOTran.DupFundRequest = New PelnoVik.RS_CALSAVOTran.DupFundRequest()
            ' The source fund code is the only field not tied to the target. Swapping it with
            ' v_sTargetFundCode compiles and copies in the wrong direction.
            inValue.v_sSourceFundCode = v_sSourceFundCode
            inValue.v_sTargetFundCode = v_sTargetFundCode
            inValue.v_sTargetFundPrefix = v_sTargetFundPrefix
            inValue.v_sTargetFundName = v_sTargetFundName
            inValue.v_sTargetFundDesc = v_sTargetFundDesc
            ' The second set of target code, prefix, name and description has the same order as
            ' the first set. A crossed value between the two sets also compiles.
            inValue.v_sTargetFundCode2 = v_sTargetFundCode2
            inValue.v_sTargetFundPrefix2 = v_sTargetFundPrefix2
            inValue.v_sTargetFundName2 = v_sTargetFundName2
            inValue.v_sTargetFundDesc2 = v_sTargetFundDesc2
            inValue.v_sEPFInvestmentCode = v_sEPFInvestmentCode
            ' v_sWrapFee is a String, so any text, numeric or not, is sent unchanged.
            inValue.v_sWrapFee = v_sWrapFee
            inValue.v_sFundType = v_sFundType
            inValue.v_sPPAAccountNo = v_sPPAAccountNo
            ' v_sAgentCode is the last field set. The assignment order has no effect on the
            ' message, because the request is sent only after every field is filled.
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.DupFundResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).DupFund(inValue)
            ' Returns the Boolean from the response unchanged.
            Return retVal.DupFundResult
        End Function
        
        ''' <summary>
        ''' Implements GetFundCompanyByCode. It is prefixed because the wrapper takes one string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetFundCompanyByCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundCompanyByCodeRequest) As PelnoVik.RS_CALSAVOTran.GetFundCompanyByCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetFundCompanyByCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFundCompanyByCode(request)
        End Function
        
        ''' <summary>
        ''' Returns a String, which can be Nothing when the service sends none.
        ''' </summary>
        Public Function GetFundCompanyByCode(ByVal qFundCode As String) As String
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetFundCompanyByCodeRequest = New PelnoVik.RS_CALSAVOTran.GetFundCompanyByCodeRequest()
            ' The fund code is the only field set on the request.
            inValue.qFundCode = qFundCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetFundCompanyByCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetFundCompanyByCode(inValue)
            ' The string is returned unchanged, with no trimming.
            Return retVal.GetFundCompanyByCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAgentCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetAgentCodeRequest) As PelnoVik.RS_CALSAVOTran.GetAgentCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAgentCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAgentCode(request)
        End Function
        
        ''' <summary>
        ''' dtAccDate keeps its DateTime Kind on the wire. A Utc value is marked as UTC, a Local one
        ''' carries the machine's offset, and an Unspecified one carries neither. The same clock
        ''' time can therefore reach the service as different instants.
        ''' </summary>
        Public Function GetAgentCode(ByVal qFundCode As String, ByVal dtAccDate As Date, ByVal qMasterID As String) As String
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAgentCodeRequest = New PelnoVik.RS_CALSAVOTran.GetAgentCodeRequest()
            ' Fund code comes first and master id last. Both are strings, with the Date between
            ' them, so swapping those two strings compiles.
            inValue.qFundCode = qFundCode
            ' The Date is copied as a value; later changes to the caller's variable do not reach
            ' the request.
            inValue.dtAccDate = dtAccDate
            inValue.qMasterID = qMasterID
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAgentCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAgentCode(inValue)
            ' Returns the agent code string unchanged. It can be Nothing when the service sends
            ' none.
            Return retVal.GetAgentCodeResult
        End Function
        
        ''' <summary>
        ''' Implements GetFundExtByCode. It is prefixed because the wrapper takes one string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetFundExtByCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundExtByCodeRequest) As PelnoVik.RS_CALSAVOTran.GetFundExtByCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetFundExtByCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFundExtByCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the table type UpdateFundExt accepts.
        ''' </summary>
        Public Function GetFundExtByCode(ByVal qFundCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOFundCalsavoExtDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetFundExtByCodeRequest = New PelnoVik.RS_CALSAVOTran.GetFundExtByCodeRequest()
            ' The fund code is the only filter.
            inValue.qFundCode = qFundCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetFundExtByCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetFundExtByCode(inValue)
            ' A table read here can be edited and sent back through UpdateFundExt.
            Return retVal.GetFundExtByCodeResult
        End Function
        
        ''' <summary>
        ''' Implements UpdateFundExt. It is prefixed because the wrapper takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_UpdateFundExt(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateFundExtRequest) As PelnoVik.RS_CALSAVOTran.UpdateFundExtResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.UpdateFundExt
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateFundExt(request)
        End Function
        
        ''' <summary>
        ''' DT is sent with its row states. Success is only the absence of an exception.
        ''' </summary>
        Public Sub UpdateFundExt(ByVal DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOFundCalsavoExtDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateFundExtRequest = New PelnoVik.RS_CALSAVOTran.UpdateFundExtRequest()
            ' The extension table is stored by reference, and its rows are read at serialization.
            inValue.DT = DT
            ' The response is discarded.
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateFundExtResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).UpdateFundExt(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements GetFundRptGrpByFundCode. It is prefixed because the wrapper takes one string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetFundRptGrpByFundCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundRptGrpByFundCodeRequest) As PelnoVik.RS_CALSAVOTran.GetFundRptGrpByFundCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetFundRptGrpByFundCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFundRptGrpByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the assignment table type that UpdateFundGroup accepts.
        ''' </summary>
        Public Function GetFundRptGrpByFundCode(ByVal FundCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOFundGrpAssignCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetFundRptGrpByFundCodeRequest = New PelnoVik.RS_CALSAVOTran.GetFundRptGrpByFundCodeRequest()
            ' The fund code is the only filter, so every group assignment for that fund comes
            ' back.
            inValue.FundCode = FundCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetFundRptGrpByFundCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetFundRptGrpByFundCode(inValue)
            ' Returns the assignment table type, also returned by GetFundRptGrp and
            ' GetFundByFundGroup.
            Return retVal.GetFundRptGrpByFundCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundRptGrp(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundRptGrpRequest) As PelnoVik.RS_CALSAVOTran.GetFundRptGrpResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetFundRptGrp
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFundRptGrp(request)
        End Function
        
        ''' <summary>
        ''' FundCode comes before GrpCode. Both are strings, so a swap compiles.
        ''' </summary>
        Public Function GetFundRptGrp(ByVal FundCode As String, ByVal GrpCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOFundGrpAssignCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetFundRptGrpRequest = New PelnoVik.RS_CALSAVOTran.GetFundRptGrpRequest()
            ' Both fields are strings. The field names decide which value the service reads as
            ' fund and which as group.
            inValue.FundCode = FundCode
            inValue.GrpCode = GrpCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetFundRptGrpResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetFundRptGrp(inValue)
            ' Returns the same assignment table type as the by-fund read, narrowed to one group.
            Return retVal.GetFundRptGrpResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddFundRptGrp(ByVal request As PelnoVik.RS_CALSAVOTran.AddFundRptGrpRequest) As PelnoVik.RS_CALSAVOTran.AddFundRptGrpResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.AddFundRptGrp
            ' Forwards the request unchanged.
            Return MyBase.Channel.AddFundRptGrp(request)
        End Function
        
        ''' <summary>
        ''' No result comes back, so the caller cannot tell whether the assignment already existed.
        ''' </summary>
        Public Sub AddFundRptGrp(ByVal FundCode As String, ByVal GrpCode As String)
            Dim inValue As PelnoVik.RS_CALSAVOTran.AddFundRptGrpRequest = New PelnoVik.RS_CALSAVOTran.AddFundRptGrpRequest()
            ' Fund code and group code together name one assignment. AddFundRptGrp and
            ' DelFundRptGrp take them in the same order.
            inValue.FundCode = FundCode
            inValue.GrpCode = GrpCode
            ' The response is discarded, so any content it carries is lost to the caller.
            Dim retVal As PelnoVik.RS_CALSAVOTran.AddFundRptGrpResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).AddFundRptGrp(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DelFundRptGrp(ByVal request As PelnoVik.RS_CALSAVOTran.DelFundRptGrpRequest) As PelnoVik.RS_CALSAVOTran.DelFundRptGrpResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.DelFundRptGrp
            ' Forwards the request unchanged.
            Return MyBase.Channel.DelFundRptGrp(request)
        End Function
        
        ''' <summary>
        ''' No result comes back, so the caller cannot tell whether the pair existed before the
        ''' call.
        ''' </summary>
        Public Sub DelFundRptGrp(ByVal FundCode As String, ByVal GrpCode As String)
            Dim inValue As PelnoVik.RS_CALSAVOTran.DelFundRptGrpRequest = New PelnoVik.RS_CALSAVOTran.DelFundRptGrpRequest()
            ' The same pair as AddFundRptGrp, in the same order.
            inValue.FundCode = FundCode
            inValue.GrpCode = GrpCode
            ' The response is discarded.
            Dim retVal As PelnoVik.RS_CALSAVOTran.DelFundRptGrpResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).DelFundRptGrp(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements GetFundByFundGroup. It is prefixed because the wrapper takes one string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetFundByFundGroup(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundByFundGroupRequest) As PelnoVik.RS_CALSAVOTran.GetFundByFundGroupResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetFundByFundGroup
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFundByFundGroup(request)
        End Function
        
        ''' <summary>
        ''' The parameter is v_strFundGrpCode. The rows come back in the same assignment table type
        ''' as GetFundRptGrpByFundCode.
        ''' </summary>
        Public Function GetFundByFundGroup(ByVal v_strFundGrpCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOFundGrpAssignCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetFundByFundGroupRequest = New PelnoVik.RS_CALSAVOTran.GetFundByFundGroupRequest()
            ' The group code is the only filter, so every fund in the group comes back.
            inValue.v_strFundGrpCode = v_strFundGrpCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetFundByFundGroupResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetFundByFundGroup(inValue)
            ' Assignment rows read here can be edited and passed to UpdateFundGroup.
            Return retVal.GetFundByFundGroupResult
        End Function
        
        ''' <summary>
        ''' Implements UpdateFundGroup. It is prefixed because the wrapper takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_UpdateFundGroup(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateFundGroupRequest) As PelnoVik.RS_CALSAVOTran.UpdateFundGroupResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.UpdateFundGroup
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateFundGroup(request)
        End Function
        
        ''' <summary>
        ''' v_DT is sent with its row states. Success is only the absence of an exception.
        ''' </summary>
        Public Sub UpdateFundGroup(ByVal v_DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOFundGrpAssignCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateFundGroupRequest = New PelnoVik.RS_CALSAVOTran.UpdateFundGroupRequest()
            ' The assignment table is stored by reference. AddFundRptGrp and DelFundRptGrp change
            ' one pair by key; this call sends a whole table of row changes.
            inValue.v_DT = v_DT
            ' The response is discarded.
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateFundGroupResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).UpdateFundGroup(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements AddGeneralSecurity. It is prefixed because the wrapper takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_AddGeneralSecurity(ByVal request As PelnoVik.RS_CALSAVOTran.AddGeneralSecurityRequest) As PelnoVik.RS_CALSAVOTran.AddGeneralSecurityResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.AddGeneralSecurity
            ' Forwards the request unchanged.
            Return MyBase.Channel.AddGeneralSecurity(request)
        End Function
        
        ''' <summary>
        ''' The table is sent with its row states. No result comes back, so success is only the
        ''' absence of an exception.
        ''' </summary>
        Public Sub AddGeneralSecurity(ByVal DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOTran.AddGeneralSecurityRequest = New PelnoVik.RS_CALSAVOTran.AddGeneralSecurityRequest()
            ' The security table here has the same type as the DTSec argument of the Add and Dup
            ' wizards.
            inValue.DT = DT
            ' The response is discarded.
            Dim retVal As PelnoVik.RS_CALSAVOTran.AddGeneralSecurityResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).AddGeneralSecurity(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements GetSecuritysByProductType. It is prefixed because the wrapper takes one
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetSecuritysByProductType(ByVal request As PelnoVik.RS_CALSAVOTran.GetSecuritysByProductTypeRequest) As PelnoVik.RS_CALSAVOTran.GetSecuritysByProductTypeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetSecuritysByProductType
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetSecuritysByProductType(request)
        End Function
        
        ''' <summary>
        ''' ProductType is sent unchanged. The rows come back in the general security table type
        ''' that AddGeneralSecurity takes.
        ''' </summary>
        Public Function GetSecuritysByProductType(ByVal ProductType As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetSecuritysByProductTypeRequest = New PelnoVik.RS_CALSAVOTran.GetSecuritysByProductTypeRequest()
            ' The product type string is the only filter.
            inValue.ProductType = ProductType
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetSecuritysByProductTypeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetSecuritysByProductType(inValue)
            ' All rows for the product type come back in one message, which is bound by the
            ' binding's message size limit.
            Return retVal.GetSecuritysByProductTypeResult
        End Function
        
        ''' <summary>
        ''' Implements GetSecurityByStockCode. It is prefixed because the wrapper takes one string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetSecurityByStockCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetSecurityByStockCodeRequest) As PelnoVik.RS_CALSAVOTran.GetSecurityByStockCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetSecurityByStockCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetSecurityByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the general security table type, not one of the per-asset tables.
        ''' </summary>
        Public Function GetSecurityByStockCode(ByVal StockCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetSecurityByStockCodeRequest = New PelnoVik.RS_CALSAVOTran.GetSecurityByStockCodeRequest()
            ' The stock code is sent unchanged.
            inValue.StockCode = StockCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetSecurityByStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetSecurityByStockCode(inValue)
            ' The rows have the general security table type that the Add and Dup wizards take as
            ' DTSec.
            Return retVal.GetSecurityByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Implements GetProductTypeByStockCode. It is prefixed because the wrapper takes one
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetProductTypeByStockCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetProductTypeByStockCodeRequest) As PelnoVik.RS_CALSAVOTran.GetProductTypeByStockCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetProductTypeByStockCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetProductTypeByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns a String, which can be Nothing when the service sends none.
        ''' </summary>
        Public Function GetProductTypeByStockCode(ByVal StockCode As String) As String
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetProductTypeByStockCodeRequest = New PelnoVik.RS_CALSAVOTran.GetProductTypeByStockCodeRequest()
            ' The stock code is the only field set on the request.
            inValue.StockCode = StockCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetProductTypeByStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetProductTypeByStockCode(inValue)
            ' The string is returned unchanged, with no trimming or case change.
            Return retVal.GetProductTypeByStockCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityLookUp(ByVal request As PelnoVik.RS_CALSAVOTran.GetSecurityLookUpRequest) As PelnoVik.RS_CALSAVOTran.GetSecurityLookUpResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetSecurityLookUp
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetSecurityLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_strTop is a String sent without a numeric check.
        ''' </summary>
        Public Function GetSecurityLookUp(ByVal v_strStockCode As String, ByVal v_strTop As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.paaDORDAVIOSecurityCalsavoLookUpDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetSecurityLookUpRequest = New PelnoVik.RS_CALSAVOTran.GetSecurityLookUpRequest()
            ' The stock code is sent as typed, with no trimming.
            inValue.v_strStockCode = v_strStockCode
            ' The limit travels as text. Nothing and an empty string are both passed on without a
            ' default.
            inValue.v_strTop = v_strTop
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetSecurityLookUpResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetSecurityLookUp(inValue)
            ' Returns the security lookup table type, which no update in this client accepts.
            Return retVal.GetSecurityLookUpResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityLookUpByProductType(ByVal request As PelnoVik.RS_CALSAVOTran.GetSecurityLookUpByProductTypeRequest) As PelnoVik.RS_CALSAVOTran.GetSecurityLookUpByProductTypeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetSecurityLookUpByProductType
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetSecurityLookUpByProductType(request)
        End Function
        
        ''' <summary>
        ''' Three strings in the order stock code, product type, top. A swap compiles.
        ''' </summary>
        Public Function GetSecurityLookUpByProductType(ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal v_sSelectTop As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.paaDORDAVIOSecurityCalsavoLookUpDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetSecurityLookUpByProductTypeRequest = New PelnoVik.RS_CALSAVOTran.GetSecurityLookUpByProductTypeRequest()
            ' The field names must match the request class exactly. A misnamed field here would
            ' not compile, but a swapped value would.
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sProductType = v_sProductType
            ' The limit is text here too, as in GetSecurityLookUp.
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetSecurityLookUpByProductTypeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetSecurityLookUpByProductType(inValue)
            ' Returns the same lookup table type as GetSecurityLookUp.
            Return retVal.GetSecurityLookUpByProductTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSecurityByInactive99(ByVal request As PelnoVik.RS_CALSAVOTran.GetSecurityByInactive99Request) As PelnoVik.RS_CALSAVOTran.GetSecurityByInactive99Response Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetSecurityByInactive99
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetSecurityByInactive99(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns the general security table type.
        ''' </summary>
        Public Function GetSecurityByInactive99() As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOSecurityCalsavoDataTable
            ' A field-less request is built and sent.
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetSecurityByInactive99Request = New PelnoVik.RS_CALSAVOTran.GetSecurityByInactive99Request()
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetSecurityByInactive99Response = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetSecurityByInactive99(inValue)
            ' The rows have the general security table type and can be passed to
            ' AddGeneralSecurity.
            Return retVal.GetSecurityByInactive99Result
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetValuationMethod(ByVal request As PelnoVik.RS_CALSAVOTran.GetValuationMethodRequest) As PelnoVik.RS_CALSAVOTran.GetValuationMethodResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetValuationMethod
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetValuationMethod(request)
        End Function
        
        ''' <summary>
        ''' Product type comes before security type. Both are strings, so the order is not
        ''' compiler-checked.
        ''' </summary>
        Public Function GetValuationMethod(ByVal v_sProductType As String, ByVal v_sSecurityType As String) As String
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetValuationMethodRequest = New PelnoVik.RS_CALSAVOTran.GetValuationMethodRequest()
            ' The product type is sent as given.
            inValue.v_sProductType = v_sProductType
            inValue.v_sSecurityType = v_sSecurityType
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetValuationMethodResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetValuationMethod(inValue)
            ' The string is returned unchanged; it can be Nothing when the service sends none.
            Return retVal.GetValuationMethodResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBoAAAUPricingField(ByVal request As PelnoVik.RS_CALSAVOTran.GetBoAAAUPricingFieldRequest) As PelnoVik.RS_CALSAVOTran.GetBoAAAUPricingFieldResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetBoAAAUPricingField
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetBoAAAUPricingField(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments. The table type comes from dsClSetting.
        ''' </summary>
        Public Function GetBoAAAUPricingField() As PelnoVik.RS_CALSAVOTran.dsClSetting.BoAAAUPricingFieldDataTable
            ' A field-less request is built and sent.
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetBoAAAUPricingFieldRequest = New PelnoVik.RS_CALSAVOTran.GetBoAAAUPricingFieldRequest()
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetBoAAAUPricingFieldResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetBoAAAUPricingField(inValue)
            ' Returns the whole pricing field table. No update in this client accepts it.
            Return retVal.GetBoAAAUPricingFieldResult
        End Function
        
        ''' <summary>
        ''' Implements GetBoAAAUPricingFieldByGroupID. It is prefixed because the wrapper takes one
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetBoAAAUPricingFieldByGroupID(ByVal request As PelnoVik.RS_CALSAVOTran.GetBoAAAUPricingFieldByGroupIDRequest) As PelnoVik.RS_CALSAVOTran.GetBoAAAUPricingFieldByGroupIDResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetBoAAAUPricingFieldByGroupID
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetBoAAAUPricingFieldByGroupID(request)
        End Function
        
        ''' <summary>
        ''' v_sGroupID is a String even though it is an id. The wrapper does not convert it.
        ''' </summary>
        Public Function GetBoAAAUPricingFieldByGroupID(ByVal v_sGroupID As String) As PelnoVik.RS_CALSAVOTran.dsClSetting.BoAAAUPricingFieldDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetBoAAAUPricingFieldByGroupIDRequest = New PelnoVik.RS_CALSAVOTran.GetBoAAAUPricingFieldByGroupIDRequest()
            ' The group id is sent as text exactly as given.
            inValue.v_sGroupID = v_sGroupID
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetBoAAAUPricingFieldByGroupIDResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetBoAAAUPricingFieldByGroupID(inValue)
            ' Returns the same pricing field table type as the unfiltered read.
            Return retVal.GetBoAAAUPricingFieldByGroupIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundType(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundTypeRequest) As PelnoVik.RS_CALSAVOTran.GetFundTypeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetFundType
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFundType(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments; the whole fund type table comes back.
        ''' </summary>
        Public Function GetFundType() As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOFundTypeCalsavoDataTable
            ' A field-less request is built and sent.
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetFundTypeRequest = New PelnoVik.RS_CALSAVOTran.GetFundTypeRequest()
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetFundTypeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetFundType(inValue)
            ' No update in this client accepts the fund type table.
            Return retVal.GetFundTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundGroup(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundGroupRequest) As PelnoVik.RS_CALSAVOTran.GetFundGroupResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetFundGroup
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFundGroup(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments; the whole fund group table comes back.
        ''' </summary>
        Public Function GetFundGroup() As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOFundGrpCalsavoDataTable
            ' A field-less request is built and sent.
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetFundGroupRequest = New PelnoVik.RS_CALSAVOTran.GetFundGroupRequest()
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetFundGroupResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetFundGroup(inValue)
            ' Returns the fund group table type that UpdateaaDORDAVIOFundGrpCalsavo accepts.
            Return retVal.GetFundGroupResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundGroupLookUp(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundGroupLookUpRequest) As PelnoVik.RS_CALSAVOTran.GetFundGroupLookUpResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetFundGroupLookUp
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFundGroupLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_sTop is a String sent without a numeric check.
        ''' </summary>
        Public Function GetFundGroupLookUp(ByVal v_sFundGrp As String, ByVal v_sTop As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.paaDORDAVIOFundGrpCalsavoLookUpDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetFundGroupLookUpRequest = New PelnoVik.RS_CALSAVOTran.GetFundGroupLookUpRequest()
            ' The group text is sent as typed.
            inValue.v_sFundGrp = v_sFundGrp
            ' The limit travels as text, as in the other lookups.
            inValue.v_sTop = v_sTop
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetFundGroupLookUpResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetFundGroupLookUp(inValue)
            ' Returns the group lookup table type, separate from the fund group table.
            Return retVal.GetFundGroupLookUpResult
        End Function
        
        ''' <summary>
        ''' Implements GetFundGroupByFundGrpType. It is prefixed because the wrapper takes one
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetFundGroupByFundGrpType(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundGroupByFundGrpTypeRequest) As PelnoVik.RS_CALSAVOTran.GetFundGroupByFundGrpTypeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetFundGroupByFundGrpType
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFundGroupByFundGrpType(request)
        End Function
        
        ''' <summary>
        ''' Returns the table type UpdateaaDORDAVIOFundGrpCalsavo accepts.
        ''' </summary>
        Public Function GetFundGroupByFundGrpType(ByVal v_sFundGrpType As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOFundGrpCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetFundGroupByFundGrpTypeRequest = New PelnoVik.RS_CALSAVOTran.GetFundGroupByFundGrpTypeRequest()
            ' The group type string is the only filter.
            inValue.v_sFundGrpType = v_sFundGrpType
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetFundGroupByFundGrpTypeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetFundGroupByFundGrpType(inValue)
            ' Rows read here can be edited and sent back through UpdateaaDORDAVIOFundGrpCalsavo.
            Return retVal.GetFundGroupByFundGrpTypeResult
        End Function
        
        ''' <summary>
        ''' Implements GetFundGroupByDARUserID. It is prefixed because the wrapper takes one string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetFundGroupByDARUserID(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundGroupByDARUserIDRequest) As PelnoVik.RS_CALSAVOTran.GetFundGroupByDARUserIDResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetFundGroupByDARUserID
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFundGroupByDARUserID(request)
        End Function
        
        ''' <summary>
        ''' v_sUserID is sent unchanged. The rows come back in the fund group table type.
        ''' </summary>
        Public Function GetFundGroupByDARUserID(ByVal v_sUserID As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOFundGrpCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetFundGroupByDARUserIDRequest = New PelnoVik.RS_CALSAVOTran.GetFundGroupByDARUserIDRequest()
            ' The user id is the only filter and is sent unchanged.
            inValue.v_sUserID = v_sUserID
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetFundGroupByDARUserIDResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetFundGroupByDARUserID(inValue)
            ' Returns the same fund group table type as the other group reads.
            Return retVal.GetFundGroupByDARUserIDResult
        End Function
        
        ''' <summary>
        ''' Implements UpdateaaDORDAVIOFundGrpCalsavo. It is prefixed because the wrapper takes one
        ''' table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_UpdateaaDORDAVIOFundGrpCalsavo(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateaaDORDAVIOFundGrpCalsavoRequest) As PelnoVik.RS_CALSAVOTran.UpdateaaDORDAVIOFundGrpCalsavoResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.UpdateaaDORDAVIOFundGrpCalsavo
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateaaDORDAVIOFundGrpCalsavo(request)
        End Function
        
        ''' <summary>
        ''' v_DT is sent with its row states. Success is only the absence of an exception.
        ''' </summary>
        Public Sub UpdateaaDORDAVIOFundGrpCalsavo(ByVal v_DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOFundGrpCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateaaDORDAVIOFundGrpCalsavoRequest = New PelnoVik.RS_CALSAVOTran.UpdateaaDORDAVIOFundGrpCalsavoRequest()
            ' The group table is stored by reference, and its rows are read at serialization.
            inValue.v_DT = v_DT
            ' The response is discarded.
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateaaDORDAVIOFundGrpCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).UpdateaaDORDAVIOFundGrpCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTbl_aaDORDAVIOFundCALSAVO(ByVal request As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOFundCALSAVORequest) As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOFundCALSAVOResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetTbl_aaDORDAVIOFundCALSAVO
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetTbl_aaDORDAVIOFundCALSAVO(request)
        End Function
        
        ''' <summary>
        ''' Reads the whole table, bound by the binding's message size limit.
        ''' </summary>
        Public Function GetTbl_aaDORDAVIOFundCALSAVO() As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.tbl_aaDORDAVIOFundCALSAVOAllDataTable
            ' A field-less request is built and sent.
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOFundCALSAVORequest = New PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOFundCALSAVORequest()
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOFundCALSAVOResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetTbl_aaDORDAVIOFundCALSAVO(inValue)
            ' Returns the tbl_aaDORDAVIOFundCALSAVOAll table type, which no update in this client
            ' accepts.
            Return retVal.GetTbl_aaDORDAVIOFundCALSAVOResult
        End Function
        
        ''' <summary>
        ''' Implements GetTbl_aaDORDAVIOFundCALSAVOByFundCode. It is prefixed because the wrapper
        ''' takes one string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetTbl_aaDORDAVIOFundCALSAVOByFundCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOFundCALSAVOByFundCodeRequest) As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOFundCALSAVOByFundCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetTbl_aaDORDAVIOFundCALSAVOByFundCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetTbl_aaDORDAVIOFundCALSAVOByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Same table type as GetTbl_aaDORDAVIOFundCALSAVO, filtered by fund code.
        ''' </summary>
        Public Function GetTbl_aaDORDAVIOFundCALSAVOByFundCode(ByVal v_sFundCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.tbl_aaDORDAVIOFundCALSAVOAllDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOFundCALSAVOByFundCodeRequest = New PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOFundCALSAVOByFundCodeRequest()
            ' The fund code is the only filter.
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOFundCALSAVOByFundCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetTbl_aaDORDAVIOFundCALSAVOByFundCode(inValue)
            ' Returns the same table type as the unfiltered read.
            Return retVal.GetTbl_aaDORDAVIOFundCALSAVOByFundCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTbl_aaDORDAVIOSecurityCALSAVO(ByVal request As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOSecurityCALSAVORequest) As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOSecurityCALSAVOResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetTbl_aaDORDAVIOSecurityCALSAVO
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetTbl_aaDORDAVIOSecurityCALSAVO(request)
        End Function
        
        ''' <summary>
        ''' Reads the whole table, bound by the binding's message size limit.
        ''' </summary>
        Public Function GetTbl_aaDORDAVIOSecurityCALSAVO() As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.tbl_aaDORDAVIOSecurityCALSAVOAllDataTable
            ' A field-less request is built and sent.
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOSecurityCALSAVORequest = New PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOSecurityCALSAVORequest()
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOSecurityCALSAVOResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetTbl_aaDORDAVIOSecurityCALSAVO(inValue)
            ' Returns the tbl_aaDORDAVIOSecurityCALSAVOAll table type, distinct from the general
            ' security table used by the wizards.
            Return retVal.GetTbl_aaDORDAVIOSecurityCALSAVOResult
        End Function
        
        ''' <summary>
        ''' Implements GetTbl_aaDORDAVIOSecurityCALSAVOByStockCode. It is prefixed because the
        ''' wrapper takes one string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetTbl_aaDORDAVIOSecurityCALSAVOByStockCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOSecurityCALSAVOByStockCodeRequest) As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOSecurityCALSAVOByStockCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetTbl_aaDORDAVIOSecurityCALSAVOByStockCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetTbl_aaDORDAVIOSecurityCALSAVOByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Same table type as GetTbl_aaDORDAVIOSecurityCALSAVO, filtered by stock code.
        ''' </summary>
        Public Function GetTbl_aaDORDAVIOSecurityCALSAVOByStockCode(ByVal v_sStockCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.tbl_aaDORDAVIOSecurityCALSAVOAllDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOSecurityCALSAVOByStockCodeRequest = New PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOSecurityCALSAVOByStockCodeRequest()
            ' The stock code is the only filter.
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOSecurityCALSAVOByStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetTbl_aaDORDAVIOSecurityCALSAVOByStockCode(inValue)
            ' Returns the same table type as the unfiltered read.
            Return retVal.GetTbl_aaDORDAVIOSecurityCALSAVOByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Implements GetImpRatioByFund. It is prefixed because the wrapper takes one string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetImpRatioByFund(ByVal request As PelnoVik.RS_CALSAVOTran.GetImpRatioByFundRequest) As PelnoVik.RS_CALSAVOTran.GetImpRatioByFundResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetImpRatioByFund
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetImpRatioByFund(request)
        End Function
        
        ''' <summary>
        ''' The table type comes from dsCALSAVOEquity even though the call is made per fund.
        ''' </summary>
        Public Function GetImpRatioByFund(ByVal v_sFundCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOEquity.aaDORDAVIOImpureRatioPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetImpRatioByFundRequest = New PelnoVik.RS_CALSAVOTran.GetImpRatioByFundRequest()
            ' Only the fund code filters this read, so every stock's ratio for the fund comes
            ' back.
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetImpRatioByFundResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetImpRatioByFund(inValue)
            ' Returns the impure ratio table type, also returned by GetImpRatioByFundStock.
            Return retVal.GetImpRatioByFundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetImpRatioByFundStock(ByVal request As PelnoVik.RS_CALSAVOTran.GetImpRatioByFundStockRequest) As PelnoVik.RS_CALSAVOTran.GetImpRatioByFundStockResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetImpRatioByFundStock
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetImpRatioByFundStock(request)
        End Function
        
        ''' <summary>
        ''' Fund code comes before stock code. Both are strings, so a swap compiles.
        ''' </summary>
        Public Function GetImpRatioByFundStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOEquity.aaDORDAVIOImpureRatioPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetImpRatioByFundStockRequest = New PelnoVik.RS_CALSAVOTran.GetImpRatioByFundStockRequest()
            ' Fund code goes first, the same order UpdImpRatio and DeleteImpRatio use.
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetImpRatioByFundStockResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetImpRatioByFundStock(inValue)
            ' Returns the same table type as the by-fund read, narrowed to one stock.
            Return retVal.GetImpRatioByFundStockResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdImpRatio(ByVal request As PelnoVik.RS_CALSAVOTran.UpdImpRatioRequest) As PelnoVik.RS_CALSAVOTran.UpdImpRatioResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.UpdImpRatio
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdImpRatio(request)
        End Function
        
        ''' <summary>
        ''' v_dImpRatio is a Double that is not range-checked here. The Boolean is the service's
        ''' answer, and False does not throw.
        ''' </summary>
        Public Function UpdImpRatio(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dImpRatio As Double) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdImpRatioRequest = New PelnoVik.RS_CALSAVOTran.UpdImpRatioRequest()
            ' Fund code and stock code together name the ratio being written, in the same order as
            ' the read and delete.
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            ' The Double is copied as given.
            inValue.v_dImpRatio = v_dImpRatio
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdImpRatioResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).UpdImpRatio(inValue)
            ' Returns the Boolean from the response unchanged.
            Return retVal.UpdImpRatioResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteImpRatio(ByVal request As PelnoVik.RS_CALSAVOTran.DeleteImpRatioRequest) As PelnoVik.RS_CALSAVOTran.DeleteImpRatioResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.DeleteImpRatio
            ' Forwards the request unchanged.
            Return MyBase.Channel.DeleteImpRatio(request)
        End Function
        
        ''' <summary>
        ''' Fund code comes before stock code. The Boolean is the service's answer, and False does
        ''' not throw.
        ''' </summary>
        Public Function DeleteImpRatio(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOTran.DeleteImpRatioRequest = New PelnoVik.RS_CALSAVOTran.DeleteImpRatioRequest()
            ' The key pair matches UpdImpRatio and GetImpRatioByFundStock, so a row read with a
            ' pair can be removed with the same pair.
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.DeleteImpRatioResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).DeleteImpRatio(inValue)
            ' Returns the Boolean from the response unchanged. Whether False means no row or a
            ' refusal is not shown here.
            Return retVal.DeleteImpRatioResult
        End Function
        
        ''' <summary>
        ''' Implements UpdateAmla. It is prefixed because the wrapper takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_UpdateAmla(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateAmlaRequest) As PelnoVik.RS_CALSAVOTran.UpdateAmlaResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.UpdateAmla
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateAmla(request)
        End Function
        
        ''' <summary>
        ''' v_DT is sent with its row states. Success is only the absence of an exception.
        ''' </summary>
        Public Sub UpdateAmla(ByVal v_DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaAAAAMLAsdfDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateAmlaRequest = New PelnoVik.RS_CALSAVOTran.UpdateAmlaRequest()
            ' The table is stored by reference, and its rows are read at serialization.
            inValue.v_DT = v_DT
            ' The response is discarded.
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateAmlaResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).UpdateAmla(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements GetAmlaByFundCode. It is prefixed because the wrapper takes one string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetAmlaByFundCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaByFundCodeRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaByFundCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAmlaByFundCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAmlaByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the table type UpdateAmla accepts.
        ''' </summary>
        Public Function GetAmlaByFundCode(ByVal v_Code As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaAAAAMLAsdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAmlaByFundCodeRequest = New PelnoVik.RS_CALSAVOTran.GetAmlaByFundCodeRequest()
            ' The request field is v_Code, with no s.
            inValue.v_Code = v_Code
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAmlaByFundCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAmlaByFundCode(inValue)
            ' Rows read here can be edited and sent back through UpdateAmla.
            Return retVal.GetAmlaByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Implements UpdateTaxPayer. It is prefixed because the wrapper takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_UpdateTaxPayer(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateTaxPayerRequest) As PelnoVik.RS_CALSAVOTran.UpdateTaxPayerResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.UpdateTaxPayer
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateTaxPayer(request)
        End Function
        
        ''' <summary>
        ''' v_DT is sent with its row states. Success is only the absence of an exception.
        ''' </summary>
        Public Sub UpdateTaxPayer(ByVal v_DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOTaxPayerCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateTaxPayerRequest = New PelnoVik.RS_CALSAVOTran.UpdateTaxPayerRequest()
            ' This tax payer table type differs from the aaDORDAVIOAmlaTaxPayerCalsavo type
            ' UpdateAmlaTaxPayer takes, so the two cannot be passed to each other's update.
            inValue.v_DT = v_DT
            ' The response is discarded.
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateTaxPayerResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).UpdateTaxPayer(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements GetTaxPayerByClientCode. It is prefixed because the wrapper takes one string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetTaxPayerByClientCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetTaxPayerByClientCodeRequest) As PelnoVik.RS_CALSAVOTran.GetTaxPayerByClientCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetTaxPayerByClientCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetTaxPayerByClientCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the table type UpdateTaxPayer accepts.
        ''' </summary>
        Public Function GetTaxPayerByClientCode(ByVal v_ClientCode As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOTaxPayerCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetTaxPayerByClientCodeRequest = New PelnoVik.RS_CALSAVOTran.GetTaxPayerByClientCodeRequest()
            ' The client code is the only filter.
            inValue.v_ClientCode = v_ClientCode
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetTaxPayerByClientCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetTaxPayerByClientCode(inValue)
            ' Rows read here can be edited and sent back through UpdateTaxPayer.
            Return retVal.GetTaxPayerByClientCodeResult
        End Function
        
        ''' <summary>
        ''' Implements UpdateAmlaPrincipal. It is prefixed because the wrapper takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_UpdateAmlaPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateAmlaPrincipalRequest) As PelnoVik.RS_CALSAVOTran.UpdateAmlaPrincipalResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.UpdateAmlaPrincipal
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateAmlaPrincipal(request)
        End Function
        
        ''' <summary>
        ''' v_DT is sent with its row states. Success is only the absence of an exception.
        ''' </summary>
        Public Sub UpdateAmlaPrincipal(ByVal v_DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateAmlaPrincipalRequest = New PelnoVik.RS_CALSAVOTran.UpdateAmlaPrincipalRequest()
            ' The principal table is stored by reference, and its rows are read at serialization.
            inValue.v_DT = v_DT
            ' The response is discarded.
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateAmlaPrincipalResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).UpdateAmlaPrincipal(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements GetAmlaPrincipalByFundCode. It is prefixed because the wrapper takes one
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetAmlaPrincipalByFundCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByFundCodeRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByFundCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAmlaPrincipalByFundCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAmlaPrincipalByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the table type UpdateAmlaPrincipal accepts.
        ''' </summary>
        Public Function GetAmlaPrincipalByFundCode(ByVal v_Code As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByFundCodeRequest = New PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByFundCodeRequest()
            ' The fund code is the only filter.
            inValue.v_Code = v_Code
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByFundCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAmlaPrincipalByFundCode(inValue)
            ' Returns the principal table type shared by every principal read in this client.
            Return retVal.GetAmlaPrincipalByFundCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaPrincipalByFundCodeAndPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByFundCodeAndPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByFundCodeAndPrincipalResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAmlaPrincipalByFundCodeAndPrincipal
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAmlaPrincipalByFundCodeAndPrincipal(request)
        End Function
        
        ''' <summary>
        ''' v_Code comes before v_Principal. Both are strings, so a swap compiles.
        ''' </summary>
        Public Function GetAmlaPrincipalByFundCodeAndPrincipal(ByVal v_Code As String, ByVal v_Principal As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByFundCodeAndPrincipalRequest = New PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByFundCodeAndPrincipalRequest()
            ' Fund code goes into v_Code, the same field name the one-argument fund-code read
            ' uses.
            inValue.v_Code = v_Code
            inValue.v_Principal = v_Principal
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByFundCodeAndPrincipalResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAmlaPrincipalByFundCodeAndPrincipal(inValue)
            ' Returns the same principal table type, narrowed to one principal.
            Return retVal.GetAmlaPrincipalByFundCodeAndPrincipalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaPrincipalCalsavo(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalCalsavoRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalCalsavoResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAmlaPrincipalCalsavo
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAmlaPrincipalCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments; the whole principal table comes back.
        ''' </summary>
        Public Function GetAmlaPrincipalCalsavo() As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable
            ' A field-less request is built and sent.
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalCalsavoRequest = New PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalCalsavoRequest()
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAmlaPrincipalCalsavo(inValue)
            ' The whole principal table comes back in one message, which is bound by the binding's
            ' message size limit.
            Return retVal.GetAmlaPrincipalCalsavoResult
        End Function
        
        ''' <summary>
        ''' Implements GetAmlaPrincipalByPrincipal. It is prefixed because the wrapper takes one
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetAmlaPrincipalByPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByPrincipalResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAmlaPrincipalByPrincipal
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAmlaPrincipalByPrincipal(request)
        End Function
        
        ''' <summary>
        ''' The parameter is v_Principal, without the s used in other principal lookups.
        ''' </summary>
        Public Function GetAmlaPrincipalByPrincipal(ByVal v_Principal As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByPrincipalRequest = New PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByPrincipalRequest()
            ' The principal is the only filter and is sent unchanged.
            inValue.v_Principal = v_Principal
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByPrincipalResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAmlaPrincipalByPrincipal(inValue)
            ' Returns the principal table type that UpdateAmlaPrincipal accepts.
            Return retVal.GetAmlaPrincipalByPrincipalResult
        End Function
        
        ''' <summary>
        ''' Implements GetControlPersonByPrincipal. It is prefixed because the wrapper takes one
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetControlPersonByPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetControlPersonByPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetControlPersonByPrincipalResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetControlPersonByPrincipal
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetControlPersonByPrincipal(request)
        End Function
        
        ''' <summary>
        ''' The return type is the principal table, aaDORDAVIOAmlaPrincipalCalsavoDataTable, not the
        ''' control-person table that GetAmlaControlPersonByPrincipal returns. The parameter here is
        ''' v_Code, not v_sPrincipal.
        ''' </summary>
        Public Function GetControlPersonByPrincipal(ByVal v_Code As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaPrincipalCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetControlPersonByPrincipalRequest = New PelnoVik.RS_CALSAVOTran.GetControlPersonByPrincipalRequest()
            ' The value goes into the request's v_Code field, whatever the caller means by it.
            inValue.v_Code = v_Code
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetControlPersonByPrincipalResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetControlPersonByPrincipal(inValue)
            ' The rows have the principal table type, so they fit UpdateAmlaPrincipal rather than
            ' UpdateAmlaControlPerson.
            Return retVal.GetControlPersonByPrincipalResult
        End Function
        
        ''' <summary>
        ''' Implements DeleteAmlaPrincipalByPrincipal. It is prefixed because the wrapper takes one
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_DeleteAmlaPrincipalByPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.DeleteAmlaPrincipalByPrincipalRequest) As PelnoVik.RS_CALSAVOTran.DeleteAmlaPrincipalByPrincipalResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.DeleteAmlaPrincipalByPrincipal
            ' Forwards the request unchanged.
            Return MyBase.Channel.DeleteAmlaPrincipalByPrincipal(request)
        End Function
        
        ''' <summary>
        ''' No result comes back, so the caller cannot tell how many rows were removed, or whether
        ''' any were.
        ''' </summary>
        Public Sub DeleteAmlaPrincipalByPrincipal(ByVal v_Principal As String)
            Dim inValue As PelnoVik.RS_CALSAVOTran.DeleteAmlaPrincipalByPrincipalRequest = New PelnoVik.RS_CALSAVOTran.DeleteAmlaPrincipalByPrincipalRequest()
            ' The principal is sent as given. Nothing is passed on as Nothing, and nothing here
            ' guards against it.
            inValue.v_Principal = v_Principal
            ' The response is discarded.
            Dim retVal As PelnoVik.RS_CALSAVOTran.DeleteAmlaPrincipalByPrincipalResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).DeleteAmlaPrincipalByPrincipal(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaInvestmentCriteriaCalsavo(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaInvestmentCriteriaCalsavoRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaInvestmentCriteriaCalsavoResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAmlaInvestmentCriteriaCalsavo
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAmlaInvestmentCriteriaCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments; the whole investment criteria table comes back.
        ''' </summary>
        Public Function GetAmlaInvestmentCriteriaCalsavo() As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable
            ' A field-less request is built and sent.
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAmlaInvestmentCriteriaCalsavoRequest = New PelnoVik.RS_CALSAVOTran.GetAmlaInvestmentCriteriaCalsavoRequest()
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAmlaInvestmentCriteriaCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAmlaInvestmentCriteriaCalsavo(inValue)
            ' Returns the investment criteria table type that UpdateAmlaInvestmentCriteria
            ' accepts.
            Return retVal.GetAmlaInvestmentCriteriaCalsavoResult
        End Function
        
        ''' <summary>
        ''' Implements UpdateAmlaInvestmentCriteria. It is prefixed because the wrapper takes one
        ''' table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_UpdateAmlaInvestmentCriteria(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateAmlaInvestmentCriteriaRequest) As PelnoVik.RS_CALSAVOTran.UpdateAmlaInvestmentCriteriaResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.UpdateAmlaInvestmentCriteria
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateAmlaInvestmentCriteria(request)
        End Function
        
        ''' <summary>
        ''' v_DT is sent with its row states. Success is only the absence of an exception.
        ''' </summary>
        Public Sub UpdateAmlaInvestmentCriteria(ByVal v_DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateAmlaInvestmentCriteriaRequest = New PelnoVik.RS_CALSAVOTran.UpdateAmlaInvestmentCriteriaRequest()
            ' The table is stored by reference, and its rows are read at serialization.
            inValue.v_DT = v_DT
            ' The response is discarded.
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateAmlaInvestmentCriteriaResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).UpdateAmlaInvestmentCriteria(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements GetAmlaInvestmentCriteriaByFundCode. It is prefixed because the wrapper takes
        ''' one string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetAmlaInvestmentCriteriaByFundCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaInvestmentCriteriaByFundCodeRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaInvestmentCriteriaByFundCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAmlaInvestmentCriteriaByFundCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAmlaInvestmentCriteriaByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the table type UpdateAmlaInvestmentCriteria accepts.
        ''' </summary>
        Public Function GetAmlaInvestmentCriteriaByFundCode(ByVal v_Code As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaInvestmentCriteriaCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAmlaInvestmentCriteriaByFundCodeRequest = New PelnoVik.RS_CALSAVOTran.GetAmlaInvestmentCriteriaByFundCodeRequest()
            ' The fund code is the only filter.
            inValue.v_Code = v_Code
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAmlaInvestmentCriteriaByFundCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAmlaInvestmentCriteriaByFundCode(inValue)
            ' Returns the same criteria table type as the unfiltered read.
            Return retVal.GetAmlaInvestmentCriteriaByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Implements UpdateAmlaTagging. It is prefixed because the wrapper takes one table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_UpdateAmlaTagging(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateAmlaTaggingRequest) As PelnoVik.RS_CALSAVOTran.UpdateAmlaTaggingResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.UpdateAmlaTagging
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateAmlaTagging(request)
        End Function
        
        ''' <summary>
        ''' v_DT is sent with its row states. Success is only the absence of an exception.
        ''' </summary>
        Public Sub UpdateAmlaTagging(ByVal v_DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateAmlaTaggingRequest = New PelnoVik.RS_CALSAVOTran.UpdateAmlaTaggingRequest()
            ' The tagging table is stored by reference, and its row states at serialization decide
            ' what the service sees.
            inValue.v_DT = v_DT
            ' The response is discarded.
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateAmlaTaggingResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).UpdateAmlaTagging(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteNUpdateAmlaTaggingByPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.DeleteNUpdateAmlaTaggingByPrincipalRequest) As PelnoVik.RS_CALSAVOTran.DeleteNUpdateAmlaTaggingByPrincipalResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.DeleteNUpdateAmlaTaggingByPrincipal
            ' Forwards the request unchanged.
            Return MyBase.Channel.DeleteNUpdateAmlaTaggingByPrincipal(request)
        End Function
        
        ''' <summary>
        ''' The table and the principal travel in one request. No separate delete call is made from
        ''' the client, so the delete and the update cannot be split or reordered from here.
        ''' </summary>
        Public Sub DeleteNUpdateAmlaTaggingByPrincipal(ByVal v_DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable, ByVal v_sPrincipal As String)
            Dim inValue As PelnoVik.RS_CALSAVOTran.DeleteNUpdateAmlaTaggingByPrincipalRequest = New PelnoVik.RS_CALSAVOTran.DeleteNUpdateAmlaTaggingByPrincipalRequest()
            ' The table goes in with its row states, as in UpdateAmlaTagging.
            inValue.v_DT = v_DT
            ' The principal is a separate field from the table rows. Nothing here checks that the
            ' rows belong to that principal.
            inValue.v_sPrincipal = v_sPrincipal
            ' The response is discarded.
            Dim retVal As PelnoVik.RS_CALSAVOTran.DeleteNUpdateAmlaTaggingByPrincipalResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).DeleteNUpdateAmlaTaggingByPrincipal(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteNUpdateAmlaTaggingByFundCode(ByVal request As PelnoVik.RS_CALSAVOTran.DeleteNUpdateAmlaTaggingByFundCodeRequest) As PelnoVik.RS_CALSAVOTran.DeleteNUpdateAmlaTaggingByFundCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.DeleteNUpdateAmlaTaggingByFundCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.DeleteNUpdateAmlaTaggingByFundCode(request)
        End Function
        
        ''' <summary>
        ''' The table and the fund code travel in one request; the same point as the principal
        ''' variant applies.
        ''' </summary>
        Public Sub DeleteNUpdateAmlaTaggingByFundCode(ByVal v_DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable, ByVal v_sFundCode As String)
            Dim inValue As PelnoVik.RS_CALSAVOTran.DeleteNUpdateAmlaTaggingByFundCodeRequest = New PelnoVik.RS_CALSAVOTran.DeleteNUpdateAmlaTaggingByFundCodeRequest()
            ' The same tagging table type as the principal variant.
            inValue.v_DT = v_DT
            ' The fund code is a separate field. Nothing here checks that the rows belong to that
            ' fund.
            inValue.v_sFundCode = v_sFundCode
            ' The response is discarded.
            Dim retVal As PelnoVik.RS_CALSAVOTran.DeleteNUpdateAmlaTaggingByFundCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).DeleteNUpdateAmlaTaggingByFundCode(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetAmlaTaggingByFundCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundCodeRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundCodeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAmlaTaggingByFundCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAmlaTaggingByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the table type the tagging updates accept.
        ''' </summary>
        Public Function GetAmlaTaggingByFundCode(ByVal v_Code As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundCodeRequest = New PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundCodeRequest()
            ' The fund code goes into v_Code, the field name every fund-code tagging read uses.
            inValue.v_Code = v_Code
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundCodeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAmlaTaggingByFundCode(inValue)
            ' Rows read here can be passed to UpdateAmlaTagging or to either DeleteNUpdate call.
            Return retVal.GetAmlaTaggingByFundCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(request)
        End Function
        
        ''' <summary>
        ''' Three strings in the order fund code, principal, control person. Any swap compiles.
        ''' </summary>
        Public Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(ByVal v_Code As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest = New PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest()
            ' Fund code goes into v_Code while the other two use the v_s prefix. Callers building
            ' the request by hand need these exact names.
            inValue.v_Code = v_Code
            inValue.v_sPrincipal = v_sPrincipal
            inValue.v_sControlPerson = v_sControlPerson
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(inValue)
            ' Returns the tagging table type, narrowed by all three keys.
            Return retVal.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaggingByFundNPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundNPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundNPrincipalResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAmlaTaggingByFundNPrincipal
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAmlaTaggingByFundNPrincipal(request)
        End Function
        
        ''' <summary>
        ''' v_Code comes before v_sPrincipal. Both are strings.
        ''' </summary>
        Public Function GetAmlaTaggingByFundNPrincipal(ByVal v_Code As String, ByVal v_sPrincipal As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundNPrincipalRequest = New PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundNPrincipalRequest()
            inValue.v_Code = v_Code
            ' The principal is sent as given.
            inValue.v_sPrincipal = v_sPrincipal
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundNPrincipalResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAmlaTaggingByFundNPrincipal(inValue)
            ' Returns the same tagging table type as the other tagging reads.
            Return retVal.GetAmlaTaggingByFundNPrincipalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaTaggingByFundNRank(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundNRankRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundNRankResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAmlaTaggingByFundNRank
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAmlaTaggingByFundNRank(request)
        End Function
        
        ''' <summary>
        ''' v_iRank is an Integer, so Nothing sends 0.
        ''' </summary>
        Public Function GetAmlaTaggingByFundNRank(ByVal v_Code As String, ByVal v_iRank As Integer) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundNRankRequest = New PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundNRankRequest()
            inValue.v_Code = v_Code
            ' Any Integer rank is sent, including negatives.
            inValue.v_iRank = v_iRank
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundNRankResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAmlaTaggingByFundNRank(inValue)
            ' Returns the tagging table type, narrowed by fund and rank.
            Return retVal.GetAmlaTaggingByFundNRankResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateAmlaTaggingByFundNPrincipalNControlPerson(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateAmlaTaggingByFundNPrincipalNControlPersonRequest) As PelnoVik.RS_CALSAVOTran.UpdateAmlaTaggingByFundNPrincipalNControlPersonResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.UpdateAmlaTaggingByFundNPrincipalNControlPerson
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateAmlaTaggingByFundNPrincipalNControlPerson(request)
        End Function
        
        ''' <summary>
        ''' Three strings are followed by two Integers and one more string. Swapping v_Rank and
        ''' v_Beneficial, or any two strings, compiles. No result comes back.
        ''' </summary>
        Public Sub UpdateAmlaTaggingByFundNPrincipalNControlPerson(ByVal v_sFundCode As String, ByVal v_sPrincipal As String, ByVal v_sControlPerson As String, ByVal v_Rank As Integer, ByVal v_Beneficial As Integer, ByVal v_sRelationship As String)
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateAmlaTaggingByFundNPrincipalNControlPersonRequest = New PelnoVik.RS_CALSAVOTran.UpdateAmlaTaggingByFundNPrincipalNControlPersonRequest()
            ' The fund code field here is v_sFundCode, while the tagging reads use v_Code for the
            ' same key.
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPrincipal = v_sPrincipal
            inValue.v_sControlPerson = v_sControlPerson
            ' v_Rank is an Integer, so Nothing sends 0.
            inValue.v_Rank = v_Rank
            ' v_Beneficial is also an Integer, so Nothing sends 0.
            inValue.v_Beneficial = v_Beneficial
            inValue.v_sRelationship = v_sRelationship
            ' The response is discarded. A normal return is the only sign of success.
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateAmlaTaggingByFundNPrincipalNControlPersonResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).UpdateAmlaTaggingByFundNPrincipalNControlPerson(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements GetAmlaTaggingByPrincipal. It is prefixed because the wrapper takes one
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetAmlaTaggingByPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByPrincipalResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAmlaTaggingByPrincipal
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAmlaTaggingByPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Returns the same tagging table type as the fund-code reads.
        ''' </summary>
        Public Function GetAmlaTaggingByPrincipal(ByVal v_sPrincipal As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaTaggingCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByPrincipalRequest = New PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByPrincipalRequest()
            ' The principal is the only filter, so tagging rows across every fund for that
            ' principal come back.
            inValue.v_sPrincipal = v_sPrincipal
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByPrincipalResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAmlaTaggingByPrincipal(inValue)
            ' Rows read here can be sent to DeleteNUpdateAmlaTaggingByPrincipal with the same
            ' principal.
            Return retVal.GetAmlaTaggingByPrincipalResult
        End Function
        
        ''' <summary>
        ''' Implements DeleteAmlaTaggingByControlPerson. It is prefixed because the wrapper takes
        ''' one string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_DeleteAmlaTaggingByControlPerson(ByVal request As PelnoVik.RS_CALSAVOTran.DeleteAmlaTaggingByControlPersonRequest) As PelnoVik.RS_CALSAVOTran.DeleteAmlaTaggingByControlPersonResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.DeleteAmlaTaggingByControlPerson
            ' Forwards the request unchanged.
            Return MyBase.Channel.DeleteAmlaTaggingByControlPerson(request)
        End Function
        
        ''' <summary>
        ''' The parameter is v_ControlPerson, without the s used elsewhere. No result comes back, so
        ''' the number of removed rows is unknown here.
        ''' </summary>
        Public Sub DeleteAmlaTaggingByControlPerson(ByVal v_ControlPerson As String)
            Dim inValue As PelnoVik.RS_CALSAVOTran.DeleteAmlaTaggingByControlPersonRequest = New PelnoVik.RS_CALSAVOTran.DeleteAmlaTaggingByControlPersonRequest()
            ' The control person is the only key sent, so the request is not limited to one fund
            ' or principal.
            inValue.v_ControlPerson = v_ControlPerson
            ' The response is discarded.
            Dim retVal As PelnoVik.RS_CALSAVOTran.DeleteAmlaTaggingByControlPersonResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).DeleteAmlaTaggingByControlPerson(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFundListByPrincipalNType(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundListByPrincipalNTypeRequest) As PelnoVik.RS_CALSAVOTran.GetFundListByPrincipalNTypeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetFundListByPrincipalNType
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFundListByPrincipalNType(request)
        End Function
        
        ''' <summary>
        ''' Returns spGetFundListByPrincipalNTypeDataTable, a type no update in this client accepts.
        ''' </summary>
        Public Function GetFundListByPrincipalNType(ByVal v_sPrincipal As String, ByVal v_sAccType As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.spGetFundListByPrincipalNTypeDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetFundListByPrincipalNTypeRequest = New PelnoVik.RS_CALSAVOTran.GetFundListByPrincipalNTypeRequest()
            ' Principal goes first and account type second. Both are strings, so a swap compiles.
            inValue.v_sPrincipal = v_sPrincipal
            inValue.v_sAccType = v_sAccType
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetFundListByPrincipalNTypeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetFundListByPrincipalNType(inValue)
            ' The table comes from the response and is independent of any table the caller holds.
            Return retVal.GetFundListByPrincipalNTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_UpdateAmlaRelatedParties(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateAmlaRelatedPartiesRequest) As PelnoVik.RS_CALSAVOTran.UpdateAmlaRelatedPartiesResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.UpdateAmlaRelatedParties
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateAmlaRelatedParties(request)
        End Function
        
        ''' <summary>
        ''' v_DT is sent with its row states. Success is only the absence of an exception.
        ''' </summary>
        Public Sub UpdateAmlaRelatedParties(ByVal v_DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaRelatedPartiesDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateAmlaRelatedPartiesRequest = New PelnoVik.RS_CALSAVOTran.UpdateAmlaRelatedPartiesRequest()
            ' The related-parties table is stored by reference, and its rows are read at
            ' serialization.
            inValue.v_DT = v_DT
            ' The response is discarded.
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateAmlaRelatedPartiesResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).UpdateAmlaRelatedParties(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteAmlaRelatedPartiesByPrincipalRpTypeFullname(ByVal request As PelnoVik.RS_CALSAVOTran.DeleteAmlaRelatedPartiesByPrincipalRpTypeFullnameRequest) As PelnoVik.RS_CALSAVOTran.DeleteAmlaRelatedPartiesByPrincipalRpTypeFullnameResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.DeleteAmlaRelatedPartiesByPrincipalRpTypeFullname
            ' Forwards the request unchanged.
            Return MyBase.Channel.DeleteAmlaRelatedPartiesByPrincipalRpTypeFullname(request)
        End Function
        
        ''' <summary>
        ''' Three strings in the order principal, type, full name. Any swap compiles and targets a
        ''' different row. No result comes back.
        ''' </summary>
        Public Sub DeleteAmlaRelatedPartiesByPrincipalRpTypeFullname(ByVal v_Principal As String, ByVal v_RpType As String, ByVal v_Fullname As String)
            Dim inValue As PelnoVik.RS_CALSAVOTran.DeleteAmlaRelatedPartiesByPrincipalRpTypeFullnameRequest = New PelnoVik.RS_CALSAVOTran.DeleteAmlaRelatedPartiesByPrincipalRpTypeFullnameRequest()
            ' The three keys are the same ones, in the same order, that
            ' GetAmlaRelatedPartiesByPrincipalRpTypeFullname takes, so a row can be read and then
            ' deleted with identical arguments.
            inValue.v_Principal = v_Principal
            inValue.v_RpType = v_RpType
            ' The full name is matched by the service. No trimming or case change happens here.
            inValue.v_Fullname = v_Fullname
            ' The response is discarded.
            Dim retVal As PelnoVik.RS_CALSAVOTran.DeleteAmlaRelatedPartiesByPrincipalRpTypeFullnameResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).DeleteAmlaRelatedPartiesByPrincipalRpTypeFullname(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements GetAmlaRelatedPartiesByPrincipal. It is prefixed because the wrapper takes
        ''' one string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetAmlaRelatedPartiesByPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAmlaRelatedPartiesByPrincipal
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAmlaRelatedPartiesByPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Returns the table type UpdateAmlaRelatedParties accepts.
        ''' </summary>
        Public Function GetAmlaRelatedPartiesByPrincipal(ByVal v_Principal As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaRelatedPartiesDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalRequest = New PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalRequest()
            ' The principal is the only filter.
            inValue.v_Principal = v_Principal
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAmlaRelatedPartiesByPrincipal(inValue)
            ' Returns the related-parties table type that UpdateAmlaRelatedParties accepts.
            Return retVal.GetAmlaRelatedPartiesByPrincipalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaRelatedPartiesByPrincipalRpType(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalRpTypeRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalRpTypeResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAmlaRelatedPartiesByPrincipalRpType
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAmlaRelatedPartiesByPrincipalRpType(request)
        End Function
        
        ''' <summary>
        ''' v_Principal comes before v_RpType. Both are strings.
        ''' </summary>
        Public Function GetAmlaRelatedPartiesByPrincipalRpType(ByVal v_Principal As String, ByVal v_RpType As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaRelatedPartiesDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalRpTypeRequest = New PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalRpTypeRequest()
            inValue.v_Principal = v_Principal
            ' The type string is sent as given.
            inValue.v_RpType = v_RpType
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalRpTypeResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAmlaRelatedPartiesByPrincipalRpType(inValue)
            ' Returns the same related-parties table type, narrowed by type.
            Return retVal.GetAmlaRelatedPartiesByPrincipalRpTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaRelatedPartiesByPrincipalRpTypeFullname(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalRpTypeFullnameRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalRpTypeFullnameResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAmlaRelatedPartiesByPrincipalRpTypeFullname
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAmlaRelatedPartiesByPrincipalRpTypeFullname(request)
        End Function
        
        ''' <summary>
        ''' Uses the same three keys, in the same order, as
        ''' DeleteAmlaRelatedPartiesByPrincipalRpTypeFullname.
        ''' </summary>
        Public Function GetAmlaRelatedPartiesByPrincipalRpTypeFullname(ByVal v_Principal As String, ByVal v_RpType As String, ByVal v_Fullname As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaRelatedPartiesDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalRpTypeFullnameRequest = New PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalRpTypeFullnameRequest()
            inValue.v_Principal = v_Principal
            inValue.v_RpType = v_RpType
            ' Full name is the last key, matching the order of the delete call.
            inValue.v_Fullname = v_Fullname
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalRpTypeFullnameResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAmlaRelatedPartiesByPrincipalRpTypeFullname(inValue)
            ' Returns the same related-parties table type, narrowed to the three keys.
            Return retVal.GetAmlaRelatedPartiesByPrincipalRpTypeFullnameResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_UpdateAmlaControlPerson(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateAmlaControlPersonRequest) As PelnoVik.RS_CALSAVOTran.UpdateAmlaControlPersonResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.UpdateAmlaControlPerson
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateAmlaControlPerson(request)
        End Function
        
        ''' <summary>
        ''' v_DT is sent with its row states. Success is only the absence of an exception.
        ''' </summary>
        Public Sub UpdateAmlaControlPerson(ByVal v_DT As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaControlPersonCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOTran.UpdateAmlaControlPersonRequest = New PelnoVik.RS_CALSAVOTran.UpdateAmlaControlPersonRequest()
            ' The control-person table is stored by reference, and its rows are read at
            ' serialization.
            inValue.v_DT = v_DT
            ' The response is discarded.
            Dim retVal As PelnoVik.RS_CALSAVOTran.UpdateAmlaControlPersonResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).UpdateAmlaControlPerson(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements GetAmlaControlPersonByPrincipal. It is prefixed because the wrapper takes one
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOTran_ISDFTranService_GetAmlaControlPersonByPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaControlPersonByPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaControlPersonByPrincipalResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAmlaControlPersonByPrincipal
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAmlaControlPersonByPrincipal(request)
        End Function
        
        ''' <summary>
        ''' Returns the table type UpdateAmlaControlPerson accepts, unlike
        ''' GetControlPersonByPrincipal.
        ''' </summary>
        Public Function GetAmlaControlPersonByPrincipal(ByVal v_sPrincipal As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaControlPersonCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAmlaControlPersonByPrincipalRequest = New PelnoVik.RS_CALSAVOTran.GetAmlaControlPersonByPrincipalRequest()
            ' The principal is the only filter, so every control person for it comes back.
            inValue.v_sPrincipal = v_sPrincipal
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAmlaControlPersonByPrincipalResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAmlaControlPersonByPrincipal(inValue)
            ' Rows read here can be edited and sent back through UpdateAmlaControlPerson.
            Return retVal.GetAmlaControlPersonByPrincipalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAmlaControlPersonByPrincipalAndControlPerson(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaControlPersonByPrincipalAndControlPersonRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaControlPersonByPrincipalAndControlPersonResponse Implements PelnoVik.RS_CALSAVOTran.ISDFTranService.GetAmlaControlPersonByPrincipalAndControlPerson
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetAmlaControlPersonByPrincipalAndControlPerson(request)
        End Function
        
        ''' <summary>
        ''' Both arguments are strings. Principal comes first; a swap compiles and queries the wrong
        ''' pair.
        ''' </summary>
        Public Function GetAmlaControlPersonByPrincipalAndControlPerson(ByVal v_sPrincipal As String, ByVal v_sControlPerson As String) As PelnoVik.RS_CALSAVOTran.dsCALSAVOTran.aaDORDAVIOAmlaControlPersonCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOTran.GetAmlaControlPersonByPrincipalAndControlPersonRequest = New PelnoVik.RS_CALSAVOTran.GetAmlaControlPersonByPrincipalAndControlPersonRequest()
            inValue.v_sPrincipal = v_sPrincipal
            ' The control person is sent as given, with no trimming.
            inValue.v_sControlPerson = v_sControlPerson
            Dim retVal As PelnoVik.RS_CALSAVOTran.GetAmlaControlPersonByPrincipalAndControlPersonResponse = CType(Me,PelnoVik.RS_CALSAVOTran.ISDFTranService).GetAmlaControlPersonByPrincipalAndControlPerson(inValue)
            ' Returns the same control-person table type as the by-principal read, narrowed to one
            ' pair.
            Return retVal.GetAmlaControlPersonByPrincipalAndControlPersonResult
        End Function
    End Class
End Namespace
