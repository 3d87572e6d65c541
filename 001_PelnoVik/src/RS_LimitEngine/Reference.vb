' Defines client-side contract types for a remote limit calculation and a proxy for a report
' service. GetLimitRequest and GetLimitResponse are wrapped message contracts. The request carries
' fund, stock, transaction and allocation values plus r_bLimitFlag and r_dThreshold, and the
' response returns a Double result alongside new values for those same two fields. ServiceFault is
' an XML-serialized fault detail holding a message and a stack trace. ExcelReportServiceClient
' forwards every call unchanged to the channel that ClientBase builds from configuration or from
' an explicit binding and address.
Option Strict On
Option Explicit On

Imports System.ServiceModel

Namespace RS_LimitEngine

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLimit", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLimitRequest

        ''' <summary>
        ''' Order fixes where each element sits inside the GetLimit wrapper, so any renumbering or
        ''' reordering must match the service's contract, or the fields will not bind.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public r_bLimitFlag As Boolean

        ''' <summary>
        ''' IsNullable true sends a Nothing string as an element marked nil instead of leaving it
        ''' out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strFundCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strStockCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strTrnMode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strOrderAllo As String

        ''' <summary>
        ''' Value-type members are always serialized, so an unset settle leg goes out as 0 and an
        ''' unset flag as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_iSettleLeg As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public iCashLimit As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public r_dThreshold As Double

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Arguments follow the same sequence as the Order values, Order 0 through Order 7.
        ''' </summary>
        Public Sub New(ByVal r_bLimitFlag As Boolean, ByVal v_strFundCode As String, ByVal v_strStockCode As String, ByVal v_strTrnMode As String, ByVal v_strOrderAllo As String, ByVal v_iSettleLeg As Integer, ByVal iCashLimit As Integer, ByVal r_dThreshold As Double)
            MyBase.New()
            Me.r_bLimitFlag = r_bLimitFlag
            Me.v_strFundCode = v_strFundCode
            Me.v_strStockCode = v_strStockCode
            Me.v_strTrnMode = v_strTrnMode
            Me.v_strOrderAllo = v_strOrderAllo
            Me.v_iSettleLeg = v_iSettleLeg
            Me.iCashLimit = iCashLimit
            Me.r_dThreshold = r_dThreshold
        End Sub

    End Class

    ''' <summary>
    ''' The wrapper name must match the element the service writes back, or the response will not
    ''' deserialize into these fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLimitResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
     Public Class GetLimitResponse

        ''' <summary>
        ''' The result comes first, followed by the flag and threshold as returned by the service,
        ''' which callers read in place of the values they sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetLimitResult As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public r_bLimitFlag As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public r_dThreshold As Double

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal GetLimitResult As Double, ByVal r_bLimitFlag As Boolean, ByVal r_dThreshold As Double)
            MyBase.New()
            Me.GetLimitResult = GetLimitResult
            Me.r_bLimitFlag = r_bLimitFlag
            Me.r_dThreshold = r_dThreshold
        End Sub

    End Class

    ''' <summary>
    ''' The XML namespace must equal the one the service uses for its fault type, so the fault
    ''' detail can be read back as a ServiceFault.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
    Public Class ServiceFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private messageTextField As String

        Private stackTraceTextField As String

        Public Sub New()
            MyBase.New()
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                Return Me.messageTextField
            End Get
            Set (ByVal value As String)
                Me.messageTextField = value
                ' PropertyChanged fires on every assignment, even when the new text equals the
                ' old.
                Me.RaisePropertyChanged("MessageText")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property StackTraceText() As String
            Get
                Return Me.stackTraceTextField
            End Get
            Set (ByVal value As String)
                Me.stackTraceTextField = value
                Me.RaisePropertyChanged("StackTraceText")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setting either property without
        ''' subscribers is harmless.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

    End Class
End Namespace

Namespace RS_ExcelReport
    ''' <summary>
    ''' A typed proxy whose methods each issue exactly one call on the shared channel, with no local
    ''' logic in between.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ExcelReportServiceClient
        Inherits System.ServiceModel.ClientBase(Of IExcelReportService)
        Implements IExcelReportService

        ''' <summary>
        ''' Takes the endpoint for IExcelReportService from the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Selects a named endpoint element from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Uses the named configuration but overrides its address with the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the endpoint entirely in code, bypassing the configuration file.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Channel is created by ClientBase on first use, so communication errors and service
        ''' faults propagate straight to the caller.
        ''' </summary>
        Public Function GetParamList(ByVal v_sStoredProcName As String) As System.Data.SqlClient.SqlParameter() Implements IExcelReportService.GetParamList
            Return MyBase.Channel.GetParamList(v_sStoredProcName)
        End Function

        ''' <summary>
        ''' The returned string and the table passed back through ov_DT are two separate outputs,
        ''' and callers must read both.
        ''' </summary>
        Public Function GetReportData(ByVal v_sStoreProcName As String, ByVal v_sReportName As String, ByRef ov_DT As System.Data.DataTable, ByVal ov_ObjParam() As String) As String Implements IExcelReportService.GetReportData
            Return MyBase.Channel.GetReportData(v_sStoreProcName, v_sReportName, ov_DT, ov_ObjParam)
        End Function

        ''' <summary>
        ''' Sends a function name with a table and gets no return value back, so only an exception
        ''' signals a failure.
        ''' </summary>
        Public Sub Multipurpose(ByVal v_sFunction As String, ByVal v_DT As System.Data.DataTable) Implements IExcelReportService.Multipurpose
            MyBase.Channel.Multipurpose(v_sFunction, v_DT)
        End Sub

    End Class
End Namespace
