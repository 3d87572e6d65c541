' Defines the request and response message shapes for a GetCycleDetails service call. The request
' sends a single integer cycle value, and the reply returns it as a typed data table from
' dsClSetting.
Option Strict On
Option Explicit On


Namespace RS_Setting
    
    ''' <summary>
    ''' Because the contract is wrapped, the body is written inside a GetCycleDetails element in the
    ''' tempuri.org namespace, not as a bare value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCycleDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCycleDetailsRequest
        
        ''' <summary>
        ''' This is the only body member, and the field name becomes the element name on the wire,
        ''' so renaming it breaks matching with the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' Leaves v_iCycle at 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_iCycle As Integer)
            MyBase.New
            Me.v_iCycle = v_iCycle
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCycleDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCycleDetailsResponse
        
        ''' <summary>
        ''' With IsNullable set, a Nothing table is still written out as an element marked nil
        ''' rather than left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCycleDetailsResult As dsClSetting._aaDORDAVIOCycleCalsavoDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCycleDetailsResult As dsClSetting._aaDORDAVIOCycleCalsavoDataTable)
            MyBase.New
            Me.GetCycleDetailsResult = GetCycleDetailsResult
        End Sub
    End Class
    
End Namespace
