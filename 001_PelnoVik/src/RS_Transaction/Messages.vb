Option Strict Off
Option Explicit On

Namespace RS_Transaction
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTranByUTAccPayDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTranByUTAccPayDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtLstValDate As Date
        
        ''' <summary>
        ''' Request and response message classes come in pairs that share a name stem, and together
        ''' they define the bodies a client sends and receives. Each class is wrapped in an element
        ''' named by its WrapperName, in one namespace shared by all classes. Its public fields
        ''' appear inside that element as child elements in ascending Order, and each element is
        ''' named after its field. Callers fill a request through the positional constructor, whose
        ''' parameters follow the same Order. The parameterless constructor lets deserialization
        ''' create an object and then set each field from the message. No state is shared between
        ''' classes, so each message object stands alone.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Positional constructor for callers. Both Date parameters have the same names as the
        ''' fields, so every assignment below must go through Me.; without it VB would assign each
        ''' parameter to itself, and both fields would stay at 1/1/0001 00:00.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_dtLstValDate As Date)
            MyBase.New
            ' v_dtValDate is Order 0 and v_dtLstValDate is Order 1, the same order as the
            ' parameters. Because both are Date, passing them the other way round still compiles
            ' and sends the two dates swapped.
            Me.v_dtValDate = v_dtValDate
            ' Date is a value type, so this member is always written to the body even if it was
            ' never set; an unset value is sent as 1/1/0001 rather than left out.
            Me.v_dtLstValDate = v_dtLstValDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTranByUTAccPayDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTranByUTAccPayDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTranByUTAccPayDateResult As RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' Leaves GetTranByUTAccPayDateResult as Nothing until deserialization assigns it. The
        ''' member is marked nullable, so a reply whose element is nil also leaves it Nothing, and
        ''' readers must test for Nothing before they use the table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a reply object be built directly from an existing table. The argument is stored
        ''' without any check for Nothing, so a Nothing argument becomes a nil element when this
        ''' object is serialized.
        ''' </summary>
        Public Sub New(ByVal GetTranByUTAccPayDateResult As RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionTrnDataTable)
            MyBase.New
            Me.GetTranByUTAccPayDateResult = GetTranByUTAccPayDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUTTBBy2SpecDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUTTBBy2SpecDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtLstValDate As Date
        
        ''' <summary>
        ''' Has the same two Date members, in the same Order, as GetTranByUTAccPayDateRequest. Its
        ''' wrapper element has a different name, though, so the two classes produce different
        ''' bodies and cannot replace one another.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both arguments are Date values and go to Order 0 and Order 1 in turn. Nothing here
        ''' compares them, so a v_dtLstValDate earlier than v_dtValDate is sent unchanged.
        ''' </summary>
        Public Sub New(ByVal v_dtValDate As Date, ByVal v_dtLstValDate As Date)
            MyBase.New
            ' Me. is what reaches the field here, because the parameter with the same name hides
            ' it inside this constructor.
            Me.v_dtValDate = v_dtValDate
            Me.v_dtLstValDate = v_dtLstValDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUTTBBy2SpecDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUTTBBy2SpecDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUTTBBy2SpecDateResult As RS_JALVIVIK.DsProGenBo.v_LorvoVexDailyTBMstDataTable
        
        ''' <summary>
        ''' Starts with GetUTTBBy2SpecDateResult set to Nothing. The typed
        ''' v_LorvoVexDailyTBMstDataTable is filled only when the reply contains a non-nil Order 0
        ''' element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the supplied v_LorvoVexDailyTBMstDataTable in the class's only body member. Me.
        ''' is needed because the parameter hides the field of the same name.
        ''' </summary>
        Public Sub New(ByVal GetUTTBBy2SpecDateResult As RS_JALVIVIK.DsProGenBo.v_LorvoVexDailyTBMstDataTable)
            MyBase.New
            Me.GetUTTBBy2SpecDateResult = GetUTTBBy2SpecDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEvtDeclareIDLookUp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEvtDeclareIDLookUpRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_EvtDeclareID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSelectTop As String
        
        ''' <summary>
        ''' Both members of this request are String and marked nullable, so an instance built here
        ''' sends two nil elements, not two empty strings. A caller who wants empty text has to
        ''' assign it explicitly.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_sSelectTop is sent as text, exactly as supplied. This class does no parsing, trimming
        ''' or range check, so any format the value must follow is left to whoever builds it and
        ''' whoever reads it.
        ''' </summary>
        Public Sub New(ByVal v_EvtDeclareID As String, ByVal v_sSelectTop As String)
            MyBase.New
            ' The field v_EvtDeclareID has no s after the prefix, and that exact spelling becomes
            ' the element name on the wire.
            Me.v_EvtDeclareID = v_EvtDeclareID
            Me.v_sSelectTop = v_sSelectTop
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEvtDeclareIDLookUpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEvtDeclareIDLookUpResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetEvtDeclareIDLookUpResult As RS_MelbeVel.DsProEqtBo.pBoEqtEvtDeclareTrnLookUpDataTable
        
        ''' <summary>
        ''' The lookup reply begins with no table. A nil Order 0 element in the message leaves
        ''' GetEvtDeclareIDLookUpResult as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a pBoEqtEvtDeclareTrnLookUpDataTable as the reply body. The parameter has the same
        ''' name as the field, hence the Me. qualifier.
        ''' </summary>
        Public Sub New(ByVal GetEvtDeclareIDLookUpResult As RS_MelbeVel.DsProEqtBo.pBoEqtEvtDeclareTrnLookUpDataTable)
            MyBase.New
            Me.GetEvtDeclareIDLookUpResult = GetEvtDeclareIDLookUpResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEvtDeclareTrnByID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEvtDeclareTrnByIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEvtdeclareID As String
        
        ''' <summary>
        ''' The single member is spelled v_sEvtdeclareID with a lower-case d. No element name is
        ''' given, so the field name becomes the XML element name. XML names are case-sensitive, so
        ''' renaming or re-casing this field changes the wire format.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes one String and stores it in v_sEvtdeclareID. A Nothing argument is accepted and is
        ''' serialized as a nil element.
        ''' </summary>
        Public Sub New(ByVal v_sEvtdeclareID As String)
            MyBase.New
            Me.v_sEvtdeclareID = v_sEvtdeclareID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEvtDeclareTrnByIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEvtDeclareTrnByIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetEvtDeclareTrnByIDResult As RS_MelbeVel.DsProEqtBo.BoEqtEvtDeclareTrnDataTable
        
        ''' <summary>
        ''' BoEqtEvtDeclareTrnDataTable is the same table type that UpdateEqtCorpEvtRequest takes
        ''' and that GetBoEqtEvtDeclareTrnByExeDateResponse returns. A table read from this reply
        ''' can therefore be passed on without any conversion.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the reply table to the field through Me., since the same-named parameter would
        ''' otherwise hide it.
        ''' </summary>
        Public Sub New(ByVal GetEvtDeclareTrnByIDResult As RS_MelbeVel.DsProEqtBo.BoEqtEvtDeclareTrnDataTable)
            MyBase.New
            Me.GetEvtDeclareTrnByIDResult = GetEvtDeclareTrnByIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEvtDeclareTrnListNStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEvtDeclareTrnListNStatusRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtExeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' With this constructor, v_dtExeDate stays at 1/1/0001 and v_iCycle stays at 0. Both are
        ''' still written, because value-type members are never left out of the body, so they should
        ''' be set before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 is the Date and Order 1 the Integer, matching the parameters. Under Option
        ''' Strict Off a Double argument for v_iCycle compiles and is rounded to the nearest even
        ''' integer, so 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        Public Sub New(ByVal v_dtExeDate As Date, ByVal v_iCycle As Integer)
            MyBase.New
            Me.v_dtExeDate = v_dtExeDate
            ' v_iCycle is sent as whatever integer it holds, negative values included, because
            ' nothing here limits its range.
            Me.v_iCycle = v_iCycle
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEvtDeclareTrnListNStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEvtDeclareTrnListNStatusResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetEvtDeclareTrnListNStatusResult As RS_MelbeVel.DsProEqtBo.pBoEqtEvtDeclareTrnSelectStatusDataTable
        
        ''' <summary>
        ''' Begins with no status table. Deserialization sets GetEvtDeclareTrnListNStatusResult from
        ''' the Order 0 element, or leaves it Nothing when that element is nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores a pBoEqtEvtDeclareTrnSelectStatusDataTable as the reply body, through Me. because
        ''' the names collide.
        ''' </summary>
        Public Sub New(ByVal GetEvtDeclareTrnListNStatusResult As RS_MelbeVel.DsProEqtBo.pBoEqtEvtDeclareTrnSelectStatusDataTable)
            MyBase.New
            Me.GetEvtDeclareTrnListNStatusResult = GetEvtDeclareTrnListNStatusResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurEqtCorpList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurEqtCorpListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_bMstHolding As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtHistoryDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRightsCode As String
        
        ''' <summary>
        ''' Has four members: a Boolean at Order 0, a Date at Order 1, and two nullable Strings at
        ''' Order 2 and 3. Built with this constructor, the request sends False, 1/1/0001 and two
        ''' nil elements until the fields are assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter order mirrors Order 0 to 3. v_sStockCode and v_sRightsCode are both
        ''' String, so swapping them at a call site compiles and sends each value under the other
        ''' element name.
        ''' </summary>
        Public Sub New(ByVal v_bMstHolding As Boolean, ByVal v_dtHistoryDate As Date, ByVal v_sStockCode As String, ByVal v_sRightsCode As String)
            MyBase.New
            ' A Boolean is written as true or false and has no third state, so False cannot signal
            ' that the caller left the value unset.
            Me.v_bMstHolding = v_bMstHolding
            ' Under Option Strict Off a String passed for this Date parameter compiles and is
            ' converted at run time. If the text is not a date, that conversion throws
            ' InvalidCastException.
            Me.v_dtHistoryDate = v_dtHistoryDate
            Me.v_sStockCode = v_sStockCode
            Me.v_sRightsCode = v_sRightsCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurEqtCorpListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurEqtCorpListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCurEqtCorpListResult As RS_JALVIVIK.DsProGenBo.pLorvoVexPositionMstHstSelectCurCorpDataTable
        
        ''' <summary>
        ''' The reply's only member starts as Nothing and is filled from the Order 0 element during
        ''' deserialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes a pLorvoVexPositionMstHstSelectCurCorpDataTable. The Me. prefix stops the
        ''' same-named parameter from hiding the field.
        ''' </summary>
        Public Sub New(ByVal GetCurEqtCorpListResult As RS_JALVIVIK.DsProGenBo.pLorvoVexPositionMstHstSelectCurCorpDataTable)
            MyBase.New
            Me.GetCurEqtCorpListResult = GetCurEqtCorpListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAfterCorpEvtList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAfterCorpEvtListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEntStokCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtExDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dExePrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_dRatio As Decimal
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_dTaxableRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_dTaxExemptRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_dTaxRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_iRoundDecPoint As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public v_iRoundOption As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public v_iTBasis As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public v_bLiveMode As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public v_dOthDivFeeRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public v_dReinvestPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public v_dtReinvestDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCurr As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public v_iByGrossProceed As Integer
        
        ''' <summary>
        ''' The largest request so far, with nineteen members at Order 0 to 18 that mix String,
        ''' Date, Double, Decimal, Integer and Boolean. Only the four Strings can be nil. The
        ''' fifteen value-type members are always sent, as 0, False or 1/1/0001 when left unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Several runs of parameters share a type, such as v_dTaxableRate, v_dTaxExemptRate and
        ''' v_dTaxRate, or v_iRoundDecPoint, v_iRoundOption and v_iTBasis. Arguments in the wrong
        ''' order within these runs still compile. Named arguments such as v_dTaxRate:=value make
        ''' each mapping explicit.
        ''' </summary>
        Public Sub New(ByVal v_sStockCode As String, ByVal v_sEntStokCode As String, ByVal v_sTrnCode As String, ByVal v_dtExDate As Date, ByVal v_dExePrice As Double, ByVal v_dRatio As Decimal, ByVal v_dTaxableRate As Double, ByVal v_dTaxExemptRate As Double, ByVal v_dTaxRate As Double, ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOption As Integer, ByVal v_iTBasis As Integer, ByVal v_bLiveMode As Boolean, ByVal v_dOthDivFeeRate As Double, ByVal v_dReinvestPrice As Double, ByVal v_dtReinvestDate As Date, ByVal v_dtAccDate As Date, ByVal v_sSettCurr As String, ByVal v_iByGrossProceed As Integer)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
            ' Element names follow the field spellings exactly, v_sEntStokCode included, so the
            ' receiver matches on that spelling.
            Me.v_sEntStokCode = v_sEntStokCode
            Me.v_sTrnCode = v_sTrnCode
            ' v_dtExDate is the first of three Date members. The other two, v_dtReinvestDate and
            ' v_dtAccDate, sit at Order 15 and 16.
            Me.v_dtExDate = v_dtExDate
            Me.v_dExePrice = v_dExePrice
            ' v_dRatio is the only Decimal in this class. Decimal holds base-10 digits exactly, so
            ' 0.1 stays exactly 0.1 in memory. A Double such as v_dTaxRate holds 0.1 as
            ' 0.1000000000000000055511151231257827.
            Me.v_dRatio = v_dRatio
            Me.v_dTaxableRate = v_dTaxableRate
            Me.v_dTaxExemptRate = v_dTaxExemptRate
            Me.v_dTaxRate = v_dTaxRate
            ' The three Integer members v_iRoundDecPoint, v_iRoundOption and v_iTBasis sit at
            ' Order 9 to 11. Their values pass through unchecked, so any range rules are enforced
            ' outside this class.
            Me.v_iRoundDecPoint = v_iRoundDecPoint
            Me.v_iRoundOption = v_iRoundOption
            Me.v_iTBasis = v_iTBasis
            ' v_bLiveMode is the only Boolean here, and it is False after the parameterless
            ' constructor.
            Me.v_bLiveMode = v_bLiveMode
            Me.v_dOthDivFeeRate = v_dOthDivFeeRate
            Me.v_dReinvestPrice = v_dReinvestPrice
            ' v_dtReinvestDate and v_dtAccDate are adjacent Date members at Order 15 and 16, so
            ' swapping them at a call site compiles without any warning.
            Me.v_dtReinvestDate = v_dtReinvestDate
            Me.v_dtAccDate = v_dtAccDate
            Me.v_sSettCurr = v_sSettCurr
            ' v_iByGrossProceed is declared Integer, not Boolean, so any integer is carried as
            ' given, not just 0 or 1.
            Me.v_iByGrossProceed = v_iByGrossProceed
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAfterCorpEvtListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAfterCorpEvtListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAfterCorpEvtListResult As System.Data.DataTable
        
        ''' <summary>
        ''' This reply uses the untyped System.Data.DataTable, so its columns are not fixed by this
        ''' class. They come from the schema the table carries in the message when it is
        ''' deserialized.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores a plain DataTable. A DataTable can only be serialized when its TableName is set;
        ''' one with no name cannot be written.
        ''' </summary>
        Public Sub New(ByVal GetAfterCorpEvtListResult As System.Data.DataTable)
            MyBase.New
            Me.GetAfterCorpEvtListResult = GetAfterCorpEvtListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateEqtCorpEvt", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateEqtCorpEvtRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DTEqtCorpEvt As RS_MelbeVel.DsProEqtBo.BoEqtEvtDeclareTrnDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_bNewRecFlag As Boolean
        
        ''' <summary>
        ''' UpdateEqtCorpEvtRequest starts with no table and with v_bNewRecFlag set to False. An
        ''' unassigned flag therefore looks the same on the wire as an explicit False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Accepts the BoEqtEvtDeclareTrnDataTable type that GetEvtDeclareTrnByIDResponse and
        ''' GetBoEqtEvtDeclareTrnByExeDateResponse return, at Order 0. The Boolean follows at Order
        ''' 1.
        ''' </summary>
        Public Sub New(ByVal v_DTEqtCorpEvt As RS_MelbeVel.DsProEqtBo.BoEqtEvtDeclareTrnDataTable, ByVal v_bNewRecFlag As Boolean)
            MyBase.New
            Me.v_DTEqtCorpEvt = v_DTEqtCorpEvt
            ' v_bNewRecFlag is the only value-type member, so it is the one part of this body that
            ' can never be nil.
            Me.v_bNewRecFlag = v_bNewRecFlag
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateEqtCorpEvtResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateEqtCorpEvtResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UpdateEqtCorpEvtResult As String
        
        ''' <summary>
        ''' The reply result is a String that starts as Nothing. A nil element leaves it Nothing,
        ''' which is different from an empty string sent by the service.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reply text in UpdateEqtCorpEvtResult without inspecting it.
        ''' </summary>
        Public Sub New(ByVal UpdateEqtCorpEvtResult As String)
            MyBase.New
            Me.UpdateEqtCorpEvtResult = UpdateEqtCorpEvtResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnDeclareCorpEvt", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnDeclareCorpEvtRequest
        
        ''' <summary>
        ''' GetUnDeclareCorpEvtRequest has no body members, so the request is an empty wrapper
        ''' element and this constructor is all that is needed to send it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnDeclareCorpEvtResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnDeclareCorpEvtResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnDeclareCorpEvtResult As RS_MelbeVel.DsProEqtBo.BoEqtEvtDecTmpDataTable
        
        ''' <summary>
        ''' Starts with no table. The BoEqtEvtDecTmpDataTable is set from the Order 0 element when
        ''' the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the supplied BoEqtEvtDecTmpDataTable as the single body member, using Me. because
        ''' the names collide.
        ''' </summary>
        Public Sub New(ByVal GetUnDeclareCorpEvtResult As RS_MelbeVel.DsProEqtBo.BoEqtEvtDecTmpDataTable)
            MyBase.New
            Me.GetUnDeclareCorpEvtResult = GetUnDeclareCorpEvtResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteUnDeclareCorpEvt", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteUnDeclareCorpEvtRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEvtID As String
        
        ''' <summary>
        ''' Has one nullable String member, v_sEvtID. An instance built with this constructor sends
        ''' it as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the identifier. DeleteDeclareCorpEvtRequest, UpdateSettleCurrByEvtIDRequest and
        ''' UpdateStatusByEvtIDRequest use the same element name, v_sEvtID, and only the wrapper
        ''' name tells their bodies apart.
        ''' </summary>
        Public Sub New(ByVal v_sEvtID As String)
            MyBase.New
            Me.v_sEvtID = v_sEvtID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteUnDeclareCorpEvtResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteUnDeclareCorpEvtResponse
        
        ''' <summary>
        ''' This reply has no body members, so receiving it only shows that the call returned; there
        ''' is no value to read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteDeclareCorpEvt", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteDeclareCorpEvtRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEvtID As String
        
        ''' <summary>
        ''' Has the same single v_sEvtID member as DeleteUnDeclareCorpEvtRequest, under a different
        ''' wrapper name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the identifier through Me.; nothing here trims or validates it.
        ''' </summary>
        Public Sub New(ByVal v_sEvtID As String)
            MyBase.New
            Me.v_sEvtID = v_sEvtID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteDeclareCorpEvtResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteDeclareCorpEvtResponse
        
        ''' <summary>
        ''' The reply body is empty, so there is no result field to check after the call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBoEqtEvtDeclareTrnByExeDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBoEqtEvtDeclareTrnByExeDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtCurBizDate As Date
        
        ''' <summary>
        ''' v_dtCurBizDate is written as a full dateTime, including any time of day, and a Local or
        ''' Utc kind adds an offset. A value taken from Now therefore differs on the wire from one
        ''' taken from Today.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the date as given, with its time part and kind unchanged.
        ''' </summary>
        Public Sub New(ByVal v_dtCurBizDate As Date)
            MyBase.New
            Me.v_dtCurBizDate = v_dtCurBizDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBoEqtEvtDeclareTrnByExeDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBoEqtEvtDeclareTrnByExeDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBoEqtEvtDeclareTrnByExeDateResult As RS_MelbeVel.DsProEqtBo.BoEqtEvtDeclareTrnDataTable
        
        ''' <summary>
        ''' The reply starts with no table until deserialization reads the Order 0 element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds a BoEqtEvtDeclareTrnDataTable, the same type carried by
        ''' GetEvtDeclareTrnByIDResponse and accepted by UpdateEqtCorpEvtRequest.
        ''' </summary>
        Public Sub New(ByVal GetBoEqtEvtDeclareTrnByExeDateResult As RS_MelbeVel.DsProEqtBo.BoEqtEvtDeclareTrnDataTable)
            MyBase.New
            Me.GetBoEqtEvtDeclareTrnByExeDateResult = GetBoEqtEvtDeclareTrnByExeDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTranByCycleEvtDecID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTranByCycleEvtDecIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEvtDecID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_iCloseCycle As Integer
        
        ''' <summary>
        ''' v_sEvtDecID starts as Nothing and v_iCloseCycle as 0. The String becomes a nil element,
        ''' while the Integer is always written.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The String goes to Order 0 and the Integer to Order 1, matching the parameter list. The
        ''' differing types make a plain swap a conversion rather than a silent exchange.
        ''' </summary>
        Public Sub New(ByVal v_sEvtDecID As String, ByVal v_iCloseCycle As Integer)
            MyBase.New
            Me.v_sEvtDecID = v_sEvtDecID
            Me.v_iCloseCycle = v_iCloseCycle
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTranByCycleEvtDecIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTranByCycleEvtDecIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTranByCycleEvtDecIDResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' The reply begins with no table. GetTranByCycleEvtDecIDResult is filled in from the
        ''' message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' LorvoVexPositionTrnDataTable, without the v_ prefix, is a different type name from the
        ''' v_LorvoVexPositionTrnDataTable in GetTranByUTAccPayDateResponse. This is the type that
        ''' UpdateLorvoVexPositionTrnRequest accepts.
        ''' </summary>
        Public Sub New(ByVal GetTranByCycleEvtDecIDResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            Me.GetTranByCycleEvtDecIDResult = GetTranByCycleEvtDecIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateCorpEvt", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenerateCorpEvtRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_bExeDate As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtExeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEvtDecList As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sMesg As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettleCurr As String
        
        ''' <summary>
        ''' Has six members. With this constructor v_bExeDate is False, v_dtExeDate is 1/1/0001 and
        ''' v_iCycle is 0, and all three are still sent; v_sEvtDecList, sMesg and v_sSettleCurr go
        ''' out as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' sMesg sits at Order 4 here and is also the only member of GenerateCorpEvtResponse. The
        ''' two are separate fields, so any text the call returns must be read from the response
        ''' object, not from this request.
        ''' </summary>
        Public Sub New(ByVal v_bExeDate As Boolean, ByVal v_dtExeDate As Date, ByVal v_sEvtDecList As String, ByVal v_iCycle As Integer, ByVal sMesg As String, ByVal v_sSettleCurr As String)
            MyBase.New
            Me.v_bExeDate = v_bExeDate
            Me.v_dtExeDate = v_dtExeDate
            ' v_sEvtDecList is carried as one String, in whatever format the caller built; this
            ' class does no formatting.
            Me.v_sEvtDecList = v_sEvtDecList
            Me.v_iCycle = v_iCycle
            Me.sMesg = sMesg
            Me.v_sSettleCurr = v_sSettleCurr
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateCorpEvtResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenerateCorpEvtResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sMesg As String
        
        ''' <summary>
        ''' The reply starts with sMesg as Nothing, and a nil element in the message leaves it that
        ''' way.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned message text unchanged.
        ''' </summary>
        Public Sub New(ByVal sMesg As String)
            MyBase.New
            Me.sMesg = sMesg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSettleCurrByEvtID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateSettleCurrByEvtIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEvtID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettleCurr As String
        
        ''' <summary>
        ''' Has two nullable Strings. v_sSettleCurr shares its element name with
        ''' GenerateCorpEvtRequest, while GetAfterCorpEvtListRequest uses v_sSettCurr and
        ''' ExecuteCshModuleRequest uses v_sSettCurrency. Each value must be placed under the exact
        ''' name its class defines.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 takes v_sEvtID and Order 1 takes v_sSettleCurr. Both are String, so reversed
        ''' arguments compile.
        ''' </summary>
        Public Sub New(ByVal v_sEvtID As String, ByVal v_sSettleCurr As String)
            MyBase.New
            Me.v_sEvtID = v_sEvtID
            Me.v_sSettleCurr = v_sSettleCurr
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSettleCurrByEvtIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateSettleCurrByEvtIDResponse
        
        ''' <summary>
        ''' The reply has no members, so success carries no data back.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateStatusByEvtID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateStatusByEvtIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEvtID As String
        
        ''' <summary>
        ''' Has a single v_sEvtID member, which is nil when left unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the identifier. The body layout is the same as DeleteDeclareCorpEvtRequest apart
        ''' from the wrapper name.
        ''' </summary>
        Public Sub New(ByVal v_sEvtID As String)
            MyBase.New
            Me.v_sEvtID = v_sEvtID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateStatusByEvtIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateStatusByEvtIDResponse
        
        ''' <summary>
        ''' The reply body is empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupEqtSecurityCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DupEqtSecurityCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTargetStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTargetStockName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTargetStockDesc As String
        
        ''' <summary>
        ''' Has four nullable Strings at Order 0 to 3: first the source code, then the target code,
        ''' name and description.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' All four parameters are String, so passing the source and target codes in the wrong
        ''' order compiles and sends them swapped.
        ''' </summary>
        Public Sub New(ByVal v_sSourceStockCode As String, ByVal v_sTargetStockCode As String, ByVal v_sTargetStockName As String, ByVal v_sTargetStockDesc As String)
            MyBase.New
            Me.v_sSourceStockCode = v_sSourceStockCode
            Me.v_sTargetStockCode = v_sTargetStockCode
            Me.v_sTargetStockName = v_sTargetStockName
            Me.v_sTargetStockDesc = v_sTargetStockDesc
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DupEqtSecurityCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DupEqtSecurityCalsavoResponse
        
        ''' <summary>
        ''' The reply is empty; nothing comes back to inspect.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EqtTransfer", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class EqtTransferRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_dtTransfer As System.Data.DataTable
        
        ''' <summary>
        ''' v_dtTransfer starts as Nothing. Unlike the Date members that carry the v_dt prefix
        ''' elsewhere in this namespace, it is a System.Data.DataTable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores an untyped DataTable. It needs a TableName to serialize, and its columns are
        ''' whatever the caller defined.
        ''' </summary>
        Public Sub New(ByVal v_dtTransfer As System.Data.DataTable)
            MyBase.New
            Me.v_dtTransfer = v_dtTransfer
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EqtTransferResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class EqtTransferResponse
        
        ''' <summary>
        ''' The reply body is empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCDSAcc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCDSAccRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        ''' <summary>
        ''' Has two nullable Strings, v_sFundCode at Order 0 and v_sCPCode at Order 1.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both arguments are String, so the call must keep fund first and CP code second; the
        ''' compiler cannot tell them apart.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sCPCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sCPCode = v_sCPCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCDSAccResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCDSAccResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCDSAccResult As String
        
        ''' <summary>
        ''' The result is a String that stays Nothing until it is set from the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned text unchanged.
        ''' </summary>
        Public Sub New(ByVal GetCDSAccResult As String)
            MyBase.New
            Me.GetCDSAccResult = GetCDSAccResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransactionDataByFund_Stock_CP_TradeDate_TrnCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        ''' <summary>
        ''' Has five members. Only v_dtTradeDate is a value type, so with this constructor it is the
        ''' only member sent with a non-nil value: 1/1/0001.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters run fund, stock, CP, trade date and transaction code, matching Order 0 to
        ''' 4. The three leading Strings can be swapped without any compile error.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_sCPCode = v_sCPCode
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_sTrnCode = v_sTrnCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' The reply table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds a LorvoVexPositionTrnDataTable, the same type that
        ''' UpdateLorvoVexPositionTrnRequest accepts.
        ''' </summary>
        Public Sub New(ByVal GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            Me.GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeResult = GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransactionDataByPurchaseDate_ContraTrade", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTransactionDataByPurchaseDate_ContraTradeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtPurchaseDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dtTradeDate As Date
        
        ''' <summary>
        ''' Has five members, with two Dates at the end. Both default to 1/1/0001 and are always
        ''' sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_dtPurchaseDate (Order 3) comes before v_dtTradeDate (Order 4). Both are Date, so a
        ''' reversed pair compiles and the dates arrive swapped.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String, ByVal v_dtPurchaseDate As Date, ByVal v_dtTradeDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_sCPCode = v_sCPCode
            Me.v_dtPurchaseDate = v_dtPurchaseDate
            Me.v_dtTradeDate = v_dtTradeDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransactionDataByPurchaseDate_ContraTradeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTransactionDataByPurchaseDate_ContraTradeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTransactionDataByPurchaseDate_ContraTradeResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' The reply starts with no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores a LorvoVexPositionTrnDataTable as the reply body.
        ''' </summary>
        Public Sub New(ByVal GetTransactionDataByPurchaseDate_ContraTradeResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            Me.GetTransactionDataByPurchaseDate_ContraTradeResult = GetTransactionDataByPurchaseDate_ContraTradeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexPositionTrnByTradeDateCP_EQTSBL", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLorvoVexPositionTrnByTradeDateCP_EQTSBLRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        ''' <summary>
        ''' Puts the Date first and the CP code second.
        ''' GetTransactionDataByFund_Stock_CP_TradeDate_TrnCodeRequest uses the reverse order, with
        ''' the CP code before the date.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Under Option Strict Off, a String passed for the Date parameter still compiles and is
        ''' converted at run time. It throws InvalidCastException if the text is not a date.
        ''' </summary>
        Public Sub New(ByVal v_dtTradeDate As Date, ByVal v_sCPCode As String)
            MyBase.New
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_sCPCode = v_sCPCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexPositionTrnByTradeDateCP_EQTSBLResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLorvoVexPositionTrnByTradeDateCP_EQTSBLResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLorvoVexPositionTrnByTradeDateCP_EQTSBLResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' The reply table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the LorvoVexPositionTrnDataTable result through Me.
        ''' </summary>
        Public Sub New(ByVal GetLorvoVexPositionTrnByTradeDateCP_EQTSBLResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            Me.GetLorvoVexPositionTrnByTradeDateCP_EQTSBLResult = GetLorvoVexPositionTrnByTradeDateCP_EQTSBLResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEQTHandlingFee", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEQTHandlingFeeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtEffectiveDt As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExchangeCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTranCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCountry As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBranch As String
        
        ''' <summary>
        ''' Has six members: an effective Date and five nullable Strings.
        ''' GetselectedHandlingFeeRequest has exactly the same layout, and only the wrapper name
        ''' separates the two.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Five String parameters follow the Date. Exchange, transaction code, country, fund and
        ''' branch must be passed in that order, because any permutation compiles.
        ''' </summary>
        Public Sub New(ByVal v_dtEffectiveDt As Date, ByVal v_sExchangeCode As String, ByVal v_sTranCode As String, ByVal v_sCountry As String, ByVal v_sFundCode As String, ByVal v_sBranch As String)
            MyBase.New
            Me.v_dtEffectiveDt = v_dtEffectiveDt
            Me.v_sExchangeCode = v_sExchangeCode
            Me.v_sTranCode = v_sTranCode
            Me.v_sCountry = v_sCountry
            Me.v_sFundCode = v_sFundCode
            Me.v_sBranch = v_sBranch
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEQTHandlingFeeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetEQTHandlingFeeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetEQTHandlingFeeResult As RS_MelbeVel.DsProEqtBo.aaEQTHandlingFeeCalsavoDataTable
        
        ''' <summary>
        ''' The reply starts with no fee table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' aaEQTHandlingFeeCalsavoDataTable is also what UpdateHandlingFeeListRequest sends and
        ''' what GetselectedHandlingFeeResponse returns.
        ''' </summary>
        Public Sub New(ByVal GetEQTHandlingFeeResult As RS_MelbeVel.DsProEqtBo.aaEQTHandlingFeeCalsavoDataTable)
            MyBase.New
            Me.GetEQTHandlingFeeResult = GetEQTHandlingFeeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateHandlingFeeList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateHandlingFeeListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As RS_MelbeVel.DsProEqtBo.aaEQTHandlingFeeCalsavoDataTable
        
        ''' <summary>
        ''' Has a single table member that stays Nothing until assigned and is sent as nil while
        ''' Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the same aaEQTHandlingFeeCalsavoDataTable type that GetEQTHandlingFeeResponse
        ''' returns, so a fetched table can be sent back directly.
        ''' </summary>
        Public Sub New(ByVal v_DT As RS_MelbeVel.DsProEqtBo.aaEQTHandlingFeeCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateHandlingFeeListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateHandlingFeeListResponse
        
        ''' <summary>
        ''' The reply is empty, so the caller receives no confirmation data.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetselectedHandlingFee", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetselectedHandlingFeeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtEffectiveDt As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExchangeCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTranCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCountry As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBranch As String
        
        ''' <summary>
        ''' The members and their Order match GetEQTHandlingFeeRequest exactly.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Uses the same parameter sequence as GetEQTHandlingFeeRequest's constructor, so one
        ''' argument list fits both.
        ''' </summary>
        Public Sub New(ByVal v_dtEffectiveDt As Date, ByVal v_sExchangeCode As String, ByVal v_sTranCode As String, ByVal v_sCountry As String, ByVal v_sFundCode As String, ByVal v_sBranch As String)
            MyBase.New
            Me.v_dtEffectiveDt = v_dtEffectiveDt
            Me.v_sExchangeCode = v_sExchangeCode
            Me.v_sTranCode = v_sTranCode
            Me.v_sCountry = v_sCountry
            Me.v_sFundCode = v_sFundCode
            Me.v_sBranch = v_sBranch
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetselectedHandlingFeeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetselectedHandlingFeeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetselectedHandlingFeeResult As RS_MelbeVel.DsProEqtBo.aaEQTHandlingFeeCalsavoDataTable
        
        ''' <summary>
        ''' Starts with no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the aaEQTHandlingFeeCalsavoDataTable reply.
        ''' </summary>
        Public Sub New(ByVal GetselectedHandlingFeeResult As RS_MelbeVel.DsProEqtBo.aaEQTHandlingFeeCalsavoDataTable)
            MyBase.New
            Me.GetselectedHandlingFeeResult = GetselectedHandlingFeeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveToTmpCorpEvtTable", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveToTmpCorpEvtTableRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sDeclareID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sTrnCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dtTrade As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_dtAcc As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_dtPay As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_dRegistrationMoney As Double
        
        ''' <summary>
        ''' Has eight members: an untyped DataTable, three Strings without the v_ prefix, three
        ''' Dates and a Double. Element names follow these field names exactly, with or without the
        ''' prefix.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_dtTrade, v_dtAcc and v_dtPay are consecutive Date parameters that can be swapped
        ''' silently. v_DT must have a TableName or it cannot be serialized.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal sDeclareID As String, ByVal sStockCode As String, ByVal sTrnCode As String, ByVal v_dtTrade As Date, ByVal v_dtAcc As Date, ByVal v_dtPay As Date, ByVal v_dRegistrationMoney As Double)
            MyBase.New
            Me.v_DT = v_DT
            Me.sDeclareID = sDeclareID
            Me.sStockCode = sStockCode
            Me.sTrnCode = sTrnCode
            Me.v_dtTrade = v_dtTrade
            Me.v_dtAcc = v_dtAcc
            Me.v_dtPay = v_dtPay
            ' v_dRegistrationMoney is the only Double and is sent as 0 when left unset.
            Me.v_dRegistrationMoney = v_dRegistrationMoney
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveToTmpCorpEvtTableResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveToTmpCorpEvtTableResponse
        
        ''' <summary>
        ''' The reply body is empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExecuteCshModule", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ExecuteCshModuleRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_sBatchProcess As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_dtValueDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_dtPayDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_dtMaturityDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCurrency As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public v_dExchangeRateSF As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public v_dTranYTM As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public v_dFaceValue As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public v_dCostSC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public v_dCostFC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public v_dGrossProceed As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public v_dNetProceed As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCustodianCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public v_dtDealerKeyInDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDealerKeyInBy As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettleGroup As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceBankAccNo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public v_dMstCostFC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemarks As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        Public v_bManAccDate As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public v_dIntReceive As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        Public v_iRollOverFlag As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public v_bAutoSettleMaturity As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public v_iFoCshAccruedValuation As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sTrnIDNew As String
        
        ''' <summary>
        ''' ExecuteCshModuleRequest has 32 members at Order 0 to 31. With this constructor every
        ''' Date is 1/1/0001, every Double and Integer is 0 and every Boolean is False, and all of
        ''' them are sent; the Strings go out as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' There are 32 positional parameters with long runs of one type: five Dates from
        ''' v_dtTradeDate to v_dtAccDate, and seven Doubles from v_dExchangeRateSF to v_dNetProceed.
        ''' Named arguments are the practical way to keep each value in its place.
        ''' </summary>
        Public Sub New(ByVal v_sBatchProcess As Boolean, ByVal v_sTrnID As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtPayDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtAccDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCurrency As String, ByVal v_dExchangeRateSF As Double, ByVal v_dTranYTM As Double, ByVal v_dFaceValue As Double, ByVal v_dCostSC As Double, ByVal v_dCostFC As Double, ByVal v_dGrossProceed As Double, ByVal v_dNetProceed As Double, ByVal v_sCustodianCode As String, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_sSettleGroup As String, ByVal v_sSourceBankAccNo As String, ByVal v_dMstCostFC As Double, ByVal v_sRemarks As String, ByVal v_bManAccDate As Boolean, ByVal v_dIntReceive As Double, ByVal v_iRollOverFlag As Integer, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_iFoCshAccruedValuation As Integer, ByVal r_sTrnIDNew As String)
            MyBase.New
            ' v_sBatchProcess is declared Boolean despite its s prefix, so it is written as true
            ' or false.
            Me.v_sBatchProcess = v_sBatchProcess
            Me.v_sTrnID = v_sTrnID
            Me.v_sTrnCode = v_sTrnCode
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dtValueDate = v_dtValueDate
            Me.v_dtPayDate = v_dtPayDate
            Me.v_dtMaturityDate = v_dtMaturityDate
            Me.v_dtAccDate = v_dtAccDate
            Me.v_sCPCode = v_sCPCode
            ' The element name here is v_sSettCurrency. Other classes in this namespace use
            ' v_sSettCurr and v_sSettleCurr, so values cannot be copied between them by name
            ' matching.
            Me.v_sSettCurrency = v_sSettCurrency
            Me.v_dExchangeRateSF = v_dExchangeRateSF
            Me.v_dTranYTM = v_dTranYTM
            Me.v_dFaceValue = v_dFaceValue
            Me.v_dCostSC = v_dCostSC
            Me.v_dCostFC = v_dCostFC
            Me.v_dGrossProceed = v_dGrossProceed
            Me.v_dNetProceed = v_dNetProceed
            Me.v_sCustodianCode = v_sCustodianCode
            ' v_dtDealerKeyInDate is a Date at Order 20 between String members, so it is always
            ' written even when the Strings around it are nil.
            Me.v_dtDealerKeyInDate = v_dtDealerKeyInDate
            Me.v_sDealerKeyInBy = v_sDealerKeyInBy
            Me.v_sSettleGroup = v_sSettleGroup
            Me.v_sSourceBankAccNo = v_sSourceBankAccNo
            Me.v_dMstCostFC = v_dMstCostFC
            Me.v_sRemarks = v_sRemarks
            ' v_bManAccDate and v_bAutoSettleMaturity are the other two Booleans. Both default to
            ' False and have no unset state.
            Me.v_bManAccDate = v_bManAccDate
            Me.v_dIntReceive = v_dIntReceive
            ' v_iRollOverFlag and v_iFoCshAccruedValuation are Integer, not Boolean, so any
            ' integer is carried. Under Option Strict Off a Double passed to them is rounded to
            ' the nearest even integer, so 2.5 becomes 2.
            Me.v_iRollOverFlag = v_iRollOverFlag
            Me.v_bAutoSettleMaturity = v_bAutoSettleMaturity
            Me.v_iFoCshAccruedValuation = v_iFoCshAccruedValuation
            ' r_sTrnIDNew is sent at Order 31 here and is also the only member of
            ' ExecuteCshModuleResponse. The returned value must be read from the response, because
            ' the call does not update this request field.
            Me.r_sTrnIDNew = r_sTrnIDNew
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExecuteCshModuleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ExecuteCshModuleResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sTrnIDNew As String
        
        ''' <summary>
        ''' The reply's r_sTrnIDNew starts as Nothing, and a nil element keeps it Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned identifier text.
        ''' </summary>
        Public Sub New(ByVal r_sTrnIDNew As String)
            MyBase.New
            Me.r_sTrnIDNew = r_sTrnIDNew
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PropDeal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class PropDealRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qParcelCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qTrnCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_AccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_RentedFlag As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_RentPerSF As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_GrossRent As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_StartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_RentPeriod As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public v_RentFreePeriod As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public v_RentDeposit As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_RentDepositType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public v_OtherDeposit As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_TenantCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sErrMsg As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public v_TradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public v_ExchangeRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public v_BrokerageFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public v_ClearingFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public v_StampDuty As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public v_SettlementDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public v_TranPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Remarks As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public v_VAT As Double
        
        ''' <summary>
        ''' Has 26 members at Order 0 to 25. The four v_q Strings come first, then a Date and a
        ''' Boolean, so with this constructor the body carries 1/1/0001 and False for those two.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Doubles dominate the parameters: v_RentPerSF and v_GrossRent, then v_RentPeriod to
        ''' v_RentDeposit, then v_ExchangeRate to v_StampDuty. Any order of Doubles compiles, so
        ''' named arguments keep these from being misassigned.
        ''' </summary>
        Public Sub New(ByVal v_qFundCode As String, ByVal v_qStockCode As String, ByVal v_qParcelCode As String, ByVal v_qTrnCode As String, ByVal v_AccDate As Date, ByVal v_RentedFlag As Boolean, ByVal v_RentPerSF As Double, ByVal v_GrossRent As Double, ByVal v_StartDate As Date, ByVal v_RentPeriod As Double, ByVal v_RentFreePeriod As Double, ByVal v_RentDeposit As Double, ByVal v_RentDepositType As String, ByVal v_OtherDeposit As Double, ByVal v_TenantCode As String, ByVal v_sErrMsg As String, ByVal v_TradeDate As Date, ByVal v_CPCode As String, ByVal v_ExchangeRate As Double, ByVal v_BrokerageFee As Double, ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double, ByVal v_SettlementDate As Date, ByVal v_TranPrice As Double, ByVal v_Remarks As String, ByVal v_VAT As Double)
            MyBase.New
            Me.v_qFundCode = v_qFundCode
            Me.v_qStockCode = v_qStockCode
            Me.v_qParcelCode = v_qParcelCode
            Me.v_qTrnCode = v_qTrnCode
            Me.v_AccDate = v_AccDate
            Me.v_RentedFlag = v_RentedFlag
            Me.v_RentPerSF = v_RentPerSF
            Me.v_GrossRent = v_GrossRent
            Me.v_StartDate = v_StartDate
            Me.v_RentPeriod = v_RentPeriod
            Me.v_RentFreePeriod = v_RentFreePeriod
            Me.v_RentDeposit = v_RentDeposit
            Me.v_RentDepositType = v_RentDepositType
            Me.v_OtherDeposit = v_OtherDeposit
            Me.v_TenantCode = v_TenantCode
            ' v_sErrMsg is sent at Order 15 here and comes back at Order 1 in PropDealResponse.
            ' Order is counted within each class, so the two positions are independent.
            Me.v_sErrMsg = v_sErrMsg
            ' v_TradeDate (Order 16) and v_SettlementDate (Order 22) are separated by Strings and
            ' Doubles. Under Option Strict Off a String passed for either compiles and is
            ' converted at run time.
            Me.v_TradeDate = v_TradeDate
            Me.v_CPCode = v_CPCode
            Me.v_ExchangeRate = v_ExchangeRate
            Me.v_BrokerageFee = v_BrokerageFee
            Me.v_ClearingFee = v_ClearingFee
            Me.v_StampDuty = v_StampDuty
            Me.v_SettlementDate = v_SettlementDate
            Me.v_TranPrice = v_TranPrice
            Me.v_Remarks = v_Remarks
            ' v_VAT is the last member, at Order 25, and is sent as 0 when unset.
            Me.v_VAT = v_VAT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PropDealResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class PropDealResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PropDealResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sErrMsg As String
        
        ''' <summary>
        ''' PropDealResult starts as False and v_sErrMsg as Nothing. A Boolean has no nil state, so
        ''' False cannot be told apart from an unset result.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 holds the Boolean result and Order 1 the message text, matching the parameter
        ''' order.
        ''' </summary>
        Public Sub New(ByVal PropDealResult As Boolean, ByVal v_sErrMsg As String)
            MyBase.New
            Me.PropDealResult = PropDealResult
            Me.v_sErrMsg = v_sErrMsg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransaction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTransactionRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSQL As String
        
        ''' <summary>
        ''' Has a single nullable String member, v_sSQL, which is nil until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The text is stored verbatim; this class does not build, escape or check it.
        ''' </summary>
        Public Sub New(ByVal v_sSQL As String)
            MyBase.New
            Me.v_sSQL = v_sSQL
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransactionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTransactionResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTransactionResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' The reply table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the LorvoVexPositionTrnDataTable reply through Me.
        ''' </summary>
        Public Sub New(ByVal GetTransactionResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            Me.GetTransactionResult = GetTransactionResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransactionView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTransactionViewRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_sProdType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_sAssetClass As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_sTrnCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_sMasterID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public ov_iReversalFlag As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_sEventTrxID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public ov_dtTradeStart As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public ov_dtTradeEnd As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public ov_iSettFlag As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_sSQL As String
        
        ''' <summary>
        ''' Has eleven members with the ov_ prefix: seven Strings, two Integers and two Dates. The
        ''' Integers default to 0 and the Dates to 1/1/0001, and all four are written regardless.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' ov_dtTradeStart and ov_dtTradeEnd are adjacent Dates at Order 7 and 8. Nothing here
        ''' checks that the start comes before the end, and reversed arguments compile.
        ''' </summary>
        Public Sub New(ByVal ov_sFundCode As String, ByVal ov_sProdType As String, ByVal ov_sAssetClass As String, ByVal ov_sTrnCode As String, ByVal ov_sMasterID As String, ByVal ov_iReversalFlag As Integer, ByVal ov_sEventTrxID As String, ByVal ov_dtTradeStart As Date, ByVal ov_dtTradeEnd As Date, ByVal ov_iSettFlag As Integer, ByVal ov_sSQL As String)
            MyBase.New
            Me.ov_sFundCode = ov_sFundCode
            Me.ov_sProdType = ov_sProdType
            Me.ov_sAssetClass = ov_sAssetClass
            Me.ov_sTrnCode = ov_sTrnCode
            Me.ov_sMasterID = ov_sMasterID
            ' ov_iReversalFlag and ov_iSettFlag are Integer members at Order 5 and 9, carried as
            ' any integer value.
            Me.ov_iReversalFlag = ov_iReversalFlag
            Me.ov_sEventTrxID = ov_sEventTrxID
            Me.ov_dtTradeStart = ov_dtTradeStart
            Me.ov_dtTradeEnd = ov_dtTradeEnd
            Me.ov_iSettFlag = ov_iSettFlag
            ' ov_sSQL is the last member, at Order 10, and is carried as raw text like v_sSQL in
            ' GetTransactionRequest.
            Me.ov_sSQL = ov_sSQL
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTransactionViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTransactionViewResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTransactionViewResult As RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' Starts with no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Uses v_LorvoVexPositionTrnDataTable, the same type as GetTranByUTAccPayDateResponse, not
        ''' the LorvoVexPositionTrnDataTable returned by GetTransactionResponse.
        ''' </summary>
        Public Sub New(ByVal GetTransactionViewResult As RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionTrnDataTable)
            MyBase.New
            Me.GetTransactionViewResult = GetTransactionViewResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BatchTranProcess", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class BatchTranProcessRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_iDone As Integer
        
        ''' <summary>
        ''' Has a DataTable at Order 0 and the Integer v_iDone at Order 1. The table must have a
        ''' TableName to serialize.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_iDone is sent here and also comes back in BatchTranProcessResponse. They are separate
        ''' fields, so the returned count is read from the response.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal v_iDone As Integer)
            MyBase.New
            Me.v_DT = v_DT
            Me.v_iDone = v_iDone
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BatchTranProcessResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class BatchTranProcessResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iDone As Integer
        
        ''' <summary>
        ''' v_iDone starts at 0, which is also a value a reply could carry.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned integer unchanged.
        ''' </summary>
        Public Sub New(ByVal v_iDone As Integer)
            MyBase.New
            Me.v_iDone = v_iDone
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTranByEventID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTranByEventIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public TranID As String
        
        ''' <summary>
        ''' The single member is named TranID, with no prefix, and that is the element name sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the identifier text unchanged; a Nothing argument becomes a nil element.
        ''' </summary>
        Public Sub New(ByVal TranID As String)
            MyBase.New
            Me.TranID = TranID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTranByEventIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTranByEventIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTranByEventIDResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' No table is present until the reply is deserialized.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds a LorvoVexPositionTrnDataTable, the same type returned by
        ''' GetTranByVoucherIDResponse.
        ''' </summary>
        Public Sub New(ByVal GetTranByEventIDResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            Me.GetTranByEventIDResult = GetTranByEventIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTranByVoucherID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTranByVoucherIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public VoucherID As String
        
        ''' <summary>
        ''' Has a single member named VoucherID, with no prefix; that exact name is the element
        ''' name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the identifier text through Me.
        ''' </summary>
        Public Sub New(ByVal VoucherID As String)
            MyBase.New
            Me.VoucherID = VoucherID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTranByVoucherIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTranByVoucherIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTranByVoucherIDResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' The reply table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the LorvoVexPositionTrnDataTable reply.
        ''' </summary>
        Public Sub New(ByVal GetTranByVoucherIDResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            Me.GetTranByVoucherIDResult = GetTranByVoucherIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateLorvoVexPositionTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateLorvoVexPositionTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' Has a single table member; a Nothing value is sent as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes LorvoVexPositionTrnDataTable, the type returned by GetTransactionResponse,
        ''' GetTranByEventIDResponse, GetTranByVoucherIDResponse and several others here, so a
        ''' fetched table can be changed and passed back.
        ''' </summary>
        Public Sub New(ByVal v_DT As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateLorvoVexPositionTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateLorvoVexPositionTrnResponse
        
        ''' <summary>
        ''' The reply is empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateServiceView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateServiceViewRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As RS_JALVIVIK.DsProGenBo.aaServiceViewDataTable
        
        ''' <summary>
        ''' Has a single aaServiceViewDataTable member, which is Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table through Me.; it is not checked for Nothing.
        ''' </summary>
        Public Sub New(ByVal v_DT As RS_JALVIVIK.DsProGenBo.aaServiceViewDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateServiceViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateServiceViewResponse
        
        ''' <summary>
        ''' The reply is empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLstTrnByProductTypeNPrincipal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLstTrnByProductTypeNPrincipalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        ''' <summary>
        ''' Has two nullable Strings, product type at Order 0 and principal at Order 1.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are String, so the call must keep product type before principal.
        ''' </summary>
        Public Sub New(ByVal v_sProductType As String, ByVal v_sPrincipal As String)
            MyBase.New
            Me.v_sProductType = v_sProductType
            Me.v_sPrincipal = v_sPrincipal
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLstTrnByProductTypeNPrincipalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLstTrnByProductTypeNPrincipalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLstTrnByProductTypeNPrincipalResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' The reply table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the LorvoVexPositionTrnDataTable reply.
        ''' </summary>
        Public Sub New(ByVal GetLstTrnByProductTypeNPrincipalResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            Me.GetLstTrnByProductTypeNPrincipalResult = GetLstTrnByProductTypeNPrincipalResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClientViewListing", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetClientViewListingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrincipal As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_iLevel As Integer
        
        ''' <summary>
        ''' Has six members: a Date, four Strings and v_iLevel. The Date and the Integer are always
        ''' written, as 1/1/0001 and 0 when unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The four String parameters run fund, stock, principal and product type.
        ''' GetClientViewTransRequest orders its Strings differently, so argument lists cannot be
        ''' reused between the two.
        ''' </summary>
        Public Sub New(ByVal v_dtBizDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sPrincipal As String, ByVal v_sProductType As String, ByVal v_iLevel As Integer)
            MyBase.New
            Me.v_dtBizDate = v_dtBizDate
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_sPrincipal = v_sPrincipal
            Me.v_sProductType = v_sProductType
            Me.v_iLevel = v_iLevel
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClientViewListingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetClientViewListingResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetClientViewListingResult As RS_JALVIVIK.DsProGenBo.sp_ClientViewListingDataTable
        
        ''' <summary>
        ''' Starts with no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the sp_ClientViewListingDataTable reply.
        ''' </summary>
        Public Sub New(ByVal GetClientViewListingResult As RS_JALVIVIK.DsProGenBo.sp_ClientViewListingDataTable)
            MyBase.New
            Me.GetClientViewListingResult = GetClientViewListingResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountViewListing", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAccountViewListingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtEndDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iLevel As Integer
        
        ''' <summary>
        ''' Has two Dates, a String and an Integer. Both Dates default to 1/1/0001 and v_iLevel to
        ''' 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_dtStartDate comes before v_dtEndDate. Nothing checks their order, and swapped
        ''' arguments compile.
        ''' </summary>
        Public Sub New(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sProductType As String, ByVal v_iLevel As Integer)
            MyBase.New
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
            Me.v_sProductType = v_sProductType
            Me.v_iLevel = v_iLevel
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccountViewListingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAccountViewListingResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAccountViewListingResult As RS_JALVIVIK.DsProGenBo.sp_AccountViewListingDataTable
        
        ''' <summary>
        ''' The reply table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the sp_AccountViewListingDataTable reply.
        ''' </summary>
        Public Sub New(ByVal GetAccountViewListingResult As RS_JALVIVIK.DsProGenBo.sp_AccountViewListingDataTable)
            MyBase.New
            Me.GetAccountViewListingResult = GetAccountViewListingResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClientViewTrans", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetClientViewTransRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        ''' <summary>
        ''' Has four nullable Strings: fund, agent, stock and product type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Any permutation of these four String arguments compiles, so the order matters at every
        ''' call site.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sAgentCode As String, ByVal v_sStockCode As String, ByVal v_sProductType As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sAgentCode = v_sAgentCode
            Me.v_sStockCode = v_sStockCode
            Me.v_sProductType = v_sProductType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClientViewTransResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetClientViewTransResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetClientViewTransResult As RS_JALVIVIK.DsProGenBo.sp_ClientViewTransDataTable
        
        ''' <summary>
        ''' Starts with no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the sp_ClientViewTransDataTable reply.
        ''' </summary>
        Public Sub New(ByVal GetClientViewTransResult As RS_JALVIVIK.DsProGenBo.sp_ClientViewTransDataTable)
            MyBase.New
            Me.GetClientViewTransResult = GetClientViewTransResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveFoTradingLossTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveFoTradingLossTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable
        
        ''' <summary>
        ''' SaveFoTradingLossTrnRequest has one body member at Order 0. It is Nothing until assigned
        ''' and is sent as nil while Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me. is needed because the parameter and the field share a name.
        ''' </summary>
        Public Sub New(ByVal DT As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveFoTradingLossTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveFoTradingLossTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SaveFoTradingLossTrnResult As Boolean
        
        ''' <summary>
        ''' SaveFoTradingLossTrnResult starts as False, which looks the same as a returned False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the Boolean result.
        ''' </summary>
        Public Sub New(ByVal SaveFoTradingLossTrnResult As Boolean)
            MyBase.New
            Me.SaveFoTradingLossTrnResult = SaveFoTradingLossTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoTradingLossTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoTradingLossTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable
        
        ''' <summary>
        ''' Has the same body layout as SaveFoTradingLossTrnRequest and differs only in its wrapper
        ''' name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me. again separates the field from the same-named parameter.
        ''' </summary>
        Public Sub New(ByVal DT As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoTradingLossTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoTradingLossTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UpdateFoTradingLossTrnResult As Boolean
        
        ''' <summary>
        ''' UpdateFoTradingLossTrnResult starts as False until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the Boolean result.
        ''' </summary>
        Public Sub New(ByVal UpdateFoTradingLossTrnResult As Boolean)
            MyBase.New
            Me.UpdateFoTradingLossTrnResult = UpdateFoTradingLossTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTradingLossTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTradingLossTrnRequest
        
        ''' <summary>
        ''' The request has no members, so an empty wrapper element is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTradingLossTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTradingLossTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTradingLossTrnResult As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable
        
        ''' <summary>
        ''' Starts with no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds a FoDORDAVIOTradingLostTrnDataTable, the same type returned by
        ''' GetTradingLostByIDResponse.
        ''' </summary>
        Public Sub New(ByVal GetTradingLossTrnResult As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable)
            MyBase.New
            Me.GetTradingLossTrnResult = GetTradingLossTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndTradingLossTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBndTradingLossTrnRequest
        
        ''' <summary>
        ''' The request has no members; only the wrapper is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndTradingLossTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBndTradingLossTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBndTradingLossTrnResult As DsProEqtFo.v_FoTrdLossBndDataTable
        
        ''' <summary>
        ''' Starts with no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' DsProEqtFo.v_FoTrdLossBndDataTable is a different type from the
        ''' FoDORDAVIOTradingLostTrnDataTable in GetTradingLossTrnResponse.
        ''' </summary>
        Public Sub New(ByVal GetBndTradingLossTrnResult As DsProEqtFo.v_FoTrdLossBndDataTable)
            MyBase.New
            Me.GetBndTradingLossTrnResult = GetBndTradingLossTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTradingLostByID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTradingLostByIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qTradeLostID As String
        
        ''' <summary>
        ''' The single member is named qTradeLostID, without the v_ prefix, and that is its element
        ''' name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the identifier text through Me.
        ''' </summary>
        Public Sub New(ByVal qTradeLostID As String)
            MyBase.New
            Me.qTradeLostID = qTradeLostID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTradingLostByIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTradingLostByIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTradingLostByIDResult As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable
        
        ''' <summary>
        ''' The reply table starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the FoDORDAVIOTradingLostTrnDataTable reply.
        ''' </summary>
        Public Sub New(ByVal GetTradingLostByIDResult As DsProRskMo.FoDORDAVIOTradingLostTrnDataTable)
            MyBase.New
            Me.GetTradingLostByIDResult = GetTradingLostByIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexPositionTrn_SBL_Outstanding", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLorvoVexPositionTrn_SBL_OutstandingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Sends a Date, then the stock code, then the fund code.
        ''' GetTotalSBLUnitByFundByStockRequest puts fund before stock, so the two classes take
        ''' these codes in opposite orders.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stock and fund are both String, so a reversed pair compiles and the values are sent
        ''' under the wrong element names.
        ''' </summary>
        Public Sub New(ByVal v_dtBizDate As Date, ByVal v_sStockCode As String, ByVal v_sFundCode As String)
            MyBase.New
            Me.v_dtBizDate = v_dtBizDate
            Me.v_sStockCode = v_sStockCode
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexPositionTrn_SBL_OutstandingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLorvoVexPositionTrn_SBL_OutstandingResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLorvoVexPositionTrn_SBL_OutstandingResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' Starts with no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the LorvoVexPositionTrnDataTable reply.
        ''' </summary>
        Public Sub New(ByVal GetLorvoVexPositionTrn_SBL_OutstandingResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            Me.GetLorvoVexPositionTrn_SBL_OutstandingResult = GetLorvoVexPositionTrn_SBL_OutstandingResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SBLDeal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SBLDealRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sqEventTrxID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sqTrnCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_dtMaturityDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_dUnitFaceValue As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCLACode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_dFeeRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sErrMsg As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public v_dtSettleDate As Date
        
        ''' <summary>
        ''' Has eleven members. v_sErrMsg sits at Order 9, and v_dtSettleDate comes last at Order
        ''' 10, so it follows the error text on the wire.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The three Dates are not adjacent. v_dUnitFaceValue and v_dFeeRate are Doubles separated
        ''' by v_sCLACode, so a swap between the Doubles still compiles.
        ''' </summary>
        Public Sub New(ByVal v_sqEventTrxID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sqTrnCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dUnitFaceValue As Double, ByVal v_sCLACode As String, ByVal v_dFeeRate As Double, ByVal v_sErrMsg As String, ByVal v_dtSettleDate As Date)
            MyBase.New
            Me.v_sqEventTrxID = v_sqEventTrxID
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_sqTrnCode = v_sqTrnCode
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dtMaturityDate = v_dtMaturityDate
            Me.v_dUnitFaceValue = v_dUnitFaceValue
            Me.v_sCLACode = v_sCLACode
            Me.v_dFeeRate = v_dFeeRate
            Me.v_sErrMsg = v_sErrMsg
            Me.v_dtSettleDate = v_dtSettleDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SBLDealResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SBLDealResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SBLDealResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sErrMsg As String
        
        ''' <summary>
        ''' SBLDealResult starts as False and v_sErrMsg as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 holds the Boolean and Order 1 the message, matching the parameters.
        ''' </summary>
        Public Sub New(ByVal SBLDealResult As Boolean, ByVal v_sErrMsg As String)
            MyBase.New
            Me.SBLDealResult = SBLDealResult
            Me.v_sErrMsg = v_sErrMsg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SBLAdHodMaturity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SBLAdHodMaturityRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtSettleDate As Date
        
        ''' <summary>
        ''' Has a String, an Integer and a Date, sent at Order 0 to 2.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Under Option Strict Off a Double argument for v_iCycle compiles and is rounded to the
        ''' nearest even integer, so 4.5 becomes 4.
        ''' </summary>
        Public Sub New(ByVal v_sTrnID As String, ByVal v_iCycle As Integer, ByVal v_dtSettleDate As Date)
            MyBase.New
            Me.v_sTrnID = v_sTrnID
            Me.v_iCycle = v_iCycle
            Me.v_dtSettleDate = v_dtSettleDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SBLAdHodMaturityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SBLAdHodMaturityResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SBLAdHodMaturityResult As Boolean
        
        ''' <summary>
        ''' SBLAdHodMaturityResult starts as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the Boolean result.
        ''' </summary>
        Public Sub New(ByVal SBLAdHodMaturityResult As Boolean)
            MyBase.New
            Me.SBLAdHodMaturityResult = SBLAdHodMaturityResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSBLBillingTran", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSBLBillingTranRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtAccDate As Date
        
        ''' <summary>
        ''' Sends the CP code first, then the accounting Date.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The types differ, but under Option Strict Off a String for the Date still compiles and
        ''' fails at run time if it is not a date.
        ''' </summary>
        Public Sub New(ByVal v_sCPCode As String, ByVal v_dtAccDate As Date)
            MyBase.New
            Me.v_sCPCode = v_sCPCode
            Me.v_dtAccDate = v_dtAccDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSBLBillingTranResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSBLBillingTranResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSBLBillingTranResult As dsProLenBo.SBLBillingAmountTrnDataTable
        
        ''' <summary>
        ''' Starts with no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the dsProLenBo.SBLBillingAmountTrnDataTable reply.
        ''' </summary>
        Public Sub New(ByVal GetSBLBillingTranResult As dsProLenBo.SBLBillingAmountTrnDataTable)
            MyBase.New
            Me.GetSBLBillingTranResult = GetSBLBillingTranResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTotalSBLUnitByFundByStock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTotalSBLUnitByFundByStockRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Has two nullable Strings, fund at Order 0 and stock at Order 1.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both are String, so fund must come before stock in the call.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTotalSBLUnitByFundByStockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTotalSBLUnitByFundByStockResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetTotalSBLUnitByFundByStockResult As Double
        
        ''' <summary>
        ''' The result is a Double, which has no nil state. It reads 0 until deserialization sets
        ''' it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the numeric result unchanged.
        ''' </summary>
        Public Sub New(ByVal GetTotalSBLUnitByFundByStockResult As Double)
            MyBase.New
            Me.GetTotalSBLUnitByFundByStockResult = GetTotalSBLUnitByFundByStockResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSBLGeneratedTran", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSBLGeneratedTranRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        ''' <summary>
        ''' Has a Date followed by two Strings, stock and then CP code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The two String parameters can be swapped without a compile error.
        ''' </summary>
        Public Sub New(ByVal v_dtTradeDate As Date, ByVal v_sStockCode As String, ByVal v_sCPCode As String)
            MyBase.New
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_sStockCode = v_sStockCode
            Me.v_sCPCode = v_sCPCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSBLGeneratedTranResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSBLGeneratedTranResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSBLGeneratedTranResult As dsProLenBo.v_LorvoVexPositionTrnXtraDataTable
        
        ''' <summary>
        ''' Starts with no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the dsProLenBo.v_LorvoVexPositionTrnXtraDataTable reply.
        ''' </summary>
        Public Sub New(ByVal GetSBLGeneratedTranResult As dsProLenBo.v_LorvoVexPositionTrnXtraDataTable)
            MyBase.New
            Me.GetSBLGeneratedTranResult = GetSBLGeneratedTranResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSBLBillingDrillDown", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSBLBillingDrillDownRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBillDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iMode As Integer
        
        ''' <summary>
        ''' Has a Date, two Strings and the Integer v_iMode, which is 0 when unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_iMode is carried as any integer; nothing here restricts its values.
        ''' </summary>
        Public Sub New(ByVal v_dtBillDate As Date, ByVal v_sCPCode As String, ByVal v_sStockCode As String, ByVal v_iMode As Integer)
            MyBase.New
            Me.v_dtBillDate = v_dtBillDate
            Me.v_sCPCode = v_sCPCode
            Me.v_sStockCode = v_sStockCode
            Me.v_iMode = v_iMode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSBLBillingDrillDownResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSBLBillingDrillDownResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSBLBillingDrillDownResult As dsProLenBo.pSBLBillingDrillDownDataTable
        
        ''' <summary>
        ''' Starts with no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the dsProLenBo.pSBLBillingDrillDownDataTable reply.
        ''' </summary>
        Public Sub New(ByVal GetSBLBillingDrillDownResult As dsProLenBo.pSBLBillingDrillDownDataTable)
            MyBase.New
            Me.GetSBLBillingDrillDownResult = GetSBLBillingDrillDownResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnsettleSBLTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnsettleSBLTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PayDate As Date
        
        ''' <summary>
        ''' The single member is the Date PayDate, named without a prefix, and it is sent as
        ''' 1/1/0001 when unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the date, with its time part, unchanged.
        ''' </summary>
        Public Sub New(ByVal PayDate As Date)
            MyBase.New
            Me.PayDate = PayDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnsettleSBLTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetUnsettleSBLTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUnsettleSBLTrnResult As RS_JALVIVIK.DsProGenBo.pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
        
        ''' <summary>
        ''' Starts with no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable reply.
        ''' </summary>
        Public Sub New(ByVal GetUnsettleSBLTrnResult As RS_JALVIVIK.DsProGenBo.pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable)
            MyBase.New
            Me.GetUnsettleSBLTrnResult = GetUnsettleSBLTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddSBLBillingTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddSBLBillingTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockcode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtSettDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dBillAmount As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMstID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemarks As String
        
        ''' <summary>
        ''' Has seven members. The first is spelled v_sStockcode with a lower-case c, and since XML
        ''' names are case-sensitive this element is not the same as the v_sStockCode used by other
        ''' requests.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_dtAccDate and v_dtSettDate are adjacent Dates and can be swapped silently.
        ''' v_dBillAmount is the only Double and is sent as 0 when unset.
        ''' </summary>
        Public Sub New(ByVal v_sStockcode As String, ByVal v_sAgentCode As String, ByVal v_dtAccDate As Date, ByVal v_dtSettDate As Date, ByVal v_dBillAmount As Double, ByVal v_sMstID As String, ByVal v_sRemarks As String)
            MyBase.New
            Me.v_sStockcode = v_sStockcode
            Me.v_sAgentCode = v_sAgentCode
            Me.v_dtAccDate = v_dtAccDate
            Me.v_dtSettDate = v_dtSettDate
            Me.v_dBillAmount = v_dBillAmount
            Me.v_sMstID = v_sMstID
            Me.v_sRemarks = v_sRemarks
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddSBLBillingTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddSBLBillingTrnResponse
        
        ''' <summary>
        ''' The reply is empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSBLBillingStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateSBLBillingStatusRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iFlag As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStock As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMstID As String
        
        ''' <summary>
        ''' Has five members. The stock element here is v_sStock, not v_sStockCode, and v_sMstID
        ''' matches the element name in AddSBLBillingTrnRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_iFlag is an Integer at Order 0, carried as any integer value.
        ''' </summary>
        Public Sub New(ByVal v_iFlag As Integer, ByVal v_sStock As String, ByVal v_sCPCode As String, ByVal v_dtAccDate As Date, ByVal v_sMstID As String)
            MyBase.New
            Me.v_iFlag = v_iFlag
            Me.v_sStock = v_sStock
            Me.v_sCPCode = v_sCPCode
            Me.v_dtAccDate = v_dtAccDate
            Me.v_sMstID = v_sMstID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSBLBillingStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateSBLBillingStatusResponse
        
        ''' <summary>
        ''' The reply is empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMstSBLByStock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMstSBLByStockRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Has a single nullable String member, v_sStockCode.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the code through Me.
        ''' </summary>
        Public Sub New(ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMstSBLByStockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMstSBLByStockResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetMstSBLByStockResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable
        
        ''' <summary>
        ''' Starts with no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the LorvoVexPositionMstHstDataTable reply.
        ''' </summary>
        Public Sub New(ByVal GetMstSBLByStockResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable)
            MyBase.New
            Me.GetMstSBLByStockResult = GetMstSBLByStockResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExecuteSBLMaturity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ExecuteSBLMaturityRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtRecallDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtSettleDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParcelID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dRecallQty As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_iRecallReturn As Integer
        
        ''' <summary>
        ''' Has two Dates, a parcel String, the Double v_dRecallQty and the Integer v_iRecallReturn.
        ''' The four value-type members are always sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_dtRecallDate and v_dtSettleDate are adjacent Dates. Under Option Strict Off a Double
        ''' passed for v_iRecallReturn is rounded to the nearest even integer, so 1.5 becomes 2.
        ''' </summary>
        Public Sub New(ByVal v_dtRecallDate As Date, ByVal v_dtSettleDate As Date, ByVal v_sParcelID As String, ByVal v_dRecallQty As Double, ByVal v_iRecallReturn As Integer)
            MyBase.New
            Me.v_dtRecallDate = v_dtRecallDate
            Me.v_dtSettleDate = v_dtSettleDate
            Me.v_sParcelID = v_sParcelID
            Me.v_dRecallQty = v_dRecallQty
            Me.v_iRecallReturn = v_iRecallReturn
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExecuteSBLMaturityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ExecuteSBLMaturityResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ExecuteSBLMaturityResult As Boolean
        
        ''' <summary>
        ''' ExecuteSBLMaturityResult starts as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the Boolean result.
        ''' </summary>
        Public Sub New(ByVal ExecuteSBLMaturityResult As Boolean)
            MyBase.New
            Me.ExecuteSBLMaturityResult = ExecuteSBLMaturityResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSBLTotalMaturedUnitByMasterID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSBLTotalMaturedUnitByMasterIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMasterID As String
        
        ''' <summary>
        ''' Has a single nullable String, v_sMasterID.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the identifier text unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sMasterID As String)
            MyBase.New
            Me.v_sMasterID = v_sMasterID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSBLTotalMaturedUnitByMasterIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSBLTotalMaturedUnitByMasterIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetSBLTotalMaturedUnitByMasterIDResult As Double
        
        ''' <summary>
        ''' The result is a Double with no nil state; it reads 0 until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the numeric result.
        ''' </summary>
        Public Sub New(ByVal GetSBLTotalMaturedUnitByMasterIDResult As Double)
            MyBase.New
            Me.GetSBLTotalMaturedUnitByMasterIDResult = GetSBLTotalMaturedUnitByMasterIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCLAByParcelID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCLAByParcelIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParcelID As String
        
        ''' <summary>
        ''' v_sParcelID uses the same element name as the parcel member of
        ''' ExecuteSBLMaturityRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the parcel text through Me.
        ''' </summary>
        Public Sub New(ByVal v_sParcelID As String)
            MyBase.New
            Me.v_sParcelID = v_sParcelID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCLAByParcelIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCLAByParcelIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCLAByParcelIDResult As String
        
        ''' <summary>
        ''' The result is a String, Nothing until set from the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned text unchanged.
        ''' </summary>
        Public Sub New(ByVal GetCLAByParcelIDResult As String)
            MyBase.New
            Me.GetCLAByParcelIDResult = GetCLAByParcelIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSBLHoldingView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSBLHoldingViewRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Has a Date followed by fund and stock Strings.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund comes before stock here, and both are String, so a swap compiles.
        ''' </summary>
        Public Sub New(ByVal v_dtBizDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            MyBase.New
            Me.v_dtBizDate = v_dtBizDate
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSBLHoldingViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSBLHoldingViewResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSBLHoldingViewResult As dsProLenBo.sp_SBLHoldingViewDataTable
        
        ''' <summary>
        ''' Starts with no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the dsProLenBo.sp_SBLHoldingViewDataTable reply.
        ''' </summary>
        Public Sub New(ByVal GetSBLHoldingViewResult As dsProLenBo.sp_SBLHoldingViewDataTable)
            MyBase.New
            Me.GetSBLHoldingViewResult = GetSBLHoldingViewResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSBLInterestByMasterIDDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSBLInterestByMasterIDDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMasterID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtInterestDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dMaturedQuantity As Double
        
        ''' <summary>
        ''' Has a String, a Date and the Double v_dMaturedQuantity. Both value types are always
        ''' sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The three parameters have different types, but under Option Strict Off mismatched
        ''' arguments still compile and are converted at run time.
        ''' </summary>
        Public Sub New(ByVal v_sMasterID As String, ByVal v_dtInterestDate As Date, ByVal v_dMaturedQuantity As Double)
            MyBase.New
            Me.v_sMasterID = v_sMasterID
            Me.v_dtInterestDate = v_dtInterestDate
            Me.v_dMaturedQuantity = v_dMaturedQuantity
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSBLInterestByMasterIDDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSBLInterestByMasterIDDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetSBLInterestByMasterIDDateResult As Double
        
        ''' <summary>
        ''' The result is a Double that reads 0 before deserialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the numeric result.
        ''' </summary>
        Public Sub New(ByVal GetSBLInterestByMasterIDDateResult As Double)
            MyBase.New
            Me.GetSBLInterestByMasterIDDateResult = GetSBLInterestByMasterIDDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IncomeAdjUpdateTran", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class IncomeAdjUpdateTranRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_SCGrossProceed As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_SCNetProceed As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_BrokerageFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_ClearingFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_StampDuty As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_OtherFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_VAT As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_TranProceed As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_TranIncome As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public v_TranGains As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public v_TranAmortAccre As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public v_TranExpenses As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public v_TranBuyCapital As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public v_CummFV As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public v_TranPreAcq As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public v_CummCost As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Remarks As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public v_chkBackDated As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public v_AccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public v_RevDate As Date
        
        ''' <summary>
        ''' Has 21 members: a String, then sixteen Doubles at Order 1 to 16, then a String, a
        ''' Boolean and two Dates. With this constructor every Double is sent as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The sixteen consecutive Double parameters accept any order without a compile error, so
        ''' named arguments such as v_TranGains:=value keep each amount under its intended element.
        ''' </summary>
        Public Sub New(ByVal v_sTrnID As String, ByVal v_SCGrossProceed As Double, ByVal v_SCNetProceed As Double, ByVal v_BrokerageFee As Double, ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double, ByVal v_OtherFee As Double, ByVal v_VAT As Double, ByVal v_TranProceed As Double, ByVal v_TranIncome As Double, ByVal v_TranGains As Double, ByVal v_TranAmortAccre As Double, ByVal v_TranExpenses As Double, ByVal v_TranBuyCapital As Double, ByVal v_CummFV As Double, ByVal v_TranPreAcq As Double, ByVal v_CummCost As Double, ByVal v_Remarks As String, ByVal v_chkBackDated As Boolean, ByVal v_AccDate As Date, ByVal v_RevDate As Date)
            MyBase.New
            Me.v_sTrnID = v_sTrnID
            ' v_SCGrossProceed and v_SCNetProceed lead the run of Doubles at Order 1 and 2,
            ' followed by the fee members.
            Me.v_SCGrossProceed = v_SCGrossProceed
            Me.v_SCNetProceed = v_SCNetProceed
            Me.v_BrokerageFee = v_BrokerageFee
            Me.v_ClearingFee = v_ClearingFee
            Me.v_StampDuty = v_StampDuty
            Me.v_OtherFee = v_OtherFee
            Me.v_VAT = v_VAT
            Me.v_TranProceed = v_TranProceed
            Me.v_TranIncome = v_TranIncome
            Me.v_TranGains = v_TranGains
            Me.v_TranAmortAccre = v_TranAmortAccre
            Me.v_TranExpenses = v_TranExpenses
            Me.v_TranBuyCapital = v_TranBuyCapital
            Me.v_CummFV = v_CummFV
            Me.v_TranPreAcq = v_TranPreAcq
            Me.v_CummCost = v_CummCost
            Me.v_Remarks = v_Remarks
            ' v_chkBackDated is a Boolean that defaults to False and has no unset state.
            Me.v_chkBackDated = v_chkBackDated
            ' v_AccDate and v_RevDate are adjacent Dates at Order 19 and 20, so swapping them
            ' compiles silently.
            Me.v_AccDate = v_AccDate
            Me.v_RevDate = v_RevDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IncomeAdjUpdateTranResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class IncomeAdjUpdateTranResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public IncomeAdjUpdateTranResult As String
        
        ''' <summary>
        ''' The result is a String, Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned text.
        ''' </summary>
        Public Sub New(ByVal IncomeAdjUpdateTranResult As String)
            MyBase.New
            Me.IncomeAdjUpdateTranResult = IncomeAdjUpdateTranResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IncomeAdjSplitTran", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class IncomeAdjSplitTranRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_SCGrossProceed As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_SCNetProceed As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_BrokerageFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_ClearingFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_StampDuty As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_OtherFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_VAT As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_TranProceed As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_TranIncome As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public v_TranGains As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public v_TranAmortAccre As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public v_TranExpenses As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public v_TranBuyCapital As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public v_CummFV As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public v_TranPreAcq As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public v_CummCost As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Remarks As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public v_chkBackDated As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public v_AccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public v_RevDate As Date
        
        ''' <summary>
        ''' The members, their types and their Order are identical to IncomeAdjUpdateTranRequest;
        ''' only the wrapper name differs.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter sequence matches IncomeAdjUpdateTranRequest's constructor, so the same
        ''' argument list builds either request.
        ''' </summary>
        Public Sub New(ByVal v_sTrnID As String, ByVal v_SCGrossProceed As Double, ByVal v_SCNetProceed As Double, ByVal v_BrokerageFee As Double, ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double, ByVal v_OtherFee As Double, ByVal v_VAT As Double, ByVal v_TranProceed As Double, ByVal v_TranIncome As Double, ByVal v_TranGains As Double, ByVal v_TranAmortAccre As Double, ByVal v_TranExpenses As Double, ByVal v_TranBuyCapital As Double, ByVal v_CummFV As Double, ByVal v_TranPreAcq As Double, ByVal v_CummCost As Double, ByVal v_Remarks As String, ByVal v_chkBackDated As Boolean, ByVal v_AccDate As Date, ByVal v_RevDate As Date)
            MyBase.New
            Me.v_sTrnID = v_sTrnID
            Me.v_SCGrossProceed = v_SCGrossProceed
            Me.v_SCNetProceed = v_SCNetProceed
            Me.v_BrokerageFee = v_BrokerageFee
            Me.v_ClearingFee = v_ClearingFee
            Me.v_StampDuty = v_StampDuty
            Me.v_OtherFee = v_OtherFee
            Me.v_VAT = v_VAT
            Me.v_TranProceed = v_TranProceed
            Me.v_TranIncome = v_TranIncome
            Me.v_TranGains = v_TranGains
            Me.v_TranAmortAccre = v_TranAmortAccre
            Me.v_TranExpenses = v_TranExpenses
            Me.v_TranBuyCapital = v_TranBuyCapital
            Me.v_CummFV = v_CummFV
            Me.v_TranPreAcq = v_TranPreAcq
            Me.v_CummCost = v_CummCost
            Me.v_Remarks = v_Remarks
            Me.v_chkBackDated = v_chkBackDated
            Me.v_AccDate = v_AccDate
            Me.v_RevDate = v_RevDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IncomeAdjSplitTranResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class IncomeAdjSplitTranResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public IncomeAdjSplitTranResult As String
        
        ''' <summary>
        ''' The result is a String, Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned text.
        ''' </summary>
        Public Sub New(ByVal IncomeAdjSplitTranResult As String)
            MyBase.New
            Me.IncomeAdjSplitTranResult = IncomeAdjSplitTranResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDORDAVIOTransactionTrn_Error", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDORDAVIOTransactionTrn_ErrorRequest
        
        ''' <summary>
        ''' The request has no members; only the wrapper is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDORDAVIOTransactionTrn_ErrorResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDORDAVIOTransactionTrn_ErrorResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoDORDAVIOTransactionTrn_ErrorResult As RS_UtilityService.DsProGenFo.FoDORDAVIOTransactionTrnDataTable
        
        ''' <summary>
        ''' Starts with no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds a RS_UtilityService.DsProGenFo.FoDORDAVIOTransactionTrnDataTable, the same type
        ''' sent by UpdateFoDORDAVIOTransactionTrnRequest.
        ''' </summary>
        Public Sub New(ByVal GetFoDORDAVIOTransactionTrn_ErrorResult As RS_UtilityService.DsProGenFo.FoDORDAVIOTransactionTrnDataTable)
            MyBase.New
            Me.GetFoDORDAVIOTransactionTrn_ErrorResult = GetFoDORDAVIOTransactionTrn_ErrorResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoDORDAVIOTransactionTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoDORDAVIOTransactionTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As RS_UtilityService.DsProGenFo.FoDORDAVIOTransactionTrnDataTable
        
        ''' <summary>
        ''' Has a single table member that is sent as nil while Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the same table type that GetFoDORDAVIOTransactionTrn_ErrorResponse returns, so a
        ''' fetched table can be sent back.
        ''' </summary>
        Public Sub New(ByVal v_DT As RS_UtilityService.DsProGenFo.FoDORDAVIOTransactionTrnDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoDORDAVIOTransactionTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoDORDAVIOTransactionTrnResponse
        
        ''' <summary>
        ''' The reply is empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateXenosImportData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ValidateXenosImportDataRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_DT As RS_UtilityService.DsProGenFo.FoDORDAVIOTransactionTrnDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_bFix As Boolean
        
        ''' <summary>
        ''' Has the table r_DT at Order 0 and the Boolean v_bFix at Order 1, which defaults to
        ''' False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' r_DT here is only the outgoing copy. ValidateXenosImportDataResponse carries its own
        ''' r_DT, and changes made by the service reach the caller only through that response field.
        ''' </summary>
        Public Sub New(ByVal r_DT As RS_UtilityService.DsProGenFo.FoDORDAVIOTransactionTrnDataTable, ByVal v_bFix As Boolean)
            MyBase.New
            Me.r_DT = r_DT
            Me.v_bFix = v_bFix
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ValidateXenosImportDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ValidateXenosImportDataResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_DT As RS_UtilityService.DsProGenFo.FoDORDAVIOTransactionTrnDataTable
        
        ''' <summary>
        ''' The reply's r_DT starts as Nothing and is filled when the message is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned table through Me.
        ''' </summary>
        Public Sub New(ByVal r_DT As RS_UtilityService.DsProGenFo.FoDORDAVIOTransactionTrnDataTable)
            MyBase.New
            Me.r_DT = r_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDORDAVIOTransactionTrnByUploadFlagEXC", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDORDAVIOTransactionTrnByUploadFlagEXCRequest
        
        ''' <summary>
        ''' The request has no members; only the wrapper is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDORDAVIOTransactionTrnByUploadFlagEXCResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDORDAVIOTransactionTrnByUploadFlagEXCResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoDORDAVIOTransactionTrnByUploadFlagEXCResult As RS_UtilityService.DsProGenFo.FoDORDAVIOTransactionTrnDataTable
        
        ''' <summary>
        ''' Starts with no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the FoDORDAVIOTransactionTrnDataTable reply.
        ''' </summary>
        Public Sub New(ByVal GetFoDORDAVIOTransactionTrnByUploadFlagEXCResult As RS_UtilityService.DsProGenFo.FoDORDAVIOTransactionTrnDataTable)
            MyBase.New
            Me.GetFoDORDAVIOTransactionTrnByUploadFlagEXCResult = GetFoDORDAVIOTransactionTrnByUploadFlagEXCResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUpload", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadRequest
        
        ''' <summary>
        ''' The request has no members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadResult As RS_UtilityService.DsProGenFo.FoDORDAVIOTransactionTrnDataTable
        
        ''' <summary>
        ''' Starts with no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the same FoDORDAVIOTransactionTrnDataTable type as the other upload-flag reply.
        ''' </summary>
        Public Sub New(ByVal GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadResult As RS_UtilityService.DsProGenFo.FoDORDAVIOTransactionTrnDataTable)
            MyBase.New
            Me.GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadResult = GetFoDORDAVIOTransactionTrnByUploadFlagEXCBondUploadResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportFromProgramInvestorTranUploadFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ImportFromProgramInvestorTranUploadFileRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCodeMarket As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCodeUT As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCodePM As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCodePI As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_dtSettleDate_PI As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBuySell As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_dPoolPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_dPoolUnit As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public v_dPoolNP As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public v_dPoolSD As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public v_dPoolCF As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public v_dPoolBF As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public v_dPoolST As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public v_dPoolGP As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPoolFund As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBroker As String
        
        ''' <summary>
        ''' Has 18 members: an untyped DataTable, four stock-code Strings, two Dates, a buy/sell
        ''' String, eight Doubles and two more Strings. The DataTable needs a TableName to
        ''' serialize.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_dPoolPrice through v_dPoolGP are eight consecutive Double parameters at Order 8 to 15.
        ''' Any order of them compiles, so named arguments guard against misplacement.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal v_sStockCodeMarket As String, ByVal v_sStockCodeUT As String, ByVal v_sStockCodePM As String, ByVal v_sStockCodePI As String, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate_PI As Date, ByVal v_sBuySell As String, ByVal v_dPoolPrice As Double, ByVal v_dPoolUnit As Double, ByVal v_dPoolNP As Double, ByVal v_dPoolSD As Double, ByVal v_dPoolCF As Double, ByVal v_dPoolBF As Double, ByVal v_dPoolST As Double, ByVal v_dPoolGP As Double, ByVal v_sPoolFund As String, ByVal v_sBroker As String)
            MyBase.New
            Me.v_DT = v_DT
            Me.v_sStockCodeMarket = v_sStockCodeMarket
            Me.v_sStockCodeUT = v_sStockCodeUT
            Me.v_sStockCodePM = v_sStockCodePM
            Me.v_sStockCodePI = v_sStockCodePI
            ' v_dtTradeDate and v_dtSettleDate_PI are adjacent Dates at Order 5 and 6.
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dtSettleDate_PI = v_dtSettleDate_PI
            ' v_sBuySell is carried as free text; this class does not limit its values.
            Me.v_sBuySell = v_sBuySell
            Me.v_dPoolPrice = v_dPoolPrice
            Me.v_dPoolUnit = v_dPoolUnit
            Me.v_dPoolNP = v_dPoolNP
            Me.v_dPoolSD = v_dPoolSD
            Me.v_dPoolCF = v_dPoolCF
            Me.v_dPoolBF = v_dPoolBF
            Me.v_dPoolST = v_dPoolST
            Me.v_dPoolGP = v_dPoolGP
            Me.v_sPoolFund = v_sPoolFund
            Me.v_sBroker = v_sBroker
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportFromProgramInvestorTranUploadFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ImportFromProgramInvestorTranUploadFileResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ImportFromProgramInvestorTranUploadFileResult As Boolean
        
        ''' <summary>
        ''' ImportFromProgramInvestorTranUploadFileResult starts as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the Boolean result.
        ''' </summary>
        Public Sub New(ByVal ImportFromProgramInvestorTranUploadFileResult As Boolean)
            MyBase.New
            Me.ImportFromProgramInvestorTranUploadFileResult = ImportFromProgramInvestorTranUploadFileResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetXenosSchedulerException", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetXenosSchedulerExceptionRequest
        
        ''' <summary>
        ''' The request has no members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetXenosSchedulerExceptionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetXenosSchedulerExceptionResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetXenosSchedulerExceptionResult As RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable
        
        ''' <summary>
        ''' Starts with no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable reply.
        ''' </summary>
        Public Sub New(ByVal GetXenosSchedulerExceptionResult As RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable)
            MyBase.New
            Me.GetXenosSchedulerExceptionResult = GetXenosSchedulerExceptionResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPosTrnForEditingScreen", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPosTrnForEditingScreenRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtEndDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccount As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        ''' <summary>
        ''' Has a String, two adjacent Dates, and two Strings for account and fund.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_dtAccDate and v_dtEndDate can be swapped without a compile error, and nothing here
        ''' checks their order.
        ''' </summary>
        Public Sub New(ByVal v_sTrnCode As String, ByVal v_dtAccDate As Date, ByVal v_dtEndDate As Date, ByVal v_sAccount As String, ByVal v_sFund As String)
            MyBase.New
            Me.v_sTrnCode = v_sTrnCode
            Me.v_dtAccDate = v_dtAccDate
            Me.v_dtEndDate = v_dtEndDate
            Me.v_sAccount = v_sAccount
            Me.v_sFund = v_sFund
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPosTrnForEditingScreenResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPosTrnForEditingScreenResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetPosTrnForEditingScreenResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' Starts with no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the LorvoVexPositionTrnDataTable reply.
        ''' </summary>
        Public Sub New(ByVal GetPosTrnForEditingScreenResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            Me.GetPosTrnForEditingScreenResult = GetPosTrnForEditingScreenResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateTransactionBatchID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateTransactionBatchIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBatchID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sErrMsg As String
        
        ''' <summary>
        ''' Despite its s prefix, v_sDT is a DataTable and must have a TableName to serialize.
        ''' v_sBatchID and v_sErrMsg are nullable Strings.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_sBatchID and v_sErrMsg are sent here and also returned in
        ''' UpdateTransactionBatchIDResponse. The request fields are not updated, so the returned
        ''' values are read from the response.
        ''' </summary>
        Public Sub New(ByVal v_sDT As System.Data.DataTable, ByVal v_sBatchID As String, ByVal v_sErrMsg As String)
            MyBase.New
            Me.v_sDT = v_sDT
            Me.v_sBatchID = v_sBatchID
            Me.v_sErrMsg = v_sErrMsg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateTransactionBatchIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateTransactionBatchIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UpdateTransactionBatchIDResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBatchID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sErrMsg As String
        
        ''' <summary>
        ''' UpdateTransactionBatchIDResult starts as False, and both Strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 is the Boolean result, followed by the batch identifier and the message text,
        ''' matching the parameters.
        ''' </summary>
        Public Sub New(ByVal UpdateTransactionBatchIDResult As Boolean, ByVal v_sBatchID As String, ByVal v_sErrMsg As String)
            MyBase.New
            Me.UpdateTransactionBatchIDResult = UpdateTransactionBatchIDResult
            Me.v_sBatchID = v_sBatchID
            Me.v_sErrMsg = v_sErrMsg
        End Sub
    End Class
    
End Namespace
