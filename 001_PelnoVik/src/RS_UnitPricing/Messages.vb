Option Strict Off
Option Explicit On

Namespace RS_UnitPricing
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBoAAAUPricingInputTrnLimit", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBoAAAUPricingInputTrnLimitRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnLimitDataTable
        
        ''' <summary>
        ''' The message serializer uses this parameterless constructor to create an empty object
        ''' before filling its fields from the wire. The class-level DebuggerStepThrough attribute
        ''' makes the debugger step over it. Built this way, v_DT stays Nothing, and because the
        ''' field is marked IsNullable it is sent as an explicit nil element rather than left out.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This keeps a reference to the caller's table, not a copy, so the service receives the
        ''' rows as they are when the call is sent, including changes made after construction. The
        ''' parameter has the same name as the field, which is why the assignment needs Me.; without
        ''' it the parameter would be assigned to itself and the field would stay Nothing.
        ''' </summary>
        Public Sub New(ByVal v_DT As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnLimitDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBoAAAUPricingInputTrnLimitResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBoAAAUPricingInputTrnLimitResponse
        
        ''' <summary>
        ''' The reply has no body members, so the wrapped response element arrives empty. The only
        ''' sign that the operation completed is that the call returns without an exception.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProcessUnitPricing", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ProcessUnitPricingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundList As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_dtStartDate As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_bMultiClassUP As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_bGenNewTrn As Boolean
        
        ''' <summary>
        ''' Built empty, the four String members are Nothing and go out as nil elements.
        ''' v_bMultiClassUP and v_bGenNewTrn are Booleans with no nullable marker, so they are
        ''' always written and default to False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow body Order 0 to 5. v_dtStartDate is a String, so the start date
        ''' travels as whatever text the caller supplies. Under Option Strict Off, a Date argument
        ''' is converted to text implicitly in the current culture's format, and the service then
        ''' has to parse that text.
        ''' </summary>
        Public Sub New(ByVal v_sFundList As String, ByVal v_dtStartDate As String, ByVal r_sMesg As String, ByVal r_sErrMesg As String, ByVal v_bMultiClassUP As Boolean, ByVal v_bGenNewTrn As Boolean)
            MyBase.New
            Me.v_sFundList = v_sFundList
            Me.v_dtStartDate = v_dtStartDate
            ' r_sMesg and r_sErrMesg appear in both this request and ProcessUnitPricingResponse.
            ' The text put here is sent to the service, but the service's values come back only on
            ' the response object; they are never written back into this one.
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
            Me.v_bMultiClassUP = v_bMultiClassUP
            Me.v_bGenNewTrn = v_bGenNewTrn
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProcessUnitPricingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ProcessUnitPricingResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ProcessUnitPricingResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        ''' <summary>
        ''' Deserialization uses this constructor. ProcessUnitPricingResult starts as False and both
        ''' strings as Nothing until the reply's elements are read into them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Boolean result comes first at Order 0, then r_sMesg and r_sErrMesg. After the call,
        ''' the caller reads the success flag and any message text from this one object.
        ''' </summary>
        Public Sub New(ByVal ProcessUnitPricingResult As Boolean, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.ProcessUnitPricingResult = ProcessUnitPricingResult
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdDormantUnitPricing", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdDormantUnitPricingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dNAV As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dLstPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_dUnitInCir As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDistStatus As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        ''' <summary>
        ''' An empty instance holds Date's default of 1 January 0001 at midnight in v_dtValDate, and
        ''' 0 in the four Double members. These are value types and are always sent, so an unset
        ''' valuation date or price reaches the service as those values, not as a missing element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes nine arguments in body Order 0 to 8. v_dPrice, v_dNAV, v_dLstPrice and
        ''' v_dUnitInCir are all Double, so swapping two of them compiles cleanly and sends the
        ''' wrong figures; keep the order exactly as shown.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_dPrice As Double, ByVal v_dNAV As Double, ByVal v_dLstPrice As Double, ByVal v_dUnitInCir As Double, ByVal v_sDistStatus As String, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sFundCode = v_sFundCode
            Me.v_dPrice = v_dPrice
            Me.v_dNAV = v_dNAV
            Me.v_dLstPrice = v_dLstPrice
            Me.v_dUnitInCir = v_dUnitInCir
            ' v_sDistStatus is free text; nothing here checks its format, and the string is sent
            ' as given.
            Me.v_sDistStatus = v_sDistStatus
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdDormantUnitPricingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdDormantUnitPricingResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UpdDormantUnitPricingResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        ''' <summary>
        ''' Deserialization uses this constructor; the Boolean result stays False until the reply is
        ''' read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same shape as ProcessUnitPricingResponse: the Boolean outcome at Order 0, then the
        ''' returned message text and error text.
        ''' </summary>
        Public Sub New(ByVal UpdDormantUnitPricingResult As Boolean, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.UpdDormantUnitPricingResult = UpdDormantUnitPricingResult
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReOpenUnitPricing", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReOpenUnitPricingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_dtValDate As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundList As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        ''' <summary>
        ''' Unlike UpdDormantUnitPricingRequest, the valuation date here is a String, so an empty
        ''' request has no Date default to send. All three members are Nothing and go out as nil
        ''' elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_dtValDate and v_sFundList are both Strings, so swapping them compiles without a
        ''' warning; the date text comes first and the fund list second. Only r_sMesg is echoed in
        ''' the response, because this operation has no error-message member.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As String, ByVal v_sFundList As String, ByVal r_sMesg As String)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sFundList = v_sFundList
            Me.r_sMesg = r_sMesg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReOpenUnitPricingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReOpenUnitPricingResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        ''' <summary>
        ''' A nil element in the reply gives Nothing, while an empty element gives an empty string.
        ''' Code that checks for a message has to allow for both.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The only body member is the returned message text. There is no success flag, so the
        ''' outcome of a reopen can only be judged from that text.
        ''' </summary>
        Public Sub New(ByVal r_sMesg As String)
            MyBase.New
            Me.r_sMesg = r_sMesg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingTrnRequest
        
        ''' <summary>
        ''' There are no body members and no constructor with parameters, so the wrapped
        ''' GetUnitPricingTrn element is sent empty. This request supplies no fund, date or other
        ''' filter.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnitPricingTrnResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable
        
        ''' <summary>
        ''' GetUnitPricingTrnResult is Nothing until deserialization fills it, and a nil element in
        ''' the reply also leaves it Nothing. Check for Nothing before reading rows.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference it is given. BoAAAUPricingTrnDataTable is also the result
        ''' type of GetUnitPricingTrnByDateByFund, GetFeeFormula, GetUnitPricingTrnByValDate,
        ''' GetUnitPricingtrnByDate, GetMCCurUPTrn and GetUnitPricingByFundCodeByCloseFlagN, so one
        ''' set of row-reading code works for all of them.
        ''' </summary>
        Public Sub New(ByVal GetUnitPricingTrnResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable)
            MyBase.New
            Me.GetUnitPricingTrnResult = GetUnitPricingTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingTrnByDateByFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingTrnByDateByFundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValDate As Date
        
        ''' <summary>
        ''' In the empty form, the fund code is sent as nil. The Date member is always written, as 1
        ''' January 0001 unless it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The order is fund code, then valuation date. GetUnitPricingInvDetail and
        ''' GetUnitPricingCFDetail put the date first instead. Under Option Strict Off, String and
        ''' Date arguments passed in the wrong places are converted at run time rather than rejected
        ''' by the compiler, and a fund code that is not date text then throws InvalidCastException.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtValDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtValDate = v_dtValDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingTrnByDateByFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingTrnByDateByFundResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnitPricingTrnByDateByFundResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable
        
        ''' <summary>
        ''' Deserialization uses this constructor; the result table stays Nothing until the reply
        ''' element is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result has the same type as GetUnitPricingTrnResponse's, so the same row-handling
        ''' code applies to both.
        ''' </summary>
        Public Sub New(ByVal GetUnitPricingTrnByDateByFundResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable)
            MyBase.New
            Me.GetUnitPricingTrnByDateByFundResult = GetUnitPricingTrnByDateByFundResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingInvDetail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingInvDetailRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAssetClass As String
        
        ''' <summary>
        ''' Empty form: the valuation date defaults to 1 January 0001 and is always sent, while the
        ''' fund code and asset class go out as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The date comes first, then the fund code and the asset class. The last two are both
        ''' Strings, so the compiler does not notice if they are swapped.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_sAssetClass As String)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sFundCode = v_sFundCode
            Me.v_sAssetClass = v_sAssetClass
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingInvDetailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingInvDetailResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnitPricingInvDetailResult As PelnoVik.RS_JALVIVIK.DsProGenBo.pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until deserialization reads the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Unlike most results in this file, this table type comes from DsProGenBo rather than
        ''' DsProGenUp.
        ''' </summary>
        Public Sub New(ByVal GetUnitPricingInvDetailResult As PelnoVik.RS_JALVIVIK.DsProGenBo.pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable)
            MyBase.New
            Me.GetUnitPricingInvDetailResult = GetUnitPricingInvDetailResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingInvDetailMC", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingInvDetailMCRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAssetClass As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCurr As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMCFundCode As String
        
        ''' <summary>
        ''' Built empty, only v_dtValDate carries a value (Date's default); the other four members
        ''' are Nothing and go out as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Orders 0 to 2 are the same as in GetUnitPricingInvDetailRequest, with the fund currency
        ''' and the MC fund code added at Orders 3 and 4. Four of the five arguments are Strings, so
        ''' only the leading Date is checked by position.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_sAssetClass As String, ByVal v_sFundCurr As String, ByVal v_sMCFundCode As String)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sFundCode = v_sFundCode
            Me.v_sAssetClass = v_sAssetClass
            Me.v_sFundCurr = v_sFundCurr
            Me.v_sMCFundCode = v_sMCFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingInvDetailMCResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingInvDetailMCResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnitPricingInvDetailMCResult As PelnoVik.RS_JALVIVIK.DsProGenBo.pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable
        
        ''' <summary>
        ''' Deserialization uses this constructor; the result stays Nothing until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The table type is the MC counterpart of GetUnitPricingInvDetailResponse's table and also
        ''' comes from DsProGenBo, so code written for the plain detail result cannot take this
        ''' object without conversion.
        ''' </summary>
        Public Sub New(ByVal GetUnitPricingInvDetailMCResult As PelnoVik.RS_JALVIVIK.DsProGenBo.pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable)
            MyBase.New
            Me.GetUnitPricingInvDetailMCResult = GetUnitPricingInvDetailMCResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDailyTBByRptGrp2", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDailyTBByRptGrp2Request
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRptGrp As String
        
        ''' <summary>
        ''' Empty form: the fund code and report group go out as nil, and the Date member as 1
        ''' January 0001.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The order is fund code, valuation date, report group. The Date in the middle keeps the
        ''' two Strings from being swapped with it silently only under strict typing; with Option
        ''' Strict Off the conversion happens at run time instead.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_sRptGrp As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtValDate = v_dtValDate
            Me.v_sRptGrp = v_sRptGrp
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDailyTBByRptGrp2Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDailyTBByRptGrp2Response
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDailyTBByRptGrp2Result As PelnoVik.RS_JALVIVIK.DsProGenBo.pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable
        
        ''' <summary>
        ''' The result stays Nothing until the reply element is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is a DsProGenBo table type, the same namespace as the investment-detail
        ''' results above.
        ''' </summary>
        Public Sub New(ByVal GetDailyTBByRptGrp2Result As PelnoVik.RS_JALVIVIK.DsProGenBo.pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable)
            MyBase.New
            Me.GetDailyTBByRptGrp2Result = GetDailyTBByRptGrp2Result
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFeeFormula", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFeeFormulaRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtDate As Date
        
        ''' <summary>
        ''' The date member here is v_dtDate, not v_dtValDate as elsewhere, and the element name on
        ''' the wire follows the field name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code first, then the date. UpdateFeeFormulaRequest starts with the same two members
        ''' in the same order.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtDate = v_dtDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFeeFormulaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFeeFormulaResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFeeFormulaResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable
        
        ''' <summary>
        ''' The result stays Nothing until deserialization sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The fee formula comes back as a BoAAAUPricingTrnDataTable, the same table type the unit
        ''' pricing transaction queries return, not a separate fee table type.
        ''' </summary>
        Public Sub New(ByVal GetFeeFormulaResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable)
            MyBase.New
            Me.GetFeeFormulaResult = GetFeeFormulaResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CloseUnitPricingByFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CloseUnitPricingByFundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_dtValDate As String
        
        ''' <summary>
        ''' Empty form: both members are Strings, so both go out as nil; there is no Date default
        ''' here.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code first, then the valuation date as text. Both are Strings, so the compiler does
        ''' not catch a swap, and the service receives whatever text format the caller chose for the
        ''' date.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtValDate As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtValDate = v_dtValDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CloseUnitPricingByFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CloseUnitPricingByFundResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CloseUnitPricingByFundResult As String
        
        ''' <summary>
        ''' CloseUnitPricingByFundResult starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The outcome is a String, not a Boolean as in ProcessUnitPricing, so callers read success
        ''' or failure from its text.
        ''' </summary>
        Public Sub New(ByVal CloseUnitPricingByFundResult As String)
            MyBase.New
            Me.CloseUnitPricingByFundResult = CloseUnitPricingByFundResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingFundByDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingFundByDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGroup As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_iFundCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCloseFlag As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_iGreaterFlag As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sForeignFlag As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUTFlag As String
        
        ''' <summary>
        ''' In the empty form, v_iFundCycle and v_iGreaterFlag are 0 and the date is 1 January 0001,
        ''' and all three are always sent. The four flag Strings go out as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes seven arguments in body Order 0 to 6. v_iFundCycle and v_iGreaterFlag are both
        ''' Integer, and v_sCloseFlag, v_sForeignFlag and v_sUTFlag are all String, so reordering
        ''' within either group compiles and changes what the service receives.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sFundGroup As String, ByVal v_iFundCycle As Integer, ByVal v_sCloseFlag As String, ByVal v_iGreaterFlag As Integer, ByVal v_sForeignFlag As String, ByVal v_sUTFlag As String)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sFundGroup = v_sFundGroup
            Me.v_iFundCycle = v_iFundCycle
            Me.v_sCloseFlag = v_sCloseFlag
            Me.v_iGreaterFlag = v_iGreaterFlag
            Me.v_sForeignFlag = v_sForeignFlag
            Me.v_sUTFlag = v_sUTFlag
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingFundByDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingFundByDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnitPricingFundByDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectFundUPListByDateDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result type pBoAAAUPricingTrnSelectFundUPListByDateDataTable differs from
        ''' BoAAAUPricingTrnDataTable, so it has its own row type.
        ''' </summary>
        Public Sub New(ByVal GetUnitPricingFundByDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectFundUPListByDateDataTable)
            MyBase.New
            Me.GetUnitPricingFundByDateResult = GetUnitPricingFundByDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingTrnByValDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingTrnByValDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_qValDate As Date
        
        ''' <summary>
        ''' The only member is a Date, so even the empty form sends a value: 1 January 0001.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The field is named v_qValDate, and that name is the element sent on the wire, which
        ''' differs from the v_dtValDate used by most requests here.
        ''' </summary>
        Public Sub New(ByVal v_qValDate As Date)
            MyBase.New
            Me.v_qValDate = v_qValDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingTrnByValDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingTrnByValDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnitPricingTrnByValDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable
        
        ''' <summary>
        ''' Deserialization uses this constructor; the result stays Nothing until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the shared BoAAAUPricingTrnDataTable type, like GetUnitPricingTrn.
        ''' </summary>
        Public Sub New(ByVal GetUnitPricingTrnByValDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable)
            MyBase.New
            Me.GetUnitPricingTrnByValDateResult = GetUnitPricingTrnByValDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingTrnByValDateWithFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingTrnByValDateWithFundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        ''' <summary>
        ''' Despite the name, this request carries only the valuation date; there is no fund member.
        ''' The date is always sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The single Date argument is stored as given; any time-of-day part is sent along with it.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingTrnByValDateWithFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingTrnByValDateWithFundResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnitPricingTrnByValDateWithFundResult As PelnoVik.RS_JALVIVIK.DsProGenUp.spRptPriceStandeeDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is an spRptPriceStandeeDataTable rather than the common pricing transaction
        ''' table.
        ''' </summary>
        Public Sub New(ByVal GetUnitPricingTrnByValDateWithFundResult As PelnoVik.RS_JALVIVIK.DsProGenUp.spRptPriceStandeeDataTable)
            MyBase.New
            Me.GetUnitPricingTrnByValDateWithFundResult = GetUnitPricingTrnByValDateWithFundResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingTrnByCompanyByState", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingTrnByCompanyByStateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sClosesFlag As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_bByDate As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_pDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_iFundCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sForeignFlag As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMultiClassType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUTFlag As String
        
        ''' <summary>
        ''' v_bByDate is False, v_pDate is 1 January 0001 and v_iFundCycle is 0 in an empty
        ''' instance. All three are value types and are always written, so v_pDate is sent even when
        ''' v_bByDate is False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes eight arguments in body Order 0 to 7. The first six match
        ''' GetMultiClassUnitPricingTrnRequest in name and position; after that this request adds
        ''' v_sMultiClassType and v_sUTFlag, while the multi-class request has an Integer and two
        ''' Shorts instead.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sClosesFlag As String, ByVal v_bByDate As Boolean, ByVal v_pDate As Date, ByVal v_iFundCycle As Integer, ByVal v_sForeignFlag As String, ByVal v_sMultiClassType As String, ByVal v_sUTFlag As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sClosesFlag = v_sClosesFlag
            Me.v_bByDate = v_bByDate
            Me.v_pDate = v_pDate
            Me.v_iFundCycle = v_iFundCycle
            Me.v_sForeignFlag = v_sForeignFlag
            Me.v_sMultiClassType = v_sMultiClassType
            Me.v_sUTFlag = v_sUTFlag
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingTrnByCompanyByStateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingTrnByCompanyByStateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnitPricingTrnByCompanyByStateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectByCompanyByStateDataTable
        
        ''' <summary>
        ''' The result table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result type pBoAAAUPricingTrnSelectByCompanyByStateDataTable is specific to this
        ''' query.
        ''' </summary>
        Public Sub New(ByVal GetUnitPricingTrnByCompanyByStateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectByCompanyByStateDataTable)
            MyBase.New
            Me.GetUnitPricingTrnByCompanyByStateResult = GetUnitPricingTrnByCompanyByStateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMultipleOpenStateUnitPricingList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMultipleOpenStateUnitPricingListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public r_bMultipleOpen As Boolean
        
        ''' <summary>
        ''' r_bMultipleOpen is a Boolean with no nullable marker, so it is always sent, as False
        ''' when left unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The flag passed here is sent, and the service's value comes back in
        ''' GetMultipleOpenStateUnitPricingListResponse.r_bMultipleOpen; this field is not updated.
        ''' </summary>
        Public Sub New(ByVal r_bMultipleOpen As Boolean)
            MyBase.New
            Me.r_bMultipleOpen = r_bMultipleOpen
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMultipleOpenStateUnitPricingListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMultipleOpenStateUnitPricingListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetMultipleOpenStateUnitPricingListResult As PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectOpenStateCountDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public r_bMultipleOpen As Boolean
        
        ''' <summary>
        ''' Deserialization uses this constructor; the table is Nothing and the flag False until the
        ''' reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The table is at Order 0 and the returned flag at Order 1, so the caller gets the
        ''' open-state list and the multiple-open indicator together.
        ''' </summary>
        Public Sub New(ByVal GetMultipleOpenStateUnitPricingListResult As PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectOpenStateCountDataTable, ByVal r_bMultipleOpen As Boolean)
            MyBase.New
            Me.GetMultipleOpenStateUnitPricingListResult = GetMultipleOpenStateUnitPricingListResult
            Me.r_bMultipleOpen = r_bMultipleOpen
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingtrnByDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingtrnByDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        ''' <summary>
        ''' The wrapper name GetUnitPricingtrnByDate uses a lowercase t. XML names are
        ''' case-sensitive, so it must match the service exactly and is a different element from any
        ''' GetUnitPricingTrnByDate.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The only member is the valuation date, always sent.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingtrnByDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingtrnByDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnitPricingtrnByDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable
        
        ''' <summary>
        ''' The result stays Nothing until deserialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the shared BoAAAUPricingTrnDataTable type.
        ''' </summary>
        Public Sub New(ByVal GetUnitPricingtrnByDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable)
            MyBase.New
            Me.GetUnitPricingtrnByDateResult = GetUnitPricingtrnByDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingtrnByDateNFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingtrnByDateNFileRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFile As String
        
        ''' <summary>
        ''' Empty form: the date defaults to 1 January 0001 and v_sFile goes out as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The date comes first and the file string second. v_sFile is sent exactly as given.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sFile As String)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sFile = v_sFile
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingtrnByDateNFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingtrnByDateNFileResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnitPricingtrnByDateNFileResult As PelnoVik.RS_JALVIVIK.DsProGenUp.sp_RptUPricingTrnSelectByDateDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Unlike GetUnitPricingtrnByDate, the result here is an
        ''' sp_RptUPricingTrnSelectByDateDataTable, so the two date queries return different row
        ''' types.
        ''' </summary>
        Public Sub New(ByVal GetUnitPricingtrnByDateNFileResult As PelnoVik.RS_JALVIVIK.DsProGenUp.sp_RptUPricingTrnSelectByDateDataTable)
            MyBase.New
            Me.GetUnitPricingtrnByDateNFileResult = GetUnitPricingtrnByDateNFileResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingCFDetail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingCFDetailRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCashFlag As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_bLocalFlag As Boolean
        
        ''' <summary>
        ''' v_bLocalFlag defaults to False and the date to 1 January 0001, and both are always sent.
        ''' The fund code and cash flag go out as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The order is date, fund code, cash flag, local flag. The two Strings in the middle can
        ''' be swapped without a compile error.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_sCashFlag As String, ByVal v_bLocalFlag As Boolean)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sFundCode = v_sFundCode
            Me.v_sCashFlag = v_sCashFlag
            Me.v_bLocalFlag = v_bLocalFlag
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingCFDetailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingCFDetailResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnitPricingCFDetailResult As PelnoVik.RS_JALVIVIK.DsProGenBo.pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable
        
        ''' <summary>
        ''' The result stays Nothing until deserialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result type comes from DsProGenBo and is chosen by cash flag.
        ''' </summary>
        Public Sub New(ByVal GetUnitPricingCFDetailResult As PelnoVik.RS_JALVIVIK.DsProGenBo.pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable)
            MyBase.New
            Me.GetUnitPricingCFDetailResult = GetUnitPricingCFDetailResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingMCCFDetail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingMCCFDetailRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCashFlag As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_bLocalFlag As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMCFundCode As String
        
        ''' <summary>
        ''' Built empty, only the Date and Boolean members carry values; the three Strings are nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Orders 0 to 3 are the same as in GetUnitPricingCFDetailRequest, and v_sMCFundCode is
        ''' added at Order 4, so the two requests can be filled from the same inputs plus the MC
        ''' fund code.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_sCashFlag As String, ByVal v_bLocalFlag As Boolean, ByVal v_sMCFundCode As String)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sFundCode = v_sFundCode
            Me.v_sCashFlag = v_sCashFlag
            Me.v_bLocalFlag = v_bLocalFlag
            Me.v_sMCFundCode = v_sMCFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingMCCFDetailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingMCCFDetailResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnitPricingMCCFDetailResult As PelnoVik.RS_JALVIVIK.DsProGenBo.pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This MC table type is separate from the plain cash-flag detail table.
        ''' </summary>
        Public Sub New(ByVal GetUnitPricingMCCFDetailResult As PelnoVik.RS_JALVIVIK.DsProGenBo.pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable)
            MyBase.New
            Me.GetUnitPricingMCCFDetailResult = GetUnitPricingMCCFDetailResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRebateList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRebateListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValDate As Date
        
        ''' <summary>
        ''' Empty form: nil fund code and the default Date.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code first, then the valuation date, the same order as
        ''' GetUnitPricingTrnByDateByFundRequest.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtValDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtValDate = v_dtValDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRebateListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRebateListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRebateListResult As PelnoVik.RS_JALVIVIK.DsProGenBo.sp_GetRebateAmtListDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The rebate list comes back as a DsProGenBo table.
        ''' </summary>
        Public Sub New(ByVal GetRebateListResult As PelnoVik.RS_JALVIVIK.DsProGenBo.sp_GetRebateAmtListDataTable)
            MyBase.New
            Me.GetRebateListResult = GetRebateListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitCreationMultipler", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitCreationMultiplerRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_iPricingMode As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iPricingType As Integer
        
        ''' <summary>
        ''' v_iPricingMode and v_iPricingType are 0 in an empty instance and are always sent, so
        ''' leaving them unset still passes 0 to the service.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The valuation date is at Order 0 and the fund code at Order 1, followed by two Integers
        ''' that can be swapped without any compile error.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_iPricingMode As Integer, ByVal v_iPricingType As Integer)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sFundCode = v_sFundCode
            Me.v_iPricingMode = v_iPricingMode
            Me.v_iPricingType = v_iPricingType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitCreationMultiplerResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitCreationMultiplerResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetUnitCreationMultiplerResult As Double
        
        ''' <summary>
        ''' The Double result starts at 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is a single Double. Because a Double cannot be Nothing, a value of 0 cannot
        ''' by itself be told apart from a reply that carried 0.
        ''' </summary>
        Public Sub New(ByVal GetUnitCreationMultiplerResult As Double)
            MyBase.New
            Me.GetUnitCreationMultiplerResult = GetUnitCreationMultiplerResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingInputTrnByDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingInputTrnByDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        ''' <summary>
        ''' Even the empty form sends a date, because Date is a value type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only the valuation date is passed; there is no fund filter in this request.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingInputTrnByDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingInputTrnByDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnitPricingInputTrnByDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until deserialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The input table type BoAAAUPricingInputTrnDataTable is the same one that
        ''' UpdateUnitPricingInputTrn, AddUnitPricingInput and UpdateBoAAAUPricingInputTrn accept,
        ''' so rows read here can be edited and sent back through those operations.
        ''' </summary>
        Public Sub New(ByVal GetUnitPricingInputTrnByDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnDataTable)
            MyBase.New
            Me.GetUnitPricingInputTrnByDateResult = GetUnitPricingInputTrnByDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingInputTrnByFundValNSettleDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingInputTrnByFundValNSettleDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dSettleDate As Date
        
        ''' <summary>
        ''' Both Date members are always sent, as 1 January 0001 when unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The order is fund code, valuation date, settle date. v_dSettleDate is a Date despite its
        ''' d prefix, and since the two Dates are next to each other, passing them swapped compiles
        ''' and sends the dates the wrong way round.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_dSettleDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtValDate = v_dtValDate
            Me.v_dSettleDate = v_dSettleDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingInputTrnByFundValNSettleDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingInputTrnByFundValNSettleDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnitPricingInputTrnByFundValNSettleDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnDataTable
        
        ''' <summary>
        ''' The result stays Nothing until it is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the same input table type as GetUnitPricingInputTrnByDate.
        ''' </summary>
        Public Sub New(ByVal GetUnitPricingInputTrnByFundValNSettleDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnDataTable)
            MyBase.New
            Me.GetUnitPricingInputTrnByFundValNSettleDateResult = GetUnitPricingInputTrnByFundValNSettleDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingInputTrnLimitByDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingInputTrnLimitByDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        ''' <summary>
        ''' Only the valuation date is carried, and it is always written.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the date as given, including any time part.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingInputTrnLimitByDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingInputTrnLimitByDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnitPricingInputTrnLimitByDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnLimitDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Limit table type is distinct from BoAAAUPricingInputTrnDataTable and is the type
        ''' accepted by UpdateUnitPricingInputTrnLimit and UpdateBoAAAUPricingInputTrnLimit.
        ''' </summary>
        Public Sub New(ByVal GetUnitPricingInputTrnLimitByDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnLimitDataTable)
            MyBase.New
            Me.GetUnitPricingInputTrnLimitByDateResult = GetUnitPricingInputTrnLimitByDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingInputTrnByFundByDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingInputTrnByFundByDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Empty form: default date and nil fund code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Date first and fund code second, which is the reverse of
        ''' GetUnitPricingInputTrnByFundValNSettleDateRequest's order.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sFundCode As String)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingInputTrnByFundByDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingInputTrnByFundByDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnitPricingInputTrnByFundByDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnDataTable
        
        ''' <summary>
        ''' The result stays Nothing until deserialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the non-Limit input table type.
        ''' </summary>
        Public Sub New(ByVal GetUnitPricingInputTrnByFundByDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnDataTable)
            MyBase.New
            Me.GetUnitPricingInputTrnByFundByDateResult = GetUnitPricingInputTrnByFundByDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingInputTrnLimitByFundByDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingInputTrnLimitByFundByDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Empty form: default date and nil fund code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same member order as GetUnitPricingInputTrnByFundByDateRequest; only the wrapper name
        ''' and the result type differ.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sFundCode As String)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingInputTrnLimitByFundByDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingInputTrnLimitByFundByDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnitPricingInputTrnLimitByFundByDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnLimitDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the Limit table type, so rows can go back through UpdateUnitPricingInputTrnLimit
        ''' unchanged.
        ''' </summary>
        Public Sub New(ByVal GetUnitPricingInputTrnLimitByFundByDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnLimitDataTable)
            MyBase.New
            Me.GetUnitPricingInputTrnLimitByFundByDateResult = GetUnitPricingInputTrnLimitByFundByDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUnitPricingInputTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateUnitPricingInputTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DTUPricingInput As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnDataTable
        
        ''' <summary>
        ''' Built empty, v_DTUPricingInput is Nothing and is sent as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The table reference is held, not copied, so the rows sent are the ones in the table when
        ''' the call is made.
        ''' </summary>
        Public Sub New(ByVal v_DTUPricingInput As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnDataTable)
            MyBase.New
            Me.v_DTUPricingInput = v_DTUPricingInput
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUnitPricingInputTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateUnitPricingInputTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UpdateUnitPricingInputTrnResult As String
        
        ''' <summary>
        ''' The String result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The outcome comes back as text rather than a Boolean.
        ''' </summary>
        Public Sub New(ByVal UpdateUnitPricingInputTrnResult As String)
            MyBase.New
            Me.UpdateUnitPricingInputTrnResult = UpdateUnitPricingInputTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUnitPricingInputTrnLimit", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateUnitPricingInputTrnLimitRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DTUPricingInput As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnLimitDataTable
        
        ''' <summary>
        ''' Empty form: the Limit table is Nothing and goes out as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the same table type as UpdateBoAAAUPricingInputTrnLimitRequest.v_DT, but under a
        ''' different element name, v_DTUPricingInput.
        ''' </summary>
        Public Sub New(ByVal v_DTUPricingInput As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnLimitDataTable)
            MyBase.New
            Me.v_DTUPricingInput = v_DTUPricingInput
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUnitPricingInputTrnLimitResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateUnitPricingInputTrnLimitResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UpdateUnitPricingInputTrnLimitResult As String
        
        ''' <summary>
        ''' The String result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' As with UpdateUnitPricingInputTrn, success is reported as text.
        ''' </summary>
        Public Sub New(ByVal UpdateUnitPricingInputTrnLimitResult As String)
            MyBase.New
            Me.UpdateUnitPricingInputTrnLimitResult = UpdateUnitPricingInputTrnLimitResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFeeFormula", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFeeFormulaRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_MngFeeRate As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_TrusteeFeeRate As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CustodianFeeRate As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_BrokerageFeeRate As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_OthCharges1Rate As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_LicenseFeeRate As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_AUMCharges1Rate As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_AUMCharges2Rate As String
        
        ''' <summary>
        ''' Only v_dtDate has a default value. The eight rate members are Strings, so unset rates go
        ''' out as nil, not as zero.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes ten arguments. The eight rates from v_MngFeeRate to v_AUMCharges2Rate are all
        ''' Strings in a fixed order, so passing one rate in another's place compiles and stores it
        ''' under the wrong fee. The rates are sent as whatever text the caller formats.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtDate As Date, ByVal v_MngFeeRate As String, ByVal v_TrusteeFeeRate As String, ByVal v_CustodianFeeRate As String, ByVal v_BrokerageFeeRate As String, ByVal v_OthCharges1Rate As String, ByVal v_LicenseFeeRate As String, ByVal v_AUMCharges1Rate As String, ByVal v_AUMCharges2Rate As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtDate = v_dtDate
            Me.v_MngFeeRate = v_MngFeeRate
            Me.v_TrusteeFeeRate = v_TrusteeFeeRate
            Me.v_CustodianFeeRate = v_CustodianFeeRate
            Me.v_BrokerageFeeRate = v_BrokerageFeeRate
            Me.v_OthCharges1Rate = v_OthCharges1Rate
            Me.v_LicenseFeeRate = v_LicenseFeeRate
            Me.v_AUMCharges1Rate = v_AUMCharges1Rate
            Me.v_AUMCharges2Rate = v_AUMCharges2Rate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFeeFormulaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFeeFormulaResponse
        
        ''' <summary>
        ''' The reply has no body members, so completion is signalled only by the call returning
        ''' without an exception.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUnitPricingTrnByDateByFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateUnitPricingTrnByDateByFundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UnitCreationMethod As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public BuySellDiff As Decimal
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CloseFlag As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public MinFeeRate As Decimal
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public OtherFeeAmt As Decimal
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FeeCalcMethod As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public BenchmarkIndex As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public TaxCalcMethod As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public RebateMethod As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public CustodianFeeRate As Decimal
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public AuditorFeeAmt As Decimal
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public TrusteeFeeRate As Decimal
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public MngFeeRate As Decimal
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public TaxRate As Decimal
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public BrokerageFeeAmt As Decimal
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDistriStatus As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public v_dOthCharges1Rate As Decimal
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public v_dOthCharges2Rate As Decimal
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public v_dLicenseFeeRate As Decimal
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public v_dGSTFeeRate As Decimal
        
        ''' <summary>
        ''' All eleven Decimal members and the Date are value types and are always sent. An empty
        ''' instance therefore tells the service every rate and amount is 0, and the date is 1
        ''' January 0001.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes twenty-two arguments in body Order 0 to 21. Long runs of Decimals, such as
        ''' CustodianFeeRate through BrokerageFeeAmt, can be misordered without any compile error;
        ''' VB named arguments such as MngFeeRate:=... avoid relying on position.
        ''' </summary>
        Public Sub New(ByVal UnitCreationMethod As String, ByVal BuySellDiff As Decimal, ByVal CloseFlag As String, ByVal MinFeeRate As Decimal, ByVal OtherFeeAmt As Decimal, ByVal FeeCalcMethod As String, ByVal BenchmarkIndex As String, ByVal TaxCalcMethod As String, ByVal RebateMethod As String, ByVal CustodianFeeRate As Decimal, ByVal AuditorFeeAmt As Decimal, ByVal TrusteeFeeRate As Decimal, ByVal MngFeeRate As Decimal, ByVal TaxRate As Decimal, ByVal BrokerageFeeAmt As Decimal, ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_sDistriStatus As String, ByVal v_dOthCharges1Rate As Decimal, ByVal v_dOthCharges2Rate As Decimal, ByVal v_dLicenseFeeRate As Decimal, ByVal v_dGSTFeeRate As Decimal)
            MyBase.New
            Me.UnitCreationMethod = UnitCreationMethod
            Me.BuySellDiff = BuySellDiff
            Me.CloseFlag = CloseFlag
            Me.MinFeeRate = MinFeeRate
            Me.OtherFeeAmt = OtherFeeAmt
            Me.FeeCalcMethod = FeeCalcMethod
            Me.BenchmarkIndex = BenchmarkIndex
            Me.TaxCalcMethod = TaxCalcMethod
            Me.RebateMethod = RebateMethod
            Me.CustodianFeeRate = CustodianFeeRate
            Me.AuditorFeeAmt = AuditorFeeAmt
            Me.TrusteeFeeRate = TrusteeFeeRate
            Me.MngFeeRate = MngFeeRate
            Me.TaxRate = TaxRate
            Me.BrokerageFeeAmt = BrokerageFeeAmt
            ' The fund code and valuation date sit at Orders 15 and 16, after the fee and method
            ' settings, whereas most requests in this file lead with them.
            Me.v_sFundCode = v_sFundCode
            Me.v_dtValDate = v_dtValDate
            Me.v_sDistriStatus = v_sDistriStatus
            Me.v_dOthCharges1Rate = v_dOthCharges1Rate
            Me.v_dOthCharges2Rate = v_dOthCharges2Rate
            Me.v_dLicenseFeeRate = v_dLicenseFeeRate
            Me.v_dGSTFeeRate = v_dGSTFeeRate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUnitPricingTrnByDateByFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateUnitPricingTrnByDateByFundResponse
        
        ''' <summary>
        ''' The reply has no body members, so there is no result value to check.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ChangeUnitPricingValDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ChangeUnitPricingValDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtCurValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtNewValDate As Date
        
        ''' <summary>
        ''' Both dates are always sent, as 1 January 0001 when unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The current date comes before the new date. Both are Date, so swapping them compiles and
        ''' moves the pricing in the opposite direction.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtCurValDate As Date, ByVal v_dtNewValDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtCurValDate = v_dtCurValDate
            Me.v_dtNewValDate = v_dtNewValDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ChangeUnitPricingValDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ChangeUnitPricingValDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ChangeUnitPricingValDateResult As Boolean
        
        ''' <summary>
        ''' The Boolean result starts as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The single Boolean is the only outcome the caller receives.
        ''' </summary>
        Public Sub New(ByVal ChangeUnitPricingValDateResult As Boolean)
            MyBase.New
            Me.ChangeUnitPricingValDateResult = ChangeUnitPricingValDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnSettleByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnSettleByFundCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Empty form: default date and nil fund code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Date first, then fund code.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sFundCode As String)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnSettleByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnSettleByFundCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnSettleByFundCodeResult As PelnoVik.RS_JALVIVIK.DsProGenUp.pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result type is the unsettled position transaction table from DsProGenUp.
        ''' </summary>
        Public Sub New(ByVal GetUnSettleByFundCodeResult As PelnoVik.RS_JALVIVIK.DsProGenUp.pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeDataTable)
            MyBase.New
            Me.GetUnSettleByFundCodeResult = GetUnSettleByFundCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUnitPricingTrnByDateByFundDynamic", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateUnitPricingTrnByDateByFundDynamicRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Column As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Value As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_bDirect As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExtraCondition As String
        
        ''' <summary>
        ''' v_bDirect is always sent, as False when unset, and v_dtValDate as 1 January 0001.
        ''' Column, Value, v_sFundCode and v_sExtraCondition go out as nil when not given.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Column and Value come first and are both Strings. Nothing here limits what text they or
        ''' v_sExtraCondition contain; all three are sent unchanged.
        ''' </summary>
        Public Sub New(ByVal Column As String, ByVal Value As String, ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_bDirect As Boolean, ByVal v_sExtraCondition As String)
            MyBase.New
            Me.Column = Column
            Me.Value = Value
            Me.v_sFundCode = v_sFundCode
            Me.v_dtValDate = v_dtValDate
            Me.v_bDirect = v_bDirect
            Me.v_sExtraCondition = v_sExtraCondition
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUnitPricingTrnByDateByFundDynamicResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateUnitPricingTrnByDateByFundDynamicResponse
        
        ''' <summary>
        ''' The reply has no body members, so the caller gets no count or status back.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreatePaymentJournal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CreatePaymentJournalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dManagerFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dManagerRebate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dTrusteeFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_dTaxation As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_dAuditorFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_dCustodianFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_dBrokerageFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_dDistriInc As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public v_dBankCharges As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public v_dCDSTransfer As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public v_dOthCharges1 As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public v_dOthCharges2 As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public v_dLicenseFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public v_dGSTManagerFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public v_dGSTTrusteeFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public v_dGSTAuditorFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public v_dGSTCustodianFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public v_dGSTBrokerageFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public v_GSTBankCharges As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public v_dGSTOthCharges1 As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public v_dGSTOthCharges2 As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public v_dGSTLicenseFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public v_iUTFlag As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sJournalID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        Public v_dPeformanceFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public v_dGSTPeformanceFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrencyCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public v_dOthCharges3 As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public v_dAUMCharges1 As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        Public v_dAUMCharges2 As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32)>  _
        Public v_dGSTOthCharges3 As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=33)>  _
        Public v_dGSTAUMCharges1 As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=34)>  _
        Public v_dGSTAUMCharges2 As Double
        
        ''' <summary>
        ''' An empty instance sends 0 for all thirty Double members and for v_iUTFlag, plus the
        ''' default date. Only v_sFundCode, r_sJournalID and v_sCurrencyCode can be nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes thirty-five positional arguments, thirty of them Double, so any two amounts can be
        ''' swapped without a compile error. The order does not keep fee and GST pairs together
        ''' (v_dPeformanceFee comes at Order 26, after the GST block), so VB named arguments are the
        ''' simplest way to keep the call correct.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByVal v_dManagerFee As Double, ByVal v_dManagerRebate As Double, ByVal v_dTrusteeFee As Double, ByVal v_dTaxation As Double, ByVal v_dAuditorFee As Double, ByVal v_dCustodianFee As Double, ByVal v_dBrokerageFee As Double, ByVal v_dDistriInc As Double, ByVal v_dBankCharges As Double, ByVal v_dCDSTransfer As Double, ByVal v_dOthCharges1 As Double, ByVal v_dOthCharges2 As Double, ByVal v_dLicenseFee As Double, ByVal v_dGSTManagerFee As Double, ByVal v_dGSTTrusteeFee As Double, ByVal v_dGSTAuditorFee As Double, ByVal v_dGSTCustodianFee As Double, ByVal v_dGSTBrokerageFee As Double, ByVal v_GSTBankCharges As Double, ByVal v_dGSTOthCharges1 As Double, ByVal v_dGSTOthCharges2 As Double, ByVal v_dGSTLicenseFee As Double, ByVal v_iUTFlag As Integer, ByVal r_sJournalID As String, ByVal v_dPeformanceFee As Double, ByVal v_dGSTPeformanceFee As Double, ByVal v_sCurrencyCode As String, ByVal v_dOthCharges3 As Double, ByVal v_dAUMCharges1 As Double, ByVal v_dAUMCharges2 As Double, ByVal v_dGSTOthCharges3 As Double, ByVal v_dGSTAUMCharges1 As Double, ByVal v_dGSTAUMCharges2 As Double)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtAccDate = v_dtAccDate
            Me.v_dManagerFee = v_dManagerFee
            Me.v_dManagerRebate = v_dManagerRebate
            Me.v_dTrusteeFee = v_dTrusteeFee
            Me.v_dTaxation = v_dTaxation
            Me.v_dAuditorFee = v_dAuditorFee
            Me.v_dCustodianFee = v_dCustodianFee
            Me.v_dBrokerageFee = v_dBrokerageFee
            Me.v_dDistriInc = v_dDistriInc
            Me.v_dBankCharges = v_dBankCharges
            Me.v_dCDSTransfer = v_dCDSTransfer
            Me.v_dOthCharges1 = v_dOthCharges1
            Me.v_dOthCharges2 = v_dOthCharges2
            Me.v_dLicenseFee = v_dLicenseFee
            Me.v_dGSTManagerFee = v_dGSTManagerFee
            Me.v_dGSTTrusteeFee = v_dGSTTrusteeFee
            Me.v_dGSTAuditorFee = v_dGSTAuditorFee
            Me.v_dGSTCustodianFee = v_dGSTCustodianFee
            Me.v_dGSTBrokerageFee = v_dGSTBrokerageFee
            Me.v_GSTBankCharges = v_GSTBankCharges
            Me.v_dGSTOthCharges1 = v_dGSTOthCharges1
            Me.v_dGSTOthCharges2 = v_dGSTOthCharges2
            Me.v_dGSTLicenseFee = v_dGSTLicenseFee
            Me.v_iUTFlag = v_iUTFlag
            ' r_sJournalID is also in CreatePaymentJournalResponse at Order 1; the value sent here
            ' comes back there, not in this object.
            Me.r_sJournalID = r_sJournalID
            Me.v_dPeformanceFee = v_dPeformanceFee
            Me.v_dGSTPeformanceFee = v_dGSTPeformanceFee
            Me.v_sCurrencyCode = v_sCurrencyCode
            Me.v_dOthCharges3 = v_dOthCharges3
            Me.v_dAUMCharges1 = v_dAUMCharges1
            Me.v_dAUMCharges2 = v_dAUMCharges2
            Me.v_dGSTOthCharges3 = v_dGSTOthCharges3
            Me.v_dGSTAUMCharges1 = v_dGSTAUMCharges1
            Me.v_dGSTAUMCharges2 = v_dGSTAUMCharges2
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreatePaymentJournalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CreatePaymentJournalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CreatePaymentJournalResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sJournalID As String
        
        ''' <summary>
        ''' CreatePaymentJournalResult starts as False and r_sJournalID as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Boolean outcome comes first, then the journal ID, so the caller reads both the
        ''' result and the ID the service returns from this object.
        ''' </summary>
        Public Sub New(ByVal CreatePaymentJournalResult As Boolean, ByVal r_sJournalID As String)
            MyBase.New
            Me.CreatePaymentJournalResult = CreatePaymentJournalResult
            Me.r_sJournalID = r_sJournalID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSpecialRebateCalculator", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSpecialRebateCalculatorRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dOvrMngFeeAccrSC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public r_dMngFeeAccrFC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public r_dMngFeeAccrSC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public r_dTodayRebFC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public r_dTodayRebSC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public r_dCFRebFC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public r_dCFRebSC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public r_dTExRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public r_dLstExRate As Double
        
        ''' <summary>
        ''' Empty form: all ten Double members are 0 and are always sent, including the eight r_
        ''' members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_dOvrMngFeeAccrSC is the only v_ Double. The eight r_ Doubles after it are sent too and
        ''' come back in GetSpecialRebateCalculatorResponse in the same relative order, so they can
        ''' be mapped back member by member.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_dOvrMngFeeAccrSC As Double, ByVal r_dMngFeeAccrFC As Double, ByVal r_dMngFeeAccrSC As Double, ByVal r_dTodayRebFC As Double, ByVal r_dTodayRebSC As Double, ByVal r_dCFRebFC As Double, ByVal r_dCFRebSC As Double, ByVal r_dTExRate As Double, ByVal r_dLstExRate As Double)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtValDate = v_dtValDate
            Me.v_dOvrMngFeeAccrSC = v_dOvrMngFeeAccrSC
            Me.r_dMngFeeAccrFC = r_dMngFeeAccrFC
            Me.r_dMngFeeAccrSC = r_dMngFeeAccrSC
            Me.r_dTodayRebFC = r_dTodayRebFC
            Me.r_dTodayRebSC = r_dTodayRebSC
            Me.r_dCFRebFC = r_dCFRebFC
            Me.r_dCFRebSC = r_dCFRebSC
            Me.r_dTExRate = r_dTExRate
            Me.r_dLstExRate = r_dLstExRate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSpecialRebateCalculatorResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSpecialRebateCalculatorResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public r_dMngFeeAccrFC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public r_dMngFeeAccrSC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public r_dTodayRebFC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public r_dTodayRebSC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public r_dCFRebFC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public r_dCFRebSC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public r_dTExRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public r_dLstExRate As Double
        
        ''' <summary>
        ''' The eight Doubles stay 0 until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The order is exactly the request's Orders 3 to 10, moved to 0 to 7, because the fund
        ''' code, date and override amount are not returned.
        ''' </summary>
        Public Sub New(ByVal r_dMngFeeAccrFC As Double, ByVal r_dMngFeeAccrSC As Double, ByVal r_dTodayRebFC As Double, ByVal r_dTodayRebSC As Double, ByVal r_dCFRebFC As Double, ByVal r_dCFRebSC As Double, ByVal r_dTExRate As Double, ByVal r_dLstExRate As Double)
            MyBase.New
            Me.r_dMngFeeAccrFC = r_dMngFeeAccrFC
            Me.r_dMngFeeAccrSC = r_dMngFeeAccrSC
            Me.r_dTodayRebFC = r_dTodayRebFC
            Me.r_dTodayRebSC = r_dTodayRebSC
            Me.r_dCFRebFC = r_dCFRebFC
            Me.r_dCFRebSC = r_dCFRebSC
            Me.r_dTExRate = r_dTExRate
            Me.r_dLstExRate = r_dLstExRate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPricingTrnByDateFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPricingTrnByDateFundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        ''' <summary>
        ''' Empty form: default date and nil v_sFund.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The fund member here is v_sFund, not v_sFundCode, so its element name differs from most
        ''' requests.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sFund As String)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sFund = v_sFund
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPricingTrnByDateFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPricingTrnByDateFundResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetPricingTrnByDateFundResult As PelnoVik.RS_JALVIVIK.DsProGenUp.LorvoVexUnitPricingTrnDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until deserialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result type is LorvoVexUnitPricingTrnDataTable, which is not the
        ''' BoAAAUPricingTrnDataTable used by the other pricing queries.
        ''' </summary>
        Public Sub New(ByVal GetPricingTrnByDateFundResult As PelnoVik.RS_JALVIVIK.DsProGenUp.LorvoVexUnitPricingTrnDataTable)
            MyBase.New
            Me.GetPricingTrnByDateFundResult = GetPricingTrnByDateFundResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettlementTrnByFundNDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSettlementTrnByFundNDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtSettleDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_bSettled As Boolean
        
        ''' <summary>
        ''' v_bSettled defaults to False and is always sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The order is fund code, settle date, settled flag.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtSettleDate As Date, ByVal v_bSettled As Boolean)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtSettleDate = v_dtSettleDate
            Me.v_bSettled = v_bSettled
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettlementTrnByFundNDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSettlementTrnByFundNDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSettlementTrnByFundNDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.spChangeSettlementDateDataTable
        
        ''' <summary>
        ''' The result stays Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns spChangeSettlementDateDataTable.
        ''' </summary>
        Public Sub New(ByVal GetSettlementTrnByFundNDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.spChangeSettlementDateDataTable)
            MyBase.New
            Me.GetSettlementTrnByFundNDateResult = GetSettlementTrnByFundNDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdatePositionTrnByPayDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdatePositionTrnByPayDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_PayDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_keyInBy As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_keyInDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_eventTrxID As String
        
        ''' <summary>
        ''' Both Dates are always written, even when unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The order is v_PayDate, v_keyInBy, v_keyInDate. UpdateSettlementTrnBySettleDateRequest
        ''' puts v_keyInDate before v_keyInBy, and under Option Strict Off swapping a String and a
        ''' Date argument compiles and only fails, or converts oddly, at run time.
        ''' </summary>
        Public Sub New(ByVal v_PayDate As Date, ByVal v_keyInBy As String, ByVal v_keyInDate As Date, ByVal v_eventTrxID As String)
            MyBase.New
            Me.v_PayDate = v_PayDate
            Me.v_keyInBy = v_keyInBy
            Me.v_keyInDate = v_keyInDate
            Me.v_eventTrxID = v_eventTrxID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdatePositionTrnByPayDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdatePositionTrnByPayDateResponse
        
        ''' <summary>
        ''' The reply has no body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSettlementTrnBySettleDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateSettlementTrnBySettleDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_PayDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_keyInDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_keyInBy As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_eventTrxID As String
        
        ''' <summary>
        ''' Empty form: both dates are the default and both Strings are nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Key-in date comes before key-in user here, the reverse of
        ''' UpdatePositionTrnByPayDateRequest. Copying arguments between the two calls needs care.
        ''' </summary>
        Public Sub New(ByVal v_PayDate As Date, ByVal v_keyInDate As Date, ByVal v_keyInBy As String, ByVal v_eventTrxID As String)
            MyBase.New
            Me.v_PayDate = v_PayDate
            Me.v_keyInDate = v_keyInDate
            Me.v_keyInBy = v_keyInBy
            Me.v_eventTrxID = v_eventTrxID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSettlementTrnBySettleDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateSettlementTrnBySettleDateResponse
        
        ''' <summary>
        ''' The reply has no body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddMultiClass", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddMultiClassRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBaseFund As String
        
        ''' <summary>
        ''' Both members are Strings, so an empty request sends two nil elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The fund comes first and the base fund second. Both are Strings, so reversing them is
        ''' not caught.
        ''' </summary>
        Public Sub New(ByVal v_sFund As String, ByVal v_sBaseFund As String)
            MyBase.New
            Me.v_sFund = v_sFund
            Me.v_sBaseFund = v_sBaseFund
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddMultiClassResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddMultiClassResponse
        
        ''' <summary>
        ''' The reply has no body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddUnitPricingInput", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddUnitPricingInputRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DTUPricingInput As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnDataTable
        
        ''' <summary>
        ''' The input table starts as Nothing and goes out as nil if left unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the same table type as UpdateUnitPricingInputTrnRequest, under the same element
        ''' name v_DTUPricingInput.
        ''' </summary>
        Public Sub New(ByVal v_DTUPricingInput As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnDataTable)
            MyBase.New
            Me.v_DTUPricingInput = v_DTUPricingInput
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddUnitPricingInputResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddUnitPricingInputResponse
        
        ''' <summary>
        ''' The reply has no body members, unlike UpdateUnitPricingInputTrn, which returns a String.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPriceCheckByDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPriceCheckByDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_PricingDate As Date
        
        ''' <summary>
        ''' The only member is a Date named v_PricingDate, always sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the pricing date as given.
        ''' </summary>
        Public Sub New(ByVal v_PricingDate As Date)
            MyBase.New
            Me.v_PricingDate = v_PricingDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPriceCheckByDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPriceCheckByDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnitPriceCheckByDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.sp_UnitPriceCheckDataTable
        
        ''' <summary>
        ''' The result stays Nothing until deserialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns sp_UnitPriceCheckDataTable.
        ''' </summary>
        Public Sub New(ByVal GetUnitPriceCheckByDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.sp_UnitPriceCheckDataTable)
            MyBase.New
            Me.GetUnitPriceCheckByDateResult = GetUnitPriceCheckByDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUPricingTrnExtByDateByFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUPricingTrnExtByDateByFundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValDate As Date
        
        ''' <summary>
        ''' Empty form: nil fund code and default date.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code first, then date.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtValDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtValDate = v_dtValDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUPricingTrnExtByDateByFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUPricingTrnExtByDateByFundResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUPricingTrnExtByDateByFundResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnExtDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the Ext pricing transaction table, a different type from
        ''' BoAAAUPricingTrnDataTable.
        ''' </summary>
        Public Sub New(ByVal GetUPricingTrnExtByDateByFundResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnExtDataTable)
            MyBase.New
            Me.GetUPricingTrnExtByDateByFundResult = GetUPricingTrnExtByDateByFundResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMCSDFByFundNBaseFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMCSDFByFundNBaseFundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBaseFund As String
        
        ''' <summary>
        ''' Both Strings go out as nil in the empty form.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund first, then base fund, the same order as AddMultiClassRequest.
        ''' </summary>
        Public Sub New(ByVal v_sFund As String, ByVal v_sBaseFund As String)
            MyBase.New
            Me.v_sFund = v_sFund
            Me.v_sBaseFund = v_sBaseFund
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMCSDFByFundNBaseFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMCSDFByFundNBaseFundResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetMCSDFByFundNBaseFundResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingMultiClassCalsavoDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This table type is shared by all three GetMCSDF operations and is the type
        ''' UpdateMultiClassCALSAVORequest.v_DT expects.
        ''' </summary>
        Public Sub New(ByVal GetMCSDFByFundNBaseFundResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingMultiClassCalsavoDataTable)
            MyBase.New
            Me.GetMCSDFByFundNBaseFundResult = GetMCSDFByFundNBaseFundResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMCSDFByBaseFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMCSDFByBaseFundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBaseFund As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExBaseFund As String
        
        ''' <summary>
        ''' Both Strings go out as nil when unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The base fund comes first and v_sExBaseFund second. Both are Strings, so the compiler
        ''' does not check their order.
        ''' </summary>
        Public Sub New(ByVal v_sBaseFund As String, ByVal v_sExBaseFund As String)
            MyBase.New
            Me.v_sBaseFund = v_sBaseFund
            Me.v_sExBaseFund = v_sExBaseFund
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMCSDFByBaseFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMCSDFByBaseFundResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetMCSDFByBaseFundResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingMultiClassCalsavoDataTable
        
        ''' <summary>
        ''' The result stays Nothing until deserialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the shared multi-class table type.
        ''' </summary>
        Public Sub New(ByVal GetMCSDFByBaseFundResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingMultiClassCalsavoDataTable)
            MyBase.New
            Me.GetMCSDFByBaseFundResult = GetMCSDFByBaseFundResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMCSDFByMultiClassFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMCSDFByMultiClassFundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMultiClassFund As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExMultiClassFund As String
        
        ''' <summary>
        ''' Both members are nil in the empty form.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same two-String shape as GetMCSDFByBaseFundRequest, but keyed on multi-class fund names.
        ''' </summary>
        Public Sub New(ByVal v_sMultiClassFund As String, ByVal v_sExMultiClassFund As String)
            MyBase.New
            Me.v_sMultiClassFund = v_sMultiClassFund
            Me.v_sExMultiClassFund = v_sExMultiClassFund
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMCSDFByMultiClassFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMCSDFByMultiClassFundResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetMCSDFByMultiClassFundResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingMultiClassCalsavoDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the shared multi-class table type, which UpdateMultiClassCALSAVO accepts.
        ''' </summary>
        Public Sub New(ByVal GetMCSDFByMultiClassFundResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingMultiClassCalsavoDataTable)
            MyBase.New
            Me.GetMCSDFByMultiClassFundResult = GetMCSDFByMultiClassFundResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBoAAAUPricingInputTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBoAAAUPricingInputTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnDataTable
        
        ''' <summary>
        ''' The table starts as Nothing and is sent as nil if not set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the non-Limit input table under the element name v_DT, whereas
        ''' UpdateUnitPricingInputTrn sends the same type as v_DTUPricingInput.
        ''' </summary>
        Public Sub New(ByVal v_DT As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBoAAAUPricingInputTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBoAAAUPricingInputTrnResponse
        
        ''' <summary>
        ''' The reply has no body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateMultiClassCALSAVO", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateMultiClassCALSAVORequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingMultiClassCalsavoDataTable
        
        ''' <summary>
        ''' An empty request sends a nil table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Any table returned by the three GetMCSDF operations has exactly the type this request
        ''' holds.
        ''' </summary>
        Public Sub New(ByVal v_DT As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingMultiClassCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateMultiClassCALSAVOResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateMultiClassCALSAVOResponse
        
        ''' <summary>
        ''' The reply has no body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMultiClassUnitPricingTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMultiClassUnitPricingTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sClosesFlag As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_bByDate As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_pDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_iFundCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sForeignFlag As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_iGreaterFlag As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_iBaseFundMCType As Short
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_iMCFundMCType As Short
        
        ''' <summary>
        ''' v_iBaseFundMCType and v_iMCFundMCType are Short and, like the Integer, Boolean and Date
        ''' members, are always sent, as 0 or False when unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes nine arguments. Orders 0 to 5 match GetUnitPricingTrnByCompanyByStateRequest, then
        ''' come an Integer and two Shorts. Integer literals passed for the Shorts are narrowed
        ''' under Option Strict Off, so a value outside -32768 to 32767 throws OverflowException at
        ''' run time.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sClosesFlag As String, ByVal v_bByDate As Boolean, ByVal v_pDate As Date, ByVal v_iFundCycle As Integer, ByVal v_sForeignFlag As String, ByVal v_iGreaterFlag As Integer, ByVal v_iBaseFundMCType As Short, ByVal v_iMCFundMCType As Short)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sClosesFlag = v_sClosesFlag
            Me.v_bByDate = v_bByDate
            Me.v_pDate = v_pDate
            Me.v_iFundCycle = v_iFundCycle
            Me.v_sForeignFlag = v_sForeignFlag
            Me.v_iGreaterFlag = v_iGreaterFlag
            Me.v_iBaseFundMCType = v_iBaseFundMCType
            Me.v_iMCFundMCType = v_iMCFundMCType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMultiClassUnitPricingTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMultiClassUnitPricingTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetMultiClassUnitPricingTrnResult As PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectMultiClassUPDataTable
        
        ''' <summary>
        ''' The result stays Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the multi-class pricing transaction table.
        ''' </summary>
        Public Sub New(ByVal GetMultiClassUnitPricingTrnResult As PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectMultiClassUPDataTable)
            MyBase.New
            Me.GetMultiClassUnitPricingTrnResult = GetMultiClassUnitPricingTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteMCSDFByBaseFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteMCSDFByBaseFundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBaseFundCode As String
        
        ''' <summary>
        ''' Empty form: the base fund code is nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only the base fund code is sent.
        ''' </summary>
        Public Sub New(ByVal v_sBaseFundCode As String)
            MyBase.New
            Me.v_sBaseFundCode = v_sBaseFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteMCSDFByBaseFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteMCSDFByBaseFundResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public DeleteMCSDFByBaseFundResult As Boolean
        
        ''' <summary>
        ''' The Boolean result starts as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The single Boolean is the whole outcome of the delete.
        ''' </summary>
        Public Sub New(ByVal DeleteMCSDFByBaseFundResult As Boolean)
            MyBase.New
            Me.DeleteMCSDFByBaseFundResult = DeleteMCSDFByBaseFundResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteMCSDFByMultiClassFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteMCSDFByMultiClassFundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMultiClassFund As String
        
        ''' <summary>
        ''' The multi-class fund name goes out as nil if unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only the multi-class fund is sent; the base-fund delete is a separate operation.
        ''' </summary>
        Public Sub New(ByVal v_sMultiClassFund As String)
            MyBase.New
            Me.v_sMultiClassFund = v_sMultiClassFund
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteMCSDFByMultiClassFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteMCSDFByMultiClassFundResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public DeleteMCSDFByMultiClassFundResult As Boolean
        
        ''' <summary>
        ''' The result starts as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns only a Boolean, the same shape as DeleteMCSDFByBaseFundResponse.
        ''' </summary>
        Public Sub New(ByVal DeleteMCSDFByMultiClassFundResult As Boolean)
            MyBase.New
            Me.DeleteMCSDFByMultiClassFundResult = DeleteMCSDFByMultiClassFundResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUPJournalCalsavoByJournalGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUPJournalCalsavoByJournalGrpRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sJournalGrp As String
        
        ''' <summary>
        ''' The journal group is nil in the empty form.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only the journal group is sent.
        ''' </summary>
        Public Sub New(ByVal v_sJournalGrp As String)
            MyBase.New
            Me.v_sJournalGrp = v_sJournalGrp
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUPJournalCalsavoByJournalGrpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUPJournalCalsavoByJournalGrpResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUPJournalCalsavoByJournalGrpResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingJournalCalsavoDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This journal table type is also returned by the column-name variant and accepted by
        ''' UpdateUPJournal.
        ''' </summary>
        Public Sub New(ByVal GetUPJournalCalsavoByJournalGrpResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingJournalCalsavoDataTable)
            MyBase.New
            Me.GetUPJournalCalsavoByJournalGrpResult = GetUPJournalCalsavoByJournalGrpResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUPJournalCalsavoByJournalGrpNUPricingColName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUPJournalCalsavoByJournalGrpNUPricingColNameRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sJournalGrp As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUPricingColName As String
        
        ''' <summary>
        ''' Both Strings go out as nil when unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The journal group comes before the column name. Both are Strings, so their order is not
        ''' checked.
        ''' </summary>
        Public Sub New(ByVal v_sJournalGrp As String, ByVal v_sUPricingColName As String)
            MyBase.New
            Me.v_sJournalGrp = v_sJournalGrp
            Me.v_sUPricingColName = v_sUPricingColName
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUPJournalCalsavoByJournalGrpNUPricingColNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUPJournalCalsavoByJournalGrpNUPricingColNameResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUPJournalCalsavoByJournalGrpNUPricingColNameResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingJournalCalsavoDataTable
        
        ''' <summary>
        ''' The result stays Nothing until deserialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the same journal table type as GetUPJournalCalsavoByJournalGrp.
        ''' </summary>
        Public Sub New(ByVal GetUPJournalCalsavoByJournalGrpNUPricingColNameResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingJournalCalsavoDataTable)
            MyBase.New
            Me.GetUPJournalCalsavoByJournalGrpNUPricingColNameResult = GetUPJournalCalsavoByJournalGrpNUPricingColNameResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUPJournal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateUPJournalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingJournalCalsavoDataTable
        
        ''' <summary>
        ''' An empty request sends a nil table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the journal table type returned by both GetUPJournal queries, so rows read there
        ''' can be sent back here.
        ''' </summary>
        Public Sub New(ByVal v_DT As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingJournalCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUPJournalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateUPJournalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UpdateUPJournalResult As Boolean
        
        ''' <summary>
        ''' The Boolean result starts as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The outcome is a single Boolean.
        ''' </summary>
        Public Sub New(ByVal UpdateUPJournalResult As Boolean)
            MyBase.New
            Me.UpdateUPJournalResult = UpdateUPJournalResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreateMCCurUPTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CreateMCCurUPTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dUnitRatio As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMsg As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        ''' <summary>
        ''' v_dUnitRatio defaults to 0 and v_dtValDate to 1 January 0001, and both are always sent.
        ''' The message member here is r_sMsg, not the r_sMesg used by ProcessUnitPricing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The order is fund code, date, currency code, unit ratio, then the two message strings.
        ''' r_sMsg and r_sErrMesg also appear in the response, where the service's values are
        ''' returned.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_sCurrCode As String, ByVal v_dUnitRatio As Double, ByVal r_sMsg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtValDate = v_dtValDate
            Me.v_sCurrCode = v_sCurrCode
            Me.v_dUnitRatio = v_dUnitRatio
            Me.r_sMsg = r_sMsg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CreateMCCurUPTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CreateMCCurUPTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CreateMCCurUPTrnResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMsg As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        ''' <summary>
        ''' The result is False and both strings Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Boolean comes first, then the returned r_sMsg and r_sErrMesg.
        ''' </summary>
        Public Sub New(ByVal CreateMCCurUPTrnResult As Boolean, ByVal r_sMsg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.CreateMCCurUPTrnResult = CreateMCCurUPTrnResult
            Me.r_sMsg = r_sMsg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteMCCurUPTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteMCCurUPTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtvaldate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMsg As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        ''' <summary>
        ''' v_dtvaldate is written in lower case. XML element names are case-sensitive, so it is
        ''' sent as a different element name from the v_dtValDate in CreateMCCurUPTrnRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code, date, then the two message strings, which are echoed back in the response.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtvaldate As Date, ByVal r_sMsg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtvaldate = v_dtvaldate
            Me.r_sMsg = r_sMsg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteMCCurUPTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteMCCurUPTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public DeleteMCCurUPTrnResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMsg As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        ''' <summary>
        ''' The result stays False until deserialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same three-member shape as CreateMCCurUPTrnResponse.
        ''' </summary>
        Public Sub New(ByVal DeleteMCCurUPTrnResult As Boolean, ByVal r_sMsg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.DeleteMCCurUPTrnResult = DeleteMCCurUPTrnResult
            Me.r_sMsg = r_sMsg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMCCurUPTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMCCurUPTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRefFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValDate As Date
        
        ''' <summary>
        ''' The fund member is v_sRefFundCode, unlike the v_sFundCode used by CreateMCCurUPTrn and
        ''' DeleteMCCurUPTrn.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The reference fund code comes first, then the date.
        ''' </summary>
        Public Sub New(ByVal v_sRefFundCode As String, ByVal v_dtValDate As Date)
            MyBase.New
            Me.v_sRefFundCode = v_sRefFundCode
            Me.v_dtValDate = v_dtValDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMCCurUPTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMCCurUPTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetMCCurUPTrnResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the shared BoAAAUPricingTrnDataTable type.
        ''' </summary>
        Public Sub New(ByVal GetMCCurUPTrnResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable)
            MyBase.New
            Me.GetMCCurUPTrnResult = GetMCCurUPTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UPChangeSettleDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UPChangeSettleDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_bSettled As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_bBulkChange As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtBulkSettleDate As Date
        
        ''' <summary>
        ''' v_DT is an untyped System.Data.DataTable. Serializing a DataTable whose TableName is
        ''' empty throws InvalidOperationException, so the table needs a name before it is sent. The
        ''' two Booleans and v_dtBulkSettleDate are always written.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The table comes first, then v_bSettled, v_bBulkChange and the bulk settle date. The date
        ''' is sent even when v_bBulkChange is False.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal v_bSettled As Boolean, ByVal v_bBulkChange As Boolean, ByVal v_dtBulkSettleDate As Date)
            MyBase.New
            Me.v_DT = v_DT
            Me.v_bSettled = v_bSettled
            Me.v_bBulkChange = v_bBulkChange
            Me.v_dtBulkSettleDate = v_dtBulkSettleDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UPChangeSettleDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UPChangeSettleDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UPChangeSettleDateResult As Boolean
        
        ''' <summary>
        ''' The Boolean result starts as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The single Boolean reports the outcome.
        ''' </summary>
        Public Sub New(ByVal UPChangeSettleDateResult As Boolean)
            MyBase.New
            Me.UPChangeSettleDateResult = UPChangeSettleDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUPFundPrices", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUPFundPricesRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' The fund code is nil in the empty form.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only the fund code is sent; there is no date, so the request is not limited to one
        ''' valuation date.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUPFundPricesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUPFundPricesResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUPFundPricesResult As PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnGetFundPricesDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns pBoAAAUPricingTrnGetFundPricesDataTable.
        ''' </summary>
        Public Sub New(ByVal GetUPFundPricesResult As PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnGetFundPricesDataTable)
            MyBase.New
            Me.GetUPFundPricesResult = GetUPFundPricesResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurHedgeFWDMstList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurHedgeFWDMstListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValDate As Date
        
        ''' <summary>
        ''' Empty form: nil fund code and default date.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code first, then valuation date.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtValDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtValDate = v_dtValDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurHedgeFWDMstListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurHedgeFWDMstListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCurHedgeFWDMstListResult As PelnoVik.RS_JALVIVIK.DsProGenUp.pGetMultiClassFWDMstHstDataTable
        
        ''' <summary>
        ''' The result stays Nothing until deserialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns pGetMultiClassFWDMstHstDataTable.
        ''' </summary>
        Public Sub New(ByVal GetCurHedgeFWDMstListResult As PelnoVik.RS_JALVIVIK.DsProGenUp.pGetMultiClassFWDMstHstDataTable)
            MyBase.New
            Me.GetCurHedgeFWDMstListResult = GetCurHedgeFWDMstListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMultiClassFundMCRSum", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMultiClassFundMCRSumRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValDate As Date
        
        ''' <summary>
        ''' Empty form: nil fund code and default date.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code first, then valuation date, the same shape as GetCurHedgeFWDMstListRequest.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtValDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtValDate = v_dtValDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMultiClassFundMCRSumResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMultiClassFundMCRSumResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetMultiClassFundMCRSumResult As PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnGetMCRSumDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns pBoAAAUPricingTrnGetMCRSumDataTable.
        ''' </summary>
        Public Sub New(ByVal GetMultiClassFundMCRSumResult As PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnGetMCRSumDataTable)
            MyBase.New
            Me.GetMultiClassFundMCRSumResult = GetMultiClassFundMCRSumResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUPSwitchTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUPSwitchTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        ''' <summary>
        ''' Only a Date is carried, and it is always sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the valuation date as given.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUPSwitchTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUPSwitchTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUPSwitchTrnResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingSwitchTrnDataTable
        
        ''' <summary>
        ''' The result stays Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' BoAAAUPricingSwitchTrnDataTable is also returned by GetUPSwithcTrnByFundNDate and
        ''' accepted by both switch-update operations.
        ''' </summary>
        Public Sub New(ByVal GetUPSwitchTrnResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingSwitchTrnDataTable)
            MyBase.New
            Me.GetUPSwitchTrnResult = GetUPSwitchTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUPSwithcTrnByFundNDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUPSwithcTrnByFundNDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundFrom As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundTo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBaseFundCode As String
        
        ''' <summary>
        ''' The wrapper name and class use the spelling Swithc. XML names must match exactly, so
        ''' this spelling is part of the contract with the service.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The date comes first, then the from-fund, to-fund and base fund code. The three Strings
        ''' can be reordered without a compile error.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_sFundFrom As String, ByVal v_sFundTo As String, ByVal v_sBaseFundCode As String)
            MyBase.New
            Me.v_dtValDate = v_dtValDate
            Me.v_sFundFrom = v_sFundFrom
            Me.v_sFundTo = v_sFundTo
            Me.v_sBaseFundCode = v_sBaseFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUPSwithcTrnByFundNDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUPSwithcTrnByFundNDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUPSwithcTrnByFundNDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingSwitchTrnDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the same switch table type as GetUPSwitchTrn.
        ''' </summary>
        Public Sub New(ByVal GetUPSwithcTrnByFundNDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingSwitchTrnDataTable)
            MyBase.New
            Me.GetUPSwithcTrnByFundNDateResult = GetUPSwithcTrnByFundNDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUPricingSwitchTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateUPricingSwitchTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DTUPSwitchTrn As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingSwitchTrnDataTable
        
        ''' <summary>
        ''' An empty request sends a nil table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the switch table as v_DTUPSwitchTrn, and the reply returns a String result.
        ''' </summary>
        Public Sub New(ByVal v_DTUPSwitchTrn As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingSwitchTrnDataTable)
            MyBase.New
            Me.v_DTUPSwitchTrn = v_DTUPSwitchTrn
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUPricingSwitchTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateUPricingSwitchTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UpdateUPricingSwitchTrnResult As String
        
        ''' <summary>
        ''' The String result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The outcome comes back as text.
        ''' </summary>
        Public Sub New(ByVal UpdateUPricingSwitchTrnResult As String)
            MyBase.New
            Me.UpdateUPricingSwitchTrnResult = UpdateUPricingSwitchTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUnitPricingSwtichTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateUnitPricingSwtichTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DTUPSwitch As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingSwitchTrnDataTable
        
        ''' <summary>
        ''' An empty request sends a nil table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the same table type as UpdateUPricingSwitchTrnRequest, but under the element name
        ''' v_DTUPSwitch, and the reply carries no result.
        ''' </summary>
        Public Sub New(ByVal v_DTUPSwitch As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingSwitchTrnDataTable)
            MyBase.New
            Me.v_DTUPSwitch = v_DTUPSwitch
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateUnitPricingSwtichTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateUnitPricingSwtichTrnResponse
        
        ''' <summary>
        ''' The reply has no body members, unlike UpdateUPricingSwitchTrnResponse.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundIncomeDistEventByExDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundIncomeDistEventByExDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtExDate As Date
        
        ''' <summary>
        ''' Only the ex-date is carried, and it is always sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the ex-date as given.
        ''' </summary>
        Public Sub New(ByVal v_dtExDate As Date)
            MyBase.New
            Me.v_dtExDate = v_dtExDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundIncomeDistEventByExDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundIncomeDistEventByExDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundIncomeDistEventByExDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.aaDORDAVIOFundIncomeDistEventDataTable
        
        ''' <summary>
        ''' The result stays Nothing until deserialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This distribution-event table type is also returned by the event-ID lookup and accepted
        ''' by UpdateFundIncomeDistEvent.
        ''' </summary>
        Public Sub New(ByVal GetFundIncomeDistEventByExDateResult As PelnoVik.RS_JALVIVIK.DsProGenUp.aaDORDAVIOFundIncomeDistEventDataTable)
            MyBase.New
            Me.GetFundIncomeDistEventByExDateResult = GetFundIncomeDistEventByExDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundIncomeDistEventByEventID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundIncomeDistEventByEventIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEventID As String
        
        ''' <summary>
        ''' The event ID goes out as nil when unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only the event ID is sent.
        ''' </summary>
        Public Sub New(ByVal v_sEventID As String)
            MyBase.New
            Me.v_sEventID = v_sEventID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundIncomeDistEventByEventIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundIncomeDistEventByEventIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundIncomeDistEventByEventIDResult As PelnoVik.RS_JALVIVIK.DsProGenUp.aaDORDAVIOFundIncomeDistEventDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the same event table type as the ex-date lookup.
        ''' </summary>
        Public Sub New(ByVal GetFundIncomeDistEventByEventIDResult As PelnoVik.RS_JALVIVIK.DsProGenUp.aaDORDAVIOFundIncomeDistEventDataTable)
            MyBase.New
            Me.GetFundIncomeDistEventByEventIDResult = GetFundIncomeDistEventByEventIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFundIncomeDistEvent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFundIncomeDistEventRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DTFundIncDist As PelnoVik.RS_JALVIVIK.DsProGenUp.aaDORDAVIOFundIncomeDistEventDataTable
        
        ''' <summary>
        ''' An empty request sends a nil table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the event table type returned by the two lookups, so fetched rows can be edited
        ''' and sent back.
        ''' </summary>
        Public Sub New(ByVal v_DTFundIncDist As PelnoVik.RS_JALVIVIK.DsProGenUp.aaDORDAVIOFundIncomeDistEventDataTable)
            MyBase.New
            Me.v_DTFundIncDist = v_DTFundIncDist
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFundIncomeDistEventResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFundIncomeDistEventResponse
        
        ''' <summary>
        ''' The reply has no body members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckUPGenFlagForTA", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CheckUPGenFlagForTARequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValueDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUTFProcessGrpID As String
        
        ''' <summary>
        ''' The value date is always sent; the group ID is nil when unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The date comes first, then the process group ID.
        ''' </summary>
        Public Sub New(ByVal v_dtValueDate As Date, ByVal v_sUTFProcessGrpID As String)
            MyBase.New
            Me.v_dtValueDate = v_dtValueDate
            Me.v_sUTFProcessGrpID = v_sUTFProcessGrpID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckUPGenFlagForTAResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CheckUPGenFlagForTAResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CheckUPGenFlagForTAResult As Boolean
        
        ''' <summary>
        ''' The Boolean result starts as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The single Boolean is the flag check's answer.
        ''' </summary>
        Public Sub New(ByVal CheckUPGenFlagForTAResult As Boolean)
            MyBase.New
            Me.CheckUPGenFlagForTAResult = CheckUPGenFlagForTAResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingByFundCodeByCloseFlagN", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingByFundCodeByCloseFlagNRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' The fund code is nil in the empty form.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only the fund code is sent; the close-flag filter belongs to the operation and is not a
        ''' member here.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitPricingByFundCodeByCloseFlagNResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnitPricingByFundCodeByCloseFlagNResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnitPricingByFundCodeByCloseFlagNResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable
        
        ''' <summary>
        ''' The result table stays Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the shared BoAAAUPricingTrnDataTable type.
        ''' </summary>
        Public Sub New(ByVal GetUnitPricingByFundCodeByCloseFlagNResult As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable)
            MyBase.New
            Me.GetUnitPricingByFundCodeByCloseFlagNResult = GetUnitPricingByFundCodeByCloseFlagNResult
        End Sub
    End Class
    
End Namespace
