Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckEODFlag", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CheckEODFlagRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMeg As String
        
        ''' <summary>
        ''' Only field defaults apply here: v_iCycle stays 0 and r_sMeg stays Nothing. A public
        ''' parameterless constructor lets a serializer create the object first and then fill each
        ''' body member from the incoming wrapper element.
        ''' </summary>
        Public Sub New()
            ' Only Object's constructor runs, so no field is set or checked; every value comes
            ' from the field defaults or from later assignments.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the body Order values, cycle at 0 and message at 1, so a positional
        ''' call matches the element sequence on the wire. No value is checked: a cycle of -1 or a
        ''' Nothing message is stored and sent as given.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer, ByVal r_sMeg As String)
            MyBase.New
            ' Me is needed because each parameter has the same name as its field. Without it the
            ' parameter would be assigned to itself and the field would stay at 0.
            Me.v_iCycle = v_iCycle
            ' r_sMeg is also a body member of CheckEODFlagResponse. The text set here goes out
            ' with the request, and the response brings back its own r_sMeg in a separate object;
            ' the two share no state.
            Me.r_sMeg = r_sMeg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckEODFlagResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CheckEODFlagResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CheckEODFlagResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMeg As String
        
        ''' <summary>
        ''' A response built this way reads CheckEODFlagResult as False and r_sMeg as Nothing until
        ''' both fields are assigned, so a default instance cannot be told apart from a negative
        ''' answer with no message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments come in Order sequence: the Boolean result at 0, then the message at 1.
        ''' </summary>
        Public Sub New(ByVal CheckEODFlagResult As Boolean, ByVal r_sMeg As String)
            MyBase.New
            ' Boolean is a value type, so the result element always carries True or False and can
            ' never be nil.
            Me.CheckEODFlagResult = CheckEODFlagResult
            ' r_sMeg is marked IsNullable, so a Nothing value is written as an explicit nil
            ' element rather than being left out of the wrapper.
            Me.r_sMeg = r_sMeg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckNAV", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CheckNAVRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValueDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtLstValueDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Both Date fields default to Date.MinValue (midnight, 1 January of year 1) and
        ''' v_sFundCode to Nothing. A default-built request therefore sends that minimum date, not
        ''' an absent date.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The two Date parameters sit side by side with the same type, so swapping them still
        ''' compiles. For example, New CheckNAVRequest(lastDate, valueDate, "F1") would send the
        ''' earlier date as v_dtValueDate at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_dtValueDate As Date, ByVal v_dtLstValueDate As Date, ByVal v_sFundCode As String)
            MyBase.New
            ' Order 0 in the wrapper. Date fields carry no IsNullable setting because a value type
            ' always holds a value.
            Me.v_dtValueDate = v_dtValueDate
            Me.v_dtLstValueDate = v_dtLstValueDate
            ' The fund code is the only member of this request that can be nil. An empty string
            ' and Nothing are different values and are serialized differently.
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckNAVResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CheckNAVResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CheckNAVResult As DsProGenUp.sp_BoNAVCheckDataTable
        
        ''' <summary>
        ''' CheckNAVResult stays Nothing, which serializes as a nil element because of IsNullable; a
        ''' caller reading a default response must allow for a missing table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The typed table is the whole response body; there is no separate status flag or message
        ''' member.
        ''' </summary>
        Public Sub New(ByVal CheckNAVResult As DsProGenUp.sp_BoNAVCheckDataTable)
            MyBase.New
            ' Only the reference is stored. The caller and this response then point at the same
            ' table object, so rows changed through one are seen through the other.
            Me.CheckNAVResult = CheckNAVResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPendingSettlement", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CheckPendingSettlementRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtPayDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCompanyID As String
        
        ''' <summary>
        ''' v_dtPayDate defaults to Date.MinValue and v_sCompanyID to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The pay date comes first to match Order 0, and the company ID second to match Order 1.
        ''' </summary>
        Public Sub New(ByVal v_dtPayDate As Date, ByVal v_sCompanyID As String)
            MyBase.New
            ' A Date always holds a value, so this member is always written.
            Me.v_dtPayDate = v_dtPayDate
            ' Only the company ID can be nil. Nothing and an empty string are distinct values when
            ' serialized.
            Me.v_sCompanyID = v_sCompanyID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPendingSettlementResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CheckPendingSettlementResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CheckPendingSettlementResult As DsProGenBo.sp_CheckPendingSettlementDataTable
        
        ''' <summary>
        ''' The result table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The typed table is the only body member of this response.
        ''' </summary>
        Public Sub New(ByVal CheckPendingSettlementResult As DsProGenBo.sp_CheckPendingSettlementDataTable)
            MyBase.New
            ' The reference is kept, not a copy of the table, so later edits to the caller's table
            ' show up here.
            Me.CheckPendingSettlementResult = CheckPendingSettlementResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckTranMV", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CheckTranMVRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        ''' <summary>
        ''' v_dtBizDate defaults to Date.MinValue; it is the request's only body member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Single-argument form for the lone Order 0 member.
        ''' </summary>
        Public Sub New(ByVal v_dtBizDate As Date)
            MyBase.New
            ' Me separates the field from the parameter that shares its name; without it the field
            ' would keep Date.MinValue.
            Me.v_dtBizDate = v_dtBizDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckTranMVResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CheckTranMVResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CheckTranMVResult As DsProRskMo.sp_GetTranMVCheckDataTable
        
        ''' <summary>
        ''' The result table starts as Nothing and is written as a nil element if it is left that
        ''' way.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the typed result table, the only body member of this response.
        ''' </summary>
        Public Sub New(ByVal CheckTranMVResult As DsProRskMo.sp_GetTranMVCheckDataTable)
            MyBase.New
            ' The reference is stored as passed; no copy of the rows is made.
            Me.CheckTranMVResult = CheckTranMVResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ChkUpdCycleSeq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ChkUpdCycleSeqRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sScriptID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_bUpd As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public opt_bReval As Boolean
        
        ''' <summary>
        ''' All five members take their defaults: cycle 0, script ID Nothing, both Booleans False
        ''' and r_sMesg Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters match Order 0 through 4. The two Booleans, v_bUpd and opt_bReval, sit at
        ''' positions 3 and 5, so mixing them up compiles silently. Example: New
        ''' ChkUpdCycleSeqRequest(2, "S1", True, Nothing, False) sets v_bUpd True and opt_bReval
        ''' False.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer, ByVal v_sScriptID As String, ByVal v_bUpd As Boolean, ByVal r_sMesg As String, ByVal opt_bReval As Boolean)
            MyBase.New
            ' The cycle Integer is sent at Order 0 with no range check; 0 and negative values pass
            ' through unchanged.
            Me.v_iCycle = v_iCycle
            ' The script ID is marked IsNullable, so Nothing goes out as a nil element.
            Me.v_sScriptID = v_sScriptID
            ' v_bUpd is a value type and is always sent, either True or False.
            Me.v_bUpd = v_bUpd
            ' r_sMesg also appears in ChkUpdCycleSeqResponse at Order 1. The text given here
            ' travels out with the request, and the reply carries its own copy back.
            Me.r_sMesg = r_sMesg
            ' opt_bReval sits last at Order 4 even though its name differs in prefix from the
            ' others; its wire position depends only on Order.
            Me.opt_bReval = opt_bReval
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ChkUpdCycleSeqResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ChkUpdCycleSeqResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ChkUpdCycleSeqResult As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        ''' <summary>
        ''' ChkUpdCycleSeqResult defaults to 0 and r_sMesg to Nothing, so a default response reports
        ''' 0 with no message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Integer result comes first at Order 0, then the message at Order 1.
        ''' </summary>
        Public Sub New(ByVal ChkUpdCycleSeqResult As Integer, ByVal r_sMesg As String)
            MyBase.New
            ' The result is an Integer, not a Boolean as in the other check responses, so callers
            ' compare a number rather than testing a flag.
            Me.ChkUpdCycleSeqResult = ChkUpdCycleSeqResult
            ' This is the response half of the r_sMesg pair; its value is independent of whatever
            ' the request carried.
            Me.r_sMesg = r_sMesg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CycleSODCheck", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CycleSODCheckRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_bEod As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        ''' <summary>
        ''' Defaults are cycle 0, v_bEod False and r_sErrMesg Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order sequence is cycle, Boolean flag, then the error-message text. Example: New
        ''' CycleSODCheckRequest(1, True, Nothing) sends cycle 1, flag True and a nil message.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer, ByVal v_bEod As Boolean, ByVal r_sErrMesg As String)
            MyBase.New
            ' Cycle at Order 0 is stored with no range check.
            Me.v_iCycle = v_iCycle
            ' v_bEod is a value type, so it is always written.
            Me.v_bEod = v_bEod
            ' r_sErrMesg is sent out here and returned separately in
            ' CycleSODCheckResponse.r_sErrMesg.
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CycleSODCheckResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CycleSODCheckResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CycleSODCheckResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        ''' <summary>
        ''' CycleSODCheckResult defaults to False and r_sErrMesg to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Boolean result first, then the error text, matching Order 0 and 1.
        ''' </summary>
        Public Sub New(ByVal CycleSODCheckResult As Boolean, ByVal r_sErrMesg As String)
            MyBase.New
            ' False is also the default value, so an unset response looks like a failed check.
            Me.CycleSODCheckResult = CycleSODCheckResult
            ' The error text is nullable; Nothing is sent as nil rather than as an empty string.
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenSODEODExcp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenSODEODExcpRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public r_iWarn As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public r_iCritcal As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public r_iIncompleteVal As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public r_iLstAvailVal As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' All five Integer members default to 0, so a default request sends four zero counters and
        ''' cycle 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The cycle comes last here at Order 4, unlike most other requests in this namespace where
        ''' it comes first. Positional callers must follow this sequence: warn, critical,
        ''' incomplete, last available, cycle.
        ''' </summary>
        Public Sub New(ByVal r_iWarn As Integer, ByVal r_iCritcal As Integer, ByVal r_iIncompleteVal As Integer, ByVal r_iLstAvailVal As Integer, ByVal v_iCycle As Integer)
            MyBase.New
            ' The four r_ counters also sit in GenSODEODExcpResponse, but at Order 1 to 4 after a
            ' string result; in this request they take Order 0 to 3.
            Me.r_iWarn = r_iWarn
            ' The field is named r_iCritcal as declared; the name must match on both sides, so it
            ' cannot be renamed without changing the wire element.
            Me.r_iCritcal = r_iCritcal
            ' Integer value type, always written; 0 is indistinguishable from not set.
            Me.r_iIncompleteVal = r_iIncompleteVal
            ' The fourth counter at Order 3, just before the cycle.
            Me.r_iLstAvailVal = r_iLstAvailVal
            ' Cycle at Order 4, the last element in the wrapper.
            Me.v_iCycle = v_iCycle
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenSODEODExcpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenSODEODExcpResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GenSODEODExcpResult As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public r_iWarn As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public r_iCritcal As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public r_iIncompleteVal As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public r_iLstAvailVal As Integer
        
        ''' <summary>
        ''' GenSODEODExcpResult defaults to Nothing and the four counters to 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The string result leads at Order 0 and the four counters follow at Order 1 to 4, in the
        ''' same relative order as in the request.
        ''' </summary>
        Public Sub New(ByVal GenSODEODExcpResult As String, ByVal r_iWarn As Integer, ByVal r_iCritcal As Integer, ByVal r_iIncompleteVal As Integer, ByVal r_iLstAvailVal As Integer)
            MyBase.New
            ' The string result is nullable, so Nothing is sent as a nil element.
            Me.GenSODEODExcpResult = GenSODEODExcpResult
            ' Counters in the response are separate from those in the request; a caller must read
            ' them from this object to see returned values.
            Me.r_iWarn = r_iWarn
            ' Same spelling, r_iCritcal, as the request field, so both sides refer to the same
            ' element name.
            Me.r_iCritcal = r_iCritcal
            ' Integer at Order 3.
            Me.r_iIncompleteVal = r_iIncompleteVal
            ' The last counter at Order 4 closes the response body.
            Me.r_iLstAvailVal = r_iLstAvailVal
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAdHocSODEODListByProcessID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAdHocSODEODListByProcessIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProcessTypeID As String
        
        ''' <summary>
        ''' v_sProcessTypeID defaults to Nothing and would be sent as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The process type ID is the only body member of this request.
        ''' </summary>
        Public Sub New(ByVal v_sProcessTypeID As String)
            MyBase.New
            ' Me points at the field; the bare name would mean the parameter.
            Me.v_sProcessTypeID = v_sProcessTypeID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAdHocSODEODListByProcessIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAdHocSODEODListByProcessIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAdHocSODEODListByProcessIDResult As dsJALVIVIK.pBoAAASODEODAdHocCalsavoDataTable
        
        ''' <summary>
        ''' The result table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the typed table that forms the whole response body.
        ''' </summary>
        Public Sub New(ByVal GetAdHocSODEODListByProcessIDResult As dsJALVIVIK.pBoAAASODEODAdHocCalsavoDataTable)
            MyBase.New
            ' The reference is stored, so the caller's table and this field are the same object.
            Me.GetAdHocSODEODListByProcessIDResult = GetAdHocSODEODListByProcessIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllPriceUploadList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAllPriceUploadListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' v_iCycle defaults to 0 when this constructor is used.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The cycle is the only body member of this request.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer)
            MyBase.New
            ' Stored with no range check.
            Me.v_iCycle = v_iCycle
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllPriceUploadListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAllPriceUploadListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAllPriceUploadListResult As DataTable
        
        ''' <summary>
        ''' The result is a plain DataTable with no fixed schema, unlike the typed tables in the
        ''' other responses, so columns must be looked up by name at run time.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Accepts any DataTable; no column layout is enforced.
        ''' </summary>
        Public Sub New(ByVal GetAllPriceUploadListResult As DataTable)
            MyBase.New
            ' The reference is kept as given.
            Me.GetAllPriceUploadListResult = GetAllPriceUploadListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllScriptList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAllScriptListRequest
        
        ''' <summary>
        ''' This request declares no body members, so the wrapper element goes out empty and only
        ''' this constructor exists; there is nothing to set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllScriptListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAllScriptListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAllScriptListResult As dsJALVIVIK.BoAAASODEODCalsavoDataTable
        
        ''' <summary>
        ''' The result table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the typed table; the same table type is also used by
        ''' GetScriptByCycleNRootIDResponse, GetScriptByRootIDResponse and
        ''' UpdateSequencesCalsavoRequest.
        ''' </summary>
        Public Sub New(ByVal GetAllScriptListResult As dsJALVIVIK.BoAAASODEODCalsavoDataTable)
            MyBase.New
            ' Reference assignment: no copy of the rows is made.
            Me.GetAllScriptListResult = GetAllScriptListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCheckHolding", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCheckHoldingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtLstAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Both Dates default to Date.MinValue and the fund code to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The earlier date comes first here (v_dtLstAccDate at Order 0), the reverse of
        ''' CheckNAVRequest, where the current date leads. Both Date parameters share a type, so a
        ''' reversed call compiles silently.
        ''' </summary>
        Public Sub New(ByVal v_dtLstAccDate As Date, ByVal v_dtAccDate As Date, ByVal v_sFundCode As String)
            MyBase.New
            ' Order 0, the last accounting date.
            Me.v_dtLstAccDate = v_dtLstAccDate
            ' Order 1, the current accounting date.
            Me.v_dtAccDate = v_dtAccDate
            ' The fund code is the only nullable member in this request.
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCheckHoldingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCheckHoldingResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCheckHoldingResult As DsProGenBo.sp_BoHoldingCheckDataTable
        
        ''' <summary>
        ''' The result table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The typed holding-check table is the whole response body.
        ''' </summary>
        Public Sub New(ByVal GetCheckHoldingResult As DsProGenBo.sp_BoHoldingCheckDataTable)
            MyBase.New
            ' The reference is stored as passed.
            Me.GetCheckHoldingResult = GetCheckHoldingResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCorpEvtcheck", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCorpEvtcheckRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtAccDate As Date
        
        ''' <summary>
        ''' v_dtAccDate defaults to Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Single Date member at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_dtAccDate As Date)
            MyBase.New
            ' Without Me the field would keep Date.MinValue.
            Me.v_dtAccDate = v_dtAccDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCorpEvtcheckResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCorpEvtcheckResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCorpEvtcheckResult As DsProGenUp.sp_CorpEvtCheck2SecurityExerciseDataTable
        
        ''' <summary>
        ''' The result table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the typed table that is the only body member of this response.
        ''' </summary>
        Public Sub New(ByVal GetCorpEvtcheckResult As DsProGenUp.sp_CorpEvtCheck2SecurityExerciseDataTable)
            MyBase.New
            ' The reference is kept, so the caller and this response share the table.
            Me.GetCorpEvtcheckResult = GetCorpEvtcheckResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrentSeqRootScriptIDByCycle", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurrentSeqRootScriptIDByCycleRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' v_iCycle defaults to 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The cycle is the only body member.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer)
            MyBase.New
            ' Stored with no range check.
            Me.v_iCycle = v_iCycle
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrentSeqRootScriptIDByCycleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurrentSeqRootScriptIDByCycleResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCurrentSeqRootScriptIDByCycleResult As String
        
        ''' <summary>
        ''' The result string starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A single nullable string makes up the whole response.
        ''' </summary>
        Public Sub New(ByVal GetCurrentSeqRootScriptIDByCycleResult As String)
            MyBase.New
            ' Nothing here is sent as a nil element.
            Me.GetCurrentSeqRootScriptIDByCycleResult = GetCurrentSeqRootScriptIDByCycleResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCycleDesc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCycleDescRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_iSeq As Integer
        
        ''' <summary>
        ''' Both Integers default to 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are Integers, cycle then sequence, so swapping them compiles. Example:
        ''' New GetCycleDescRequest(2, 5) sends cycle 2 and sequence 5.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer, ByVal v_iSeq As Integer)
            MyBase.New
            ' Order 0.
            Me.v_iCycle = v_iCycle
            ' Order 1.
            Me.v_iSeq = v_iSeq
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCycleDescResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCycleDescResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCycleDescResult As String
        
        ''' <summary>
        ''' The description starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The nullable description string is the only body member.
        ''' </summary>
        Public Sub New(ByVal GetCycleDescResult As String)
            MyBase.New
            ' The reference to the string is stored as given.
            Me.GetCycleDescResult = GetCycleDescResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCycleInfoByCycleRootScriptID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCycleInfoByCycleRootScriptIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRootScriptID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public r_dtBusinessDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public r_iCurrentSeq As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public r_iCurrentItem As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public r_iTotItem As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sDesc As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sEODFlag As String
        
        ''' <summary>
        ''' There are eight members in all. v_iCycle defaults to 0, v_sRootScriptID to Nothing,
        ''' r_dtBusinessDate to Date.MinValue, the three counters to 0, and both strings to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 7. The six r_ values after the first two are also carried
        ''' back by GetCycleInfoByCycleRootScriptIDResponse, so what is set here only fills the
        ''' outgoing request.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer, ByVal v_sRootScriptID As String, ByVal r_dtBusinessDate As Date, ByVal r_iCurrentSeq As Integer, ByVal r_iCurrentItem As Integer, ByVal r_iTotItem As Integer, ByVal r_sDesc As String, ByVal r_sEODFlag As String)
            MyBase.New
            ' Cycle at Order 0.
            Me.v_iCycle = v_iCycle
            ' The root script ID is nullable, so Nothing becomes a nil element.
            Me.v_sRootScriptID = v_sRootScriptID
            ' This request has r_dtBusinessDate at Order 2; the response has it at Order 0.
            Me.r_dtBusinessDate = r_dtBusinessDate
            ' The three Integer counters fill Order 3, 4 and 5 in sequence.
            Me.r_iCurrentSeq = r_iCurrentSeq
            ' Order 4.
            Me.r_iCurrentItem = r_iCurrentItem
            ' Order 5.
            Me.r_iTotItem = r_iTotItem
            ' The description at Order 6 is nullable.
            Me.r_sDesc = r_sDesc
            ' The flag is a nullable string, not a Boolean, so its text is passed through as
            ' given.
            Me.r_sEODFlag = r_sEODFlag
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCycleInfoByCycleRootScriptIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCycleInfoByCycleRootScriptIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public r_dtBusinessDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public r_iCurrentSeq As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public r_iCurrentItem As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public r_iTotItem As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sDesc As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sEODFlag As String
        
        ''' <summary>
        ''' The business date defaults to Date.MinValue, the three counters to 0 and both strings to
        ''' Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The same six r_ members as in the request, here at Order 0 to 5 because the cycle and
        ''' root script ID are not returned. The order is business date, current sequence, current
        ''' item, total items, description, flag.
        ''' </summary>
        Public Sub New(ByVal r_dtBusinessDate As Date, ByVal r_iCurrentSeq As Integer, ByVal r_iCurrentItem As Integer, ByVal r_iTotItem As Integer, ByVal r_sDesc As String, ByVal r_sEODFlag As String)
            MyBase.New
            ' Order 0, a Date that is always written.
            Me.r_dtBusinessDate = r_dtBusinessDate
            ' The three Integers follow at Order 1 to 3; since all share one type, positional
            ' calls must keep this sequence.
            Me.r_iCurrentSeq = r_iCurrentSeq
            ' Order 2.
            Me.r_iCurrentItem = r_iCurrentItem
            ' Order 3.
            Me.r_iTotItem = r_iTotItem
            ' Order 4, nullable.
            Me.r_sDesc = r_sDesc
            ' Order 5, nullable; the last element in the response.
            Me.r_sEODFlag = r_sEODFlag
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCycleScriptListByCycleRootScriptID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCycleScriptListByCycleRootScriptIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRootScriptID As String
        
        ''' <summary>
        ''' The cycle defaults to 0 and the root script ID to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Cycle at Order 0, root script ID at Order 1.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer, ByVal v_sRootScriptID As String)
            MyBase.New
            ' Stored with no range check.
            Me.v_iCycle = v_iCycle
            ' Nothing becomes a nil element.
            Me.v_sRootScriptID = v_sRootScriptID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCycleScriptListByCycleRootScriptIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCycleScriptListByCycleRootScriptIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCycleScriptListByCycleRootScriptIDResult As dsJALVIVIK.sp_GetCycleScriptListByCycleRootScriptIDDataTable
        
        ''' <summary>
        ''' The result table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The typed table is the only body member.
        ''' </summary>
        Public Sub New(ByVal GetCycleScriptListByCycleRootScriptIDResult As dsJALVIVIK.sp_GetCycleScriptListByCycleRootScriptIDDataTable)
            MyBase.New
            ' Reference assignment only.
            Me.GetCycleScriptListByCycleRootScriptIDResult = GetCycleScriptListByCycleRootScriptIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGLCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundGLCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_vaCOID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtStart As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtEnd As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_GLCode As String
        
        ''' <summary>
        ''' The two Dates default to Date.MinValue and the three strings to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order is company ID string, start date, end date, fund code, GL code. The three strings
        ''' are split by the two Dates, so a mistake across types fails to compile, but swapping
        ''' start and end does not.
        ''' </summary>
        Public Sub New(ByVal v_vaCOID As String, ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_qFundCode As String, ByVal v_GLCode As String)
            MyBase.New
            ' v_vaCOID is a nullable string at Order 0.
            Me.v_vaCOID = v_vaCOID
            ' Start date, Order 1.
            Me.v_dtStart = v_dtStart
            ' End date, Order 2. Nothing here checks that it is not before the start date.
            Me.v_dtEnd = v_dtEnd
            ' Nullable fund code, Order 3.
            Me.v_qFundCode = v_qFundCode
            ' Nullable GL code, Order 4, the last element.
            Me.v_GLCode = v_GLCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundGLCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundGLCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundGLCodeResult As dsJALVIVIK.sp_SYSAdvanceRollTBCheckDataTable
        
        ''' <summary>
        ''' The result table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The response body is a single typed table.
        ''' </summary>
        Public Sub New(ByVal GetFundGLCodeResult As dsJALVIVIK.sp_SYSAdvanceRollTBCheckDataTable)
            MyBase.New
            ' The reference is kept as given.
            Me.GetFundGLCodeResult = GetFundGLCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIncompleteValList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetIncompleteValListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValueDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' The fund code defaults to Nothing, the date to Date.MinValue and the cycle to 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code comes first here, then date and cycle. GetValuationCheckRequest puts the date
        ''' first, so the two are not interchangeable positionally.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtValueDate As Date, ByVal v_iCycle As Integer)
            MyBase.New
            ' Order 0, nullable.
            Me.v_sFundCode = v_sFundCode
            ' Order 1.
            Me.v_dtValueDate = v_dtValueDate
            ' Order 2.
            Me.v_iCycle = v_iCycle
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIncompleteValListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetIncompleteValListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetIncompleteValListResult As DsProGenUp.pvLorvoVexPositionMstHstSelectIncompleteValListDataTable
        
        ''' <summary>
        ''' The result table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the typed table for the whole response.
        ''' </summary>
        Public Sub New(ByVal GetIncompleteValListResult As DsProGenUp.pvLorvoVexPositionMstHstSelectIncompleteValListDataTable)
            MyBase.New
            ' The reference is stored, not a copy.
            Me.GetIncompleteValListResult = GetIncompleteValListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPriceUploadByPks", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPriceUploadByPksRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strFunctionName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strPath As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iProcess As Integer
        
        ''' <summary>
        ''' Both strings default to Nothing and both Integers to 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order is function name, path, cycle, process. The two strings lead and the two Integers
        ''' follow; swapping within either pair compiles.
        ''' </summary>
        Public Sub New(ByVal v_strFunctionName As String, ByVal v_strPath As String, ByVal v_iCycle As Integer, ByVal v_iProcess As Integer)
            MyBase.New
            ' Order 0, nullable.
            Me.v_strFunctionName = v_strFunctionName
            ' Order 1, nullable; the path text is passed through unchanged.
            Me.v_strPath = v_strPath
            ' Order 2.
            Me.v_iCycle = v_iCycle
            ' Order 3.
            Me.v_iProcess = v_iProcess
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPriceUploadByPksResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPriceUploadByPksResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetPriceUploadByPksResult As dsJALVIVIK.aaDORDAVIOPriceUploadCalsavoDataTable
        
        ''' <summary>
        ''' The result table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the typed table; GetPriceUploadSettingByCommonCriteriaResponse and
        ''' UpdatePriceUploadCalsavoRequest use the same table type.
        ''' </summary>
        Public Sub New(ByVal GetPriceUploadByPksResult As dsJALVIVIK.aaDORDAVIOPriceUploadCalsavoDataTable)
            MyBase.New
            ' Reference assignment only.
            Me.GetPriceUploadByPksResult = GetPriceUploadByPksResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPriceUploadSettingByCommonCriteria", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPriceUploadSettingByCommonCriteriaRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFuncName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPath As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_sProcess As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_iSequence As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_iUseFlag As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_iInActive As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_dtLastUploadDate As Date
        
        ''' <summary>
        ''' There are eight members. Both strings default to Nothing, the five Integers to 0, and
        ''' v_dtLastUploadDate to Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters match Order 0 to 7. The five Integers in a row (cycle, process, sequence, use
        ''' flag, inactive) can be swapped without a compile error. Example: New
        ''' GetPriceUploadSettingByCommonCriteriaRequest("F", "P", 1, 2, 3, 1, 0, d) sets cycle 1,
        ''' process 2 and sequence 3.
        ''' </summary>
        Public Sub New(ByVal v_sFuncName As String, ByVal v_sPath As String, ByVal v_iCycle As Integer, ByVal v_sProcess As Integer, ByVal v_iSequence As Integer, ByVal v_iUseFlag As Integer, ByVal v_iInActive As Integer, ByVal v_dtLastUploadDate As Date)
            MyBase.New
            ' Order 0, nullable.
            Me.v_sFuncName = v_sFuncName
            ' Order 1, nullable.
            Me.v_sPath = v_sPath
            ' Order 2.
            Me.v_iCycle = v_iCycle
            ' v_sProcess is declared As Integer, so it carries a whole number at Order 3.
            Me.v_sProcess = v_sProcess
            ' Order 4.
            Me.v_iSequence = v_iSequence
            ' v_iUseFlag is an Integer, not a Boolean, so any whole number is accepted.
            Me.v_iUseFlag = v_iUseFlag
            ' Order 6, also an Integer.
            Me.v_iInActive = v_iInActive
            ' Order 7; a Date that is always written, Date.MinValue if it is never set.
            Me.v_dtLastUploadDate = v_dtLastUploadDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPriceUploadSettingByCommonCriteriaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPriceUploadSettingByCommonCriteriaResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetPriceUploadSettingByCommonCriteriaResult As dsJALVIVIK.aaDORDAVIOPriceUploadCalsavoDataTable
        
        ''' <summary>
        ''' The result table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the same typed table type as GetPriceUploadByPksResponse.
        ''' </summary>
        Public Sub New(ByVal GetPriceUploadSettingByCommonCriteriaResult As dsJALVIVIK.aaDORDAVIOPriceUploadCalsavoDataTable)
            MyBase.New
            ' The reference is stored as passed.
            Me.GetPriceUploadSettingByCommonCriteriaResult = GetPriceUploadSettingByCommonCriteriaResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetScriptByCycleNRootID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetScriptByCycleNRootIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRoot As String
        
        ''' <summary>
        ''' The cycle defaults to 0 and the root to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Cycle at Order 0, root at Order 1.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer, ByVal v_sRoot As String)
            MyBase.New
            ' Stored with no range check.
            Me.v_iCycle = v_iCycle
            ' Nullable; Nothing becomes a nil element.
            Me.v_sRoot = v_sRoot
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetScriptByCycleNRootIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetScriptByCycleNRootIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetScriptByCycleNRootIDResult As dsJALVIVIK.BoAAASODEODCalsavoDataTable
        
        ''' <summary>
        ''' The result table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the same typed table type as GetAllScriptListResponse.
        ''' </summary>
        Public Sub New(ByVal GetScriptByCycleNRootIDResult As dsJALVIVIK.BoAAASODEODCalsavoDataTable)
            MyBase.New
            ' Reference assignment only.
            Me.GetScriptByCycleNRootIDResult = GetScriptByCycleNRootIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetScriptByRootID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetScriptByRootIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRoot As String
        
        ''' <summary>
        ''' v_sRoot defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The root is the only body member; this request leaves out the cycle that
        ''' GetScriptByCycleNRootIDRequest adds.
        ''' </summary>
        Public Sub New(ByVal v_sRoot As String)
            MyBase.New
            ' Me refers to the field, not the parameter of the same name.
            Me.v_sRoot = v_sRoot
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetScriptByRootIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetScriptByRootIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetScriptByRootIDResult As dsJALVIVIK.BoAAASODEODCalsavoDataTable
        
        ''' <summary>
        ''' The result table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the typed table that is the whole response.
        ''' </summary>
        Public Sub New(ByVal GetScriptByRootIDResult As dsJALVIVIK.BoAAASODEODCalsavoDataTable)
            MyBase.New
            ' The reference is kept as given.
            Me.GetScriptByRootIDResult = GetScriptByRootIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSODEODProcessTypeDesc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSODEODProcessTypeDescRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProcessTypeID As String
        
        ''' <summary>
        ''' v_sProcessTypeID defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The process type ID is the only body member.
        ''' </summary>
        Public Sub New(ByVal v_sProcessTypeID As String)
            MyBase.New
            ' Stored as given; Nothing is sent as nil.
            Me.v_sProcessTypeID = v_sProcessTypeID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSODEODProcessTypeDescResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSODEODProcessTypeDescResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSODEODProcessTypeDescResult As dsJALVIVIK.BoAAASODEODProcessTypeCalsavoDataTable
        
        ''' <summary>
        ''' The result table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The typed table is the only body member.
        ''' </summary>
        Public Sub New(ByVal GetSODEODProcessTypeDescResult As dsJALVIVIK.BoAAASODEODProcessTypeCalsavoDataTable)
            MyBase.New
            ' Reference assignment only.
            Me.GetSODEODProcessTypeDescResult = GetSODEODProcessTypeDescResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetValReturn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetValReturnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrdType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtBizDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtLstBizDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtPurchaseDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMstID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_dCurMVFC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_dCurLstMVFC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_dCurrUFV As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public v_dYTM As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public v_dCostFC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public v_dAccruedInterest As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public v_dMstUnrealGainsStock As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public v_dMstUnrealGainsExchg As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public r_dIncome As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public r_dRealGain As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public r_dRealGainFx As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public r_dUnRealGainStock As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public r_dUnrealGainExchg As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public r_dValReturn As Double
        
        ''' <summary>
        ''' There are twenty-one members. The three strings default to Nothing, the three Dates to
        ''' Date.MinValue, and all fifteen Doubles (v_dCurMVFC through r_dValReturn) to 0.0, so a
        ''' default request sends zeros for every amount.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 20. Positions 8 to 21 are fourteen Doubles in a row, eight
        ''' v_ inputs and then six r_ values, so a shifted argument compiles and silently moves
        ''' every later amount. Example: passing 100.0 at position 8 sets v_dCurMVFC; the same value
        ''' at position 9 would set v_dCurLstMVFC.
        ''' </summary>
        Public Sub New(ByVal v_sPrdType As String, ByVal v_dtBizDate As Date, ByVal v_dtLstBizDate As Date, ByVal v_dtPurchaseDate As Date, ByVal v_sMstID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dCurMVFC As Double, ByVal v_dCurLstMVFC As Double, ByVal v_dCurrUFV As Double, ByVal v_dYTM As Double, ByVal v_dCostFC As Double, ByVal v_dAccruedInterest As Double, ByVal v_dMstUnrealGainsStock As Double, ByVal v_dMstUnrealGainsExchg As Double, ByVal r_dIncome As Double, ByVal r_dRealGain As Double, ByVal r_dRealGainFx As Double, ByVal r_dUnRealGainStock As Double, ByVal r_dUnrealGainExchg As Double, ByVal r_dValReturn As Double)
            MyBase.New
            ' Nullable string at Order 0.
            Me.v_sPrdType = v_sPrdType
            ' The three Dates at Order 1 to 3 share one type, so their sequence must be kept:
            ' business date, last business date, purchase date.
            Me.v_dtBizDate = v_dtBizDate
            Me.v_dtLstBizDate = v_dtLstBizDate
            Me.v_dtPurchaseDate = v_dtPurchaseDate
            ' The three nullable strings at Order 4 to 6 are master ID, fund code and stock code.
            Me.v_sMstID = v_sMstID
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            ' The eight v_ Doubles run from Order 7 (this field) to Order 14.
            Me.v_dCurMVFC = v_dCurMVFC
            Me.v_dCurLstMVFC = v_dCurLstMVFC
            Me.v_dCurrUFV = v_dCurrUFV
            ' Order 10; stored exactly as given, with no rounding or range check.
            Me.v_dYTM = v_dYTM
            Me.v_dCostFC = v_dCostFC
            Me.v_dAccruedInterest = v_dAccruedInterest
            Me.v_dMstUnrealGainsStock = v_dMstUnrealGainsStock
            ' The last v_ input, at Order 14.
            Me.v_dMstUnrealGainsExchg = v_dMstUnrealGainsExchg
            ' The six r_ Doubles from Order 15 to 20 are also body members of GetValReturnResponse
            ' at Order 1 to 6, in the same relative order; values set here only travel outbound.
            Me.r_dIncome = r_dIncome
            Me.r_dRealGain = r_dRealGain
            Me.r_dRealGainFx = r_dRealGainFx
            Me.r_dUnRealGainStock = r_dUnRealGainStock
            Me.r_dUnrealGainExchg = r_dUnrealGainExchg
            ' Order 20, the last element of the request.
            Me.r_dValReturn = r_dValReturn
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetValReturnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetValReturnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetValReturnResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public r_dIncome As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public r_dRealGain As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public r_dRealGainFx As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public r_dUnRealGainStock As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public r_dUnrealGainExchg As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public r_dValReturn As Double
        
        ''' <summary>
        ''' GetValReturnResult defaults to False and all six Doubles to 0.0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A Boolean result at Order 0, then the six r_ Doubles in the same sequence they have in
        ''' the request: income, real gain, real gain Fx, unrealised stock, unrealised exchange,
        ''' return.
        ''' </summary>
        Public Sub New(ByVal GetValReturnResult As Boolean, ByVal r_dIncome As Double, ByVal r_dRealGain As Double, ByVal r_dRealGainFx As Double, ByVal r_dUnRealGainStock As Double, ByVal r_dUnrealGainExchg As Double, ByVal r_dValReturn As Double)
            MyBase.New
            ' Boolean value type, always written; False is also the default.
            Me.GetValReturnResult = GetValReturnResult
            ' The returned Doubles live in this object, separate from the request's r_ fields, so
            ' callers must read them here.
            Me.r_dIncome = r_dIncome
            Me.r_dRealGain = r_dRealGain
            Me.r_dRealGainFx = r_dRealGainFx
            Me.r_dUnRealGainStock = r_dUnRealGainStock
            Me.r_dUnrealGainExchg = r_dUnrealGainExchg
            ' Order 6, the last element of the response.
            Me.r_dValReturn = r_dValReturn
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetValuationCheck", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetValuationCheckRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' The date defaults to Date.MinValue, the fund code to Nothing and the cycle to 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Date first here, then fund code and cycle, unlike GetIncompleteValListRequest, which
        ''' leads with the fund code.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_iCycle As Integer)
            MyBase.New
            ' Order 0.
            Me.v_dtValDate = v_dtValDate
            ' Order 1, nullable.
            Me.v_sFundCode = v_sFundCode
            ' Order 2.
            Me.v_iCycle = v_iCycle
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetValuationCheckResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetValuationCheckResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetValuationCheckResult As DsProGenUp.sp_BoValuationCheckDataTable
        
        ''' <summary>
        ''' The result table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the typed table for the whole response.
        ''' </summary>
        Public Sub New(ByVal GetValuationCheckResult As DsProGenUp.sp_BoValuationCheckDataTable)
            MyBase.New
            ' The reference is stored, so the table is shared with the caller.
            Me.GetValuationCheckResult = GetValuationCheckResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveSODEODAdHocCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveSODEODAdHocCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProcessTypeID As String
        
        ''' <summary>
        ''' v_DT defaults to Nothing and v_sProcessTypeID to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_DT is an untyped DataTable, so no column layout is enforced here; both members are
        ''' nullable.
        ''' </summary>
        Public Sub New(ByVal v_DT As DataTable, ByVal v_sProcessTypeID As String)
            MyBase.New
            ' Only the reference is stored, so edits to the caller's table before the message is
            ' serialized affect what is sent.
            Me.v_DT = v_DT
            ' Order 1, after the table.
            Me.v_sProcessTypeID = v_sProcessTypeID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveSODEODAdHocCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveSODEODAdHocCalsavoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SaveSODEODAdHocCalsavoResult As Boolean
        
        ''' <summary>
        ''' SaveSODEODAdHocCalsavoResult defaults to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A single Boolean is the whole response body.
        ''' </summary>
        Public Sub New(ByVal SaveSODEODAdHocCalsavoResult As Boolean)
            MyBase.New
            ' Always written; a default instance reports False.
            Me.SaveSODEODAdHocCalsavoResult = SaveSODEODAdHocCalsavoResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdatePriceUploadCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdatePriceUploadCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsJALVIVIK.aaDORDAVIOPriceUploadCalsavoDataTable
        
        ''' <summary>
        ''' v_DT defaults to Nothing, which is sent as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the same typed table type that GetPriceUploadByPksResponse returns, so a table
        ''' read through that response can be passed back here.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsJALVIVIK.aaDORDAVIOPriceUploadCalsavoDataTable)
            MyBase.New
            ' The reference is stored as passed, not a copy.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdatePriceUploadCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdatePriceUploadCalsavoResponse
        
        ''' <summary>
        ''' This response declares no body members, so the reply is just an empty wrapper and
        ''' carries no result for the caller to check.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSequencesCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateSequencesCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsJALVIVIK.BoAAASODEODCalsavoDataTable
        
        ''' <summary>
        ''' v_DT defaults to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the same typed table type that GetAllScriptListResponse returns.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsJALVIVIK.BoAAASODEODCalsavoDataTable)
            MyBase.New
            ' Reference assignment only.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSequencesCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateSequencesCalsavoResponse
        
        ''' <summary>
        ''' Like UpdatePriceUploadCalsavoResponse, this response has no body members and returns
        ''' only the empty wrapper element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
End Namespace
