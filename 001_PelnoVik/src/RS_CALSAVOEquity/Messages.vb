Option Strict Off
Option Explicit On

Namespace RS_CALSAVOEquity
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddEQTSecurity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddEQTSecurityRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As dsCALSAVOEquity.aaEqtSecurityPdfDataTable
        
        ''' <summary>
        ''' Leaves DT as Nothing, so a caller or serializer can create an empty request and assign
        ''' the table afterwards. DT is marked IsNullable, so if it is still Nothing when sent, XML
        ''' serialization writes a nil element rather than leaving the element out.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference as passed, not a copy. Any rows the caller changes on that
        ''' table before the message is serialized are the rows that actually get sent.
        ''' </summary>
        Public Sub New(ByVal DT As dsCALSAVOEquity.aaEqtSecurityPdfDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddEQTSecurityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddEQTSecurityResponse
        
        ''' <summary>
        ''' This response declares no body members, so the reply carries only the
        ''' AddEQTSecurityResponse wrapper element. The reply arriving is the only result the caller
        ''' receives.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeletAllByBroker_Exchange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeletAllByBroker_ExchangeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strBroker As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strExchange As String
        
        ''' <summary>
        ''' Both strings start as Nothing. Set v_strBroker and v_strExchange before sending, because
        ''' IsNullable makes a Nothing value travel as a nil element, not as an empty string.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order mirrors the Order values (broker 0, exchange 1), which fix the
        ''' sequence of elements inside the wrapper. Swapping the two string arguments still
        ''' compiles, but each value is then sent under the other's element name.
        ''' </summary>
        Public Sub New(ByVal v_strBroker As String, ByVal v_strExchange As String)
            MyBase.New
            Me.v_strBroker = v_strBroker
            Me.v_strExchange = v_strExchange
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeletAllByBroker_ExchangeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeletAllByBroker_ExchangeResponse
        
        ''' <summary>
        ''' Empty body, like the other delete and update replies in this file. Success is signalled
        ''' only by the reply arriving.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeletAllByFund_Exchange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeletAllByFund_ExchangeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strFund As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strExchange As String
        
        ''' <summary>
        ''' Empty instance for the fund-and-exchange delete, with both fields Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Has the same two-string shape as the broker delete above, but the first value lands in
        ''' v_strFund. No validation happens in this class, so a broker code passed here goes
        ''' through unchecked.
        ''' </summary>
        Public Sub New(ByVal v_strFund As String, ByVal v_strExchange As String)
            MyBase.New
            Me.v_strFund = v_strFund
            Me.v_strExchange = v_strExchange
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeletAllByFund_ExchangeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeletAllByFund_ExchangeResponse
        
        ''' <summary>
        ''' The fund-and-exchange delete sends nothing back beyond the wrapper element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteaaEqtCPExchangeFeeRatePdfAllByExchange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExchange As String
        
        ''' <summary>
        ''' Creates the request with v_sExchange as Nothing, which serializes as a nil element if
        ''' never set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The single string becomes the only body member (Order 0) inside the
        ''' DeleteaaEqtCPExchangeFeeRatePdfAllByExchange wrapper.
        ''' </summary>
        Public Sub New(ByVal v_sExchange As String)
            MyBase.New
            Me.v_sExchange = v_sExchange
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeResponse
        
        ''' <summary>
        ''' No body members, so the caller learns only that the call returned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaEqtCPExchangeFeeRatePdf", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaEqtCPExchangeFeeRatePdfRequest
        
        ''' <summary>
        ''' The request has no members at all, so only the wrapper element is sent. This call takes
        ''' no filter, and the reply table is the only data exchanged.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaEqtCPExchangeFeeRatePdfResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaEqtCPExchangeFeeRatePdfResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaEqtCPExchangeFeeRatePdfResult As dsCALSAVOEquity.aaEqtCPExchangeFeeRatePdfDataTable
        
        ''' <summary>
        ''' GetaaEqtCPExchangeFeeRatePdfResult starts as Nothing and can stay Nothing when the reply
        ''' holds a nil element. Readers should test for Nothing before touching rows.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an existing fee-rate table by reference. The same
        ''' aaEqtCPExchangeFeeRatePdfDataTable type is returned by the filtered lookup below and
        ''' accepted by UpdateaaEqtCPExchangeFeeRatePdfRequest, so one table can be read, edited and
        ''' sent back.
        ''' </summary>
        Public Sub New(ByVal GetaaEqtCPExchangeFeeRatePdfResult As dsCALSAVOEquity.aaEqtCPExchangeFeeRatePdfDataTable)
            MyBase.New
            Me.GetaaEqtCPExchangeFeeRatePdfResult = GetaaEqtCPExchangeFeeRatePdfResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaEqtCPExchangeFeeRatePdfByCPExchange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaEqtCPExchangeFeeRatePdfByCPExchangeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExchgCode As String
        
        ''' <summary>
        ''' Both filter strings stay Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_sCPCode is element 0 and v_sExchgCode is element 1 in the wrapper. The constructor
        ''' takes them in that order, so a call written as New(exchange, cp) swaps them on the wire
        ''' without any error.
        ''' </summary>
        Public Sub New(ByVal v_sCPCode As String, ByVal v_sExchgCode As String)
            MyBase.New
            Me.v_sCPCode = v_sCPCode
            Me.v_sExchgCode = v_sExchgCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaaEqtCPExchangeFeeRatePdfByCPExchangeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaaEqtCPExchangeFeeRatePdfByCPExchangeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaaEqtCPExchangeFeeRatePdfByCPExchangeResult As dsCALSAVOEquity.aaEqtCPExchangeFeeRatePdfDataTable
        
        ''' <summary>
        ''' Empty shell for the filtered fee-rate reply. The result field is filled from the
        ''' incoming message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the filtered result by reference. Its table type is identical to the unfiltered
        ''' GetaaEqtCPExchangeFeeRatePdfResponse, so code consuming either reply can share one
        ''' routine.
        ''' </summary>
        Public Sub New(ByVal GetaaEqtCPExchangeFeeRatePdfByCPExchangeResult As dsCALSAVOEquity.aaEqtCPExchangeFeeRatePdfDataTable)
            MyBase.New
            Me.GetaaEqtCPExchangeFeeRatePdfByCPExchangeResult = GetaaEqtCPExchangeFeeRatePdfByCPExchangeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCDS", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCDSRequest
        
        ''' <summary>
        ''' GetCDS takes no arguments, so the request is the bare GetCDS wrapper element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCDSResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCDSResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCDSResult As dsCALSAVOEquity.aaAAACDSCalsavoDataTable
        
        ''' <summary>
        ''' GetCDSResult is Nothing until filled from the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the aaAAACDSCalsavoDataTable reference directly. Note that this is a different
        ''' table type from the broker table used by GetCDSBrokerByCDSCPFund and UpdateCDSBroker.
        ''' </summary>
        Public Sub New(ByVal GetCDSResult As dsCALSAVOEquity.aaAAACDSCalsavoDataTable)
            MyBase.New
            Me.GetCDSResult = GetCDSResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCDSBrokerByCDSCPFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCDSBrokerByCDSCPFundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strCDS As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strCP As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strFundCode As String
        
        ''' <summary>
        ''' All three filter strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Three body members in Order 0, 1, 2: CDS, counterparty, fund code. All are plain
        ''' strings, so the compiler cannot catch arguments passed in the wrong sequence.
        ''' </summary>
        Public Sub New(ByVal v_strCDS As String, ByVal v_strCP As String, ByVal v_strFundCode As String)
            MyBase.New
            Me.v_strCDS = v_strCDS
            Me.v_strCP = v_strCP
            Me.v_strFundCode = v_strFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCDSBrokerByCDSCPFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCDSBrokerByCDSCPFundResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCDSBrokerByCDSCPFundResult As dsCALSAVOEquity.aaAAACDSBrokerCalsavoDataTable
        
        ''' <summary>
        ''' Empty reply shell for the CDS broker lookup.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the aaAAACDSBrokerCalsavoDataTable reference. UpdateCDSBrokerRequest accepts the
        ''' same type, so a table read here can be edited and passed straight back.
        ''' </summary>
        Public Sub New(ByVal GetCDSBrokerByCDSCPFundResult As dsCALSAVOEquity.aaAAACDSBrokerCalsavoDataTable)
            MyBase.New
            Me.GetCDSBrokerByCDSCPFundResult = GetCDSBrokerByCDSCPFundResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEQTBrokerByCPFundExchange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEQTBrokerByCPFundExchangeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strExchange As String
        
        ''' <summary>
        ''' The counterparty, fund and exchange fields remain Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches Order 0, 1, 2 (CP code, fund code, exchange). Keep the two in
        ''' step if either is changed, or values will be sent under the wrong element names.
        ''' </summary>
        Public Sub New(ByVal v_strCPCode As String, ByVal v_strFundCode As String, ByVal v_strExchange As String)
            MyBase.New
            Me.v_strCPCode = v_strCPCode
            Me.v_strFundCode = v_strFundCode
            Me.v_strExchange = v_strExchange
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEQTBrokerByCPFundExchangeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEQTBrokerByCPFundExchangeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetEQTBrokerByCPFundExchangeResult As dsCALSAVOEquity.FoEqtBrokerPdfDataTable
        
        ''' <summary>
        ''' Reply shell whose result is filled during deserialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns FoEqtBrokerPdfDataTable, the same type as GetEQTBrokerByFCodeResponse and
        ''' UpdateFoEqtBrokerPdfRequest. Either lookup's table can therefore be handled alike and
        ''' submitted for update.
        ''' </summary>
        Public Sub New(ByVal GetEQTBrokerByCPFundExchangeResult As dsCALSAVOEquity.FoEqtBrokerPdfDataTable)
            MyBase.New
            Me.GetEQTBrokerByCPFundExchangeResult = GetEQTBrokerByCPFundExchangeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEQTBrokerByFCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEQTBrokerByFCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strFundCode As String
        
        ''' <summary>
        ''' The fund code starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The fund code is the only body member, so this lookup narrows by fund alone, unlike the
        ''' three-part broker lookup above.
        ''' </summary>
        Public Sub New(ByVal v_strFundCode As String)
            MyBase.New
            Me.v_strFundCode = v_strFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEQTBrokerByFCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEQTBrokerByFCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetEQTBrokerByFCodeResult As dsCALSAVOEquity.FoEqtBrokerPdfDataTable
        
        ''' <summary>
        ''' Empty instance for the fund-code broker reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the broker table reference unchanged.
        ''' </summary>
        Public Sub New(ByVal GetEQTBrokerByFCodeResult As dsCALSAVOEquity.FoEqtBrokerPdfDataTable)
            MyBase.New
            Me.GetEQTBrokerByFCodeResult = GetEQTBrokerByFCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEqtSecurityByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEqtSecurityByStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockCode As String
        
        ''' <summary>
        ''' StockCode is Nothing by default.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This field has no v_ prefix, unlike most request fields here. Because
        ''' XmlElementAttribute sets no ElementName, the element on the wire is named StockCode
        ''' after the field, so renaming the field changes the message.
        ''' </summary>
        Public Sub New(ByVal StockCode As String)
            MyBase.New
            Me.StockCode = StockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEqtSecurityByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEqtSecurityByStockCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetEqtSecurityByStockCodeResult As dsCALSAVOEquity.aaEqtSecurityPdfDataTable
        
        ''' <summary>
        ''' The reply result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result type is aaEqtSecurityPdfDataTable, the same table that AddEQTSecurityRequest
        ''' sends, so a looked-up security table can be fed into an add request.
        ''' </summary>
        Public Sub New(ByVal GetEqtSecurityByStockCodeResult As dsCALSAVOEquity.aaEqtSecurityPdfDataTable)
            MyBase.New
            Me.GetEqtSecurityByStockCodeResult = GetEqtSecurityByStockCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEqtSecurityListByExchange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEqtSecurityListByExchangeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExchange As String
        
        ''' <summary>
        ''' The exchange filter starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Single Order 0 member inside the GetEqtSecurityListByExchange wrapper.
        ''' </summary>
        Public Sub New(ByVal v_sExchange As String)
            MyBase.New
            Me.v_sExchange = v_sExchange
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEqtSecurityListByExchangeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEqtSecurityListByExchangeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetEqtSecurityListByExchangeResult As dsCALSAVOEquity.v_aaEqtSecPdfDataTable
        
        ''' <summary>
        ''' Empty reply shell for the exchange listing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This reply uses v_aaEqtSecPdfDataTable, not the aaEqtSecurityPdfDataTable of
        ''' GetEqtSecuritysResponse. Results of the two list calls are separate types and cannot be
        ''' assigned to each other.
        ''' </summary>
        Public Sub New(ByVal GetEqtSecurityListByExchangeResult As dsCALSAVOEquity.v_aaEqtSecPdfDataTable)
            MyBase.New
            Me.GetEqtSecurityListByExchangeResult = GetEqtSecurityListByExchangeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEqtSecurityListByExchangeByLookup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEqtSecurityListByExchangeByLookupRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExchange As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSearch As String
        
        ''' <summary>
        ''' Exchange and search text both start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Adds v_sSearch as element 1 after the exchange. It is otherwise the same request as
        ''' GetEqtSecurityListByExchange, and its reply uses the same v_aaEqtSecPdfDataTable type.
        ''' </summary>
        Public Sub New(ByVal v_sExchange As String, ByVal v_sSearch As String)
            MyBase.New
            Me.v_sExchange = v_sExchange
            Me.v_sSearch = v_sSearch
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEqtSecurityListByExchangeByLookupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEqtSecurityListByExchangeByLookupResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetEqtSecurityListByExchangeByLookupResult As dsCALSAVOEquity.v_aaEqtSecPdfDataTable
        
        ''' <summary>
        ''' The reply starts empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the lookup result by reference, typed like the unfiltered exchange list so both
        ''' can be bound to the same consumer.
        ''' </summary>
        Public Sub New(ByVal GetEqtSecurityListByExchangeByLookupResult As dsCALSAVOEquity.v_aaEqtSecPdfDataTable)
            MyBase.New
            Me.GetEqtSecurityListByExchangeByLookupResult = GetEqtSecurityListByExchangeByLookupResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEqtSecuritys", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEqtSecuritysRequest
        
        ''' <summary>
        ''' No members, so the call sends only the GetEqtSecuritys wrapper element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEqtSecuritysResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEqtSecuritysResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetEqtSecuritysResult As dsCALSAVOEquity.aaEqtSecurityPdfDataTable
        
        ''' <summary>
        ''' The result is Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the full security table reference.
        ''' </summary>
        Public Sub New(ByVal GetEqtSecuritysResult As dsCALSAVOEquity.aaEqtSecurityPdfDataTable)
            MyBase.New
            Me.GetEqtSecuritysResult = GetEqtSecuritysResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEquityType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEquityTypeRequest
        
        ''' <summary>
        ''' Parameterless request made of only the GetEquityType wrapper element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEquityTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEquityTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetEquityTypeResult As dsCALSAVOEquity.aaEqtTypePdfDataTable
        
        ''' <summary>
        ''' The equity type table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the aaEqtTypePdfDataTable reference as given.
        ''' </summary>
        Public Sub New(ByVal GetEquityTypeResult As dsCALSAVOEquity.aaEqtTypePdfDataTable)
            MyBase.New
            Me.GetEquityTypeResult = GetEquityTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFavBrokerByUserID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFavBrokerByUserIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UserID As String
        
        ''' <summary>
        ''' UserID starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Like StockCode, this field carries no v_ prefix, and its element name on the wire
        ''' follows the field name exactly.
        ''' </summary>
        Public Sub New(ByVal UserID As String)
            MyBase.New
            Me.UserID = UserID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFavBrokerByUserIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFavBrokerByUserIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFavBrokerByUserIDResult As dsCALSAVOEquity._FoEqtFavBrokerPdfDataTable
        
        ''' <summary>
        ''' The reply table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The leading underscore in _FoEqtFavBrokerPdfDataTable is part of the type name. The same
        ''' type is the DT field of UpdateFavBrokerRequest, so a table fetched here can be sent back
        ''' unchanged.
        ''' </summary>
        Public Sub New(ByVal GetFavBrokerByUserIDResult As dsCALSAVOEquity._FoEqtFavBrokerPdfDataTable)
            MyBase.New
            Me.GetFavBrokerByUserIDResult = GetFavBrokerByUserIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaEqtCPExchangeFeeRatePdf", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaEqtCPExchangeFeeRatePdfRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOEquity.aaEqtCPExchangeFeeRatePdfDataTable
        
        ''' <summary>
        ''' v_DT is Nothing until a table is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the table by reference, so edits made to it up to the moment of sending are
        ''' included.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOEquity.aaEqtCPExchangeFeeRatePdfDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaEqtCPExchangeFeeRatePdfResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaEqtCPExchangeFeeRatePdfResponse
        
        ''' <summary>
        ''' The update reply has no body, so success is shown only by the reply arriving.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCDSBroker", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateCDSBrokerRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOEquity.aaAAACDSBrokerCalsavoDataTable
        
        ''' <summary>
        ''' Empty request for the CDS broker update.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Accepts the same table type that GetCDSBrokerByCDSCPFundResponse returns, closing the
        ''' read-edit-write loop for CDS brokers.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOEquity.aaAAACDSBrokerCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCDSBrokerResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateCDSBrokerResponse
        
        ''' <summary>
        ''' No body members come back from the CDS broker update.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFavBroker", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFavBrokerRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As dsCALSAVOEquity._FoEqtFavBrokerPdfDataTable
        
        ''' <summary>
        ''' DT is Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The field is named DT, as in AddEQTSecurityRequest, rather than v_DT as in the other
        ''' update requests. The element name on the wire follows this field name.
        ''' </summary>
        Public Sub New(ByVal DT As dsCALSAVOEquity._FoEqtFavBrokerPdfDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFavBrokerResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFavBrokerResponse
        
        ''' <summary>
        ''' The favourite-broker update returns only the wrapper element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoEqtBrokerPdf", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoEqtBrokerPdfRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVOEquity.FoEqtBrokerPdfDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Accepts FoEqtBrokerPdfDataTable, the type returned by both broker lookups, and stores
        ''' the reference without copying.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVOEquity.FoEqtBrokerPdfDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoEqtBrokerPdfResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoEqtBrokerPdfResponse
        
        ''' <summary>
        ''' An empty reply for the broker table update.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
    Partial Public Class ServiceFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for MessageText. Inside this class only the property setter writes it, so
        ''' every change is paired with a notification.
        ''' </summary>
        Private messageTextField As String
        
        ''' <summary>
        ''' Backing store for StackTraceText, which is likewise written only through its setter.
        ''' </summary>
        Private stackTraceTextField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                ' Returns the stored text, which is Nothing when the element was absent or nil.
                Return Me.messageTextField
            End Get
            Set
                ' The new value is stored before the event fires, so a handler that reads
                ' MessageText sees the updated text.
                Me.messageTextField = value
                ' The event fires on every assignment, including one that repeats the current
                ' value. Listeners therefore cannot assume the text actually differs.
                Me.RaisePropertyChanged("MessageText")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property StackTraceText() As String
            Get
                ' Returns the stored stack trace text.
                Return Me.stackTraceTextField
            End Get
            Set
                ' Stored first, for the same reason as in MessageText, so handlers read the new
                ' value.
                Me.stackTraceTextField = value
                ' The name passed must match the property name exactly, or listeners filtering by
                ' name will ignore the change.
                Me.RaisePropertyChanged("StackTraceText")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring this event creates the hidden PropertyChangedEvent field that
        ''' RaisePropertyChanged reads. This event satisfies INotifyPropertyChanged, so data binding
        ''' can watch both properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses can raise change notifications through the same path.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate into a local first. A handler removed on another thread between
            ' the check and the call then cannot turn the invocation into a call on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' When nobody has subscribed, the field is Nothing and the method does nothing.
            If (Not (propertyChanged) Is Nothing) Then
                ' Passes this instance as sender, together with the property name wrapped in
                ' PropertyChangedEventArgs, to every attached handler in turn.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
