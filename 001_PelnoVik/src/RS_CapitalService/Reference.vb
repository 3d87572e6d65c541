' Defines the request and response messages for two service operations, each sent as a wrapped
' SOAP body in the tempuri.org namespace. Each request carries a DataTable and an integer. Each
' response carries a Boolean result followed by a DataTable and an integer with the same names.
' The Order values fix the element sequence inside each wrapper, so inserting or renumbering a
' field changes what the other side must read. Because the members are public fields, the
' serializer reads and writes them directly, with no property code in between.
Option Strict On
Option Explicit On

Imports System

Namespace RS_CapitalService
    
    ''' <summary>
    ''' The wrapper element is named CapitalInjectionToUOT, with dtCapital first and doneNum second.
    ''' IsNullable lets a Nothing table be written as an explicit nil element rather than left out,
    ''' while doneNum, a value type, is always written and defaults to 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CapitalInjectionToUOT", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CapitalInjectionToUOTRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public doneNum As Integer
        
        ''' <summary>
        ''' The parameterless constructor lets the serialization layer create an empty message and
        ''' then fill its fields from the incoming body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the references as given, so the message shares the caller's DataTable rather than
        ''' a copy, and any change made to that table before sending is what gets serialized.
        ''' </summary>
        Public Sub New(ByVal dtCapital As System.Data.DataTable, ByVal doneNum As Integer)
            MyBase.New
            Me.dtCapital = dtCapital
            Me.doneNum = doneNum
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CapitalInjectionToUOTResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CapitalInjectionToUOTResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public CapitalInjectionToUOTResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public doneNum As Integer
        
        ''' <summary>
        ''' This empty form is filled when the response is read. CapitalInjectionToUOTResult stays
        ''' False and doneNum stays 0 until the body sets them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result comes first at Order 0, ahead of the table and the count, which matches the
        ''' element order in the response wrapper.
        ''' </summary>
        Public Sub New(ByVal CapitalInjectionToUOTResult As Boolean, ByVal dtCapital As System.Data.DataTable, ByVal doneNum As Integer)
            MyBase.New
            Me.CapitalInjectionToUOTResult = CapitalInjectionToUOTResult
            Me.dtCapital = dtCapital
            Me.doneNum = doneNum
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RSPToUOT", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RSPToUOTRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public doneNum As Integer
        
        ''' <summary>
        ''' Same layout as the capital request but wrapped as RSPToUOT, so the two requests differ
        ''' on the wire only by the wrapper element name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Like the other request constructor, this holds the caller's table by reference and
        ''' accepts any integer, including zero or a negative value, without checking it.
        ''' </summary>
        Public Sub New(ByVal dtCapital As System.Data.DataTable, ByVal doneNum As Integer)
            MyBase.New
            Me.dtCapital = dtCapital
            Me.doneNum = doneNum
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RSPToUOTResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RSPToUOTResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public RSPToUOTResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public doneNum As Integer
        
        ''' <summary>
        ''' Leaves RSPToUOTResult False and doneNum 0 until deserialization assigns the values from
        ''' the body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a complete response in one call; for example, True, a table and 5 give an
        ''' RSPToUOTResponse whose wrapper lists the result, then the table, then 5.
        ''' </summary>
        Public Sub New(ByVal RSPToUOTResult As Boolean, ByVal dtCapital As System.Data.DataTable, ByVal doneNum As Integer)
            MyBase.New
            Me.RSPToUOTResult = RSPToUOTResult
            Me.dtCapital = dtCapital
            Me.doneNum = doneNum
        End Sub
    End Class
End Namespace
