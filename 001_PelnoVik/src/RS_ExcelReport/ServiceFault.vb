Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_ExcelReport
    
    ''' <summary>
    ''' Data contract carrying a fault's message text and stack text. The Serializable attribute and
    ''' the data contract attribute let the type go through both binary and data-contract
    ''' serialization.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
    Public Class ServiceFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps the extension data out of binary serialization; this field only
        ''' holds members that the data-contract serializer did not recognise.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization succeed when the stream lacks this field; the
        ''' field is then left as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageTextField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StackTraceTextField As String
        
        ''' <summary>
        ''' Keeps unknown members read during deserialization, so they are written back out on
        ''' reserialization instead of being lost.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MessageText() As String
            Get
                Return Me.MessageTextField
            End Get
            Set
                ' This is a reference comparison, not a content comparison. Assigning the same
                ' instance, or Nothing over Nothing, raises no event, but an equal string held in
                ' a different instance still does.
                If (Object.ReferenceEquals(Me.MessageTextField, value) <> true) Then
                    Me.MessageTextField = value
                    Me.RaisePropertyChanged("MessageText")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StackTraceText() As String
            Get
                Return Me.StackTraceTextField
            End Get
            Set
                ' Same reference test as MessageText, so change notification follows instance
                ' identity, not string content.
                If (Object.ReferenceEquals(Me.StackTraceTextField, value) <> true) Then
                    Me.StackTraceTextField = value
                    Me.RaisePropertyChanged("StackTraceText")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so the setters can call this
        ''' without checking for subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
