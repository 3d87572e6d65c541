' Declares the client contract for a mail-sending service with four operations. Each one is
' offered both as a blocking call and as a Begin/End pair for the asynchronous pattern. Arguments
' are plain strings rather than wrapper objects. No XmlSerializerFormat is applied, so the default
' DataContractSerializer handles them. Every operation is request-reply with no result value, so
' the caller waits only for completion or a fault.
Option Strict On
Option Explicit On


Namespace CTM_WCFService
    
    ''' <summary>
    ''' Client endpoint configuration selects this contract by its ConfigurationName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CTM_WCFService.IEmailService")>  _
    Public Interface IEmailService
        
        ''' <summary>
        ''' Although it returns nothing, this is not a one-way call. Because it has a ReplyAction,
        ''' the caller blocks until the service replies, and a service fault is rethrown to the
        ''' caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IEmailService/SendMail", ReplyAction:="http://tempuri.org/IEmailService/SendMailResponse")>  _
        Sub SendMail(ByVal v_sEmailAddress As String, ByVal v_sHeader As String, ByVal v_sBody As String)
        
        ''' <summary>
        ''' AsyncPattern with the same Action as SendMail makes WCF treat this Begin/End pair and
        ''' the blocking method as one operation on the wire. The callback runs when the reply
        ''' arrives, and asyncState comes back through IAsyncResult.AsyncState.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IEmailService/SendMail", ReplyAction:="http://tempuri.org/IEmailService/SendMailResponse")>  _
        Function BeginSendMail(ByVal v_sEmailAddress As String, ByVal v_sHeader As String, ByVal v_sBody As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' WCF pairs this method with BeginSendMail by name, so it carries no attribute. It must
        ''' receive the IAsyncResult from that Begin call to finish the exchange and rethrow any
        ''' fault.
        ''' </summary>
        Sub EndSendMail(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' The first two arguments are BIC strings, not an address. All four parameters are String,
        ''' so the compiler cannot catch swapped arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IEmailService/SendMail_TradeMatching", ReplyAction:="http://tempuri.org/IEmailService/SendMail_TradeMatchingResponse")>  _
        Sub SendMail_TradeMatching(ByVal v_sBrokerBIC As String, ByVal v_sClientBIC As String, ByVal v_sHeader As String, ByVal v_sBody As String)
        
        ''' <summary>
        ''' This shares its Action with SendMail_TradeMatching and keeps the same parameter order,
        ''' with callback and state appended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IEmailService/SendMail_TradeMatching", ReplyAction:="http://tempuri.org/IEmailService/SendMail_TradeMatchingResponse")>  _
        Function BeginSendMail_TradeMatching(ByVal v_sBrokerBIC As String, ByVal v_sClientBIC As String, ByVal v_sHeader As String, ByVal v_sBody As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes BeginSendMail_TradeMatching. If it is never called, faults from that call go
        ''' unobserved.
        ''' </summary>
        Sub EndSendMail_TradeMatching(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' The parameter shape is identical to SendMail, but the Action is distinct, so the service
        ''' dispatches this call to a different handler.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IEmailService/SendMail_Exception", ReplyAction:="http://tempuri.org/IEmailService/SendMail_ExceptionResponse")>  _
        Sub SendMail_Exception(ByVal v_sEmailAddress As String, ByVal v_sHeader As String, ByVal v_sBody As String)
        
        ''' <summary>
        ''' Async form of SendMail_Exception, using the same Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IEmailService/SendMail_Exception", ReplyAction:="http://tempuri.org/IEmailService/SendMail_ExceptionResponse")>  _
        Function BeginSendMail_Exception(ByVal v_sEmailAddress As String, ByVal v_sHeader As String, ByVal v_sBody As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Pass it the IAsyncResult returned by BeginSendMail_Exception.
        ''' </summary>
        Sub EndSendMail_Exception(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' This uses the BIC-based parameters of SendMail_TradeMatching but has its own Action, so
        ''' the two operations cannot be swapped on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IEmailService/SendMail_TradeMatching_Reminder", ReplyAction:="http://tempuri.org/IEmailService/SendMail_TradeMatching_ReminderResponse")>  _
        Sub SendMail_TradeMatching_Reminder(ByVal v_sBrokerBIC As String, ByVal v_sClientBIC As String, ByVal v_sHeader As String, ByVal v_sBody As String)
        
        ''' <summary>
        ''' Async form of the reminder operation, using the same Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IEmailService/SendMail_TradeMatching_Reminder", ReplyAction:="http://tempuri.org/IEmailService/SendMail_TradeMatching_ReminderResponse")>  _
        Function BeginSendMail_TradeMatching_Reminder(ByVal v_sBrokerBIC As String, ByVal v_sClientBIC As String, ByVal v_sHeader As String, ByVal v_sBody As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes the reminder call and surfaces its faults.
        ''' </summary>
        Sub EndSendMail_TradeMatching_Reminder(ByVal result As System.IAsyncResult)
        
    End Interface
    
End Namespace
