Namespace RS_MatchingEngine
    
    ''' <summary>
    ''' Request body for the CTMMatchedTradeReport operation. Because IsWrapped is true, the two
    ''' members travel as child elements inside one wrapper element named CTMMatchedTradeReport, and
    ''' the service matches on that wrapper name and namespace. The reply is read into
    ''' CTMMatchedTradeReportResponse, whose wrapper name is the same name with Response appended.
    ''' Renaming the wrapper or the namespace would stop the service from recognising the message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CTMMatchedTradeReport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CTMMatchedTradeReportRequest
        
        ''' <summary>
        ''' Cycle number, sent first (Order 0). It is an Integer and cannot be Nothing, so it
        ''' carries no IsNullable setting. If a caller uses the parameterless constructor and never
        ''' sets it, the request still carries cycle 0 rather than leaving the element out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' Trade date, sent second (Order 1). If it is never assigned, it stays at Date.MinValue
        ''' (midnight on 1 January of year 1), and that value goes on the wire as a real date. The
        ''' full value is serialized, time of day included, so a caller that means a whole day
        ''' should pass a date with no time part.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtTradeDate As Date
        
        ''' <summary>
        ''' The serializer uses this constructor to create the object before it fills the fields
        ''' from an incoming body. Callers can also use it and then set fields one by one. Both
        ''' value fields start at their defaults: cycle 0 and Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow the same order as the Order values, cycle then date. Nothing is
        ''' validated: a negative cycle or a default date passes straight into the message.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer, ByVal v_dtTradeDate As Date)
            MyBase.New
            ' Me is needed because the parameter has the same name as the field and hides it.
            ' Without Me, the line would assign the parameter to itself and the field would keep
            ' its default.
            Me.v_iCycle = v_iCycle
            Me.v_dtTradeDate = v_dtTradeDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for CTMMatchedTradeReport. It has one body member, a typed table from
    ''' DsProGenFo, which the calling proxy reads once the call returns.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CTMMatchedTradeReportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CTMMatchedTradeReportResponse
        
        ''' <summary>
        ''' Rows returned by the report. IsNullable is true, so when the XmlSerializer writes this
        ''' message, a Nothing table is sent as an explicit nil element rather than dropped. A
        ''' caller must test for Nothing before reading rows, because an empty result and a missing
        ''' table arrive differently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CTMMatchedTradeReportResult As DsProGenFo.CTMMatchedTradeRptDataTable
        
        ''' <summary>
        ''' Gives the serializer an empty instance to fill when it reads the reply; the result field
        ''' stays Nothing until then.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference as passed, with no copy, so later changes made through the
        ''' caller's reference show up in this message.
        ''' </summary>
        Public Sub New(ByVal CTMMatchedTradeReportResult As DsProGenFo.CTMMatchedTradeRptDataTable)
            MyBase.New
            Me.CTMMatchedTradeReportResult = CTMMatchedTradeReportResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for DeleteFoCTMMapStockByExtCode. The only key it carries is one external code,
    ''' so the service has nothing else here to narrow which mapping it deletes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteFoCTMMapStockByExtCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteFoCTMMapStockByExtCodeRequest
        
        ''' <summary>
        ''' External code for the mapping to delete. IsNullable is true, so Nothing is written as a
        ''' nil element, not omitted; whatever the service does with a nil key happens on its side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExtCode As String
        
        ''' <summary>
        ''' Leaves v_sExtCode as Nothing. If a caller sends the request without assigning it, the
        ''' service receives a nil code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single key. The value goes into the message as given: it is not trimmed and its
        ''' case is not changed.
        ''' </summary>
        Public Sub New(ByVal v_sExtCode As String)
            MyBase.New
            Me.v_sExtCode = v_sExtCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the stock-mapping delete. It declares no body members, so the wrapper element
    ''' comes back empty and no count of deleted rows is returned. A call counts as complete when it
    ''' returns without a fault.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteFoCTMMapStockByExtCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteFoCTMMapStockByExtCodeResponse
        
        ''' <summary>
        ''' Only needed so the serializer can build the empty reply object.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for DeleteFoCTMPositionTrnByBrokerBIC, with three members in order: broker BIC,
    ''' trade date, cycle. GetFoCTMPositionTrnByBIC_Date_CycleRequest and
    ''' GetFoCTMPositionTrnByBrokerBIC_TradeDate_AllRequest carry the same three members in the same
    ''' order and types, so one set of caller values can fill all three.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteFoCTMPositionTrnByBrokerBIC", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteFoCTMPositionTrnByBrokerBICRequest
        
        ''' <summary>
        ''' Broker BIC string, sent first. IsNullable is true, so a Nothing BIC is sent as nil
        ''' rather than left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBrokerBIC As String
        
        ''' <summary>
        ''' Trade date, sent second. An unset field goes out as Date.MinValue, not as a missing
        ''' element, so leaving it unset is not the same as leaving out a filter.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtTradeDate As Date
        
        ''' <summary>
        ''' Cycle, sent third. It defaults to 0 when the parameterless constructor is used.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' Used by the serializer. It leaves the BIC as Nothing, the date as Date.MinValue and the
        ''' cycle as 0, and all three are sent as they stand.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter order is string, Date, Integer. Each argument has a different type, so
        ''' swapping two of them fails at compile time instead of sending wrong data.
        ''' </summary>
        Public Sub New(ByVal v_sBrokerBIC As String, ByVal v_dtTradeDate As Date, ByVal v_iCycle As Integer)
            MyBase.New
            Me.v_sBrokerBIC = v_sBrokerBIC
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_iCycle = v_iCycle
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the position delete. It has no body members, so only the absence of a fault shows
    ''' that the call went through.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteFoCTMPositionTrnByBrokerBICResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteFoCTMPositionTrnByBrokerBICResponse
        
        ''' <summary>
        ''' Present so the serializer can create the empty reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetDataByCPCode, keyed by one CP code. The reply type,
    ''' BoAAAPHMExcelColDataTable, is the same typed table that GetPHMExcelCol returns and
    ''' UpdatePHMExcelColRequest sends.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataByCPCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDataByCPCodeRequest
        
        ''' <summary>
        ''' CP code that selects the rows. IsNullable is true, so Nothing is sent as an explicit nil
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        ''' <summary>
        ''' Leaves the CP code as Nothing until a caller or the serializer sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the code exactly as passed.
        ''' </summary>
        Public Sub New(ByVal v_sCPCode As String)
            MyBase.New
            Me.v_sCPCode = v_sCPCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetDataByCPCode. It wraps one BoAAAPHMExcelColDataTable, and because the type
    ''' matches UpdatePHMExcelColRequest.v_DT, a caller can edit the returned table and send it back
    ''' without converting it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataByCPCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDataByCPCodeResponse
        
        ''' <summary>
        ''' Returned table, which may arrive as Nothing because it is marked nullable. Check for
        ''' Nothing before looking at its rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDataByCPCodeResult As DsProGenBo.BoAAAPHMExcelColDataTable
        
        ''' <summary>
        ''' Serializer entry point; the result stays Nothing until the body is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's table reference without copying it.
        ''' </summary>
        Public Sub New(ByVal GetDataByCPCodeResult As DsProGenBo.BoAAAPHMExcelColDataTable)
            MyBase.New
            Me.GetDataByCPCodeResult = GetDataByCPCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetExtCodeByLocalCodeAndSourceType, with two strings: local code (Order 0),
    ''' then source type (Order 1). GetFoCTMMapFundPdfBySourceType_LocalCodeRequest carries the same
    ''' two values in the opposite order, and both constructors take two strings, so passing the
    ''' arguments in the wrong order compiles and sends swapped values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExtCodeByLocalCodeAndSourceType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetExtCodeByLocalCodeAndSourceTypeRequest
        
        ''' <summary>
        ''' Local code, the first element inside the wrapper. It is nullable on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLocalCode As String
        
        ''' <summary>
        ''' Source type, the second element. A Nothing value is sent as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceType As String
        
        ''' <summary>
        ''' Leaves both strings as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the local code first and the source type second, matching the Order values. Both
        ''' are strings, so the compiler will not catch swapped arguments.
        ''' </summary>
        Public Sub New(ByVal v_sLocalCode As String, ByVal v_sSourceType As String)
            MyBase.New
            Me.v_sLocalCode = v_sLocalCode
            Me.v_sSourceType = v_sSourceType
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetExtCodeByLocalCodeAndSourceType. It carries a single string instead of a table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExtCodeByLocalCodeAndSourceTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetExtCodeByLocalCodeAndSourceTypeResponse
        
        ''' <summary>
        ''' The external code looked up by the service. IsNullable is true, so a nil element comes
        ''' back as Nothing, and a caller needs to handle that before using the value as a key in
        ''' later calls such as GetFoCTMMapStockByExtCode.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetExtCodeByLocalCodeAndSourceTypeResult As String
        
        ''' <summary>
        ''' Lets the serializer create the reply; the result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the string result as given.
        ''' </summary>
        Public Sub New(ByVal GetExtCodeByLocalCodeAndSourceTypeResult As String)
            MyBase.New
            Me.GetExtCodeByLocalCodeAndSourceTypeResult = GetExtCodeByLocalCodeAndSourceTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetFoCTMMapFundPdf. It declares no body members, so the wrapper element is
    ''' sent empty and the call takes no filter.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMMapFundPdf", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMMapFundPdfRequest
        
        ''' <summary>
        ''' The only constructor, since there is nothing to set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetFoCTMMapFundPdf. FoCTMMapFundPdfDataTable is also the reply type of the
    ''' ByExtCode, ByLocalCode, BySourceType_ExtCode and BySourceType_LocalCode variants, and the
    ''' input of UpdateFoCTMMapFundPdfRequest, so rows from any of those reads can be passed to the
    ''' update.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMMapFundPdfResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMMapFundPdfResponse
        
        ''' <summary>
        ''' Fund mapping table. It is nullable on the wire, so check it for Nothing before reading
        ''' rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCTMMapFundPdfResult As DsProGenFo.FoCTMMapFundPdfDataTable
        
        ''' <summary>
        ''' Serializer entry point; the field stays Nothing until it is filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the reference passed in, with no copy.
        ''' </summary>
        Public Sub New(ByVal GetFoCTMMapFundPdfResult As DsProGenFo.FoCTMMapFundPdfDataTable)
            MyBase.New
            Me.GetFoCTMMapFundPdfResult = GetFoCTMMapFundPdfResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetFoCTMMapFundPdfByExtCode. It has a single string key and returns the
    ''' same table type as the unfiltered GetFoCTMMapFundPdf.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMMapFundPdfByExtCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMMapFundPdfByExtCodeRequest
        
        ''' <summary>
        ''' External code used as the filter, sent as nil when it is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExtCode As String
        
        ''' <summary>
        ''' Leaves the key as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the external code as passed.
        ''' </summary>
        Public Sub New(ByVal v_sExtCode As String)
            MyBase.New
            Me.v_sExtCode = v_sExtCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the fund lookup by external code. It holds one FoCTMMapFundPdfDataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMMapFundPdfByExtCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMMapFundPdfByExtCodeResponse
        
        ''' <summary>
        ''' Matching rows, or Nothing when the reply carries a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCTMMapFundPdfByExtCodeResult As DsProGenFo.FoCTMMapFundPdfDataTable
        
        ''' <summary>
        ''' Used by the serializer to create the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference without copying it.
        ''' </summary>
        Public Sub New(ByVal GetFoCTMMapFundPdfByExtCodeResult As DsProGenFo.FoCTMMapFundPdfDataTable)
            MyBase.New
            Me.GetFoCTMMapFundPdfByExtCodeResult = GetFoCTMMapFundPdfByExtCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetFoCTMMapFundPdfByLocalCode. It has the same shape as the ByExtCode
    ''' request, but the key goes in an element named v_sLocalCode, so the service reads it as a
    ''' local code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMMapFundPdfByLocalCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMMapFundPdfByLocalCodeRequest
        
        ''' <summary>
        ''' Local code filter, sent as nil when it is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLocalCode As String
        
        ''' <summary>
        ''' Leaves the local code as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the local code unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sLocalCode As String)
            MyBase.New
            Me.v_sLocalCode = v_sLocalCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the fund lookup by local code. It uses the same table type as the other fund
    ''' mapping reads.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMMapFundPdfByLocalCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMMapFundPdfByLocalCodeResponse
        
        ''' <summary>
        ''' Returned table, which may be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCTMMapFundPdfByLocalCodeResult As DsProGenFo.FoCTMMapFundPdfDataTable
        
        ''' <summary>
        ''' Empty instance for the serializer.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's table reference.
        ''' </summary>
        Public Sub New(ByVal GetFoCTMMapFundPdfByLocalCodeResult As DsProGenFo.FoCTMMapFundPdfDataTable)
            MyBase.New
            Me.GetFoCTMMapFundPdfByLocalCodeResult = GetFoCTMMapFundPdfByLocalCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetFoCTMMapFundPdfBySourceType_ExtCode, with two strings: source type
    ''' first, external code second. The message carries both elements, so the filter is the pair of
    ''' them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMMapFundPdfBySourceType_ExtCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMMapFundPdfBySourceType_ExtCodeRequest
        
        ''' <summary>
        ''' Source type, Order 0, nullable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceType As String
        
        ''' <summary>
        ''' External code, Order 1, nullable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExtCode As String
        
        ''' <summary>
        ''' Leaves both strings as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Source type comes first and external code second, in line with the Order values. Both
        ''' are strings, so transposed arguments still compile.
        ''' </summary>
        Public Sub New(ByVal v_sSourceType As String, ByVal v_sExtCode As String)
            MyBase.New
            Me.v_sSourceType = v_sSourceType
            Me.v_sExtCode = v_sExtCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the two-key fund lookup. It holds a FoCTMMapFundPdfDataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMMapFundPdfBySourceType_ExtCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMMapFundPdfBySourceType_ExtCodeResponse
        
        ''' <summary>
        ''' Result rows, nullable on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCTMMapFundPdfBySourceType_ExtCodeResult As DsProGenFo.FoCTMMapFundPdfDataTable
        
        ''' <summary>
        ''' Used by the serializer.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table without copying it.
        ''' </summary>
        Public Sub New(ByVal GetFoCTMMapFundPdfBySourceType_ExtCodeResult As DsProGenFo.FoCTMMapFundPdfDataTable)
            MyBase.New
            Me.GetFoCTMMapFundPdfBySourceType_ExtCodeResult = GetFoCTMMapFundPdfBySourceType_ExtCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetFoCTMMapFundPdfBySourceType_LocalCode: source type first, then local
    ''' code. This is the reverse of the element order in GetExtCodeByLocalCodeAndSourceTypeRequest,
    ''' which puts local code first.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMMapFundPdfBySourceType_LocalCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMMapFundPdfBySourceType_LocalCodeRequest
        
        ''' <summary>
        ''' Source type, sent first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceType As String
        
        ''' <summary>
        ''' Local code, sent second.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLocalCode As String
        
        ''' <summary>
        ''' Leaves both keys as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Source type, then local code. Check the argument order against the
        ''' GetExtCodeByLocalCodeAndSourceType constructor, which takes the two strings the other
        ''' way round.
        ''' </summary>
        Public Sub New(ByVal v_sSourceType As String, ByVal v_sLocalCode As String)
            MyBase.New
            Me.v_sSourceType = v_sSourceType
            Me.v_sLocalCode = v_sLocalCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the fund lookup by source type and local code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMMapFundPdfBySourceType_LocalCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMMapFundPdfBySourceType_LocalCodeResponse
        
        ''' <summary>
        ''' Fund mapping rows, or Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCTMMapFundPdfBySourceType_LocalCodeResult As DsProGenFo.FoCTMMapFundPdfDataTable
        
        ''' <summary>
        ''' Serializer construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the reference as passed.
        ''' </summary>
        Public Sub New(ByVal GetFoCTMMapFundPdfBySourceType_LocalCodeResult As DsProGenFo.FoCTMMapFundPdfDataTable)
            MyBase.New
            Me.GetFoCTMMapFundPdfBySourceType_LocalCodeResult = GetFoCTMMapFundPdfBySourceType_LocalCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetFoCTMMapStockByExtCode. It mirrors the fund lookup by external code but
    ''' returns FoCTMMapStockPdfDataTable rows, the same table type that
    ''' UpdateFoCTMMapStockPdfRequest sends.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMMapStockByExtCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMMapStockByExtCodeRequest
        
        ''' <summary>
        ''' External code key, nullable on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExtCode As String
        
        ''' <summary>
        ''' Leaves the key as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the external code.
        ''' </summary>
        Public Sub New(ByVal v_sExtCode As String)
            MyBase.New
            Me.v_sExtCode = v_sExtCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the stock lookup by external code. FoCTMMapStockPdfDataTable is also returned by
    ''' GetFoCTMMapStockByLocalCode, GetFoCTMMapStockBySourceType, GetFoCTMMapStockPdf and
    ''' GetNorrotorCashMappingCode.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMMapStockByExtCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMMapStockByExtCodeResponse
        
        ''' <summary>
        ''' Stock mapping rows, which may be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCTMMapStockByExtCodeResult As DsProGenFo.FoCTMMapStockPdfDataTable
        
        ''' <summary>
        ''' Used by the serializer.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference.
        ''' </summary>
        Public Sub New(ByVal GetFoCTMMapStockByExtCodeResult As DsProGenFo.FoCTMMapStockPdfDataTable)
            MyBase.New
            Me.GetFoCTMMapStockByExtCodeResult = GetFoCTMMapStockByExtCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetFoCTMMapStockByLocalCode, with a single local code key.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMMapStockByLocalCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMMapStockByLocalCodeRequest
        
        ''' <summary>
        ''' Local code filter, sent as nil when it is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLocalCode As String
        
        ''' <summary>
        ''' Leaves the local code as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the local code unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sLocalCode As String)
            MyBase.New
            Me.v_sLocalCode = v_sLocalCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the stock lookup by local code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMMapStockByLocalCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMMapStockByLocalCodeResponse
        
        ''' <summary>
        ''' Result table, nullable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCTMMapStockByLocalCodeResult As DsProGenFo.FoCTMMapStockPdfDataTable
        
        ''' <summary>
        ''' Serializer construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the reference without copying it.
        ''' </summary>
        Public Sub New(ByVal GetFoCTMMapStockByLocalCodeResult As DsProGenFo.FoCTMMapStockPdfDataTable)
            MyBase.New
            Me.GetFoCTMMapStockByLocalCodeResult = GetFoCTMMapStockByLocalCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetFoCTMMapStockBySourceType. Its only filter is the source type, with no
    ''' code key.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMMapStockBySourceType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMMapStockBySourceTypeRequest
        
        ''' <summary>
        ''' Source type value, nil on the wire when it is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceType As String
        
        ''' <summary>
        ''' Leaves the source type as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the source type.
        ''' </summary>
        Public Sub New(ByVal v_sSourceType As String)
            MyBase.New
            Me.v_sSourceType = v_sSourceType
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the stock lookup by source type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMMapStockBySourceTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMMapStockBySourceTypeResponse
        
        ''' <summary>
        ''' Rows for that source type, or Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCTMMapStockBySourceTypeResult As DsProGenFo.FoCTMMapStockPdfDataTable
        
        ''' <summary>
        ''' Used by the serializer.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference as passed.
        ''' </summary>
        Public Sub New(ByVal GetFoCTMMapStockBySourceTypeResult As DsProGenFo.FoCTMMapStockPdfDataTable)
            MyBase.New
            Me.GetFoCTMMapStockBySourceTypeResult = GetFoCTMMapStockBySourceTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetFoCTMMapStockPdf. It has no members, so the request wrapper is empty and
    ''' no filter is sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMMapStockPdf", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMMapStockPdfRequest
        
        ''' <summary>
        ''' The only constructor, because there is nothing to set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the unfiltered stock mapping read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMMapStockPdfResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMMapStockPdfResponse
        
        ''' <summary>
        ''' Stock mapping table, which may come back as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCTMMapStockPdfResult As DsProGenFo.FoCTMMapStockPdfDataTable
        
        ''' <summary>
        ''' Serializer construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the table reference.
        ''' </summary>
        Public Sub New(ByVal GetFoCTMMapStockPdfResult As DsProGenFo.FoCTMMapStockPdfDataTable)
            MyBase.New
            Me.GetFoCTMMapStockPdfResult = GetFoCTMMapStockPdfResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetFoCTMPositionTrn. It has no parameters and sends an empty wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMPositionTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMPositionTrnRequest
        
        ''' <summary>
        ''' The only constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the unfiltered position read. FoCTMPositionTrnDataTable is the reply type of seven
    ''' position operations here and the input of UpdateFoCTMPositionTrnRequest, so rows from any of
    ''' those reads fit the update without conversion.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMPositionTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMPositionTrnResponse
        
        ''' <summary>
        ''' Position rows, nullable on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCTMPositionTrnResult As DsProGenFo.FoCTMPositionTrnDataTable
        
        ''' <summary>
        ''' Serializer construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference.
        ''' </summary>
        Public Sub New(ByVal GetFoCTMPositionTrnResult As DsProGenFo.FoCTMPositionTrnDataTable)
            MyBase.New
            Me.GetFoCTMPositionTrnResult = GetFoCTMPositionTrnResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetFoCTMPositionTrnByBIC_Date_Cycle. It has the same three members, in the
    ''' same order, as the position delete request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMPositionTrnByBIC_Date_Cycle", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMPositionTrnByBIC_Date_CycleRequest
        
        ''' <summary>
        ''' Broker BIC, Order 0, sent as nil when it is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBrokerBIC As String
        
        ''' <summary>
        ''' Trade date, Order 1. When it is unset, Date.MinValue is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtTradeDate As Date
        
        ''' <summary>
        ''' Cycle, Order 2. When it is unset, 0 is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' Leaves the BIC as Nothing, the date as Date.MinValue and the cycle as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments are string, Date, Integer, matching the Order values.
        ''' </summary>
        Public Sub New(ByVal v_sBrokerBIC As String, ByVal v_dtTradeDate As Date, ByVal v_iCycle As Integer)
            MyBase.New
            Me.v_sBrokerBIC = v_sBrokerBIC
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_iCycle = v_iCycle
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the position read by BIC, date and cycle.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMPositionTrnByBIC_Date_CycleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMPositionTrnByBIC_Date_CycleResponse
        
        ''' <summary>
        ''' Matching positions, or Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCTMPositionTrnByBIC_Date_CycleResult As DsProGenFo.FoCTMPositionTrnDataTable
        
        ''' <summary>
        ''' Serializer construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the table reference.
        ''' </summary>
        Public Sub New(ByVal GetFoCTMPositionTrnByBIC_Date_CycleResult As DsProGenFo.FoCTMPositionTrnDataTable)
            MyBase.New
            Me.GetFoCTMPositionTrnByBIC_Date_CycleResult = GetFoCTMPositionTrnByBIC_Date_CycleResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetFoCTMPositionTrnByBrokerBIC_TradeDate_All. Like the BIC_Date_Cycle
    ''' request, it carries a cycle member, so a cycle value is sent whether or not the service uses
    ''' it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMPositionTrnByBrokerBIC_TradeDate_All", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMPositionTrnByBrokerBIC_TradeDate_AllRequest
        
        ''' <summary>
        ''' Broker BIC, sent first and nullable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBrokerBIC As String
        
        ''' <summary>
        ''' Trade date, sent second.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtTradeDate As Date
        
        ''' <summary>
        ''' Cycle, sent third. It is 0 if the caller does not set it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' Leaves all three members at their defaults.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The same signature as the BIC_Date_Cycle constructor, so switching a call between the
        ''' two operations does not change the argument list.
        ''' </summary>
        Public Sub New(ByVal v_sBrokerBIC As String, ByVal v_dtTradeDate As Date, ByVal v_iCycle As Integer)
            MyBase.New
            Me.v_sBrokerBIC = v_sBrokerBIC
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_iCycle = v_iCycle
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the broker and trade date read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMPositionTrnByBrokerBIC_TradeDate_AllResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMPositionTrnByBrokerBIC_TradeDate_AllResponse
        
        ''' <summary>
        ''' Position rows, which may be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCTMPositionTrnByBrokerBIC_TradeDate_AllResult As DsProGenFo.FoCTMPositionTrnDataTable
        
        ''' <summary>
        ''' Serializer construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference.
        ''' </summary>
        Public Sub New(ByVal GetFoCTMPositionTrnByBrokerBIC_TradeDate_AllResult As DsProGenFo.FoCTMPositionTrnDataTable)
            MyBase.New
            Me.GetFoCTMPositionTrnByBrokerBIC_TradeDate_AllResult = GetFoCTMPositionTrnByBrokerBIC_TradeDate_AllResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetFoCTMPositionTrnByCTMID, with a single string key.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMPositionTrnByCTMID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMPositionTrnByCTMIDRequest
        
        ''' <summary>
        ''' The v_sCTMID value used as the filter, sent as nil when it is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCTMID As String
        
        ''' <summary>
        ''' Leaves the key as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the key as passed.
        ''' </summary>
        Public Sub New(ByVal v_sCTMID As String)
            MyBase.New
            Me.v_sCTMID = v_sCTMID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the position read by v_sCTMID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMPositionTrnByCTMIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMPositionTrnByCTMIDResponse
        
        ''' <summary>
        ''' Result rows, nullable on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCTMPositionTrnByCTMIDResult As DsProGenFo.FoCTMPositionTrnDataTable
        
        ''' <summary>
        ''' Serializer construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the table reference.
        ''' </summary>
        Public Sub New(ByVal GetFoCTMPositionTrnByCTMIDResult As DsProGenFo.FoCTMPositionTrnDataTable)
            MyBase.New
            Me.GetFoCTMPositionTrnByCTMIDResult = GetFoCTMPositionTrnByCTMIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetFoCTMPositionTrnByMatchTrade, with six members: five strings (broker
    ''' BIC, client BIC, stock code, trn code, fund code) followed by an Integer cycle. Because five
    ''' neighbouring parameters share a type, any swap among them compiles and sends the values to
    ''' the wrong elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMPositionTrnByMatchTrade", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMPositionTrnByMatchTradeRequest
        
        ''' <summary>
        ''' Broker BIC, Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBrokerBIC As String
        
        ''' <summary>
        ''' Client BIC, Order 1. It shares a type with the broker BIC, so the two are easy to
        ''' transpose.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sClientBIC As String
        
        ''' <summary>
        ''' Stock code, Order 2, nullable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Trn code, Order 3, nullable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        ''' <summary>
        ''' Fund code, Order 4, nullable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Cycle, Order 5, the only value-type member. It defaults to 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' Leaves the five strings as Nothing and the cycle as 0. Each unset string is sent as a
        ''' nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order follows Order 0 to 5. For example, New(b, c, s, t, f, 2) puts b in
        ''' v_sBrokerBIC and 2 in v_iCycle.
        ''' </summary>
        Public Sub New(ByVal v_sBrokerBIC As String, ByVal v_sClientBIC As String, ByVal v_sStockCode As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_iCycle As Integer)
            MyBase.New
            Me.v_sBrokerBIC = v_sBrokerBIC
            Me.v_sClientBIC = v_sClientBIC
            Me.v_sStockCode = v_sStockCode
            Me.v_sTrnCode = v_sTrnCode
            Me.v_sFundCode = v_sFundCode
            Me.v_iCycle = v_iCycle
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the position read by trade details.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMPositionTrnByMatchTradeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMPositionTrnByMatchTradeResponse
        
        ''' <summary>
        ''' Matching positions, or Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCTMPositionTrnByMatchTradeResult As DsProGenFo.FoCTMPositionTrnDataTable
        
        ''' <summary>
        ''' Serializer construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference.
        ''' </summary>
        Public Sub New(ByVal GetFoCTMPositionTrnByMatchTradeResult As DsProGenFo.FoCTMPositionTrnDataTable)
            MyBase.New
            Me.GetFoCTMPositionTrnByMatchTradeResult = GetFoCTMPositionTrnByMatchTradeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetFoCTMPositionTrnByMatchedTrade_Cycle: trade date at Order 0, cycle at
    ''' Order 1. CTMMatchedTradeReportRequest holds the same two values in the opposite order, so
    ''' their constructors take (date, cycle) and (cycle, date) respectively.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMPositionTrnByMatchedTrade_Cycle", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMPositionTrnByMatchedTrade_CycleRequest
        
        ''' <summary>
        ''' Trade date, sent first here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtTradeDate As Date
        
        ''' <summary>
        ''' Cycle, sent second here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' Leaves the date as Date.MinValue and the cycle as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Date first, then cycle. The compiler rejects reversed arguments here, because Date and
        ''' Integer do not convert implicitly into each other.
        ''' </summary>
        Public Sub New(ByVal v_dtTradeDate As Date, ByVal v_iCycle As Integer)
            MyBase.New
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_iCycle = v_iCycle
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the matched-trade position read by date and cycle.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMPositionTrnByMatchedTrade_CycleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMPositionTrnByMatchedTrade_CycleResponse
        
        ''' <summary>
        ''' Position rows, nullable on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCTMPositionTrnByMatchedTrade_CycleResult As DsProGenFo.FoCTMPositionTrnDataTable
        
        ''' <summary>
        ''' Serializer construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the table reference.
        ''' </summary>
        Public Sub New(ByVal GetFoCTMPositionTrnByMatchedTrade_CycleResult As DsProGenFo.FoCTMPositionTrnDataTable)
            MyBase.New
            Me.GetFoCTMPositionTrnByMatchedTrade_CycleResult = GetFoCTMPositionTrnByMatchedTrade_CycleResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetFoCTMPositionTrnByNotMatch. Its only parameter is the cycle.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMPositionTrnByNotMatch", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMPositionTrnByNotMatchRequest
        
        ''' <summary>
        ''' Cycle filter, an Integer that defaults to 0 and is always present in the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' Leaves the cycle at 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the cycle.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer)
            MyBase.New
            Me.v_iCycle = v_iCycle
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the not-matched position read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCTMPositionTrnByNotMatchResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFoCTMPositionTrnByNotMatchResponse
        
        ''' <summary>
        ''' Position rows, or Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCTMPositionTrnByNotMatchResult As DsProGenFo.FoCTMPositionTrnDataTable
        
        ''' <summary>
        ''' Serializer construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference.
        ''' </summary>
        Public Sub New(ByVal GetFoCTMPositionTrnByNotMatchResult As DsProGenFo.FoCTMPositionTrnDataTable)
            MyBase.New
            Me.GetFoCTMPositionTrnByNotMatchResult = GetFoCTMPositionTrnByNotMatchResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetFundLocalCodeByExtCode, which takes an external code and returns a
    ''' single string instead of a table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundLocalCodeByExtCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundLocalCodeByExtCodeRequest
        
        ''' <summary>
        ''' External code to translate, sent as nil when it is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExtCode As String
        
        ''' <summary>
        ''' Leaves the code as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the external code.
        ''' </summary>
        Public Sub New(ByVal v_sExtCode As String)
            MyBase.New
            Me.v_sExtCode = v_sExtCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply holding the fund local code as a plain string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundLocalCodeByExtCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundLocalCodeByExtCodeResponse
        
        ''' <summary>
        ''' Local code result. A nil element is read back as Nothing, so test for it before using
        ''' the value as a key.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundLocalCodeByExtCodeResult As String
        
        ''' <summary>
        ''' Serializer construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the string result.
        ''' </summary>
        Public Sub New(ByVal GetFundLocalCodeByExtCodeResult As String)
            MyBase.New
            Me.GetFundLocalCodeByExtCodeResult = GetFundLocalCodeByExtCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetMapDataBySourceID. The reply table type is the same one
    ''' UpdateUploadMapRequest sends, so data read here can be edited and written back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMapDataBySourceID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetMapDataBySourceIDRequest
        
        ''' <summary>
        ''' Source ID selecting the map rows, nullable on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceID As String
        
        ''' <summary>
        ''' Leaves the source ID as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the source ID as passed.
        ''' </summary>
        Public Sub New(ByVal v_sSourceID As String)
            MyBase.New
            Me.v_sSourceID = v_sSourceID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the upload map read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMapDataBySourceIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetMapDataBySourceIDResponse
        
        ''' <summary>
        ''' FoDORDAVIOUploadMapCalsavoDataTable rows, or Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetMapDataBySourceIDResult As DsProGenFo.FoDORDAVIOUploadMapCalsavoDataTable
        
        ''' <summary>
        ''' Serializer construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the table reference.
        ''' </summary>
        Public Sub New(ByVal GetMapDataBySourceIDResult As DsProGenFo.FoDORDAVIOUploadMapCalsavoDataTable)
            MyBase.New
            Me.GetMapDataBySourceIDResult = GetMapDataBySourceIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetNorrotorCashMappingCode. It has no parameters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetNorrotorCashMappingCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetNorrotorCashMappingCodeRequest
        
        ''' <summary>
        ''' The only constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetNorrotorCashMappingCode. Its result type is FoCTMMapStockPdfDataTable, the same
    ''' table the stock mapping reads return, so the same row-handling code can read it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetNorrotorCashMappingCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetNorrotorCashMappingCodeResponse
        
        ''' <summary>
        ''' Mapping rows, nullable on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetNorrotorCashMappingCodeResult As DsProGenFo.FoCTMMapStockPdfDataTable
        
        ''' <summary>
        ''' Serializer construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference.
        ''' </summary>
        Public Sub New(ByVal GetNorrotorCashMappingCodeResult As DsProGenFo.FoCTMMapStockPdfDataTable)
            MyBase.New
            Me.GetNorrotorCashMappingCodeResult = GetNorrotorCashMappingCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetPHMExcelCol. It has no parameters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPHMExcelCol", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPHMExcelColRequest
        
        ''' <summary>
        ''' The only constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetPHMExcelCol. It uses BoAAAPHMExcelColDataTable, the same type as
    ''' GetDataByCPCode's reply and UpdatePHMExcelColRequest's input.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPHMExcelColResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPHMExcelColResponse
        
        ''' <summary>
        ''' Column rows, or Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetPHMExcelColResult As DsProGenBo.BoAAAPHMExcelColDataTable
        
        ''' <summary>
        ''' Serializer construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the table reference.
        ''' </summary>
        Public Sub New(ByVal GetPHMExcelColResult As DsProGenBo.BoAAAPHMExcelColDataTable)
            MyBase.New
            Me.GetPHMExcelColResult = GetPHMExcelColResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetPHMSettLegByCPCode, keyed by one CP code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPHMSettLegByCPCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPHMSettLegByCPCodeRequest
        
        ''' <summary>
        ''' CP code, sent as nil when it is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        ''' <summary>
        ''' Leaves the code as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the CP code.
        ''' </summary>
        Public Sub New(ByVal v_sCPCode As String)
            MyBase.New
            Me.v_sCPCode = v_sCPCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetPHMSettLegByCPCode. Its table type, pBoAAAPHMSettLegSelectByCPCodeDataTable, is
    ''' not the BoAAAPHMSettleLegCalsavoDataTable that UpdatePHMSettLegRequest expects, so the
    ''' result of this read cannot be passed to that update as it is.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPHMSettLegByCPCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPHMSettLegByCPCodeResponse
        
        ''' <summary>
        ''' Rows from dsCALSAVOSystem, nullable on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetPHMSettLegByCPCodeResult As dsCALSAVOSystem.pBoAAAPHMSettLegSelectByCPCodeDataTable
        
        ''' <summary>
        ''' Serializer construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference.
        ''' </summary>
        Public Sub New(ByVal GetPHMSettLegByCPCodeResult As dsCALSAVOSystem.pBoAAAPHMSettLegSelectByCPCodeDataTable)
            MyBase.New
            Me.GetPHMSettLegByCPCodeResult = GetPHMSettLegByCPCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetPHMTable. It has no parameters, and its reply type matches
    ''' UpdatePHMTrnRequest.v_DT.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPHMTable", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPHMTableRequest
        
        ''' <summary>
        ''' The only constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetPHMTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPHMTableResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPHMTableResponse
        
        ''' <summary>
        ''' BoAAAPHMTrnDataTable rows, or Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetPHMTableResult As DsProGenBo.BoAAAPHMTrnDataTable
        
        ''' <summary>
        ''' Serializer construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the table reference.
        ''' </summary>
        Public Sub New(ByVal GetPHMTableResult As DsProGenBo.BoAAAPHMTrnDataTable)
            MyBase.New
            Me.GetPHMTableResult = GetPHMTableResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetPortHoldingMatchByCP, with three members: a value date (Order 0), a CP
    ''' code (Order 1) and a fund code (Order 2).
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPortHoldingMatchByCP", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPortHoldingMatchByCPRequest
        
        ''' <summary>
        ''' Value date, sent first. An unset field goes out as Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValueDate As Date
        
        ''' <summary>
        ''' CP code, the second element, nullable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        ''' <summary>
        ''' Fund code, the third element, nullable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Leaves the date at Date.MinValue and both strings as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The date comes first, then the two strings. Swapping the CP and fund codes compiles,
        ''' because both are strings.
        ''' </summary>
        Public Sub New(ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_sFundCode As String)
            MyBase.New
            Me.v_dtValueDate = v_dtValueDate
            Me.v_sCPCode = v_sCPCode
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetPortHoldingMatchByCP.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPortHoldingMatchByCPResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetPortHoldingMatchByCPResponse
        
        ''' <summary>
        ''' spGetPortHoldingMatchDataTable rows, nullable on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetPortHoldingMatchByCPResult As DsProGenBo.spGetPortHoldingMatchDataTable
        
        ''' <summary>
        ''' Serializer construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference.
        ''' </summary>
        Public Sub New(ByVal GetPortHoldingMatchByCPResult As DsProGenBo.spGetPortHoldingMatchDataTable)
            MyBase.New
            Me.GetPortHoldingMatchByCPResult = GetPortHoldingMatchByCPResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetSourceIDTable. It has no parameters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSourceIDTable", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSourceIDTableRequest
        
        ''' <summary>
        ''' The only constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for GetSourceIDTable. It returns FoDORDAVIOUploadSourceIDCalsavoDataTable rows, whose
    ''' values a caller can pass as v_sSourceID to GetMapDataBySourceID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSourceIDTableResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSourceIDTableResponse
        
        ''' <summary>
        ''' Source ID rows, or Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSourceIDTableResult As DsProGenFo.FoDORDAVIOUploadSourceIDCalsavoDataTable
        
        ''' <summary>
        ''' Serializer construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the table reference.
        ''' </summary>
        Public Sub New(ByVal GetSourceIDTableResult As DsProGenFo.FoDORDAVIOUploadSourceIDCalsavoDataTable)
            MyBase.New
            Me.GetSourceIDTableResult = GetSourceIDTableResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for GetStockLocalCodeByExtCode. It is the stock counterpart of
    ''' GetFundLocalCodeByExtCode and returns a string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockLocalCodeByExtCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStockLocalCodeByExtCodeRequest
        
        ''' <summary>
        ''' External code to translate, nullable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExtCode As String
        
        ''' <summary>
        ''' Leaves the code as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the external code.
        ''' </summary>
        Public Sub New(ByVal v_sExtCode As String)
            MyBase.New
            Me.v_sExtCode = v_sExtCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply holding the stock local code as one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockLocalCodeByExtCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStockLocalCodeByExtCodeResponse
        
        ''' <summary>
        ''' Local code result. It may be Nothing when the reply carries a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStockLocalCodeByExtCodeResult As String
        
        ''' <summary>
        ''' Serializer construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the string result.
        ''' </summary>
        Public Sub New(ByVal GetStockLocalCodeByExtCodeResult As String)
            MyBase.New
            Me.GetStockLocalCodeByExtCodeResult = GetStockLocalCodeByExtCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for InsertFoCTMMapStock, with five members in order: external code, local code,
    ''' source type, key-in date and key-in user. The reply has no body, so the new row is not
    ''' echoed back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertFoCTMMapStock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InsertFoCTMMapStockRequest
        
        ''' <summary>
        ''' External code of the new mapping, Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExtCode As String
        
        ''' <summary>
        ''' Local code, Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLocalCode As String
        
        ''' <summary>
        ''' Source type, Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceType As String
        
        ''' <summary>
        ''' Despite the s prefix in its name, this is a Date. It cannot be Nothing and has no
        ''' IsNullable setting, so an unset field is inserted as Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_sKeyInDate As Date
        
        ''' <summary>
        ''' Key-in user, Order 4, sent as nil when it is Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sKeyInBy As String
        
        ''' <summary>
        ''' Leaves the four strings as Nothing and the date at Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The order is three strings, a Date, then a string. The first three can be transposed
        ''' without a compile error.
        ''' </summary>
        Public Sub New(ByVal v_sExtCode As String, ByVal v_sLocalCode As String, ByVal v_sSourceType As String, ByVal v_sKeyInDate As Date, ByVal v_sKeyInBy As String)
            MyBase.New
            Me.v_sExtCode = v_sExtCode
            Me.v_sLocalCode = v_sLocalCode
            Me.v_sSourceType = v_sSourceType
            Me.v_sKeyInDate = v_sKeyInDate
            Me.v_sKeyInBy = v_sKeyInBy
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the insert. It is an empty wrapper, and success is shown only by the absence of a
    ''' fault.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InsertFoCTMMapStockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InsertFoCTMMapStockResponse
        
        ''' <summary>
        ''' The only constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for UpdateFoCTMMapFundPdf. It sends a whole FoCTMMapFundPdfDataTable, the type
    ''' returned by the fund mapping reads.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoCTMMapFundPdf", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateFoCTMMapFundPdfRequest
        
        ''' <summary>
        ''' Fund mapping rows to write. The message carries the table as it stands when it is
        ''' serialized, so changes made to it after the call are not included.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As DsProGenFo.FoCTMMapFundPdfDataTable
        
        ''' <summary>
        ''' Leaves DT as Nothing, which would be sent as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference without copying it, so edits made before the call is sent are
        ''' included.
        ''' </summary>
        Public Sub New(ByVal DT As DsProGenFo.FoCTMMapFundPdfDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for the fund mapping update.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoCTMMapFundPdfResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateFoCTMMapFundPdfResponse
        
        ''' <summary>
        ''' The only constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for UpdateFoCTMMapStockPdf. It carries a FoCTMMapStockPdfDataTable, the same
    ''' type the stock mapping reads return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoCTMMapStockPdf", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateFoCTMMapStockPdfRequest
        
        ''' <summary>
        ''' Stock mapping rows to write, nullable on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As DsProGenFo.FoCTMMapStockPdfDataTable
        
        ''' <summary>
        ''' Leaves DT as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's table reference.
        ''' </summary>
        Public Sub New(ByVal DT As DsProGenFo.FoCTMMapStockPdfDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for the stock mapping update.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoCTMMapStockPdfResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateFoCTMMapStockPdfResponse
        
        ''' <summary>
        ''' The only constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for UpdateFoCTMPositionTrn. It carries a FoCTMPositionTrnDataTable, which
    ''' matches the reply type of the position reads.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoCTMPositionTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateFoCTMPositionTrnRequest
        
        ''' <summary>
        ''' Position rows to write, nullable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DsProGenFo.FoCTMPositionTrnDataTable
        
        ''' <summary>
        ''' Leaves v_DT as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference as passed.
        ''' </summary>
        Public Sub New(ByVal v_DT As DsProGenFo.FoCTMPositionTrnDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for the position update.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoCTMPositionTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateFoCTMPositionTrnResponse
        
        ''' <summary>
        ''' The only constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for UpdatePHMExcelCol. It carries a BoAAAPHMExcelColDataTable, the type
    ''' GetPHMExcelCol and GetDataByCPCode return, but unlike GetDataByCPCode it has no CP code
    ''' member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdatePHMExcelCol", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdatePHMExcelColRequest
        
        ''' <summary>
        ''' Column rows to write, nullable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DsProGenBo.BoAAAPHMExcelColDataTable
        
        ''' <summary>
        ''' Leaves v_DT as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the table reference.
        ''' </summary>
        Public Sub New(ByVal v_DT As DsProGenBo.BoAAAPHMExcelColDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for the column update.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdatePHMExcelColResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdatePHMExcelColResponse
        
        ''' <summary>
        ''' The only constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for UpdatePHMExtRec. It carries a BoAAAPHMTempTrnDataTable, a type that no read
    ''' operation here returns, so the caller builds its rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdatePHMExtRec", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdatePHMExtRecRequest
        
        ''' <summary>
        ''' Rows to write, nullable on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DsProGenBo.BoAAAPHMTempTrnDataTable
        
        ''' <summary>
        ''' Leaves v_DT as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference as passed.
        ''' </summary>
        Public Sub New(ByVal v_DT As DsProGenBo.BoAAAPHMTempTrnDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for UpdatePHMExtRec.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdatePHMExtRecResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdatePHMExtRecResponse
        
        ''' <summary>
        ''' The only constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for UpdatePHMSettLeg. It pairs a CP code (Order 0) with a
    ''' BoAAAPHMSettleLegCalsavoDataTable (Order 1), so the rows and the code they go with travel in
    ''' one message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdatePHMSettLeg", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdatePHMSettLegRequest
        
        ''' <summary>
        ''' CP code sent with the rows, nullable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        ''' <summary>
        ''' Settlement leg rows, nullable. The type differs from the one GetPHMSettLegByCPCode
        ''' returns.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOSystem.BoAAAPHMSettleLegCalsavoDataTable
        
        ''' <summary>
        ''' Leaves both members as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Code first, then table, matching the Order values. The types differ, so swapped
        ''' arguments do not compile.
        ''' </summary>
        Public Sub New(ByVal v_sCPCode As String, ByVal v_DT As dsCALSAVOSystem.BoAAAPHMSettleLegCalsavoDataTable)
            MyBase.New
            Me.v_sCPCode = v_sCPCode
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for the settlement leg update.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdatePHMSettLegResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdatePHMSettLegResponse
        
        ''' <summary>
        ''' The only constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for UpdatePHMTrn. It carries the BoAAAPHMTrnDataTable type that GetPHMTable
    ''' returns.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdatePHMTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdatePHMTrnRequest
        
        ''' <summary>
        ''' Transaction rows to write, nullable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DsProGenBo.BoAAAPHMTrnDataTable
        
        ''' <summary>
        ''' Leaves v_DT as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the table reference.
        ''' </summary>
        Public Sub New(ByVal v_DT As DsProGenBo.BoAAAPHMTrnDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for UpdatePHMTrn.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdatePHMTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdatePHMTrnResponse
        
        ''' <summary>
        ''' The only constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for UpdateRefNumber, with two strings: the reference number (Order 0) and the
    ''' v_sqCTMID value (Order 1).
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateRefNumber", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateRefNumberRequest
        
        ''' <summary>
        ''' Reference number to store, nullable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRefNumber As String
        
        ''' <summary>
        ''' The v_sqCTMID value, sent second. Its element name keeps the q in the field name, so
        ''' renaming the field changes the wire element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sqCTMID As String
        
        ''' <summary>
        ''' Leaves both strings as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The reference number comes first, then v_sqCTMID. Both are strings, so a swap compiles
        ''' without warning.
        ''' </summary>
        Public Sub New(ByVal v_sRefNumber As String, ByVal v_sqCTMID As String)
            MyBase.New
            Me.v_sRefNumber = v_sRefNumber
            Me.v_sqCTMID = v_sqCTMID
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for UpdateRefNumber.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateRefNumberResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateRefNumberResponse
        
        ''' <summary>
        ''' The only constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for UpdateUploadMap. It carries the FoDORDAVIOUploadMapCalsavoDataTable type
    ''' that GetMapDataBySourceID returns, completing a read, edit and write-back path.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUploadMap", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateUploadMapRequest
        
        ''' <summary>
        ''' Map rows to write, nullable on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DsProGenFo.FoDORDAVIOUploadMapCalsavoDataTable
        
        ''' <summary>
        ''' Leaves v_DT as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference as passed.
        ''' </summary>
        Public Sub New(ByVal v_DT As DsProGenFo.FoDORDAVIOUploadMapCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for UpdateUploadMap.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUploadMapResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateUploadMapResponse
        
        ''' <summary>
        ''' The only constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for UploadFoCTMMapFundandStock. Unlike the other updates, it takes a plain
    ''' System.Data.DataTable, so no typed class fixes its columns and their layout is whatever the
    ''' caller builds. A user string goes with it, and the reply returns a Boolean.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadFoCTMMapFundandStock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UploadFoCTMMapFundandStockRequest
        
        ''' <summary>
        ''' Untyped table to upload, nullable. The columns it needs are set by the service, not by
        ''' this type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDT As System.Data.DataTable
        
        ''' <summary>
        ''' User name sent with the upload, nullable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUser As String
        
        ''' <summary>
        ''' Leaves the table and the user as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Table first, then user. The types differ, so the compiler catches a swap.
        ''' </summary>
        Public Sub New(ByVal v_sDT As System.Data.DataTable, ByVal v_sUser As String)
            MyBase.New
            Me.v_sDT = v_sDT
            Me.v_sUser = v_sUser
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the upload. It carries a single Boolean result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadFoCTMMapFundandStockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UploadFoCTMMapFundandStockResponse
        
        ''' <summary>
        ''' Upload outcome. Boolean cannot be Nothing, so there is no IsNullable setting, and a
        ''' reply built with the parameterless constructor reads False. A failure reported as a
        ''' fault never reaches this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public UploadFoCTMMapFundandStockResult As Boolean
        
        ''' <summary>
        ''' Leaves the result at False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the Boolean result.
        ''' </summary>
        Public Sub New(ByVal UploadFoCTMMapFundandStockResult As Boolean)
            MyBase.New
            Me.UploadFoCTMMapFundandStockResult = UploadFoCTMMapFundandStockResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Error detail type with two strings, MessageText and StackTraceText. Its data-contract name
    ''' and namespace are what the serializer matches on the wire, so changing either stops incoming
    ''' XML from binding to this class. It also keeps unknown members for round trips and raises
    ''' PropertyChanged when a property is given a new value.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class ServiceFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds members found in incoming XML that this class does not declare. NonSerialized
        ''' keeps it out of runtime serialization under the Serializable attribute, so only the
        ''' data-contract path carries it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Backing store for MessageText. OptionalField lets runtime deserialization accept a
        ''' stream that lacks it, leaving the field as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageTextField As String
        
        ''' <summary>
        ''' Backing store for StackTraceText, optional for the same reason as MessageTextField.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StackTraceTextField As String
        
        ''' <summary>
        ''' IExtensibleDataObject member. The DataContractSerializer fills it on read and writes its
        ''' contents back on write, so re-sending an instance keeps members this class does not
        ''' know. Browsable false hides it from property grids, and unlike the two data members its
        ''' setter raises no change event.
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
        
        ''' <summary>
        ''' Error message text from the service, a DataMember under its property name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MessageText() As String
            Get
                Return Me.MessageTextField
            End Get
            Set
                ' The check compares references, not contents. Setting the same string instance
                ' twice raises the event once; setting a new instance with the same characters
                ' raises it again; setting Nothing when the field is already Nothing raises
                ' nothing.
                If (Object.ReferenceEquals(Me.MessageTextField, value) <> true) Then
                    Me.MessageTextField = value
                    Me.RaisePropertyChanged("MessageText")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Stack trace text carried with the error, another DataMember.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StackTraceText() As String
            Get
                Return Me.StackTraceTextField
            End Get
            Set
                ' Same reference test as MessageText. The field is updated before the event, so
                ' handlers read the new value.
                If (Object.ReferenceEquals(Me.StackTraceTextField, value) <> true) Then
                    Me.StackTraceTextField = value
                    Me.RaisePropertyChanged("StackTraceText")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Change notification for MessageText and StackTraceText only.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can raise the event for its own properties with the same
        ''' pattern.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so the property setters need no
            ' null check before calling here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
