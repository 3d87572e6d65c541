' Stands in for the Enterprise Library exception handling configuration
' (Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.Configuration and
' ...Common.Configuration): the "exceptionHandling" section of the program's configuration file,
' whose shape README gives.
Imports System.Collections.Specialized
Imports System.Configuration
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Namespace ExceptionHandling.Configuration

    ''' <summary>The exceptionHandling section: its exceptionPolicies.</summary>
    Public Class ExceptionHandlingSettings
        Inherits ConfigurationSection

        Public Const SectionName As String = "exceptionHandling"

        <ConfigurationProperty("exceptionPolicies")>
        Public ReadOnly Property ExceptionPolicies As NamedElementCollection(Of ExceptionPolicyData)
            Get
                Return CType(Me("exceptionPolicies"), NamedElementCollection(Of ExceptionPolicyData))
            End Get
        End Property
    End Class

    Public MustInherit Class NamedElement
        Inherits ConfigurationElement

        <ConfigurationProperty("name", IsRequired:=True, IsKey:=True)>
        Public ReadOnly Property Name As String
            Get
                Return CStr(Me("name"))
            End Get
        End Property
    End Class

    ''' <summary>A list of &lt;add name="…"&gt; elements, in the order written.</summary>
    Public Class NamedElementCollection(Of T As {NamedElement, New})
        Inherits ConfigurationElementCollection

        Protected Overrides Function CreateNewElement() As ConfigurationElement
            Return New T
        End Function

        Protected Overrides Function GetElementKey(ByVal element As ConfigurationElement) As Object
            Return CType(element, T).Name
        End Function

        Public Function Find(ByVal name As String) As T
            Return CType(BaseGet(name), T)
        End Function
    End Class

    ''' <summary>A policy: for each exception type it covers, the handlers and what follows them.</summary>
    Public Class ExceptionPolicyData
        Inherits NamedElement

        <ConfigurationProperty("exceptionTypes")>
        Public ReadOnly Property ExceptionTypes As NamedElementCollection(Of ExceptionTypeData)
            Get
                Return CType(Me("exceptionTypes"), NamedElementCollection(Of ExceptionTypeData))
            End Get
        End Property
    End Class

    Public Class ExceptionTypeData
        Inherits NamedElement

        ''' <summary>Assembly-qualified name of the exception type, e.g. "System.Exception, mscorlib".</summary>
        <ConfigurationProperty("type", IsRequired:=True)>
        Public ReadOnly Property Type As String
            Get
                Return CStr(Me("type"))
            End Get
        End Property

        <ConfigurationProperty("postHandlingAction", DefaultValue:=PostHandlingAction.NotifyRethrow)>
        Public ReadOnly Property PostHandlingAction As PostHandlingAction
            Get
                Return CType(Me("postHandlingAction"), PostHandlingAction)
            End Get
        End Property

        <ConfigurationProperty("exceptionHandlers")>
        Public ReadOnly Property ExceptionHandlers As NamedElementCollection(Of CustomHandlerData)
            Get
                Return CType(Me("exceptionHandlers"), NamedElementCollection(Of CustomHandlerData))
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A handler of the program's own: "type" names its class, which implements IExceptionHandler
    ''' and is built with a NameValueCollection of the element's other attributes.
    ''' </summary>
    Public Class CustomHandlerData
        Inherits NamedElement

        <ConfigurationProperty("type", IsRequired:=True)>
        Public ReadOnly Property Type As String
            Get
                Return CStr(Me("type"))
            End Get
        End Property

        Public ReadOnly Property Attributes As New NameValueCollection

        Protected Overrides Function OnDeserializeUnrecognizedAttribute(ByVal name As String, ByVal value As String) As Boolean
            Attributes.Add(name, value)
            Return True
        End Function
    End Class

End Namespace

Namespace Common.Configuration

    ''' <summary>Names the configuration class that a handler is built from.</summary>
    <AttributeUsage(AttributeTargets.Class)>
    Public NotInheritable Class ConfigurationElementTypeAttribute
        Inherits Attribute

        Public Sub New(ByVal configurationType As Type)
            Me.ConfigurationType = configurationType
        End Sub

        Public ReadOnly Property ConfigurationType As Type
    End Class

End Namespace
