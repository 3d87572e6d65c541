' Defines the message contracts for three service operations: each request class holds an
' operation's arguments as public fields, and each response class holds a single typed DataTable
' as the result. A caller either fills the fields one by one after the parameterless constructor
' or passes them all to the full constructor, whose parameters follow the fields' Order values.
' The service framework then writes every field as a child of the wrapper element named in
' MessageContractAttribute, in ascending Order.
Option Strict On
Option Explicit On


Namespace RS_UtilityService
    
    ''' <summary>
    ''' With IsWrapped True all body members travel inside one element named StockViewDropdownList,
    ''' so changing WrapperName changes the message shape the other side must recognise.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StockViewDropdownList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class StockViewDropdownListRequest
        
        ''' <summary>
        ''' Order values start at 0 and set each field's position within the wrapper; swapping the
        ''' numbers on v_sProductType and v_sStockFilter would swap their elements in the message
        ''' while the field names stay the same.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockFilter As String
        
        ''' <summary>
        ''' Date is a value type, which is why this member has no IsNullable setting: a request
        ''' built with the parameterless constructor and never assigned sends Date.MinValue here
        ''' instead of leaving the element out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_sHistoryDate As Date
        
        ''' <summary>
        ''' Deserialization creates the object through a parameterless constructor before it sets
        ''' the fields, so one must stay alongside any constructor that takes arguments.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each parameter shares its field's name, so inside this body the bare name means the
        ''' parameter; only the Me. prefix reaches the field, and without it each assignment would
        ''' copy the parameter onto itself and leave the field unset.
        ''' </summary>
        Public Sub New(ByVal v_sProductType As String, ByVal v_sStockFilter As String, ByVal v_sHistoryDate As Date)
            MyBase.New
            Me.v_sProductType = v_sProductType
            Me.v_sStockFilter = v_sStockFilter
            Me.v_sHistoryDate = v_sHistoryDate
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StockViewDropdownListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class StockViewDropdownListResponse
        
        ''' <summary>
        ''' IsNullable True lets a result of Nothing be sent as an element marked nil, so a caller
        ''' may receive this field as Nothing and should test it before reading rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockViewDropdownListResult As dsCALSAVOCommon.StockViewDropListDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal StockViewDropdownListResult As dsCALSAVOCommon.StockViewDropListDataTable)
            MyBase.New
            Me.StockViewDropdownListResult = StockViewDropdownListResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexNavTwrrHstProductMarketValueChartData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLorvoVexNavTwrrHstProductMarketValueChartDataRequest
        
        ''' <summary>
        ''' Under the XmlSerializer, IsNullable True writes a Nothing string as an element flagged
        ''' nil rather than omitting it, so an unset v_sFundGrp still occupies its place at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrp As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dtStartDate As Date
        
        ''' <summary>
        ''' No check here ties v_dtEndDate to v_dtStartDate: both dates are sent exactly as given,
        ''' and one left unset arrives as Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtEndDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundGrp As String, ByVal v_sProductType As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date)
            MyBase.New
            Me.v_sFundGrp = v_sFundGrp
            Me.v_sProductType = v_sProductType
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexNavTwrrHstProductMarketValueChartDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLorvoVexNavTwrrHstProductMarketValueChartDataResponse
        
        ''' <summary>
        ''' The result table comes from DsProGenFo, not from dsCALSAVOCommon, so this reply's rows use
        ''' that dataset's row types.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLorvoVexNavTwrrHstProductMarketValueChartDataResult As DsProGenFo.pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLorvoVexNavTwrrHstProductMarketValueChartDataResult As DsProGenFo.pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable)
            MyBase.New
            Me.GetLorvoVexNavTwrrHstProductMarketValueChartDataResult = GetLorvoVexNavTwrrHstProductMarketValueChartDataResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTranInvType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTranInvTypeRequest
        
        ''' <summary>
        ''' Six body members follow, Order 0 through 5; the four strings accept Nothing, while
        ''' v_dtAccDate and v_bDefault always carry a value because Date and Boolean are value
        ''' types.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMasterID As String
        
        ''' <summary>
        ''' A request built through the parameterless constructor and never given v_bDefault sends
        ''' False, since a Boolean field starts at False and cannot be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public v_bDefault As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches Order 0 to 5, fund code first and v_bDefault last; the
        ''' constructor copies each one straight to its field without checking for Nothing or empty
        ''' strings.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal v_dtAccDate As Date, ByVal v_sMasterID As String, ByVal v_bDefault As Boolean)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_sProductType = v_sProductType
            Me.v_dtAccDate = v_dtAccDate
            Me.v_sMasterID = v_sMasterID
            Me.v_bDefault = v_bDefault
        End Sub
    End Class
End Namespace
