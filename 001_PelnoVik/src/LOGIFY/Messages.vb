Namespace LOGIFY
    
    ''' <summary>
    ''' Wrapped request for UpdateEventTrn. Its single body member, dtEventTrn, is written inside a
    ''' wrapper element named UpdateEventTrn.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateEventTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateEventTrnRequest
        
        ''' <summary>
        ''' Order 0 fixes the member's position inside the wrapper. IsNullable lets the
        ''' XmlSerializer write a Nothing table as a nil element instead of leaving it out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtEventTrn As DsMain.EventTrnDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the table in one step, the same as assigning dtEventTrn after calling New().
        ''' </summary>
        Public Sub New(ByVal dtEventTrn As DsMain.EventTrnDataTable)
            MyBase.New
            Me.dtEventTrn = dtEventTrn
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper with no members. Returning without a fault is all the caller learns from it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateEventTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateEventTrnResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
End Namespace
