' Defines the wrapped SOAP request and reply messages for a quick cash adjustment call through the
' service proxy. The request carries a master ID, a rate, an accounting date and a maturity date,
' and the reply returns a Boolean outcome. Both messages carry r_sErrMesg, so a string goes out
' and a possibly changed one comes back.
Option Strict On
Option Explicit On


Namespace RS_CashService
    
    ''' <summary>
    ''' The body is wrapped in one element named after the operation, and the members below
    ''' serialize inside it in their Order values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executeQuickCashAdjustment", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class executeQuickCashAdjustmentRequest
        
        ''' <summary>
        ''' IsNullable makes a Nothing value go out as a nil element instead of being left out; the
        ''' Double and Date members are value types and never take Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sqMasterID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dbRate As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dtAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtMaturityDate As Date
        
        ''' <summary>
        ''' Sent as the last body element; its value on the request is separate from the one read
        ''' back on the response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name; the parameterless constructor
        ''' leaves strings as Nothing and numbers and dates at their defaults.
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="executeQuickCashAdjustmentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class executeQuickCashAdjustmentResponse
        
        ''' <summary>
        ''' Order 0 places the result element ahead of the returned error message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public executeQuickCashAdjustmentResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both reply fields in one step.
        ''' </summary>
        Public Sub New(ByVal executeQuickCashAdjustmentResult As Boolean, ByVal r_sErrMesg As String)
            MyBase.New
            Me.executeQuickCashAdjustmentResult = executeQuickCashAdjustmentResult
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
End Namespace
