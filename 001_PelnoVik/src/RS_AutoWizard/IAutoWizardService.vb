Option Strict On
Option Explicit On


Namespace RS_AutoWizard
    
    ''' <summary>
    ''' Marked as generated from the service metadata, so hand edits here are lost whenever the
    ''' reference is updated. ConfigurationName must equal the contract attribute of the client
    ''' endpoint in the config file, or the channel factory cannot find an endpoint for this
    ''' interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_AutoWizard.IAutoWizardService")>  _
    Public Interface IAutoWizardService
        
        ''' <summary>
        ''' WCF routes each message by its Action header, so every Action and ReplyAction must match
        ''' the server's string exactly, tempuri.org namespace included. Renaming the method is
        ''' harmless because Action is given explicitly; editing the string breaks dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAutoWizardService/GetAutoWizardTree", ReplyAction:="http://tempuri.org/IAutoWizardService/GetAutoWizardTreeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAutoWizardService/GetAutoWizardTreeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetAutoWizardTree(ByVal request As PelnoVik.RS_AutoWizard.GetAutoWizardTreeRequest) As PelnoVik.RS_AutoWizard.GetAutoWizardTreeResponse
        
        ''' <summary>
        ''' GetGroups has the same shape as every operation here: one request object goes in and one
        ''' response object comes out. Inputs and results travel as members of those types rather
        ''' than as separate arguments, and the call blocks until the reply or a fault arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAutoWizardService/GetGroups", ReplyAction:="http://tempuri.org/IAutoWizardService/GetGroupsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAutoWizardService/GetGroupsServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetGroups(ByVal request As PelnoVik.RS_AutoWizard.GetGroupsRequest) As PelnoVik.RS_AutoWizard.GetGroupsResponse
        
        ''' <summary>
        ''' XmlSerializerFormat makes WCF serialize the request and response with XmlSerializer
        ''' instead of DataContractSerializer. So XML serialization attributes on those types, not
        ''' data contract attributes, decide the element names and order on the wire, and a type
        ''' change that alters them stops the server from reading the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAutoWizardService/GetFieldByGroup", ReplyAction:="http://tempuri.org/IAutoWizardService/GetFieldByGroupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAutoWizardService/GetFieldByGroupServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetFieldByGroup(ByVal request As PelnoVik.RS_AutoWizard.GetFieldByGroupRequest) As PelnoVik.RS_AutoWizard.GetFieldByGroupResponse
        
        ''' <summary>
        ''' The fault contract lets a ServiceFault sent by the server reach the caller as
        ''' FaultException(Of ServiceFault) with its detail readable. Name and Namespace must match
        ''' the detail element the server writes, or the client cannot map that detail to
        ''' ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAutoWizardService/GetFieldByAutoWizardID", ReplyAction:="http://tempuri.org/IAutoWizardService/GetFieldByAutoWizardIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAutoWizardService/GetFieldByAutoWizardIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetFieldByAutoWizardID(ByVal request As PelnoVik.RS_AutoWizard.GetFieldByAutoWizardIDRequest) As PelnoVik.RS_AutoWizard.GetFieldByAutoWizardIDResponse
        
        ''' <summary>
        ''' Failures the fault contract does not declare, such as timeouts or dropped connections,
        ''' arrive as other exceptions. A caller that catches only FaultException(Of ServiceFault)
        ''' around GetAutoWizardByID will not handle them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAutoWizardService/GetAutoWizardByID", ReplyAction:="http://tempuri.org/IAutoWizardService/GetAutoWizardByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAutoWizardService/GetAutoWizardByIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetAutoWizardByID(ByVal request As PelnoVik.RS_AutoWizard.GetAutoWizardByIDRequest) As PelnoVik.RS_AutoWizard.GetAutoWizardByIDResponse
        
        ''' <summary>
        ''' All six operations declare the same ServiceFault type with the same Name and Namespace,
        ''' so one catch of FaultException(Of ServiceFault) handles the declared server faults of
        ''' any call on this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAutoWizardService/GetOptionByFieldID", ReplyAction:="http://tempuri.org/IAutoWizardService/GetOptionByFieldIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAutoWizardService/GetOptionByFieldIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetOptionByFieldID(ByVal request As PelnoVik.RS_AutoWizard.GetOptionByFieldIDRequest) As PelnoVik.RS_AutoWizard.GetOptionByFieldIDResponse
        
    End Interface
    
End Namespace
