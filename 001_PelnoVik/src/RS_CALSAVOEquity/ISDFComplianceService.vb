Namespace RS_CALSAVOEquity
    ''' <summary>
    ''' The ConfigurationName is what the client configuration matches. An endpoint element whose
    ''' contract attribute reads "RS_CALSAVOEquity.ISDFComplianceService" binds to this interface. If
    ''' either side is renamed, the client has no matching endpoint, and creating it fails with an
    ''' InvalidOperationException rather than failing at the first call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
   System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOEquity.ISDFComplianceService")> _
    Public Interface ISDFComplianceService

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpCalsavoResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_FundGrpCalsavo(ByVal request As Get_Limit_FundGrpCalsavoRequest) As Get_Limit_FundGrpCalsavoResponse

        ''' <summary>
        ''' Each FaultContractAttribute declares the same ServiceFault detail, named "ServiceFault"
        ''' and in the data contract namespace ending in FendarenSvc. The fault Action is the
        ''' operation's Action followed by the fault name and "Fault", which is why every one ends
        ''' in "ServiceFaultFault". A fault whose detail matches this name and namespace reaches the
        ''' caller as FaultException(Of ServiceFault). One that does not match arrives as a plain
        ''' FaultException, and its typed detail is lost.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpCalsavoByFundGrpCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpCalsavoByFundGrpCodeResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpCalsavoByFundGrpCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_FundGrpCalsavoByFundGrpCode(ByVal request As Get_Limit_FundGrpCalsavoByFundGrpCodeRequest) As Get_Limit_FundGrpCalsavoByFundGrpCodeResponse

        ''' <summary>
        ''' XmlSerializerFormatAttribute sends the request and response through XmlSerializer
        ''' instead of DataContractSerializer, so their wire shape follows XmlSerializer rules.
        ''' SupportFaults:=True applies the same serializer to the ServiceFault detail. Without it,
        ''' the detail would be read with DataContractSerializer and could stop matching what the
        ''' service writes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpCalsavoResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Update_Limit_FundGrpCalsavo(ByVal request As Update_Limit_FundGrpCalsavoRequest) As Update_Limit_FundGrpCalsavoResponse

        ''' <summary>
        ''' No operation here is marked IsOneWay, so every call, updates included, is request-reply
        ''' and synchronous. The calling thread blocks until the reply arrives or the binding's send
        ''' timeout expires, and an expired timeout surfaces as a TimeoutException. A call from a UI
        ''' thread freezes the window for that long.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_FundGrpAssignCalsavo(ByVal request As Get_Limit_FundGrpAssignCalsavoRequest) As Get_Limit_FundGrpAssignCalsavoResponse

        ''' <summary>
        ''' Failures come in three kinds. Faults declared here arrive as FaultException(Of
        ''' ServiceFault), undeclared faults as a plain FaultException, and transport problems as
        ''' CommunicationException or TimeoutException. FaultException derives from
        ''' CommunicationException, so a handler for the typed fault must come before a
        ''' CommunicationException handler or it is never reached.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoByFundGrpCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoByFundGrpCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_FundGrpAssignCalsavoByFundGrpCode(ByVal request As Get_Limit_FundGrpAssignCalsavoByFundGrpCodeRequest) As Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResponse

        ''' <summary>
        ''' Each operation takes exactly one request object and returns one response object, and
        ''' each pair of types belongs to that operation alone. All inputs and outputs travel inside
        ''' those wrappers, so a request built for one operation cannot be passed to another, even
        ''' one with a similar name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoByFundCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoByFundCodeResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_FundGrpAssignCalsavoByFundCode(ByVal request As Get_Limit_FundGrpAssignCalsavoByFundCodeRequest) As Get_Limit_FundGrpAssignCalsavoByFundCodeResponse

        ''' <summary>
        ''' No OperationContract Name is set, so the operation's name in the contract description is
        ''' the method name itself. The Action is spelled out, so renaming the method would not send
        ''' the call to a different service operation, but the name and the last segment of the
        ''' Action would then disagree. Keeping Update_Limit_FundGrpAssignCalsavo identical in both
        ''' places makes it possible to find an operation from the Action seen on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpAssignCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpAssignCalsavoResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpAssignCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Update_Limit_FundGrpAssignCalsavo(ByVal request As Update_Limit_FundGrpAssignCalsavoRequest) As Update_Limit_FundGrpAssignCalsavoResponse

        ''' <summary>
        ''' These attribute lines start at the margin, unlike their neighbours. Line continuation in
        ''' VB ignores indentation, so the declaration is the same as the indented ones.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByLimitType", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByLimitTypeResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByLimitTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetFundGrpLimitTypeByLimitType(ByVal request As GetFundGrpLimitTypeByLimitTypeRequest) As GetFundGrpLimitTypeByLimitTypeResponse


        ''' <summary>
        ''' Two operations in one contract must not share an Action. WCF checks this when it builds
        ''' the contract description and throws InvalidOperationException if two match. Copying an
        ''' attribute block to add an operation, without changing every string in it, therefore
        ''' fails before any call is sent. Update_Limit_FundGrpLimitType and the GetFundGrpLimitType
        ''' lookups around it differ only after a shared prefix, which makes such a copy slip easy
        ''' to miss.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpLimitType", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpLimitTypeResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpLimitTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Update_Limit_FundGrpLimitType(ByVal request As Update_Limit_FundGrpLimitTypeRequest) As Update_Limit_FundGrpLimitTypeResponse

        ''' <summary>
        ''' If the service has no operation with this exact Action, it replies with an
        ''' ActionNotSupported fault, which the client raises as ActionNotSupportedException. That
        ''' exception is a CommunicationException, not FaultException(Of ServiceFault), so a handler
        ''' written for the declared fault does not catch it. A mismatch between this Action and the
        ''' service therefore shows up only when GetFundGrpLimitTypeByFundGrpCode is actually
        ''' called, and not when the client is created.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByFundGrpCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByFundGrpCodeResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByFundGrpCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetFundGrpLimitTypeByFundGrpCode(ByVal request As GetFundGrpLimitTypeByFundGrpCodeRequest) As GetFundGrpLimitTypeByFundGrpCodeResponse

        ''' <summary>
        ''' Underscores in names such as ByFundGrpCode_LimitType are ordinary characters in both the
        ''' method name and the Action. Nothing splits an Action at underscores, so this operation
        ''' and GetFundGrpLimitTypeByFundGrpCode above are two separate entries with no link between
        ''' them. The longer name is neither an overload nor an extension of the shorter one on the
        ''' wire. Each also has its own request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByFundGrpCode_LimitType", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByFundGrpCode_LimitTypeResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByFundGrpCode_LimitTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetFundGrpLimitTypeByFundGrpCode_LimitType(ByVal request As GetFundGrpLimitTypeByFundGrpCode_LimitTypeRequest) As GetFundGrpLimitTypeByFundGrpCode_LimitTypeResponse

        ''' <summary>
        ''' GetFundLimitTypeByLimitType mirrors GetFundGrpLimitTypeByLimitType, with "Fund" in place
        ''' of "FundGrp". The two Actions differ by those three letters alone. The compiler catches
        ''' a mix-up only through the request type: passing a GetFundLimitTypeByLimitTypeRequest to
        ''' the FundGrp method does not compile. Choosing the wrong method together with its
        ''' matching request type compiles cleanly and sends a valid call to the other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByLimitType", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByLimitTypeResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByLimitTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetFundLimitTypeByLimitType(ByVal request As GetFundLimitTypeByLimitTypeRequest) As GetFundLimitTypeByLimitTypeResponse

        ''' <summary>
        ''' XmlSerializerFormatAttribute is set without Style or Use, so the defaults apply:
        ''' Document style with Literal encoding. The message body is whatever XmlSerializer writes
        ''' for the request type, including any XML serialization attributes that type carries. A
        ''' change to the request type therefore changes what Update_Limit_FundLimitType sends, even
        ''' when this declaration is left untouched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundLimitType", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundLimitTypeResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundLimitTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Update_Limit_FundLimitType(ByVal request As Update_Limit_FundLimitTypeRequest) As Update_Limit_FundLimitTypeResponse

        ''' <summary>
        ''' XmlSerializer builds serialization code for each request and response type the first
        ''' time it handles that type, unless pregenerated serializers are present. The first call
        ''' to an operation such as GetFundLimitTypeByFundCode in a process can therefore take
        ''' noticeably longer than later calls. Keep that in mind when a timeout is hit only once,
        ''' right after start-up, and never again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByFundCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByFundCodeResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetFundLimitTypeByFundCode(ByVal request As GetFundLimitTypeByFundCodeRequest) As GetFundLimitTypeByFundCodeResponse

        ''' <summary>
        ''' The declaration order of operations in the interface carries no meaning. The client and
        ''' service match a call by its Action string alone. Moving this block elsewhere, for
        ''' example beside GetFundLimitTypeByLimitType, or regrouping the operations, changes no
        ''' message on the wire and needs no change on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByFundCode_LimitType", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByFundCode_LimitTypeResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByFundCode_LimitTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetFundLimitTypeByFundCode_LimitType(ByVal request As GetFundLimitTypeByFundCode_LimitTypeRequest) As GetFundLimitTypeByFundCode_LimitTypeResponse

        ''' <summary>
        ''' The request and response are wrapper types declared for this operation alone. The XML
        ''' element names inside the message come from those types and their serialization
        ''' attributes, not from this declaration. Renaming a member of
        ''' GetStockAttributeByLTAttributeRequest that XmlSerializer writes by its own name can
        ''' break the call even though the Action here still matches.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByLTAttribute", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByLTAttributeResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByLTAttributeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetStockAttributeByLTAttribute(ByVal request As GetStockAttributeByLTAttributeRequest) As GetStockAttributeByLTAttributeResponse

        ''' <summary>
        ''' The ServiceContract sets no SessionMode, so it takes the default, Allowed. Whether calls
        ''' share a session therefore depends only on the binding chosen in configuration. On a
        ''' binding without sessions, a lookup such as GetStockAttributeByStockCode stands alone,
        ''' and no WCF session ties it to the caller's next call. Any link between calls has to be
        ''' carried in the request data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByStockCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByStockCodeResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetStockAttributeByStockCode(ByVal request As GetStockAttributeByStockCodeRequest) As GetStockAttributeByStockCodeResponse

        ''' <summary>
        ''' Updates use the same serializer settings as the lookups, so an update request goes
        ''' through the same Document/Literal rules. If a request type holds a member XmlSerializer
        ''' cannot handle, such as an interface-typed property, building the serializer throws
        ''' InvalidOperationException on the client. The call fails locally and no message reaches
        ''' the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_StockAttribute", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_StockAttributeResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_StockAttributeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Update_Limit_StockAttribute(ByVal request As Update_Limit_StockAttributeRequest) As Update_Limit_StockAttributeResponse

        ''' <summary>
        ''' This name joins three suffixes with underscores, ByStockCode_LimitType_Attribute, while
        ''' the neighbouring stock lookups have only one. Every segment is literal text in the
        ''' Action. Dropping a segment or reordering them, for example writing LimitType_StockCode,
        ''' gives an Action the service does not recognise.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByStockCode_LimitType_Attribute", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByStockCode_LimitType_AttributeResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByStockCode_LimitType_AttributeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetStockAttributeByStockCode_LimitType_Attribute(ByVal request As GetStockAttributeByStockCode_LimitType_AttributeRequest) As GetStockAttributeByStockCode_LimitType_AttributeResponse

        ''' <summary>
        ''' GetStockAttributeByLTAttributeStockName adds the letters StockName to
        ''' GetStockAttributeByLTAttribute. Because the shorter Action is a prefix of the longer
        ''' one, a search and replace on the shorter string also rewrites this one. A bulk edit of
        ''' Actions has to match the whole quoted string, closing quote included.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByLTAttributeStockName", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByLTAttributeStockNameResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByLTAttributeStockNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetStockAttributeByLTAttributeStockName(ByVal request As GetStockAttributeByLTAttributeStockNameRequest) As GetStockAttributeByLTAttributeStockNameResponse

        ''' <summary>
        ''' "Fundby" uses a lower-case "by", while GetVetoStockByStockCode further down uses "By".
        ''' Both spellings appear in the Actions exactly as the service declares them, and matching
        ''' is exact. Evening out the case in either direction breaks the call whose spelling was
        ''' changed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetVetoFundbyCriteria", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetVetoFundbyCriteriaResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetVetoFundbyCriteriaServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetVetoFundbyCriteria(ByVal request As GetVetoFundbyCriteriaRequest) As GetVetoFundbyCriteriaResponse

        ''' <summary>
        ''' GetVetoStockbyCriteria has the same lower-case "by" as GetVetoFundbyCriteria. Its Action
        ''' differs from the fund operation only by Stock versus Fund. Each keeps its own request
        ''' and response types, so one pair cannot be reused for the other through this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetVetoStockbyCriteria", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetVetoStockbyCriteriaResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetVetoStockbyCriteriaServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetVetoStockbyCriteria(ByVal request As GetVetoStockbyCriteriaRequest) As GetVetoStockbyCriteriaResponse

        ''' <summary>
        ''' A reply larger than the binding's MaxReceivedMessageSize is rejected on arrival, and the
        ''' call fails with a CommunicationException even though the service finished its work.
        ''' Nothing in this declaration limits reply size, so raising that quota is a change to the
        ''' client binding configuration. The same limit applies to every operation here,
        ''' GetVetoByCriteria included.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetVetoByCriteria", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetVetoByCriteriaResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetVetoByCriteriaServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetVetoByCriteria(ByVal request As GetVetoByCriteriaRequest) As GetVetoByCriteriaResponse

        ''' <summary>
        ''' UpdateFundVeto has no "_Limit_" prefix, unlike Update_Limit_FundGrpCalsavo and the other
        ''' limit updates. Its Action follows the method name exactly. Adding "_Limit_" to make the
        ''' names consistent would send an Action the service has no operation for.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateFundVeto", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateFundVetoResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateFundVetoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function UpdateFundVeto(ByVal request As UpdateFundVetoRequest) As UpdateFundVetoResponse

        ''' <summary>
        ''' A FaultException(Of ServiceFault) is an ordinary reply at the channel level, and the
        ''' channel stays usable for the next call. Other exceptions, such as a timeout on a
        ''' session-based binding, can leave the channel Faulted. After that every call on it fails
        ''' until it is aborted and a new channel or client is created.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateStockVeto", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateStockVetoResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateStockVetoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function UpdateStockVeto(ByVal request As UpdateStockVetoRequest) As UpdateStockVetoResponse

        ''' <summary>
        ''' GetVetoStockByStockCode and GetStockAttributeByStockCode end in the same ByStockCode
        ''' suffix but differ in their first words. A search on the suffix finds both. Confirm the
        ''' whole Action before changing either, because the two are unrelated operations with their
        ''' own wrapper types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetVetoStockByStockCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetVetoStockByStockCodeResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetVetoStockByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetVetoStockByStockCode(ByVal request As GetVetoStockByStockCodeRequest) As GetVetoStockByStockCodeResponse

        ''' <summary>
        ''' Get_Limit_TransactionLimit heads a group whose Actions start with the same text and then
        ''' go on with _User, _UserComplianceAssetClass, and longer endings. The plain Action is a
        ''' complete operation of its own. The service does not fall back to it when a longer Action
        ''' is unknown, so a misspelled variant fails rather than reaching this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimitResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_TransactionLimit(ByVal request As Get_Limit_TransactionLimitRequest) As Get_Limit_TransactionLimitResponse

        ''' <summary>
        ''' The underscore before "User" is part of the Action, so "Get_Limit_TransactionLimitUser"
        ''' would not match. The ReplyAction adds "Response" straight after "User", giving
        ''' Get_Limit_TransactionLimit_UserResponse with no second underscore.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_User", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_TransactionLimit_User(ByVal request As Get_Limit_TransactionLimit_UserRequest) As Get_Limit_TransactionLimit_UserResponse

        ''' <summary>
        ''' This Action ends in UserComplianceAssetClass with no separators inside that ending. The
        ''' CheckLevel and Type variants nearby continue the same text. Because the three share most
        ''' of their characters, an edit meant for one of them must not be copied into the others'
        ''' strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClass", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClassResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClassServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_TransactionLimit_UserComplianceAssetClass(ByVal request As Get_Limit_TransactionLimit_UserComplianceAssetClassRequest) As Get_Limit_TransactionLimit_UserComplianceAssetClassResponse

        ''' <summary>
        ''' The contract declares no TransactionFlowAttribute, so no transaction from the caller
        ''' flows into the service through these operations. Work the service does for
        ''' Update_Limit_TransactionLimit is not tied to any transaction the caller holds. Rolling
        ''' back the caller's own transaction afterwards does not undo it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_TransactionLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_TransactionLimitResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_TransactionLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Update_Limit_TransactionLimit(ByVal request As Update_Limit_TransactionLimitRequest) As Update_Limit_TransactionLimitResponse

        ''' <summary>
        ''' The deeper indentation of this Function line has no effect. The attributes above still
        ''' apply to it, because the continuation characters join them into a single declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
                Function Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel(ByVal request As Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelRequest) As Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelResponse

        ''' <summary>
        ''' This Action ends in UserComplianceAssetClassType, and its ReplyAction is that text plus
        ''' "Response": Get_Limit_TransactionLimit_UserComplianceAssetClassTypeResponse. It differs
        ''' from the CheckLevel operation above only in its final word, so the two are easy to swap
        ''' by mistake when strings are copied.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClassType", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClassTypeResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClassTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_TransactionLimit_UserComplianceAssetClassType(ByVal request As Get_Limit_TransactionLimit_UserComplianceAssetClassTypeRequest) As Get_Limit_TransactionLimit_UserComplianceAssetClassTypeResponse

        ''' <summary>
        ''' CheckDealerLimitByUser begins with "Check" rather than Get or Update, but the contract
        ''' gives it no different treatment. Like every operation here, it is request-reply and uses
        ''' the same fault contract and serializer settings. What the service does for it cannot be
        ''' seen from this declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/CheckDealerLimitByUser", ReplyAction:="http://tempuri.org/ISDFComplianceService/CheckDealerLimitByUserResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/CheckDealerLimitByUserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function CheckDealerLimitByUser(ByVal request As CheckDealerLimitByUserRequest) As CheckDealerLimitByUserResponse

        ''' <summary>
        ''' The GeneratedCodeAttribute on the interface marks it as produced by a tool from the
        ''' service's metadata. When the client is regenerated, this interface is rewritten from
        ''' that metadata, so hand changes to any attribute here do not survive. A lasting change to
        ''' an Action belongs in the service's contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_PriceLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_PriceLimitResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_PriceLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_PriceLimit(ByVal request As Get_Limit_PriceLimitRequest) As Get_Limit_PriceLimitResponse

        ''' <summary>
        ''' "ByStockCode" is joined directly to "PriceLimit" without an underscore, while the
        ''' TransactionLimit group puts an underscore before "User". Each Action keeps whatever
        ''' separators the service gave it, so no naming pattern in this interface can be used to
        ''' build the Action for a new operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_PriceLimitByStockCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_PriceLimitByStockCodeResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_PriceLimitByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_PriceLimitByStockCode(ByVal request As Get_Limit_PriceLimitByStockCodeRequest) As Get_Limit_PriceLimitByStockCodeResponse

        ''' <summary>
        ''' No OperationContract sets a ProtectionLevel, so signing or encryption of messages is
        ''' whatever the configured binding provides. Update_Limit_PriceLimit is sent with the same
        ''' protection as the lookups. Requiring stronger protection for updates alone would need a
        ''' setting that is not present here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_PriceLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_PriceLimitResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_PriceLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Update_Limit_PriceLimit(ByVal request As Update_Limit_PriceLimitRequest) As Update_Limit_PriceLimitResponse

        ''' <summary>
        ''' The &amp; joins two literals into one constant string, so a break inside a word does not
        ''' change the value. "…_CAClass_CompanyRe" &amp; "sponse" is "…_CAClass_CompanyResponse",
        ''' and the fault action becomes "…_CAClass_CompanyServiceFaultFault". A space added inside
        ''' the quotes would become part of the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser_CAClass_Company", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser_CAClass_CompanyRe" & _
                "sponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser_CAClass_CompanyService" & _
                "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_ApprovalLimitByUser_CAClass_Company(ByVal request As Get_Limit_ApprovalLimitByUser_CAClass_CompanyRequest) As Get_Limit_ApprovalLimitByUser_CAClass_CompanyResponse

        ''' <summary>
        ''' "…ByUser_CAClassServiceFaultFau" &amp; "lt" joins to "…ByUser_CAClassServiceFaultFault",
        ''' the same form as the unsplit fault actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser_CAClass", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser_CAClassResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser_CAClassServiceFaultFau" & _
                "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_ApprovalLimitByUser_CAClass(ByVal request As Get_Limit_ApprovalLimitByUser_CAClassRequest) As Get_Limit_ApprovalLimitByUser_CAClassResponse

        ''' <summary>
        ''' Three Get_Limit_ApprovalLimitByUser operations form a chain: the _CAClass_Company form,
        ''' the _CAClass form, and this one with no suffix. This one has its fault action written in
        ''' one piece, while the other two split theirs with &amp;. The joined values follow the
        ''' same pattern, so only the source layout differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUserResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_ApprovalLimitByUser(ByVal request As Get_Limit_ApprovalLimitByUserRequest) As Get_Limit_ApprovalLimitByUserResponse

        ''' <summary>
        ''' When a client derived from ClientBase is used in a Using block, Dispose calls Close, and
        ''' Close throws if the channel has faulted. That second exception can hide the one thrown
        ''' by Update_Limit_ApprovalLimit. Closing explicitly in the success path and calling Abort
        ''' after a failure keeps the original exception visible.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_ApprovalLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_ApprovalLimitResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_ApprovalLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Update_Limit_ApprovalLimit(ByVal request As Update_Limit_ApprovalLimitRequest) As Update_Limit_ApprovalLimitResponse

        ''' <summary>
        ''' An Action is compared as a plain string, not parsed as a URI. Differences a URI parser
        ''' might ignore, such as a trailing slash, letter case in the host, or an escaped
        ''' character, still make it a different Action. Get_Limit_TenorLimit must match the
        ''' service's string exactly as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_TenorLimit(ByVal request As Get_Limit_TenorLimitRequest) As Get_Limit_TenorLimitResponse

        ''' <summary>
        ''' Update_Limit_TenorLimit shares the Update_Limit_ prefix with the other limit updates.
        ''' Apart from its name, strings and wrapper types, its declaration is the same as theirs.
        ''' The same client handling of typed faults, plain faults, timeouts and faulted channels
        ''' applies to each of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_TenorLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_TenorLimitResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_TenorLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Update_Limit_TenorLimit(ByVal request As Update_Limit_TenorLimitRequest) As Update_Limit_TenorLimitResponse

        ''' <summary>
        ''' The trailing &amp; "" adds no characters, so the fault action is exactly
        ''' "…Get_Limit_TenorLimitByFund_ProductTypeServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitByFund_ProductType", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitByFund_ProductTypeResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitByFund_ProductTypeServiceFaultFault" & _
                "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_TenorLimitByFund_ProductType(ByVal request As Get_Limit_TenorLimitByFund_ProductTypeRequest) As Get_Limit_TenorLimitByFund_ProductTypeResponse

        ''' <summary>
        ''' This Action is a prefix of Get_Limit_TenorLimitByFund_ProductType, declared just above.
        ''' The service chooses between the two by the whole Action, so they are separate
        ''' operations. The shorter one does not stand in for the longer one, and calling one never
        ''' runs the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitByFund", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitByFundResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitByFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_TenorLimitByFund(ByVal request As Get_Limit_TenorLimitByFundRequest) As Get_Limit_TenorLimitByFundResponse

        ''' <summary>
        ''' "Calsavo" sits at the end of this name but before "ByAlertType" and "ByEmail" in the
        ''' next two, so the ReplyActions read Get_Limit_EmailAlertListCalsavoResponse and
        ''' Get_Limit_EmailAlertListCalsavoByEmailResponse. A new variant must follow the service's
        ''' Action, not a suffix order inferred from these.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_EmailAlertListCalsavo(ByVal request As Get_Limit_EmailAlertListCalsavoRequest) As Get_Limit_EmailAlertListCalsavoResponse

        ''' <summary>
        ''' As with the tenor limit operation, &amp; "" adds no characters, and the fault action
        ''' ends in "ByAlertTypeServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoByAlertType", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoByAlertTypeResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoByAlertTypeServiceFaultFault" & _
                "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_EmailAlertListCalsavoByAlertType(ByVal request As Get_Limit_EmailAlertListCalsavoByAlertTypeRequest) As Get_Limit_EmailAlertListCalsavoByAlertTypeResponse

        ''' <summary>
        ''' The Action is fixed text and never includes argument values. Although it ends in
        ''' "ByEmail", whatever the service filters on must be set on the
        ''' Get_Limit_EmailAlertListCalsavoByEmailRequest object before the call. The Action only
        ''' selects which operation the service runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoByEmail", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoByEmailResponse"), _
 System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoByEmailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_EmailAlertListCalsavoByEmail(ByVal request As Get_Limit_EmailAlertListCalsavoByEmailRequest) As Get_Limit_EmailAlertListCalsavoByEmailResponse

        ''' <summary>
        ''' Two callers running this update at the same time each get their own reply. The contract
        ''' declares nothing about ordering or conflicts between concurrent calls. Whether one
        ''' change overwrites the other is decided by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_EmailAlertListCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_EmailAlertListCalsavoResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_EmailAlertListCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Update_Limit_EmailAlertListCalsavo(ByVal request As Update_Limit_EmailAlertListCalsavoRequest) As Update_Limit_EmailAlertListCalsavoResponse

        ''' <summary>
        ''' The lower-case "aa" before "DORDAVIO" is part of the name and Action as the service declares
        ''' them. Action matching is case-sensitive, so changing the case of those letters breaks
        ''' dispatch just as a different spelling would.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetaaDORDAVIOThresholdTierCalsavo(ByVal request As GetaaDORDAVIOThresholdTierCalsavoRequest) As GetaaDORDAVIOThresholdTierCalsavoResponse

        ''' <summary>
        ''' "ID" is upper case at the end, as in Get_Limit_DelegationHstByID and
        ''' GetFoDORDAVIOApprovalTrnCountByID. The ReplyAction is
        ''' GetaaDORDAVIOThresholdTierCalsavoByTierIDResponse, with nothing between "ID" and
        ''' "Response".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoByTierID", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoByTierIDResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoByTierIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetaaDORDAVIOThresholdTierCalsavoByTierID(ByVal request As GetaaDORDAVIOThresholdTierCalsavoByTierIDRequest) As GetaaDORDAVIOThresholdTierCalsavoByTierIDResponse

        ''' <summary>
        ''' The break falls between the fault name and its suffix: "…ByActiveNoTriggerServiceFault"
        ''' &amp; "Fault" gives "…ServiceFaultFault". Neither piece on its own is the fault action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerServiceFault" & _
                "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger(ByVal request As GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerRequest) As GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerResponse

        ''' <summary>
        ''' The update joins "Update" directly to "aa", without the underscore and "Limit_" used by
        ''' the limit updates. The result is the Action UpdateaaDORDAVIOThresholdTierCalsavo. The
        ''' lower-case "aa" must be kept here just as in the three lookups above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateaaDORDAVIOThresholdTierCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateaaDORDAVIOThresholdTierCalsavoResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateaaDORDAVIOThresholdTierCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function UpdateaaDORDAVIOThresholdTierCalsavo(ByVal request As UpdateaaDORDAVIOThresholdTierCalsavoRequest) As UpdateaaDORDAVIOThresholdTierCalsavoResponse


        ''' <summary>
        ''' Get_Limit_DelegationHst begins a group of lookups whose Actions share that prefix. The
        ''' ByID form is written on single lines, while several that follow split their strings with
        ''' &amp;. The split changes nothing at run time, because the service is compared against
        ''' the joined strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByID", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByIDResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_DelegationHstByID(ByVal request As Get_Limit_DelegationHstByIDRequest) As Get_Limit_DelegationHstByIDResponse

        ''' <summary>
        ''' "…ByExistRecordCheckRespo" &amp; "nse" joins to "…ByExistRecordCheckResponse". The
        ''' indentation of the continuation line lies outside the quotes and adds nothing to the
        ''' string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByExistRecordCheck", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByExistRecordCheckRespo" & _
                    "nse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByExistRecordCheckServiceFaultFa" & _
                "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_DelegationHstByExistRecordCheck(ByVal request As Get_Limit_DelegationHstByExistRecordCheckRequest) As Get_Limit_DelegationHstByExistRecordCheckResponse

        ''' <summary>
        ''' "DEL" is upper case in both the method name and the Action, and the ReplyAction is
        ''' Get_Limit_DelegationHstByDELUserResponse. The wrapper types carry the same spelling,
        ''' Get_Limit_DelegationHstByDELUserRequest and Response, so changing the case in one place
        ''' alone would also break compilation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByDELUser", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByDELUserResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByDELUserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_DelegationHstByDELUser(ByVal request As Get_Limit_DelegationHstByDELUserRequest) As Get_Limit_DelegationHstByDELUserResponse

        ''' <summary>
        ''' Both strings break mid-word. The reply action joins to
        ''' "…ByRecUserCAClassCompanyStartDateResponse" and the fault action to
        ''' "…ByRecUserCAClassCompanyStartDateServiceFaultFault". When editing, compare the joined
        ''' value with the service's Action, not either half.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByRecUserCAClassCompa" & _
                            "nyStartDateResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByRecUserCAClassCompanyStartDat" & _
                            "eServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate(ByVal request As Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateRequest) As Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateResponse

        ''' <summary>
        ''' These join to "…ByRecUserCAClassDateResponse" and
        ''' "…ByRecUserCAClassDateServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByRecUserCAClassDate", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByRecUserCAClassDateRespon" & _
                "se"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByRecUserCAClassDateServiceFaul" & _
                "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_DelegationHstByRecUserCAClassDate(ByVal request As Get_Limit_DelegationHstByRecUserCAClassDateRequest) As Get_Limit_DelegationHstByRecUserCAClassDateResponse

        ''' <summary>
        ''' These join to "…ByFromUserCAClassCompanyDateResponse" and
        ''' "…ByFromUserCAClassCompanyDateServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByFromUserCAClassCompanyDate", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByFromUserCAClassCompan" & _
                            "yDateResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByFromUserCAClassCompanyDateSe" & _
                            "rviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Get_Limit_DelegationHstByFromUserCAClassCompanyDate(ByVal request As Get_Limit_DelegationHstByFromUserCAClassCompanyDateRequest) As Get_Limit_DelegationHstByFromUserCAClassCompanyDateResponse

        ''' <summary>
        ''' A FaultException(Of ServiceFault) carries the typed detail in its Detail property and
        ''' the fault text in Reason. For Update_Limit_DelegationHst, reading Detail gives the
        ''' ServiceFault object declared for this operation. The fields of that object are defined
        ''' by the ServiceFault type, not by anything here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_DelegationHst", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_DelegationHstResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_DelegationHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function Update_Limit_DelegationHst(ByVal request As Update_Limit_DelegationHstRequest) As Update_Limit_DelegationHstResponse

        ''' <summary>
        ''' A client built on this contract opens its channel on the first call if it has not been
        ''' opened yet. That first call, to GetFoDORDAVIOApprovalTrnCountByID or any other
        ''' operation, also pays for connection setup and any security negotiation the binding
        ''' requires, so it can take longer than later calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnCountByID", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnCountByIDResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnCountByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetFoDORDAVIOApprovalTrnCountByID(ByVal request As GetFoDORDAVIOApprovalTrnCountByIDRequest) As GetFoDORDAVIOApprovalTrnCountByIDResponse

        ''' <summary>
        ''' These join to "…CountByEventTrxIDApprovedByResponse" and
        ''' "…CountByEventTrxIDApprovedByServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprov" & _
                    "edByResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByServiceF" & _
                    "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy(ByVal request As GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByRequest) As GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByResponse

        ''' <summary>
        ''' These join to "…_EQTTotalByUserDateCompanyResponse" and
        ''' "…_EQTTotalByUserDateCompanyServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateComp" & _
                    "anyResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyServiceF" & _
                    "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany(ByVal request As GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyRequest) As GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyResponse

        ''' <summary>
        ''' These join to "…TrnByEventTrxIDApprovedByResponse" and
        ''' "…TrnByEventTrxIDApprovedByServiceFaultFault". This Action differs from the Count
        ''' operation above only by "Count", so keep the two apart when editing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByRespo" & _
                    "nse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByServiceFault" & _
                    "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy(ByVal request As GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByRequest) As GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByResponse

        ''' <summary>
        ''' "Approal" here is spelled as the service declares it, unlike "Approval" in the
        ''' neighbouring operations, and the Action uses the same spelling. Changing the spelling in
        ''' this name and Action alone would make the service reject the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApproalTrnByApprovalID", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApproalTrnByApprovalIDResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApproalTrnByApprovalIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetFoDORDAVIOApproalTrnByApprovalID(ByVal request As GetFoDORDAVIOApproalTrnByApprovalIDRequest) As GetFoDORDAVIOApproalTrnByApprovalIDResponse

        ''' <summary>
        ''' These join to "…ByTradeDateApprovedByResponse" and
        ''' "…ByTradeDateApprovedByServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnByTradeDateApprovedByResp" & _
                    "onse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnByTradeDateApprovedByServiceFault" & _
                    "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy(ByVal request As GetFoDORDAVIOApprovalTrnByTradeDateApprovedByRequest) As GetFoDORDAVIOApprovalTrnByTradeDateApprovedByResponse

        ''' <summary>
        ''' These join to "…_BNDTotalByUserDateCompanyResponse" and
        ''' "…_BNDTotalByUserDateCompanyServiceFaultFault". Apart from "BND" in place of "EQT", this
        ''' mirrors the other total operation, so check that prefix first when the two are confused.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateComp" & _
                    "anyResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyServiceF" & _
                    "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany(ByVal request As GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyRequest) As GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyResponse

        ''' <summary>
        ''' A TimeoutException or dropped connection during an update does not tell the caller
        ''' whether the service applied it. It only means no reply arrived, so repeating the call
        ''' may apply the same change a second time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateFoDORDAVIOApprovalTrn", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateFoDORDAVIOApprovalTrnResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateFoDORDAVIOApprovalTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function UpdateFoDORDAVIOApprovalTrn(ByVal request As UpdateFoDORDAVIOApprovalTrnRequest) As UpdateFoDORDAVIOApprovalTrnResponse

        ''' <summary>
        ''' This name has four capital As after "Fo", while the other approval transaction
        ''' operations have three. The Action carries the same spelling and is matched letter for
        ''' letter. The name and its Action must stay exactly as the service declares them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/FoAAAAApprovalTrnReverseByEventTrxID", ReplyAction:="http://tempuri.org/ISDFComplianceService/FoAAAAApprovalTrnReverseByEventTrxIDResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/FoAAAAApprovalTrnReverseByEventTrxIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)> _
        Function FoAAAAApprovalTrnReverseByEventTrxID(ByVal request As FoAAAAApprovalTrnReverseByEventTrxIDRequest) As FoAAAAApprovalTrnReverseByEventTrxIDResponse

    End Interface

End Namespace
