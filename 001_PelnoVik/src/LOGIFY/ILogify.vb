' Declares a single-operation client contract for UpdateEventTrn. It is offered as a blocking call
' and as a Begin/End asynchronous pair that share one Action.
Option Strict On
Option Explicit On


Namespace LOGIFY
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="LOGIFY.ILogify")>  _
    Public Interface ILogify
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILogify/UpdateEventTrn", ReplyAction:="http://tempuri.org/ILogify/UpdateEventTrnResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateEventTrn(ByVal request As UpdateEventTrnRequest) As UpdateEventTrnResponse
        
        ''' <summary>
        ''' This shares its Action with UpdateEventTrn, so both forms reach one remote operation.
        ''' EndUpdateEventTrn must receive this IAsyncResult to return the UpdateEventTrnResponse or
        ''' rethrow a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ILogify/UpdateEventTrn", ReplyAction:="http://tempuri.org/ILogify/UpdateEventTrnResponse")>  _
        Function BeginUpdateEventTrn(ByVal request As UpdateEventTrnRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUpdateEventTrn(ByVal result As System.IAsyncResult) As UpdateEventTrnResponse
        
    End Interface
    
End Namespace
