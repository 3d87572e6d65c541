' Defines the wrapped request and response message bodies for the executeQuickCashAdjustment WCF
' operation. A caller fills executeQuickCashAdjustmentRequest with an ID, a rate and two dates,
' and the reply deserializes into executeQuickCashAdjustmentResponse, which carries a Boolean
' result and error text. Both wrappers use one shared XML namespace, and the Order values fix the
' element sequence on the wire, so renaming or renumbering members breaks compatibility with the
' service.
Option Strict On
Option Explicit On


Namespace RS_RadarDerivative
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executeQuickCashAdjustment", WrapperNamespace:="http://tempuri.org/",  _
     IsWrapped:=true)>  _
    Public Class executeQuickCashAdjustmentRequest
        
        ''' <summary>
        ''' Because the element is nullable, a Nothing ID is written as an explicit nil element
        ''' rather than being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sqMasterID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dbRate As Double
        
        ''' <summary>
        ''' Value-type members are always serialized, so a date the caller never sets goes out as
        ''' Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dtAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtMaturityDate As Date
        
        ''' <summary>
        ''' The error text is also sent in the request, as the last element, and goes out as nil
        ''' when it is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create an empty instance before it
        ''' fills the members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name, matching the body member order.
        ''' </summary>
        Public Sub New(ByVal v_sqMasterID As String, ByVal v_dbRate As Double, ByVal v_dtAccDate As Date, ByVal v_dtMaturityDate As Date, ByVal r_sErrMesg As String)
            MyBase.New
            Me.v_sqMasterID = v_sqMasterID
            Me.v_dbRate = v_dbRate
            Me.v_dtAccDate = v_dtAccDate
            Me.v_dtMaturityDate = v_dtMaturityDate
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executeQuickCashAdjustmentResponse", WrapperNamespace:="http://tempuri.org/",  _
     IsWrapped:=true)>  _
    Public Class executeQuickCashAdjustmentResponse
        
        ''' <summary>
        ''' The Boolean result and r_sErrMesg are the only values the reply returns to the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public executeQuickCashAdjustmentResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal executeQuickCashAdjustmentResult As Boolean, ByVal r_sErrMesg As String)
            MyBase.New
            Me.executeQuickCashAdjustmentResult = executeQuickCashAdjustmentResult
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
End Namespace
