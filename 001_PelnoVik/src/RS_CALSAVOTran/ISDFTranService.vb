Option Strict On
Option Explicit On


Namespace RS_CALSAVOTran
    
    ''' <summary>
    ''' The ConfigurationName "RS_CALSAVOTran.ISDFTranService" is the contract name that a client
    ''' endpoint in the application configuration must give. The VB namespace and interface name
    ''' take no part in that match. Editing ConfigurationName needs the same edit in the
    ''' configuration, while renaming the interface leaves endpoint lookup as it is.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOTran.ISDFTranService")>  _
    Public Interface ISDFTranService
        
        ''' <summary>
        ''' Sends an UpdateAmlaTaxPayerRequest as a single two-way message and blocks the calling
        ''' thread until the reply has been read back as an UpdateAmlaTaxPayerResponse. IsOneWay is
        ''' not set, so even an update waits for its reply. A reply carrying a ServiceFault is
        ''' thrown as FaultException(Of ServiceFault) instead of being returned. Channel and timeout
        ''' failures are thrown too, so a caller has to handle exceptions as well as the returned
        ''' response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTaxPayer", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaTaxPayerResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTaxPayerServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateAmlaTaxPayer(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateAmlaTaxPayerRequest) As PelnoVik.RS_CALSAVOTran.UpdateAmlaTaxPayerResponse
        
        ''' <summary>
        ''' The Action ending in "/GetAmlaTaxPayerByPrincipal" is the leading part of the Action of
        ''' GetAmlaTaxPayerByPrincipalAndControlPerson below. The service picks an operation by
        ''' comparing the whole Action string, so the two stay separate operations. If text is
        ''' trimmed from either Action or added to it, the call goes to another operation or to
        ''' none, and in the second case the service answers with a fault rather than a
        ''' GetAmlaTaxPayerByPrincipalResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByPrincipalResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByPrincipalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAmlaTaxPayerByPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByPrincipalResponse
        
        ''' <summary>
        ''' The fault Action is written as two constants, "...ByPrincipalAndControlPersonService"
        ''' &amp; "FaultFault". Both halves are constants, so VB joins them at compile time and the
        ''' attribute gets the single string
        ''' "...GetAmlaTaxPayerByPrincipalAndControlPersonServiceFaultFault". The break point means
        ''' nothing. An edit to either half has to leave the joined text exactly as it is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByPrincipalAndControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByPrincipalAndControlPersonResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByPrincipalAndControlPersonService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAmlaTaxPayerByPrincipalAndControlPerson(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByPrincipalAndControlPersonRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByPrincipalAndControlPersonResponse
        
        ''' <summary>
        ''' Here the split falls inside a word: "...ByControlPersonServiceFaul" &amp; "tFault" joins
        ''' to "...GetAmlaTaxPayerByControlPersonServiceFaultFault". That is the operation's Action
        ''' followed by "ServiceFaultFault", which is the fault Name "ServiceFault" plus "Fault",
        ''' the same form the other fault Actions here take. The pattern gives a quick check on any
        ''' Action edited by hand.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByControlPersonResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaxPayerByControlPersonServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAmlaTaxPayerByControlPerson(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByControlPersonRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaTaxPayerByControlPersonResponse
        
        ''' <summary>
        ''' XmlSerializerFormat sends UpdateAddressRequest and UpdateAddressResponse through
        ''' XmlSerializer instead of DataContractSerializer. Their XML shape therefore follows
        ''' XmlSerializer rules for public fields and read-write properties. SupportFaults:=true
        ''' applies the same serializer to the ServiceFault detail, so that type also has to be one
        ''' XmlSerializer can read and write.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAddress", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAddressResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAddressServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateAddress(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateAddressRequest) As PelnoVik.RS_CALSAVOTran.UpdateAddressResponse
        
        ''' <summary>
        ''' GetAddressByFundCode and GetAddressByFundCodeAndPrincipal each declare their own request
        ''' and response types. A caller moves between the broader and the narrower lookup by
        ''' choosing the method, and each method is tied to its own Action. The return type follows
        ''' the chosen method, so code that reads the result has to be written for
        ''' GetAddressByFundCodeResponse in particular.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAddressByFundCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetAddressByFundCodeRequest) As PelnoVik.RS_CALSAVOTran.GetAddressByFundCodeResponse
        
        ''' <summary>
        ''' The fault Action joins "...GetAddressByFundCodeAndPrincipalService" &amp; "FaultFault".
        ''' The detail is expected as an element named ServiceFault in the RiskkSvc data-contract
        ''' namespace, not in the namespace the Actions use. If a fault's detail does not match that
        ''' name and namespace, it cannot be read as ServiceFault, and the caller gets a plain
        ''' FaultException with no typed detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeAndPrincipalResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAddressByFundCodeAndPrincipalService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAddressByFundCodeAndPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetAddressByFundCodeAndPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetAddressByFundCodeAndPrincipalResponse
        
        ''' <summary>
        ''' The Add...StockSecurityWizard operations for Csh, Bnd, Eqt, Pro, Der and UTF each have
        ''' their own Action and request type. The method chosen fixes which service operation runs,
        ''' and a request built for one kind cannot be passed to another kind's method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddCshStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddCshStockSecurityWizardResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddCshStockSecurityWizardServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function AddCshStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.AddCshStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.AddCshStockSecurityWizardResponse
        
        ''' <summary>
        ''' The fault Action joins "...AddBndStockSecurityWizardServiceFaultFaul" &amp; "t". The
        ''' Csh, Bnd, Eqt, Pro and Der Add operations all break their fault Action just before the
        ''' final "t". The break is only in the source; the joined strings still follow the
        ''' operation name plus "ServiceFaultFault" form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddBndStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddBndStockSecurityWizardResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddBndStockSecurityWizardServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function AddBndStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.AddBndStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.AddBndStockSecurityWizardResponse
        
        ''' <summary>
        ''' The code Eqt sits between Add and StockSecurityWizard in the Action, the ReplyAction and
        ''' the fault Action alike. If the attribute block is copied to make a new kind, all three
        ''' strings have to get the new code. Otherwise the request, its reply and its fault would
        ''' be labelled with different operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddEqtStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddEqtStockSecurityWizardResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddEqtStockSecurityWizardServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function AddEqtStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.AddEqtStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.AddEqtStockSecurityWizardResponse
        
        ''' <summary>
        ''' Pro is the only kind in this Add group that has no matching Dup...StockSecurityWizard
        ''' operation. It also has no Get...SecurityByStockCode of its own; its stock-code lookup is
        ''' GetaaProSecurityPdfByStockCode, with a different request and response type. The fault
        ''' Action joins "...AddProStockSecurityWizardServiceFaultFaul" &amp; "t".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddProStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddProStockSecurityWizardResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddProStockSecurityWizardServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function AddProStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.AddProStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.AddProStockSecurityWizardResponse
        
        ''' <summary>
        ''' Der appears in three operations here: AddDerStockSecurityWizard,
        ''' DupDerStockSecurityWizard and GetDerSecurityByStockCode. No attribute on the contract
        ''' sets session, initiating or terminating behaviour, so the contract imposes no order
        ''' among those calls. Any sequence such as looking up before adding is up to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddDerStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddDerStockSecurityWizardResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddDerStockSecurityWizardServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function AddDerStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.AddDerStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.AddDerStockSecurityWizardResponse
        
        ''' <summary>
        ''' Unlike the other Add kinds, the fault Action here is one unbroken string ending
        ''' "...AddUTFStockSecurityWizardServiceFaultFault". UTF is written in capitals while the
        ''' other kinds use mixed case such as Csh and Bnd. Action matching includes case, so the
        ''' capitals have to stay as they are in all three strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddUTFStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/AddUTFStockSecurityWizardResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddUTFStockSecurityWizardServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function AddUTFStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.AddUTFStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.AddUTFStockSecurityWizardResponse
        
        ''' <summary>
        ''' Dup...StockSecurityWizard is declared for Csh, Bnd, Eqt, Der and UTF, each with its own
        ''' Action and request type, separate from the Add operations of the same kind.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupCshStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupCshStockSecurityWizardResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupCshStockSecurityWizardServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function DupCshStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.DupCshStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.DupCshStockSecurityWizardResponse
        
        ''' <summary>
        ''' Its Action differs from AddBndStockSecurityWizard's only in the leading Dup instead of
        ''' Add. If an attribute block is copied between the two, the Action, the ReplyAction and
        ''' the fault Action (joined from "...DupBndStockSecurityWizardServiceFaultFaul" &amp; "t")
        ''' all have to be changed. Otherwise the request is dispatched to the other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupBndStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupBndStockSecurityWizardResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupBndStockSecurityWizardServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function DupBndStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.DupBndStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.DupBndStockSecurityWizardResponse
        
        ''' <summary>
        ''' The fault Action joins "...DupEqtStockSecurityWizardServiceFaultFaul" &amp; "t". Like
        ''' every operation declared in this interface, DupEqtStockSecurityWizard is a Function that
        ''' returns its response directly, with no asynchronous Begin/End or Task form. A caller
        ''' that must not block therefore has to move the call off its own thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupEqtStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupEqtStockSecurityWizardResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupEqtStockSecurityWizardServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function DupEqtStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.DupEqtStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.DupEqtStockSecurityWizardResponse
        
        ''' <summary>
        ''' The fault Action joins "...DupDerStockSecurityWizardServiceFaultFaul" &amp; "t".
        ''' ServiceFault is the only fault contract on this operation, as on the others. A fault
        ''' that carries any other detail type therefore reaches the caller as an untyped
        ''' FaultException, not as FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupDerStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupDerStockSecurityWizardResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupDerStockSecurityWizardServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function DupDerStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.DupDerStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.DupDerStockSecurityWizardResponse
        
        ''' <summary>
        ''' Here the fault Action is split, "...DupUTFStockSecurityWizardServiceFaultFaul" &amp;
        ''' "t", although AddUTFStockSecurityWizard keeps its fault Action whole. Both forms produce
        ''' one constant string, so the difference is only in the source. The joined value still
        ''' ends with the operation name followed by "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupUTFStockSecurityWizard", ReplyAction:="http://tempuri.org/ISDFTranService/DupUTFStockSecurityWizardResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupUTFStockSecurityWizardServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function DupUTFStockSecurityWizard(ByVal request As PelnoVik.RS_CALSAVOTran.DupUTFStockSecurityWizardRequest) As PelnoVik.RS_CALSAVOTran.DupUTFStockSecurityWizardResponse
        
        ''' <summary>
        ''' The per-kind lookups by stock code are declared for Bnd, Csh, Eqt and Der.
        ''' GetaaProSecurityPdfByStockCode and GetSecurityByStockCode are separate operations, each
        ''' with its own request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBndSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetBndSecurityByStockCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetBndSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetBndSecurityByStockCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetBndSecurityByStockCodeRequest) As PelnoVik.RS_CALSAVOTran.GetBndSecurityByStockCodeResponse
        
        ''' <summary>
        ''' In this lookup group Bnd is declared before Csh, while the Add and Dup groups put Csh
        ''' first. Declaration order inside the interface has no effect on which operation runs,
        ''' because each call is sent with its own explicit Action. Reordering these members changes
        ''' nothing on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetCshSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetCshSecurityByStockCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetCshSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetCshSecurityByStockCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetCshSecurityByStockCodeRequest) As PelnoVik.RS_CALSAVOTran.GetCshSecurityByStockCodeResponse
        
        ''' <summary>
        ''' The ReplyAction is the Action with "Response" added, here
        ''' "...GetEqtSecurityByStockCodeResponse", as with the other operations in this contract.
        ''' It is the Action label the reply message is described with, so it changes together with
        ''' the Action whenever the operation is renamed on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetEqtSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetEqtSecurityByStockCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetEqtSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetEqtSecurityByStockCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetEqtSecurityByStockCodeRequest) As PelnoVik.RS_CALSAVOTran.GetEqtSecurityByStockCodeResponse
        
        ''' <summary>
        ''' GetDerSecurityByStockCode and GetSecurityByStockCode both end their Action in
        ''' SecurityByStockCode. Matching uses the complete string, so the Der part keeps them
        ''' apart. A request built for one goes only to that operation and gets back only its own
        ''' response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetDerSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetDerSecurityByStockCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetDerSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetDerSecurityByStockCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetDerSecurityByStockCodeRequest) As PelnoVik.RS_CALSAVOTran.GetDerSecurityByStockCodeResponse
        
        ''' <summary>
        ''' The name starts with Getaa in lower case, and the Action carries it that way. The fault
        ''' Action joins "...PdfByStockCodeServiceFault" &amp; "Fault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetaaProSecurityPdfByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetaaProSecurityPdfByStockCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetaaProSecurityPdfByStockCodeServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetaaProSecurityPdfByStockCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetaaProSecurityPdfByStockCodeRequest) As PelnoVik.RS_CALSAVOTran.GetaaProSecurityPdfByStockCodeResponse
        
        ''' <summary>
        ''' Action and ReplyAction are given explicitly, so renaming the VB method would not change
        ''' what the service receives as the Action. The explicit strings are what the service
        ''' matches. A rename on the VB side leaves GetRiskProfileByType reachable as long as the
        ''' attribute strings stay unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetRiskProfileByType", ReplyAction:="http://tempuri.org/ISDFTranService/GetRiskProfileByTypeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetRiskProfileByTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetRiskProfileByType(ByVal request As PelnoVik.RS_CALSAVOTran.GetRiskProfileByTypeRequest) As PelnoVik.RS_CALSAVOTran.GetRiskProfileByTypeResponse
        
        ''' <summary>
        ''' The fault Action joins "...GetRiskProfileQuestionByQuestionIdService" &amp;
        ''' "FaultFault". This Action is the leading part of the one for
        ''' GetRiskProfileQuestionByQuestionIdAndSelectionDesc. Only the full string decides which
        ''' of the two operations handles the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetRiskProfileQuestionByQuestionId", ReplyAction:="http://tempuri.org/ISDFTranService/GetRiskProfileQuestionByQuestionIdResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetRiskProfileQuestionByQuestionIdService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetRiskProfileQuestionByQuestionId(ByVal request As PelnoVik.RS_CALSAVOTran.GetRiskProfileQuestionByQuestionIdRequest) As PelnoVik.RS_CALSAVOTran.GetRiskProfileQuestionByQuestionIdResponse
        
        ''' <summary>
        ''' Both the ReplyAction and the fault Action are split here. The ReplyAction joins
        ''' "...ByQuestionIdAndSelectionDesc" &amp; "Response" into
        ''' "...ByQuestionIdAndSelectionDescResponse". The fault Action joins "...AndSelecti" &amp;
        ''' "onDescServiceFaultFault" into "...AndSelectionDescServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetRiskProfileQuestionByQuestionIdAndSelectionDesc", ReplyAction:="http://tempuri.org/ISDFTranService/GetRiskProfileQuestionByQuestionIdAndSelectionDesc"& _ 
            "Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetRiskProfileQuestionByQuestionIdAndSelecti"& _ 
            "onDescServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetRiskProfileQuestionByQuestionIdAndSelectionDesc(ByVal request As PelnoVik.RS_CALSAVOTran.GetRiskProfileQuestionByQuestionIdAndSelectionDescRequest) As PelnoVik.RS_CALSAVOTran.GetRiskProfileQuestionByQuestionIdAndSelectionDescResponse
        
        ''' <summary>
        ''' The call returns an UpdateClientRiskProfileResponse only after the service has replied.
        ''' If the service raises ServiceFault, the call throws and nothing is returned. Whatever
        ''' result the service reports for the update travels inside the response object, so a plain
        ''' return shows only that the exchange finished without a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateClientRiskProfile", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateClientRiskProfileResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateClientRiskProfileServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateClientRiskProfile(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateClientRiskProfileRequest) As PelnoVik.RS_CALSAVOTran.UpdateClientRiskProfileResponse
        
        ''' <summary>
        ''' The fault Action joins "...GetClientRiskProfileByPrincipalServiceFaul" &amp; "tFault".
        ''' The Action is also the leading part of GetClientRiskProfileByPrincipalAndQuestionId's
        ''' Action, which is a separate operation with its own request type. Whole-string matching
        ''' keeps the two apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetClientRiskProfileByPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetClientRiskProfileByPrincipalResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetClientRiskProfileByPrincipalServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetClientRiskProfileByPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetClientRiskProfileByPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetClientRiskProfileByPrincipalResponse
        
        ''' <summary>
        ''' The fault Action joins "...GetClientRiskProfileByPrincipalAndQuestion" &amp;
        ''' "IdServiceFaultFault" into "...AndQuestionIdServiceFaultFault". The split falls between
        ''' Question and Id, so an edit that touches only one half can quietly break the joined
        ''' string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetClientRiskProfileByPrincipalAndQuestionId", ReplyAction:="http://tempuri.org/ISDFTranService/GetClientRiskProfileByPrincipalAndQuestionIdResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetClientRiskProfileByPrincipalAndQuestion"& _ 
            "IdServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetClientRiskProfileByPrincipalAndQuestionId(ByVal request As PelnoVik.RS_CALSAVOTran.GetClientRiskProfileByPrincipalAndQuestionIdRequest) As PelnoVik.RS_CALSAVOTran.GetClientRiskProfileByPrincipalAndQuestionIdResponse
        
        ''' <summary>
        ''' This operation and GetFATCADeclarationById spell FATCA in capitals, while
        ''' UpdateClientFatcaDeclaration and the GetClientFatcaDeclaration operations use Fatca.
        ''' Since the Action match includes case, each Action has to keep the casing the service
        ''' uses rather than a common form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFATCADeclarationByType", ReplyAction:="http://tempuri.org/ISDFTranService/GetFATCADeclarationByTypeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFATCADeclarationByTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetFATCADeclarationByType(ByVal request As PelnoVik.RS_CALSAVOTran.GetFATCADeclarationByTypeRequest) As PelnoVik.RS_CALSAVOTran.GetFATCADeclarationByTypeResponse
        
        ''' <summary>
        ''' GetFATCADeclarationById and GetFATCADeclarationByType each take their own request type
        ''' and have Actions that differ only in the ById or ByType ending. Both keep FATCA in
        ''' capitals but write Id in mixed case. These fragments are matched exactly as they stand.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFATCADeclarationById", ReplyAction:="http://tempuri.org/ISDFTranService/GetFATCADeclarationByIdResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFATCADeclarationByIdServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetFATCADeclarationById(ByVal request As PelnoVik.RS_CALSAVOTran.GetFATCADeclarationByIdRequest) As PelnoVik.RS_CALSAVOTran.GetFATCADeclarationByIdResponse
        
        ''' <summary>
        ''' The fault Action joins "...UpdateClientFatcaDeclarationServiceFault" &amp; "Fault". Like
        ''' the other updates here, this is a two-way call. It waits for an
        ''' UpdateClientFatcaDeclarationResponse or throws on a ServiceFault, so the caller never
        ''' continues without knowing how the exchange ended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateClientFatcaDeclaration", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateClientFatcaDeclarationResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateClientFatcaDeclarationServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateClientFatcaDeclaration(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateClientFatcaDeclarationRequest) As PelnoVik.RS_CALSAVOTran.UpdateClientFatcaDeclarationResponse
        
        ''' <summary>
        ''' The fault Action joins "...GetClientFatcaDeclarationByPrincipalServic" &amp;
        ''' "eFaultFault". The Action is the leading part of
        ''' GetClientFatcaDeclarationByPrincipalAndQuestionId's Action. Only whole-string matching
        ''' separates the by-principal lookup from the by-principal-and-question lookup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetClientFatcaDeclarationByPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetClientFatcaDeclarationByPrincipalResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetClientFatcaDeclarationByPrincipalServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetClientFatcaDeclarationByPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetClientFatcaDeclarationByPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetClientFatcaDeclarationByPrincipalResponse
        
        ''' <summary>
        ''' The ReplyAction joins "...ByPrincipalAndQuestionIdRes" &amp; "ponse" into
        ''' "...ByPrincipalAndQuestionIdResponse". The fault Action joins "...AndQues" &amp;
        ''' "tionIdServiceFaultFault" into "...AndQuestionIdServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetClientFatcaDeclarationByPrincipalAndQuestionId", ReplyAction:="http://tempuri.org/ISDFTranService/GetClientFatcaDeclarationByPrincipalAndQuestionIdRes"& _ 
            "ponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetClientFatcaDeclarationByPrincipalAndQues"& _ 
            "tionIdServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetClientFatcaDeclarationByPrincipalAndQuestionId(ByVal request As PelnoVik.RS_CALSAVOTran.GetClientFatcaDeclarationByPrincipalAndQuestionIdRequest) As PelnoVik.RS_CALSAVOTran.GetClientFatcaDeclarationByPrincipalAndQuestionIdResponse
        
        ''' <summary>
        ''' UpdateStrategy and UpdateStrategyStockCalsavo share the leading Action text
        ''' "/UpdateStrategy" but take different request types. The service tells them apart only by
        ''' the full Action. The ServiceFault detail for this one arrives under the fault Action
        ''' "...UpdateStrategyServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateStrategy", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateStrategyResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateStrategyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateStrategy(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateStrategyRequest) As PelnoVik.RS_CALSAVOTran.UpdateStrategyResponse
        
        ''' <summary>
        ''' Calsavo is written in mixed case here, as in GetStrategyStockCalsavo,
        ''' UpdateStrategyStockCalsavo, GetAmlaPrincipalCalsavo and
        ''' GetAmlaInvestmentCriteriaCalsavo. That is unlike the CALSAVO in the GetTbl_ operations.
        ''' Each Action keeps its own casing, because the match includes case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyCalsavo", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyCalsavoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetStrategyCalsavo(ByVal request As PelnoVik.RS_CALSAVOTran.GetStrategyCalsavoRequest) As PelnoVik.RS_CALSAVOTran.GetStrategyCalsavoResponse
        
        ''' <summary>
        ''' The request goes through XmlSerializer, as SupportFaults:=true on XmlSerializerFormat
        ''' shows for the fault path too. A GetStrategyByCodeRequest and the ServiceFault detail
        ''' therefore share one serializer. A mismatch between the XML the service sends and the
        ''' XmlSerializer mapping shows up as a deserialization failure on the client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyByCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyByCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyByCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetStrategyByCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetStrategyByCodeRequest) As PelnoVik.RS_CALSAVOTran.GetStrategyByCodeResponse
        
        ''' <summary>
        ''' GetModelSummary stands alone, with no variant taking extra criteria. Its Action,
        ''' ReplyAction and fault Action are each single strings: ".../GetModelSummary",
        ''' "...GetModelSummaryResponse" and "...GetModelSummaryServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetModelSummary", ReplyAction:="http://tempuri.org/ISDFTranService/GetModelSummaryResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetModelSummaryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetModelSummary(ByVal request As PelnoVik.RS_CALSAVOTran.GetModelSummaryRequest) As PelnoVik.RS_CALSAVOTran.GetModelSummaryResponse
        
        ''' <summary>
        ''' UpdateStrategyStockCalsavo and GetStrategyStockCalsavo are separate two-way calls. Each
        ''' returns only after its own reply, so code that reads back what it has just written has
        ''' to make the second call after the first returns. The contract itself does not join the
        ''' two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateStrategyStockCalsavo", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateStrategyStockCalsavoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateStrategyStockCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateStrategyStockCalsavo(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateStrategyStockCalsavoRequest) As PelnoVik.RS_CALSAVOTran.UpdateStrategyStockCalsavoResponse
        
        ''' <summary>
        ''' GetStrategyStockCalsavo's Action shares the leading text "/GetStrategyStock" with the
        ''' three GetStrategyStockByStrategyCode operations below. Each of the four has a distinct
        ''' request type and a distinct full Action, so they are four independent operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockCalsavo", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockCalsavoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyStockCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetStrategyStockCalsavo(ByVal request As PelnoVik.RS_CALSAVOTran.GetStrategyStockCalsavoRequest) As PelnoVik.RS_CALSAVOTran.GetStrategyStockCalsavoResponse
        
        ''' <summary>
        ''' The fault Action joins "...GetStrategyStockByStrategyCodeServiceFault" &amp; "Fault".
        ''' Its Action is the leading part of both the StockCode and the Exchange variants that
        ''' follow. Whole-string matching keeps this lookup from catching requests meant for the
        ''' narrower ones.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetStrategyStockByStrategyCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeRequest) As PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeResponse
        
        ''' <summary>
        ''' The fault Action joins "...GetStrategyStockByStrategyCodeStockCodeServi" &amp;
        ''' "ceFaultFault". The name joins the two keys, StrategyCode and StockCode, without a
        ''' separator. The Action keeps exactly that spelling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeStockCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeStockCodeServi"& _ 
            "ceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetStrategyStockByStrategyCodeStockCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeStockCodeRequest) As PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeStockCodeResponse
        
        ''' <summary>
        ''' The fault Action joins "...GetStrategyStockByStrategyCodeExchangeServic" &amp;
        ''' "eFaultFault". This variant is declared beside the StockCode variant with its own
        ''' request type. The caller picks the lookup key by calling one method or the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeExchange", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeExchangeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyStockByStrategyCodeExchangeServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetStrategyStockByStrategyCodeExchange(ByVal request As PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeExchangeRequest) As PelnoVik.RS_CALSAVOTran.GetStrategyStockByStrategyCodeExchangeResponse
        
        ''' <summary>
        ''' GetStrategyPercentage has a single-string Action, ReplyAction and fault Action. Like
        ''' every operation in this interface it declares ServiceFault as its only fault contract,
        ''' under the Name ServiceFault and the RiskkSvc namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetStrategyPercentage", ReplyAction:="http://tempuri.org/ISDFTranService/GetStrategyPercentageResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetStrategyPercentageServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetStrategyPercentage(ByVal request As PelnoVik.RS_CALSAVOTran.GetStrategyPercentageRequest) As PelnoVik.RS_CALSAVOTran.GetStrategyPercentageResponse
        
        ''' <summary>
        ''' GetFundByShadowFlag opens a run of fund lookups whose Actions all begin with "/GetFund".
        ''' Because matching is on the complete string, a shared beginning such as "/GetFundBy" has
        ''' no effect on which operation runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByShadowFlag", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByShadowFlagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundByShadowFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetFundByShadowFlag(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundByShadowFlagRequest) As PelnoVik.RS_CALSAVOTran.GetFundByShadowFlagResponse
        
        ''' <summary>
        ''' GetFundListLookUp and GetFundLookUp differ in the word List in the middle of the Action.
        ''' Keep the distinction when editing either one: each request type belongs to its own
        ''' operation, and LookUp is written with a capital U in both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundListLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundListLookUpResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundListLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetFundListLookUp(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundListLookUpRequest) As PelnoVik.RS_CALSAVOTran.GetFundListLookUpResponse
        
        ''' <summary>
        ''' GetFundByCode, GetFundExtByCode and GetFundCompanyByCode all end their Action in ByCode
        ''' but differ earlier in the string. Each has its own request and response type. The result
        ''' type returned is fixed by which of the three methods is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundByCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetFundByCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundByCodeRequest) As PelnoVik.RS_CALSAVOTran.GetFundByCodeResponse
        
        ''' <summary>
        ''' The Action ".../GetFundByFundPrefix" and its ReplyAction
        ''' "...GetFundByFundPrefixResponse" are single strings. A ServiceFault from this lookup
        ''' arrives under "...GetFundByFundPrefixServiceFaultFault" and is raised to the caller as
        ''' FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByFundPrefix", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByFundPrefixResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundByFundPrefixServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetFundByFundPrefix(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundByFundPrefixRequest) As PelnoVik.RS_CALSAVOTran.GetFundByFundPrefixResponse
        
        ''' <summary>
        ''' UpdateFund and UpdateFundExt are separate two-way updates with separate request types.
        ''' The leading text "/UpdateFund" of this Action is shared with UpdateFundExt and
        ''' UpdateFundGroup. Each of the three goes only to its own operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateFund", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateFundResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateFund(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateFundRequest) As PelnoVik.RS_CALSAVOTran.UpdateFundResponse
        
        ''' <summary>
        ''' GetFundLookUp is distinct from GetFundListLookUp and GetFundGroupLookUp. All three end
        ''' in LookUp with the same capital U, and each must keep its exact Action for the service
        ''' to dispatch it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundLookUpResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetFundLookUp(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundLookUpRequest) As PelnoVik.RS_CALSAVOTran.GetFundLookUpResponse
        
        ''' <summary>
        ''' GetAllFundList takes a GetAllFundListRequest like any other operation here, even though
        ''' its Action names no key. A call still needs a request object of that type, because the
        ''' method's signature allows no other argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAllFundList", ReplyAction:="http://tempuri.org/ISDFTranService/GetAllFundListResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAllFundListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAllFundList(ByVal request As PelnoVik.RS_CALSAVOTran.GetAllFundListRequest) As PelnoVik.RS_CALSAVOTran.GetAllFundListResponse
        
        ''' <summary>
        ''' DupFund uses Dup like the Dup...StockSecurityWizard operations, but it has its own
        ''' request type and an Action with no kind code or StockSecurityWizard suffix. Its fault
        ''' Action is the single string "...DupFundServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DupFund", ReplyAction:="http://tempuri.org/ISDFTranService/DupFundResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DupFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function DupFund(ByVal request As PelnoVik.RS_CALSAVOTran.DupFundRequest) As PelnoVik.RS_CALSAVOTran.DupFundResponse
        
        ''' <summary>
        ''' GetFundCompanyByCode has a single-string Action and fault Action. As a two-way call it
        ''' holds the caller until the GetFundCompanyByCodeResponse or a fault comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundCompanyByCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundCompanyByCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundCompanyByCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetFundCompanyByCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundCompanyByCodeRequest) As PelnoVik.RS_CALSAVOTran.GetFundCompanyByCodeResponse
        
        ''' <summary>
        ''' GetAgentCode takes a GetAgentCodeRequest and returns a GetAgentCodeResponse. Its Action,
        ''' ReplyAction and fault Action each follow the plain name, name plus Response, and name
        ''' plus ServiceFaultFault pattern without a split.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAgentCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAgentCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAgentCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAgentCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetAgentCodeRequest) As PelnoVik.RS_CALSAVOTran.GetAgentCodeResponse
        
        ''' <summary>
        ''' GetFundExtByCode and UpdateFundExt are the read and write sides for the same Ext name.
        ''' They are separate two-way operations, so a caller that updates and then re-reads does so
        ''' in two calls, in that order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundExtByCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundExtByCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundExtByCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetFundExtByCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundExtByCodeRequest) As PelnoVik.RS_CALSAVOTran.GetFundExtByCodeResponse
        
        ''' <summary>
        ''' UpdateFundExt's Action begins with the text of UpdateFund's Action. Since the service
        ''' compares the full string, adding or dropping the Ext suffix would send the request to
        ''' the other update.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateFundExt", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateFundExtResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateFundExtServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateFundExt(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateFundExtRequest) As PelnoVik.RS_CALSAVOTran.UpdateFundExtResponse
        
        ''' <summary>
        ''' GetFundRptGrpByFundCode's Action contains the whole of GetFundRptGrp's Action as its
        ''' leading part. Exact matching keeps the keyed lookup separate from the unkeyed one that
        ''' follows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundRptGrpByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundRptGrpByFundCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundRptGrpByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetFundRptGrpByFundCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundRptGrpByFundCodeRequest) As PelnoVik.RS_CALSAVOTran.GetFundRptGrpByFundCodeResponse
        
        ''' <summary>
        ''' GetFundRptGrp, AddFundRptGrp and DelFundRptGrp share the RptGrp part. Each has its own
        ''' request type and Action, and the contract sets no order among them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundRptGrpResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundRptGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetFundRptGrp(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundRptGrpRequest) As PelnoVik.RS_CALSAVOTran.GetFundRptGrpResponse
        
        ''' <summary>
        ''' AddFundRptGrp pairs with DelFundRptGrp below. Each is a two-way call that waits for its
        ''' own response, so an add followed by a delete runs as two separate exchanges, in whatever
        ''' order the caller issues them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/AddFundRptGrpResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddFundRptGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function AddFundRptGrp(ByVal request As PelnoVik.RS_CALSAVOTran.AddFundRptGrpRequest) As PelnoVik.RS_CALSAVOTran.AddFundRptGrpResponse
        
        ''' <summary>
        ''' The operation name is the abbreviated DelFundRptGrp, while other removals here spell out
        ''' Delete. The Action carries Del as it stands.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DelFundRptGrp", ReplyAction:="http://tempuri.org/ISDFTranService/DelFundRptGrpResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DelFundRptGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function DelFundRptGrp(ByVal request As PelnoVik.RS_CALSAVOTran.DelFundRptGrpRequest) As PelnoVik.RS_CALSAVOTran.DelFundRptGrpResponse
        
        ''' <summary>
        ''' GetFundByFundGroup and UpdateFundGroup spell out Group, while GetFundGroupByFundGrpType
        ''' writes Grp inside the same name. Each Action keeps the spelling of its own operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundByFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundByFundGroupResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundByFundGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetFundByFundGroup(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundByFundGroupRequest) As PelnoVik.RS_CALSAVOTran.GetFundByFundGroupResponse
        
        ''' <summary>
        ''' UpdateFundGroup is a two-way update. Its fault Action is the single string
        ''' "...UpdateFundGroupServiceFaultFault", and a ServiceFault raised by the service comes
        ''' back to the caller as FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateFundGroupResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateFundGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateFundGroup(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateFundGroupRequest) As PelnoVik.RS_CALSAVOTran.UpdateFundGroupResponse
        
        ''' <summary>
        ''' AddGeneralSecurity is separate from the per-kind Add...StockSecurityWizard operations.
        ''' It has its own request type and an Action with no kind code, so the kind-specific
        ''' operations cannot be reached through it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/AddGeneralSecurity", ReplyAction:="http://tempuri.org/ISDFTranService/AddGeneralSecurityResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/AddGeneralSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function AddGeneralSecurity(ByVal request As PelnoVik.RS_CALSAVOTran.AddGeneralSecurityRequest) As PelnoVik.RS_CALSAVOTran.AddGeneralSecurityResponse
        
        ''' <summary>
        ''' The Action carries GetSecuritysByProductType with exactly this spelling. The service
        ''' matches on that text, so the name stays as the service publishes it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecuritysByProductType", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecuritysByProductTypeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetSecuritysByProductTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetSecuritysByProductType(ByVal request As PelnoVik.RS_CALSAVOTran.GetSecuritysByProductTypeRequest) As PelnoVik.RS_CALSAVOTran.GetSecuritysByProductTypeResponse
        
        ''' <summary>
        ''' GetSecurityByStockCode has no kind code in its Action, unlike the Bnd, Csh, Eqt and Der
        ''' lookups. Its request and response types are its own, so its result cannot be handled as
        ''' one of theirs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityByStockCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetSecurityByStockCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetSecurityByStockCodeRequest) As PelnoVik.RS_CALSAVOTran.GetSecurityByStockCodeResponse
        
        ''' <summary>
        ''' GetProductTypeByStockCode is keyed by stock code like GetSecurityByStockCode but has its
        ''' own Action. Both Actions end in ByStockCode, and only the full string separates them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetProductTypeByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetProductTypeByStockCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetProductTypeByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetProductTypeByStockCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetProductTypeByStockCodeRequest) As PelnoVik.RS_CALSAVOTran.GetProductTypeByStockCodeResponse
        
        ''' <summary>
        ''' GetSecurityLookUp's Action is the leading part of GetSecurityLookUpByProductType's
        ''' Action. Exact matching keeps the unkeyed lookup from taking requests meant for the
        ''' product-type variant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityLookUpResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetSecurityLookUp(ByVal request As PelnoVik.RS_CALSAVOTran.GetSecurityLookUpRequest) As PelnoVik.RS_CALSAVOTran.GetSecurityLookUpResponse
        
        ''' <summary>
        ''' The fault Action joins "...GetSecurityLookUpByProductTypeServiceFaul" &amp; "tFault".
        ''' ProductType also keys GetSecuritysByProductType, which is a different operation with a
        ''' different request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUpByProductType", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityLookUpByProductTypeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetSecurityLookUpByProductTypeServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetSecurityLookUpByProductType(ByVal request As PelnoVik.RS_CALSAVOTran.GetSecurityLookUpByProductTypeRequest) As PelnoVik.RS_CALSAVOTran.GetSecurityLookUpByProductTypeResponse
        
        ''' <summary>
        ''' The digits 99 are part of the operation name GetSecurityByInactive99 and appear in all
        ''' three Action strings. They are plain text in the Action, matched like any other
        ''' characters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetSecurityByInactive99", ReplyAction:="http://tempuri.org/ISDFTranService/GetSecurityByInactive99Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetSecurityByInactive99ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetSecurityByInactive99(ByVal request As PelnoVik.RS_CALSAVOTran.GetSecurityByInactive99Request) As PelnoVik.RS_CALSAVOTran.GetSecurityByInactive99Response
        
        ''' <summary>
        ''' GetValuationMethod has single-string Actions. As with every operation in this interface,
        ''' the request, response and any ServiceFault detail go through XmlSerializer, because
        ''' XmlSerializerFormat is set on each member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetValuationMethod", ReplyAction:="http://tempuri.org/ISDFTranService/GetValuationMethodResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetValuationMethodServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetValuationMethod(ByVal request As PelnoVik.RS_CALSAVOTran.GetValuationMethodRequest) As PelnoVik.RS_CALSAVOTran.GetValuationMethodResponse
        
        ''' <summary>
        ''' GetBoAAAUPricingField's Action is the leading part of GetBoAAAUPricingFieldByGroupID's
        ''' Action. The mixed run of capitals in BoAAAU has to stay exactly as written in all three
        ''' strings, since matching includes case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingField", ReplyAction:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetBoAAAUPricingField(ByVal request As PelnoVik.RS_CALSAVOTran.GetBoAAAUPricingFieldRequest) As PelnoVik.RS_CALSAVOTran.GetBoAAAUPricingFieldResponse
        
        ''' <summary>
        ''' Here ID is in capitals, as in GetFundGroupByDARUserID, unlike QuestionId elsewhere; each
        ''' Action keeps its own form. The fault Action joins "...ByGroupIDServiceFault" &amp;
        ''' "Fault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldByGroupID", ReplyAction:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldByGroupIDResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetBoAAAUPricingFieldByGroupIDServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetBoAAAUPricingFieldByGroupID(ByVal request As PelnoVik.RS_CALSAVOTran.GetBoAAAUPricingFieldByGroupIDRequest) As PelnoVik.RS_CALSAVOTran.GetBoAAAUPricingFieldByGroupIDResponse
        
        ''' <summary>
        ''' GetFundType takes a GetFundTypeRequest and returns a GetFundTypeResponse. Its fault
        ''' Action is the single string "...GetFundTypeServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundType", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundTypeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetFundType(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundTypeRequest) As PelnoVik.RS_CALSAVOTran.GetFundTypeResponse
        
        ''' <summary>
        ''' GetFundGroup's Action is the leading part of the Actions of GetFundGroupLookUp,
        ''' GetFundGroupByFundGrpType and GetFundGroupByDARUserID. Each of the four is still
        ''' dispatched only by its complete string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroup", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundGroupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetFundGroup(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundGroupRequest) As PelnoVik.RS_CALSAVOTran.GetFundGroupResponse
        
        ''' <summary>
        ''' GetFundGroupLookUp is separate from GetFundLookUp and GetFundListLookUp. Its request
        ''' type works only with this method, and its Action keeps Group before LookUp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupLookUp", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupLookUpResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundGroupLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetFundGroupLookUp(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundGroupLookUpRequest) As PelnoVik.RS_CALSAVOTran.GetFundGroupLookUpResponse
        
        ''' <summary>
        ''' The name spells out Group and then abbreviates it to Grp in FundGrpType. Both spellings
        ''' are carried into the Action as written, so neither can be normalised without changing
        ''' the operation the service sees.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupByFundGrpType", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupByFundGrpTypeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundGroupByFundGrpTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetFundGroupByFundGrpType(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundGroupByFundGrpTypeRequest) As PelnoVik.RS_CALSAVOTran.GetFundGroupByFundGrpTypeResponse
        
        ''' <summary>
        ''' DARUserID keeps ID in capitals, and the Action, ReplyAction and fault Action all carry
        ''' that form. A two-way call here returns a GetFundGroupByDARUserIDResponse or throws on a
        ''' ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundGroupByDARUserID", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundGroupByDARUserIDResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundGroupByDARUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetFundGroupByDARUserID(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundGroupByDARUserIDRequest) As PelnoVik.RS_CALSAVOTran.GetFundGroupByDARUserIDResponse
        
        ''' <summary>
        ''' This name ends in Calsavo, while GetTbl_aaDORDAVIOFundCALSAVO and GetTbl_aaDORDAVIOSecurityCALSAVO end in CALSAVO.
        ''' The lower-case aa is part of each name, and each Action must keep the exact form the
        ''' service uses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateaaDORDAVIOFundGrpCalsavo", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateaaDORDAVIOFundGrpCalsavoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateaaDORDAVIOFundGrpCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateaaDORDAVIOFundGrpCalsavo(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateaaDORDAVIOFundGrpCalsavoRequest) As PelnoVik.RS_CALSAVOTran.UpdateaaDORDAVIOFundGrpCalsavoResponse
        
        ''' <summary>
        ''' The underscore in GetTbl_aaDORDAVIOFundCALSAVO is a legal VB identifier character and is
        ''' part of the Action text. Its Action is also the leading part of
        ''' GetTbl_aaDORDAVIOFundCALSAVOByFundCode's Action, and exact matching keeps the two apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaDORDAVIOFundCALSAVO", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaDORDAVIOFundCALSAVOResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetTbl_aaDORDAVIOFundCALSAVOServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetTbl_aaDORDAVIOFundCALSAVO(ByVal request As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOFundCALSAVORequest) As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOFundCALSAVOResponse
        
        ''' <summary>
        ''' The fault Action joins "...DORDAVIOFundCALSAVOByFundCodeServiceFaultFau" &amp; "lt" into
        ''' "...DORDAVIOFundCALSAVOByFundCodeServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaDORDAVIOFundCALSAVOByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaDORDAVIOFundCALSAVOByFundCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetTbl_aaDORDAVIOFundCALSAVOByFundCodeServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetTbl_aaDORDAVIOFundCALSAVOByFundCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOFundCALSAVOByFundCodeRequest) As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOFundCALSAVOByFundCodeResponse
        
        ''' <summary>
        ''' GetTbl_aaDORDAVIOSecurityCALSAVO sits beside the Fund form. Its Action differs from that
        ''' one only in Security instead of Fund, and it is the leading part of the ByStockCode
        ''' variant's Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaDORDAVIOSecurityCALSAVO", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaDORDAVIOSecurityCALSAVOResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetTbl_aaDORDAVIOSecurityCALSAVOServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetTbl_aaDORDAVIOSecurityCALSAVO(ByVal request As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOSecurityCALSAVORequest) As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOSecurityCALSAVOResponse
        
        ''' <summary>
        ''' The fault Action joins "...DORDAVIOSecurityCALSAVOByStockCodeSer" &amp; "viceFaultFault" into
        ''' "...DORDAVIOSecurityCALSAVOByStockCodeServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTbl_aaDORDAVIOSecurityCALSAVOByStockCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTbl_aaDORDAVIOSecurityCALSAVOByStockCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetTbl_aaDORDAVIOSecurityCALSAVOByStockCodeSer"& _ 
            "viceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetTbl_aaDORDAVIOSecurityCALSAVOByStockCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOSecurityCALSAVOByStockCodeRequest) As PelnoVik.RS_CALSAVOTran.GetTbl_aaDORDAVIOSecurityCALSAVOByStockCodeResponse
        
        ''' <summary>
        ''' GetImpRatioByFund's Action is the leading part of GetImpRatioByFundStock's Action. The
        ''' two lookups have separate request types and are told apart only by the full string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFund", ReplyAction:="http://tempuri.org/ISDFTranService/GetImpRatioByFundResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetImpRatioByFund(ByVal request As PelnoVik.RS_CALSAVOTran.GetImpRatioByFundRequest) As PelnoVik.RS_CALSAVOTran.GetImpRatioByFundResponse
        
        ''' <summary>
        ''' GetImpRatioByFundStock has single-string Actions. Reads of ImpRatio go through this
        ''' operation or GetImpRatioByFund, while changes go through UpdImpRatio and DeleteImpRatio,
        ''' each a separate two-way call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFundStock", ReplyAction:="http://tempuri.org/ISDFTranService/GetImpRatioByFundStockResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetImpRatioByFundStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetImpRatioByFundStock(ByVal request As PelnoVik.RS_CALSAVOTran.GetImpRatioByFundStockRequest) As PelnoVik.RS_CALSAVOTran.GetImpRatioByFundStockResponse
        
        ''' <summary>
        ''' The Action uses the abbreviated name UpdImpRatio, unlike the Update... operations.
        ''' Expanding it changes the Action the service has to recognise.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdImpRatio", ReplyAction:="http://tempuri.org/ISDFTranService/UpdImpRatioResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdImpRatioServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdImpRatio(ByVal request As PelnoVik.RS_CALSAVOTran.UpdImpRatioRequest) As PelnoVik.RS_CALSAVOTran.UpdImpRatioResponse
        
        ''' <summary>
        ''' DeleteImpRatio spells out Delete, while its sibling write is the abbreviated
        ''' UpdImpRatio. Both are matched as written, and a delete waits for its
        ''' DeleteImpRatioResponse before the caller continues.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DeleteImpRatio", ReplyAction:="http://tempuri.org/ISDFTranService/DeleteImpRatioResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DeleteImpRatioServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function DeleteImpRatio(ByVal request As PelnoVik.RS_CALSAVOTran.DeleteImpRatioRequest) As PelnoVik.RS_CALSAVOTran.DeleteImpRatioResponse
        
        ''' <summary>
        ''' UpdateAmla's Action is the leading part of many longer Actions such as
        ''' UpdateAmlaTaxPayer, UpdateAmlaPrincipal and UpdateAmlaTagging. Only the complete string
        ''' decides that this one runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmla", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateAmla(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateAmlaRequest) As PelnoVik.RS_CALSAVOTran.UpdateAmlaResponse
        
        ''' <summary>
        ''' GetAmlaByFundCode returns a GetAmlaByFundCodeResponse. Its fault Action
        ''' "...GetAmlaByFundCodeServiceFaultFault" is a single string, and a ServiceFault arrives
        ''' as FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaByFundCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAmlaByFundCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaByFundCodeRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaByFundCodeResponse
        
        ''' <summary>
        ''' UpdateTaxPayer and UpdateAmlaTaxPayer are separate operations with separate request
        ''' types. Their Actions differ by the Amla part, so a request built for one cannot be
        ''' redirected to the other by editing strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateTaxPayer", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateTaxPayerResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateTaxPayerServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateTaxPayer(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateTaxPayerRequest) As PelnoVik.RS_CALSAVOTran.UpdateTaxPayerResponse
        
        ''' <summary>
        ''' GetTaxPayerByClientCode is keyed by ClientCode, unlike the Amla taxpayer lookups keyed
        ''' by Principal or ControlPerson. Its Action, ReplyAction and fault Action are single
        ''' strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetTaxPayerByClientCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetTaxPayerByClientCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetTaxPayerByClientCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetTaxPayerByClientCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetTaxPayerByClientCodeRequest) As PelnoVik.RS_CALSAVOTran.GetTaxPayerByClientCodeResponse
        
        ''' <summary>
        ''' UpdateAmlaPrincipal is the write side for the GetAmlaPrincipal... lookups that follow.
        ''' Each is a separate two-way call, so reading back after an update takes a second call
        ''' made after this one returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaPrincipalResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaPrincipalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateAmlaPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateAmlaPrincipalRequest) As PelnoVik.RS_CALSAVOTran.UpdateAmlaPrincipalResponse
        
        ''' <summary>
        ''' The fault Action joins "...GetAmlaPrincipalByFundCodeServiceFaultFaul" &amp; "t". The
        ''' Action is the leading part of GetAmlaPrincipalByFundCodeAndPrincipal's Action, and exact
        ''' matching keeps the two separate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAmlaPrincipalByFundCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByFundCodeRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByFundCodeResponse
        
        ''' <summary>
        ''' The fault Action joins "...GetAmlaPrincipalByFundCodeAndPrincipalSer" &amp;
        ''' "viceFaultFault". Because the split falls inside Service, each half on its own looks
        ''' malformed, but only the joined constant is ever used.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeAndPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeAndPrincipalResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByFundCodeAndPrincipalSer"& _ 
            "viceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAmlaPrincipalByFundCodeAndPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByFundCodeAndPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByFundCodeAndPrincipalResponse
        
        ''' <summary>
        ''' GetAmlaPrincipalCalsavo takes no key in its Action name, yet it still needs a
        ''' GetAmlaPrincipalCalsavoRequest object to call. Calsavo keeps its mixed case in all three
        ''' strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalCalsavo", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalCalsavoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAmlaPrincipalCalsavo(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalCalsavoRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalCalsavoResponse
        
        ''' <summary>
        ''' The fault Action joins "...GetAmlaPrincipalByPrincipalServiceFaultFau" &amp; "lt". The
        ''' name repeats Principal, and the Action carries both occurrences exactly as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByPrincipalResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaPrincipalByPrincipalServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAmlaPrincipalByPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaPrincipalByPrincipalResponse
        
        ''' <summary>
        ''' The fault Action joins "...GetControlPersonByPrincipalServiceFaultFau" &amp; "lt". This
        ''' is not the same operation as GetAmlaControlPersonByPrincipal further down: that Action
        ''' has Amla after Get, so each request reaches only its own operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetControlPersonByPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetControlPersonByPrincipalResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetControlPersonByPrincipalServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetControlPersonByPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetControlPersonByPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetControlPersonByPrincipalResponse
        
        ''' <summary>
        ''' The fault Action joins "...DeleteAmlaPrincipalByPrincipalServiceFaul" &amp; "tFault".
        ''' The delete is a two-way call, so the caller learns of a ServiceFault at once through
        ''' FaultException(Of ServiceFault) rather than later.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DeleteAmlaPrincipalByPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/DeleteAmlaPrincipalByPrincipalResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DeleteAmlaPrincipalByPrincipalServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function DeleteAmlaPrincipalByPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.DeleteAmlaPrincipalByPrincipalRequest) As PelnoVik.RS_CALSAVOTran.DeleteAmlaPrincipalByPrincipalResponse
        
        ''' <summary>
        ''' The fault Action joins "...GetAmlaInvestmentCriteriaCalsavoServiceFaultF" &amp; "ault".
        ''' Calsavo here is mixed case, the same as in the other Calsavo-suffixed operations and
        ''' unlike the CALSAVO in GetTbl_.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaInvestmentCriteriaCalsavo", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaInvestmentCriteriaCalsavoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaInvestmentCriteriaCalsavoServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAmlaInvestmentCriteriaCalsavo(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaInvestmentCriteriaCalsavoRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaInvestmentCriteriaCalsavoResponse
        
        ''' <summary>
        ''' The fault Action joins "...UpdateAmlaInvestmentCriteriaServiceFaultF" &amp; "ault". The
        ''' matching reads are GetAmlaInvestmentCriteriaCalsavo and
        ''' GetAmlaInvestmentCriteriaByFundCode, each a separate call with its own request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaInvestmentCriteria", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaInvestmentCriteriaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaInvestmentCriteriaServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateAmlaInvestmentCriteria(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateAmlaInvestmentCriteriaRequest) As PelnoVik.RS_CALSAVOTran.UpdateAmlaInvestmentCriteriaResponse
        
        ''' <summary>
        ''' The fault Action joins "...GetAmlaInvestmentCriteriaByFundCodeServic" &amp;
        ''' "eFaultFault". The split falls inside Service. The joined string is the Action followed
        ''' by ServiceFaultFault, as for its siblings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaInvestmentCriteriaByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaInvestmentCriteriaByFundCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaInvestmentCriteriaByFundCodeServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAmlaInvestmentCriteriaByFundCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaInvestmentCriteriaByFundCodeRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaInvestmentCriteriaByFundCodeResponse
        
        ''' <summary>
        ''' UpdateAmlaTagging's Action is the leading part of
        ''' UpdateAmlaTaggingByFundNPrincipalNControlPerson's Action. The two are separate updates
        ''' with separate request types, chosen by calling one method or the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTagging", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaTaggingResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTaggingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateAmlaTagging(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateAmlaTaggingRequest) As PelnoVik.RS_CALSAVOTran.UpdateAmlaTaggingResponse
        
        ''' <summary>
        ''' This operation and DeleteNUpdateAmlaTaggingByFundCode are each a single request-reply
        ''' call. The client sends one message and gets one reply; it does not issue the delete and
        ''' the update as separate calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DeleteNUpdateAmlaTaggingByPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/DeleteNUpdateAmlaTaggingByPrincipalResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DeleteNUpdateAmlaTaggingByPrincipalServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function DeleteNUpdateAmlaTaggingByPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.DeleteNUpdateAmlaTaggingByPrincipalRequest) As PelnoVik.RS_CALSAVOTran.DeleteNUpdateAmlaTaggingByPrincipalResponse
        
        ''' <summary>
        ''' The fault Action joins "...DeleteNUpdateAmlaTaggingByFundCodeServic" &amp;
        ''' "eFaultFault". This is the fund-code form of the combined call; the by-principal form is
        ''' a different operation with its own request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DeleteNUpdateAmlaTaggingByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/DeleteNUpdateAmlaTaggingByFundCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DeleteNUpdateAmlaTaggingByFundCodeServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function DeleteNUpdateAmlaTaggingByFundCode(ByVal request As PelnoVik.RS_CALSAVOTran.DeleteNUpdateAmlaTaggingByFundCodeRequest) As PelnoVik.RS_CALSAVOTran.DeleteNUpdateAmlaTaggingByFundCodeResponse
        
        ''' <summary>
        ''' GetAmlaTaggingByFundCode's Action is the leading part of
        ''' GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson's Action. Exact matching keeps the
        ''' fund-code-only lookup apart from the three-key one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCode", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAmlaTaggingByFundCode(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundCodeRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundCodeResponse
        
        ''' <summary>
        ''' The ReplyAction joins "...AndPrincipalAndControlPers" &amp; "onResponse" into
        ''' "...AndControlPersonResponse". The fault Action joins "...AndCont" &amp;
        ''' "rolPersonServiceFaultFault" into "...AndControlPersonServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeAndPrincipalAndControlPers"& _ 
            "onResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundCodeAndPrincipalAndCont"& _ 
            "rolPersonServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAmlaTaggingByFundCodeAndPrincipalAndControlPerson(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundCodeAndPrincipalAndControlPersonResponse
        
        ''' <summary>
        ''' The N in FundNPrincipal, and in FundNRank, PrincipalNType and NControlPerson below, is a
        ''' literal part of each operation name carried in its Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundNPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundNPrincipalResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundNPrincipalServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAmlaTaggingByFundNPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundNPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundNPrincipalResponse
        
        ''' <summary>
        ''' The fault Action joins "...GetAmlaTaggingByFundNRankServiceFaultFaul" &amp; "t".
        ''' FundNRank and FundNPrincipal share "GetAmlaTaggingByFundN" at the start of their Actions
        ''' and differ after it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundNRank", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundNRankResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByFundNRankServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAmlaTaggingByFundNRank(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundNRankRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByFundNRankResponse
        
        ''' <summary>
        ''' The ReplyAction joins "...NPrincipalNControlPersonRes" &amp; "ponse" into
        ''' "...NControlPersonResponse". The fault Action joins "...NControlPe" &amp;
        ''' "rsonServiceFaultFault" into "...NControlPersonServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTaggingByFundNPrincipalNControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaTaggingByFundNPrincipalNControlPersonRes"& _ 
            "ponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaTaggingByFundNPrincipalNControlPe"& _ 
            "rsonServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateAmlaTaggingByFundNPrincipalNControlPerson(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateAmlaTaggingByFundNPrincipalNControlPersonRequest) As PelnoVik.RS_CALSAVOTran.UpdateAmlaTaggingByFundNPrincipalNControlPersonResponse
        
        ''' <summary>
        ''' GetAmlaTaggingByPrincipal is keyed only by Principal, unlike the FundCode and FundN
        ''' lookups. Its Action, ReplyAction and fault Action are single strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByPrincipalResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaTaggingByPrincipalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAmlaTaggingByPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaTaggingByPrincipalResponse
        
        ''' <summary>
        ''' The fault Action joins "...DeleteAmlaTaggingByControlPersonServiceFault" &amp; "Fault".
        ''' The delete is keyed by ControlPerson and waits for a
        ''' DeleteAmlaTaggingByControlPersonResponse or a fault before returning.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DeleteAmlaTaggingByControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/DeleteAmlaTaggingByControlPersonResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DeleteAmlaTaggingByControlPersonServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function DeleteAmlaTaggingByControlPerson(ByVal request As PelnoVik.RS_CALSAVOTran.DeleteAmlaTaggingByControlPersonRequest) As PelnoVik.RS_CALSAVOTran.DeleteAmlaTaggingByControlPersonResponse
        
        ''' <summary>
        ''' The fault Action joins "...GetFundListByPrincipalNTypeServiceFaultFau" &amp; "lt".
        ''' Although it returns a fund list, it sits with the Amla operations and is keyed by
        ''' PrincipalNType, not by any fund code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetFundListByPrincipalNType", ReplyAction:="http://tempuri.org/ISDFTranService/GetFundListByPrincipalNTypeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetFundListByPrincipalNTypeServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetFundListByPrincipalNType(ByVal request As PelnoVik.RS_CALSAVOTran.GetFundListByPrincipalNTypeRequest) As PelnoVik.RS_CALSAVOTran.GetFundListByPrincipalNTypeResponse
        
        ''' <summary>
        ''' The fault Action joins "...UpdateAmlaRelatedPartiesServiceFaultFaul" &amp; "t". This
        ''' update is separate from DeleteAmlaRelatedPartiesByPrincipalRpTypeFullname below. Each is
        ''' its own two-way call with its own request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaRelatedParties", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaRelatedPartiesResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaRelatedPartiesServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateAmlaRelatedParties(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateAmlaRelatedPartiesRequest) As PelnoVik.RS_CALSAVOTran.UpdateAmlaRelatedPartiesResponse
        
        ''' <summary>
        ''' The ReplyAction joins "...ByPrincipalRpTypeFullname" &amp; "Response" into
        ''' "...RpTypeFullnameResponse". The fault Action joins "...RpTypeFull" &amp;
        ''' "nameServiceFaultFault" into "...RpTypeFullnameServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/DeleteAmlaRelatedPartiesByPrincipalRpTypeFullname", ReplyAction:="http://tempuri.org/ISDFTranService/DeleteAmlaRelatedPartiesByPrincipalRpTypeFullname"& _ 
            "Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/DeleteAmlaRelatedPartiesByPrincipalRpTypeFull"& _ 
            "nameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function DeleteAmlaRelatedPartiesByPrincipalRpTypeFullname(ByVal request As PelnoVik.RS_CALSAVOTran.DeleteAmlaRelatedPartiesByPrincipalRpTypeFullnameRequest) As PelnoVik.RS_CALSAVOTran.DeleteAmlaRelatedPartiesByPrincipalRpTypeFullnameResponse
        
        ''' <summary>
        ''' The fault Action joins "...GetAmlaRelatedPartiesByPrincipalServiceFaul" &amp; "tFault".
        ''' The Action is the leading part of both the RpType and the RpTypeFullname lookups, and
        ''' each of the three is matched only by its full string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaRelatedPartiesByPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaRelatedPartiesByPrincipalResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaRelatedPartiesByPrincipalServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAmlaRelatedPartiesByPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalResponse
        
        ''' <summary>
        ''' The fault Action joins "...GetAmlaRelatedPartiesByPrincipalRpTypeServi" &amp;
        ''' "ceFaultFault". RpType here and RpTypeFullname in the next lookup are separate
        ''' operations. The narrower one is reached only by calling its own method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaRelatedPartiesByPrincipalRpType", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaRelatedPartiesByPrincipalRpTypeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaRelatedPartiesByPrincipalRpTypeServi"& _ 
            "ceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAmlaRelatedPartiesByPrincipalRpType(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalRpTypeRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalRpTypeResponse
        
        ''' <summary>
        ''' The ReplyAction joins "...RpTypeFullnameRespo" &amp; "nse" into
        ''' "...RpTypeFullnameResponse". The fault Action joins "...RpTypeFulln" &amp;
        ''' "ameServiceFaultFault" into "...RpTypeFullnameServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaRelatedPartiesByPrincipalRpTypeFullname", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaRelatedPartiesByPrincipalRpTypeFullnameRespo"& _ 
            "nse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaRelatedPartiesByPrincipalRpTypeFulln"& _ 
            "ameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAmlaRelatedPartiesByPrincipalRpTypeFullname(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalRpTypeFullnameRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaRelatedPartiesByPrincipalRpTypeFullnameResponse
        
        ''' <summary>
        ''' UpdateAmlaControlPerson is the write side for GetAmlaControlPersonByPrincipal and its
        ''' AndControlPerson variant. It is a separate two-way call that returns only once the
        ''' service has replied.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/UpdateAmlaControlPerson", ReplyAction:="http://tempuri.org/ISDFTranService/UpdateAmlaControlPersonResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/UpdateAmlaControlPersonServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function UpdateAmlaControlPerson(ByVal request As PelnoVik.RS_CALSAVOTran.UpdateAmlaControlPersonRequest) As PelnoVik.RS_CALSAVOTran.UpdateAmlaControlPersonResponse
        
        ''' <summary>
        ''' The fault Action joins "...GetAmlaControlPersonByPrincipalServiceFau" &amp; "ltFault".
        ''' The Action is the leading part of the next operation's Action, and exact matching keeps
        ''' the two lookups separate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByPrincipal", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByPrincipalResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByPrincipalServiceFau"& _ 
            "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAmlaControlPersonByPrincipal(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaControlPersonByPrincipalRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaControlPersonByPrincipalResponse
        
        ''' <summary>
        ''' Here the Action itself is split: "...GetAmlaControlPersonByPrincipalAndControlPerso"
        ''' &amp; "n" joins to "...ByPrincipalAndControlPerson". The fault Action joins
        ''' "...ByPrincipalAndContro" &amp; "lPersonServiceFaultFault". Both joins happen at compile
        ''' time, so dropping the lone "n" would change the Action the service has to match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByPrincipalAndControlPerso"& _ 
            "n", ReplyAction:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByPrincipalAndControlPersonResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOTran.ServiceFault), Action:="http://tempuri.org/ISDFTranService/GetAmlaControlPersonByPrincipalAndContro"& _ 
            "lPersonServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
        Function GetAmlaControlPersonByPrincipalAndControlPerson(ByVal request As PelnoVik.RS_CALSAVOTran.GetAmlaControlPersonByPrincipalAndControlPersonRequest) As PelnoVik.RS_CALSAVOTran.GetAmlaControlPersonByPrincipalAndControlPersonResponse
    End Interface
    
End Namespace
