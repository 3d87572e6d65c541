' Declares the client contract for a transaction-import service with three request-reply
' operations. In each one, a single request wrapper is serialized with XmlSerializer and a single
' response wrapper comes back. No operation declares a typed fault, so service errors reach the
' caller as a plain FaultException.
Option Strict On
Option Explicit On


Namespace CTM_WCFImportTran
    
    ''' <summary>
    ''' Client endpoint configuration must name this exact ConfigurationName as its contract, or the
    ''' endpoint cannot be resolved for this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CTM_WCFImportTran.IImportTranService")>  _
    Public Interface IImportTranService
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IImportTranService/ImportTranFromFile", ReplyAction:="http://tempuri.org/IImportTranService/ImportTranFromFileResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportTranFromFile(ByVal request As ImportTranFromFileRequest) As ImportTranFromFileResponse
        
        ''' <summary>
        ''' This ReplyAction literal is split over a line continuation and joined with &amp;, and
        ''' the joined value is what must match the service. When editing, treat both halves as one
        ''' string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IImportTranService/GetTranCountByBrokerClientTradeDateCycle", ReplyAction:="http://tempuri.org/IImportTranService/GetTranCountByBrokerClientTradeDateCycleRes"& _ 
            "ponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranCountByBrokerClientTradeDateCycle(ByVal request As GetTranCountByBrokerClientTradeDateCycleRequest) As GetTranCountByBrokerClientTradeDateCycleResponse
        
        ''' <summary>
        ''' Both Action and ReplyAction are split here. With SupportFaults set, XmlSerializer also
        ''' reads any fault detail, not only the wrappers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IImportTranService/GetTransactionByBrokerClientTradeDateCycl"& _ 
            "e", ReplyAction:="http://tempuri.org/IImportTranService/GetTransactionByBrokerClientTradeDateCycleRespons"& _ 
            "e"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTransactionByBrokerClientTradeDateCycle(ByVal request As GetTransactionByBrokerClientTradeDateCycleRequest) As GetTransactionByBrokerClientTradeDateCycleResponse
        
    End Interface
    
End Namespace
