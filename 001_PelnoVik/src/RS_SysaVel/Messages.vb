Option Strict Off
Option Explicit On

Namespace RS_SysaVel
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddTBFundBankDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddTBFundBankDetailsRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As DsProGenBo.LorvoVexDailyTrialBalanceMstDataTable
        
        ''' <summary>
        ''' DT starts as Nothing here; its member carries IsNullable, so an empty message is a valid
        ''' object, and the caller has to fill DT before sending if the operation needs rows.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member in one step; the resulting state matches calling the
        ''' parameterless constructor and then assigning DT.
        ''' </summary>
        Public Sub New(ByVal DT As DsProGenBo.LorvoVexDailyTrialBalanceMstDataTable)
            MyBase.New
            ' Me.DT names the field because the parameter has the same name; an unqualified DT =
            ' DT would assign the parameter to itself and leave the field Nothing. The field then
            ' refers to the caller's own table object.
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddTBFundBankDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddTBFundBankDetailsResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public AddTBFundBankDetailsResult As Boolean
        
        ''' <summary>
        ''' Leaves AddTBFundBankDetailsResult at False, the Boolean default, so a response built
        ''' this way cannot be told apart from one that was set to False on purpose.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Boolean has no Nothing state, so this response holds exactly True or False, unlike the
        ''' table-typed results elsewhere in this file.
        ''' </summary>
        Public Sub New(ByVal AddTBFundBankDetailsResult As Boolean)
            MyBase.New
            ' Field and parameter share a name, so the Me. qualifier is what makes this write
            ' reach the field.
            Me.AddTBFundBankDetailsResult = AddTBFundBankDetailsResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckCashFlowExists", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CheckCashFlowExistsRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrencyCode As String
        
        ''' <summary>
        ''' Both strings start as Nothing; their IsNullable marking lets Nothing stand as its own
        ''' value, separate from an empty string.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow body Order: v_sFundCode is Order 0 and v_sCurrencyCode Order 1. Both
        ''' are String, so passing them the wrong way round compiles and silently swaps them; named
        ''' arguments avoid that.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sCurrencyCode = v_sCurrencyCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckCashFlowExistsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CheckCashFlowExistsResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CheckCashFlowExistsResult As Boolean
        
        ''' <summary>
        ''' CheckCashFlowExistsResult starts False, which is indistinguishable from a reply that set
        ''' False deliberately.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Boolean is the whole body inside the CheckCashFlowExistsResponse wrapper element.
        ''' </summary>
        Public Sub New(ByVal CheckCashFlowExistsResult As Boolean)
            MyBase.New
            Me.CheckCashFlowExistsResult = CheckCashFlowExistsResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteBufferSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteBufferSettingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sqFundCode As String
        
        ''' <summary>
        ''' v_sqFundCode starts as Nothing; nothing in this class requires it to be filled before
        ''' the request is used.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single body member, Order 0; the field name doubles as the element name because
        ''' no explicit name is given, so renaming the field changes the message.
        ''' </summary>
        Public Sub New(ByVal v_sqFundCode As String)
            MyBase.New
            Me.v_sqFundCode = v_sqFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteBufferSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteBufferSettingResponse
        
        ''' <summary>
        ''' No body members: the reply is only the DeleteBufferSettingResponse wrapper, so it
        ''' carries no result value and nothing in it reports what happened. With nothing to pass
        ''' in, this is the only constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteFoCshProposeDeal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteFoCshProposeDealRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable
        
        ''' <summary>
        ''' r_DTProposeTrn starts as Nothing; the same member name appears again in
        ''' DeleteFoCshProposeDealResponse at Order 1, so the table goes out with the request and a
        ''' table under that name comes back with the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's table reference; the request and the caller then share one DataTable
        ''' object, so edits the caller makes afterwards are seen through the request.
        ''' </summary>
        Public Sub New(ByVal r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable)
            MyBase.New
            Me.r_DTProposeTrn = r_DTProposeTrn
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteFoCshProposeDealResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteFoCshProposeDealResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public DeleteFoCshProposeDealResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable
        
        ''' <summary>
        ''' Both members start empty: the Boolean result is False and r_DTProposeTrn is Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches body Order, the Boolean result first at Order 0 and the table at
        ''' Order 1. The response has its own r_DTProposeTrn field, separate from the one on the
        ''' request object.
        ''' </summary>
        Public Sub New(ByVal DeleteFoCshProposeDealResult As Boolean, ByVal r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable)
            MyBase.New
            Me.DeleteFoCshProposeDealResult = DeleteFoCshProposeDealResult
            Me.r_DTProposeTrn = r_DTProposeTrn
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditPlacementOmnibus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class EditPlacementOmnibusRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As DsProCshFo.FoCshPositionTrnDataTable
        
        ''' <summary>
        ''' DT starts as Nothing; its type, DsProCshFo.FoCshPositionTrnDataTable, is the same type
        ''' several Get responses in this file return, so a table read from one of them fits here.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the table as given; this constructor neither checks its rows nor copies it.
        ''' </summary>
        Public Sub New(ByVal DT As DsProCshFo.FoCshPositionTrnDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EditPlacementOmnibusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class EditPlacementOmnibusResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public EditPlacementOmnibusResult As Boolean
        
        ''' <summary>
        ''' EditPlacementOmnibusResult starts False until a value is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Single Boolean reply; True and False are the only values it can carry.
        ''' </summary>
        Public Sub New(ByVal EditPlacementOmnibusResult As Boolean)
            MyBase.New
            Me.EditPlacementOmnibusResult = EditPlacementOmnibusResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmailPlacementSlip", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class EmailPlacementSlipRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrpCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSubject As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSendTo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCC As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLine1 As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLine2 As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLine3 As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLine4 As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLine5 As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMode As String
        
        ''' <summary>
        ''' All ten members are Strings and start as Nothing; each is IsNullable, so an unused line
        ''' or CC stays Nothing rather than turning into an empty string.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Ten String parameters in body Order 0 to 9: v_sFundGrpCode, v_sSubject, v_sSendTo,
        ''' v_sCC, v_sLine1 to v_sLine5, then v_sMode. Since every parameter is a String, the
        ''' compiler cannot catch a swapped pair, so named arguments such as v_sSubject:= keep the
        ''' order right.
        ''' </summary>
        Public Sub New(ByVal v_sFundGrpCode As String, ByVal v_sSubject As String, ByVal v_sSendTo As String, ByVal v_sCC As String, ByVal v_sLine1 As String, ByVal v_sLine2 As String, ByVal v_sLine3 As String, ByVal v_sLine4 As String, ByVal v_sLine5 As String, ByVal v_sMode As String)
            MyBase.New
            ' Each assignment needs Me. because every parameter has exactly the same name as its
            ' field.
            Me.v_sFundGrpCode = v_sFundGrpCode
            Me.v_sSubject = v_sSubject
            Me.v_sSendTo = v_sSendTo
            Me.v_sCC = v_sCC
            ' v_sLine1 to v_sLine5 are five separate members at Order 4 to 8, not a collection; a
            ' sixth line would need a new field and parameter and would push v_sMode's Order up,
            ' which the service contract has to match.
            Me.v_sLine1 = v_sLine1
            Me.v_sLine2 = v_sLine2
            Me.v_sLine3 = v_sLine3
            Me.v_sLine4 = v_sLine4
            Me.v_sLine5 = v_sLine5
            ' v_sMode is last, at Order 9; it is free text, and this class puts no restriction on
            ' its values.
            Me.v_sMode = v_sMode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmailPlacementSlipResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class EmailPlacementSlipResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public EmailPlacementSlipResult As String
        
        ''' <summary>
        ''' Unlike most responses here the result is a String, so it starts as Nothing rather than
        ''' False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned text as given; IsNullable on the member allows the reply to hold
        ''' Nothing.
        ''' </summary>
        Public Sub New(ByVal EmailPlacementSlipResult As String)
            MyBase.New
            Me.EmailPlacementSlipResult = EmailPlacementSlipResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllPlacementExceptCbyFundGrpCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAllPlacementExceptCbyFundGrpCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrpCode As String
        
        ''' <summary>
        ''' v_sFundGrpCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The sole argument of GetAllPlacementExceptCbyFundGrpCode, at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sFundGrpCode As String)
            MyBase.New
            Me.v_sFundGrpCode = v_sFundGrpCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAllPlacementExceptCbyFundGrpCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAllPlacementExceptCbyFundGrpCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAllPlacementExceptCbyFundGrpCodeResult As DsProCshFo.FoCshPositionTrnDataTable
        
        ''' <summary>
        ''' The result table starts as Nothing; because the member is nullable, a caller should test
        ''' for Nothing before reading rows.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Typed as DsProCshFo.FoCshPositionTrnDataTable, the same type EditPlacementOmnibus and
        ''' UploadCashPlacement take, so its rows can be passed back through those requests.
        ''' </summary>
        Public Sub New(ByVal GetAllPlacementExceptCbyFundGrpCodeResult As DsProCshFo.FoCshPositionTrnDataTable)
            MyBase.New
            Me.GetAllPlacementExceptCbyFundGrpCodeResult = GetAllPlacementExceptCbyFundGrpCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAll_FoCshBankDetail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAll_FoCshBankDetailRequest
        
        ''' <summary>
        ''' No body members: the operation takes no arguments and the request is only the
        ''' GetAll_FoCshBankDetail wrapper, so no other constructor is declared.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAll_FoCshBankDetailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAll_FoCshBankDetailResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetAll_FoCshBankDetailResult As DsProCshFo._FoCshBankDetailDataTable
        
        ''' <summary>
        ''' GetAll_FoCshBankDetailResult starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds a DsProCshFo._FoCshBankDetailDataTable, the type Update_FoCshBankDetailRequest
        ''' accepts, so a table read here can be edited and sent back.
        ''' </summary>
        Public Sub New(ByVal GetAll_FoCshBankDetailResult As DsProCshFo._FoCshBankDetailDataTable)
            MyBase.New
            Me.GetAll_FoCshBankDetailResult = GetAll_FoCshBankDetailResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashByFundCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strFundCode As String
        
        ''' <summary>
        ''' v_strFundCode starts as Nothing; its name, not a separate attribute, sets the element
        ''' name, so the field must keep exactly this spelling.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only argument of GetCashByFundCode, Order 0.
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashByFundCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCashByFundCodeResult As DsProCshFo.FoCshPositionTrnDataTable
        
        ''' <summary>
        ''' The result table starts as Nothing until filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned FoCshPositionTrnDataTable reference as is.
        ''' </summary>
        Public Sub New(ByVal GetCashByFundCodeResult As DsProCshFo.FoCshPositionTrnDataTable)
            MyBase.New
            Me.GetCashByFundCodeResult = GetCashByFundCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashByFundGrp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashByFundGrpRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrp As String
        
        ''' <summary>
        ''' v_sFundGrp starts as Nothing; it differs in name from the v_sFundGrpCode used by other
        ''' requests, and each request has to keep its own spelling.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single Order 0 argument.
        ''' </summary>
        Public Sub New(ByVal v_sFundGrp As String)
            MyBase.New
            Me.v_sFundGrp = v_sFundGrp
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashByFundGrpResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashByFundGrpResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCashByFundGrpResult As DsProCshFo.FoCshFundViewDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns DsProCshFo.FoCshFundViewDataTable, a table type no other message in this file
        ''' uses.
        ''' </summary>
        Public Sub New(ByVal GetCashByFundGrpResult As DsProCshFo.FoCshFundViewDataTable)
            MyBase.New
            Me.GetCashByFundGrpResult = GetCashByFundGrpResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashFlowBySettlementLegFlagCurr", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashFlowBySettlementLegFlagCurrRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_sSettLegFlag As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurr As String
        
        ''' <summary>
        ''' v_sSettLegFlag is an Integer, so it starts at 0 and cannot be left empty; v_sCurr starts
        ''' as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Despite its s prefix, v_sSettLegFlag is an Integer, so pass a number such as 1. With
        ''' Option Strict Off, a String like "1" would be converted at run time, and a non-numeric
        ''' String would throw an InvalidCastException.
        ''' </summary>
        Public Sub New(ByVal v_sSettLegFlag As Integer, ByVal v_sCurr As String)
            MyBase.New
            Me.v_sSettLegFlag = v_sSettLegFlag
            Me.v_sCurr = v_sCurr
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashFlowBySettlementLegFlagCurrResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashFlowBySettlementLegFlagCurrResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCashFlowBySettlementLegFlagCurrResult As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result type comes from DsProCshBo, not DsProCshFo, and is the same one
        ''' GetCshFlowByIDDateFundNTypeResponse returns.
        ''' </summary>
        Public Sub New(ByVal GetCashFlowBySettlementLegFlagCurrResult As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable)
            MyBase.New
            Me.GetCashFlowBySettlementLegFlagCurrResult = GetCashFlowBySettlementLegFlagCurrResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashLimitEngine", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashLimitEngineRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DsProCshFo.BreachDTDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_Edit As Boolean
        
        ''' <summary>
        ''' v_DT starts as Nothing and v_Edit as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Pairs the DsProCshFo.BreachDTDataTable with a Boolean at Order 1; v_Edit has no Nothing
        ''' state, so it always carries True or False.
        ''' </summary>
        Public Sub New(ByVal v_DT As DsProCshFo.BreachDTDataTable, ByVal v_Edit As Boolean)
            MyBase.New
            Me.v_DT = v_DT
            Me.v_Edit = v_Edit
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashLimitEngineResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashLimitEngineResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCashLimitEngineResult As System.Data.DataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds a plain System.Data.DataTable rather than a typed one, so callers have to reach
        ''' its columns by name or index, with no typed accessors.
        ''' </summary>
        Public Sub New(ByVal GetCashLimitEngineResult As System.Data.DataTable)
            MyBase.New
            Me.GetCashLimitEngineResult = GetCashLimitEngineResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashPoolFundComponent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashPoolFundComponentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtLastBizDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrustee As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_iPlaceFlag As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_iPrintPageFlag As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrency As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Nine members: two Dates start at Date.MinValue (1 January of year 1), the two Integers
        ''' at 0, and the five Strings at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Nine parameters in body Order 0 to 8. The two Dates come first, so swapping v_dtBizDate
        ''' and v_dtLastBizDate compiles and runs, and only wrong results would show it.
        ''' v_iPlaceFlag is a String while v_iPrintPageFlag and v_iCycle are Integers, so the i
        ''' prefix does not tell the type.
        ''' </summary>
        Public Sub New(ByVal v_dtBizDate As Date, ByVal v_dtLastBizDate As Date, ByVal v_sFundCode As String, ByVal v_sTrustee As String, ByVal v_iPlaceFlag As String, ByVal v_iPrintPageFlag As Integer, ByVal v_iCycle As Integer, ByVal v_sCurrency As String, ByVal v_sStockCode As String)
            MyBase.New
            Me.v_dtBizDate = v_dtBizDate
            Me.v_dtLastBizDate = v_dtLastBizDate
            Me.v_sFundCode = v_sFundCode
            Me.v_sTrustee = v_sTrustee
            ' v_iPlaceFlag is stored as text; because the field is String, a number passed here
            ' under Option Strict Off becomes its string form, such as 1 becoming "1".
            Me.v_iPlaceFlag = v_iPlaceFlag
            Me.v_iPrintPageFlag = v_iPrintPageFlag
            Me.v_iCycle = v_iCycle
            Me.v_sCurrency = v_sCurrency
            ' v_sStockCode sits at Order 8, the last member.
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashPoolFundComponentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashPoolFundComponentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCashPoolFundComponentResult As DsProCshFo.sp_GenCashPoolFundComponentDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned sp_GenCashPoolFundComponentDataTable reference.
        ''' </summary>
        Public Sub New(ByVal GetCashPoolFundComponentResult As DsProCshFo.sp_GenCashPoolFundComponentDataTable)
            MyBase.New
            Me.GetCashPoolFundComponentResult = GetCashPoolFundComponentResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashPoolFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashPoolFundRequest
        
        ''' <summary>
        ''' No arguments: the request is only the GetCashPoolFund wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashPoolFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashPoolFundResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCashPoolFundResult As DsProCshFo.CashPoolFundDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns a DsProCshFo.CashPoolFundDataTable; the reference is stored without copying.
        ''' </summary>
        Public Sub New(ByVal GetCashPoolFundResult As DsProCshFo.CashPoolFundDataTable)
            MyBase.New
            Me.GetCashPoolFundResult = GetCashPoolFundResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashProjection", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashProjectionRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' v_dtBizDate starts at Date.MinValue, v_sFundCode at Nothing and v_iCycle at 0; an unset
        ''' Date still holds a real value, so no member here can signal that the date is missing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order is date, fund code, then cycle, matching body Order 0, 1 and 2.
        ''' </summary>
        Public Sub New(ByVal v_dtBizDate As Date, ByVal v_sFundCode As String, ByVal v_iCycle As Integer)
            MyBase.New
            Me.v_dtBizDate = v_dtBizDate
            Me.v_sFundCode = v_sFundCode
            Me.v_iCycle = v_iCycle
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashProjectionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashProjectionResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCashProjectionResult As DsProCshFo.sp_GenCashProjectionDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned sp_GenCashProjectionDataTable reference.
        ''' </summary>
        Public Sub New(ByVal GetCashProjectionResult As DsProCshFo.sp_GenCashProjectionDataTable)
            MyBase.New
            Me.GetCashProjectionResult = GetCashProjectionResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashProjectionSummaryByTodaySettFlag", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashProjectionSummaryByTodaySettFlagRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtStartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtEndDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrency As String
        
        ''' <summary>
        ''' Five members: one String, two Dates, one Integer and another String, each at its type's
        ''' default.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_dtStartDate and v_dtEndDate are both Dates at Order 1 and 2; this class does not
        ''' compare them, so keeping the start on or before the end is up to the caller.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iCycle As Integer, ByVal v_sCurrency As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
            Me.v_iCycle = v_iCycle
            Me.v_sCurrency = v_sCurrency
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashProjectionSummaryByTodaySettFlagResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashProjectionSummaryByTodaySettFlagResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCashProjectionSummaryByTodaySettFlagResult As DsProCshFo.sp_GenCashProjectionSummaryTodaySettFlagDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned sp_GenCashProjectionSummaryTodaySettFlagDataTable reference.
        ''' </summary>
        Public Sub New(ByVal GetCashProjectionSummaryByTodaySettFlagResult As DsProCshFo.sp_GenCashProjectionSummaryTodaySettFlagDataTable)
            MyBase.New
            Me.GetCashProjectionSummaryByTodaySettFlagResult = GetCashProjectionSummaryByTodaySettFlagResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashProjectionSummary", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashProjectionSummaryRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtStartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtEndDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iForeignFlag As Integer
        
        ''' <summary>
        ''' Has the same four members, names, types and Order as the TotalSumSameDate and
        ''' withGLBankBalance requests below; only the WrapperName differs, so the wrapper element
        ''' is what tells the three operations apart.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_iForeignFlag is an Integer and holds 0 unless a value is passed here.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iForeignFlag As Integer)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
            Me.v_iForeignFlag = v_iForeignFlag
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashProjectionSummaryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashProjectionSummaryResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCashProjectionSummaryResult As DsProCshFo.sp_GenCashProjectionSummaryDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each of the three summary operations returns its own table type; this one returns
        ''' sp_GenCashProjectionSummaryDataTable.
        ''' </summary>
        Public Sub New(ByVal GetCashProjectionSummaryResult As DsProCshFo.sp_GenCashProjectionSummaryDataTable)
            MyBase.New
            Me.GetCashProjectionSummaryResult = GetCashProjectionSummaryResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashProjectionSummaryTotalSumSameDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashProjectionSummaryTotalSumSameDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtStartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtEndDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iForeignFlag As Integer
        
        ''' <summary>
        ''' Same shape as GetCashProjectionSummaryRequest; the
        ''' GetCashProjectionSummaryTotalSumSameDate wrapper name is the only difference.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code, start date, end date and v_iForeignFlag, in body Order 0 to 3.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iForeignFlag As Integer)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
            Me.v_iForeignFlag = v_iForeignFlag
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashProjectionSummaryTotalSumSameDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashProjectionSummaryTotalSumSameDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCashProjectionSummaryTotalSumSameDateResult As DsProCshFo.sp_GenCashProjectionSummaryTotalSumSameDateDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned sp_GenCashProjectionSummaryTotalSumSameDateDataTable reference.
        ''' </summary>
        Public Sub New(ByVal GetCashProjectionSummaryTotalSumSameDateResult As DsProCshFo.sp_GenCashProjectionSummaryTotalSumSameDateDataTable)
            MyBase.New
            Me.GetCashProjectionSummaryTotalSumSameDateResult = GetCashProjectionSummaryTotalSumSameDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashProjectionSummarywithGLBankBalance", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashProjectionSummarywithGLBankBalanceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtStartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtEndDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iForeignFlag As Integer
        
        ''' <summary>
        ''' Third request with the fund, date-range and foreign-flag shape; only its wrapper name
        ''' separates it from the other two.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order mirrors Order 0 to 3, as in the other two summary requests, so the same
        ''' arguments can be passed to any of the three.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iForeignFlag As Integer)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
            Me.v_iForeignFlag = v_iForeignFlag
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashProjectionSummarywithGLBankBalanceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashProjectionSummarywithGLBankBalanceResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCashProjectionSummarywithGLBankBalanceResult As DsProCshFo.sp_GenCashProjectionSummarywithGLBankBalanceDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned sp_GenCashProjectionSummarywithGLBankBalanceDataTable reference.
        ''' </summary>
        Public Sub New(ByVal GetCashProjectionSummarywithGLBankBalanceResult As DsProCshFo.sp_GenCashProjectionSummarywithGLBankBalanceDataTable)
            MyBase.New
            Me.GetCashProjectionSummarywithGLBankBalanceResult = GetCashProjectionSummarywithGLBankBalanceResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashTrnListingByFundAndDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashTrnListingByFundAndDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtTradeDate As Date
        
        ''' <summary>
        ''' v_sFundCode starts as Nothing and v_dtTradeDate at Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code first (Order 0), then trade date (Order 1).
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtTradeDate = v_dtTradeDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashTrnListingByFundAndDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashTrnListingByFundAndDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCashTrnListingByFundAndDateResult As DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result type comes from DsProGenBo, not DsProCshFo, and matches
        ''' GetCashTrnListingByFundGrpTradeDateResponse's.
        ''' </summary>
        Public Sub New(ByVal GetCashTrnListingByFundAndDateResult As DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            Me.GetCashTrnListingByFundAndDateResult = GetCashTrnListingByFundAndDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashTrnListingByFundGrpTradeDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashTrnListingByFundGrpTradeDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrpCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtTradeDate As Date
        
        ''' <summary>
        ''' Like the by-fund listing request, but filtered by v_sFundGrpCode instead of v_sFundCode.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Group code at Order 0, trade date at Order 1.
        ''' </summary>
        Public Sub New(ByVal v_sFundGrpCode As String, ByVal v_dtTradeDate As Date)
            MyBase.New
            Me.v_sFundGrpCode = v_sFundGrpCode
            Me.v_dtTradeDate = v_dtTradeDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashTrnListingByFundGrpTradeDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCashTrnListingByFundGrpTradeDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCashTrnListingByFundGrpTradeDateResult As DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same DsProGenBo.LorvoVexPositionTrnDataTable type as the by-fund listing, so both
        ''' replies can be handled by the same code.
        ''' </summary>
        Public Sub New(ByVal GetCashTrnListingByFundGrpTradeDateResult As DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            Me.GetCashTrnListingByFundGrpTradeDateResult = GetCashTrnListingByFundGrpTradeDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCshFlowByIDDateFundNType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCshFlowByIDDateFundNTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtSetDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sType As String
        
        ''' <summary>
        ''' Three Strings and one Date; the Strings start as Nothing and v_dtSetDate at
        ''' Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order is v_sID, v_dtSetDate, v_sFund, v_sType; the three Strings can be swapped without
        ''' any compile error.
        ''' </summary>
        Public Sub New(ByVal v_sID As String, ByVal v_dtSetDate As Date, ByVal v_sFund As String, ByVal v_sType As String)
            MyBase.New
            Me.v_sID = v_sID
            Me.v_dtSetDate = v_dtSetDate
            Me.v_sFund = v_sFund
            Me.v_sType = v_sType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCshFlowByIDDateFundNTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCshFlowByIDDateFundNTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCshFlowByIDDateFundNTypeResult As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned DsProCshBo.aaDORDAVIOCashFlowTrnDataTable reference.
        ''' </summary>
        Public Sub New(ByVal GetCshFlowByIDDateFundNTypeResult As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable)
            MyBase.New
            Me.GetCshFlowByIDDateFundNTypeResult = GetCshFlowByIDDateFundNTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCshMstFundView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCshMstFundViewRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrpCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtHistoryDate As Date
        
        ''' <summary>
        ''' v_sFundGrpCode starts as Nothing and v_dtHistoryDate at Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Group code at Order 0, history date at Order 1.
        ''' </summary>
        Public Sub New(ByVal v_sFundGrpCode As String, ByVal v_dtHistoryDate As Date)
            MyBase.New
            Me.v_sFundGrpCode = v_sFundGrpCode
            Me.v_dtHistoryDate = v_dtHistoryDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCshMstFundViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCshMstFundViewResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCshMstFundViewResult As DsProCshFo.GetCshMstFundViewDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned GetCshMstFundViewDataTable reference.
        ''' </summary>
        Public Sub New(ByVal GetCshMstFundViewResult As DsProCshFo.GetCshMstFundViewDataTable)
            MyBase.New
            Me.GetCshMstFundViewResult = GetCshMstFundViewResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCshProposeDealMatureToday", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCshProposeDealMatureTodayRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dHistoryDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrency As String
        
        ''' <summary>
        ''' Two Dates start at Date.MinValue and v_sCurrency at Nothing; v_dHistoryDate is a Date
        ''' despite its d prefix.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_dtBizDate at Order 0 and v_dHistoryDate at Order 1 are both Dates, so their order
        ''' matters and the compiler cannot check it.
        ''' </summary>
        Public Sub New(ByVal v_dtBizDate As Date, ByVal v_dHistoryDate As Date, ByVal v_sCurrency As String)
            MyBase.New
            Me.v_dtBizDate = v_dtBizDate
            Me.v_dHistoryDate = v_dHistoryDate
            Me.v_sCurrency = v_sCurrency
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCshProposeDealMatureTodayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCshProposeDealMatureTodayResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCshProposeDealMatureTodayResult As DsProGenBo.LorvoVexPositionMstHstDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns a DsProGenBo.LorvoVexPositionMstHstDataTable rather than a cash-specific table
        ''' type.
        ''' </summary>
        Public Sub New(ByVal GetCshProposeDealMatureTodayResult As DsProGenBo.LorvoVexPositionMstHstDataTable)
            MyBase.New
            Me.GetCshProposeDealMatureTodayResult = GetCshProposeDealMatureTodayResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataByFundAndValuedDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDataByFundAndValuedDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CompanyID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtValueDate As Date
        
        ''' <summary>
        ''' v_CompanyID sits at Order 1 between the fund code and the date, and starts as Nothing
        ''' like v_sFundCode.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The two Strings come first, so swapping fund code and company ID compiles without error.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_CompanyID As String, ByVal v_dtValueDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_CompanyID = v_CompanyID
            Me.v_dtValueDate = v_dtValueDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataByFundAndValuedDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDataByFundAndValuedDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDataByFundAndValuedDateResult As DsProCshFo.FoCshProposeTrnDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns DsProCshFo.FoCshProposeTrnDataTable, the type UploadProposeTrn and
        ''' UpdateFoCshProposeTrn accept, so a table read here can go back through either.
        ''' </summary>
        Public Sub New(ByVal GetDataByFundAndValuedDateResult As DsProCshFo.FoCshProposeTrnDataTable)
            MyBase.New
            Me.GetDataByFundAndValuedDateResult = GetDataByFundAndValuedDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCshBufferSettingByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoCshBufferSettingByFundCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sqFundCode As String
        
        ''' <summary>
        ''' v_sqFundCode starts as Nothing; the same member name is used by DeleteBufferSetting and
        ''' UpdateBufferSetting.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single Order 0 argument.
        ''' </summary>
        Public Sub New(ByVal v_sqFundCode As String)
            MyBase.New
            Me.v_sqFundCode = v_sqFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCshBufferSettingByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoCshBufferSettingByFundCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCshBufferSettingByFundCodeResult As DsProCshFo.FoCshBufferSettingCalsavoDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds a FoCshBufferSettingCalsavoDataTable, the same type the unfiltered
        ''' GetFoCshBufferSetting reply returns.
        ''' </summary>
        Public Sub New(ByVal GetFoCshBufferSettingByFundCodeResult As DsProCshFo.FoCshBufferSettingCalsavoDataTable)
            MyBase.New
            Me.GetFoCshBufferSettingByFundCodeResult = GetFoCshBufferSettingByFundCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCshBufferSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoCshBufferSettingRequest
        
        ''' <summary>
        ''' No arguments: the request is only its wrapper, and the reply is the same table type as
        ''' the by-fund-code variant.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCshBufferSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoCshBufferSettingResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCshBufferSettingResult As DsProCshFo.FoCshBufferSettingCalsavoDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned FoCshBufferSettingCalsavoDataTable reference.
        ''' </summary>
        Public Sub New(ByVal GetFoCshBufferSettingResult As DsProCshFo.FoCshBufferSettingCalsavoDataTable)
            MyBase.New
            Me.GetFoCshBufferSettingResult = GetFoCshBufferSettingResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCshPositionTrnTranApproval", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoCshPositionTrnTranApprovalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCAClass As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtTradeDate As Date
        
        ''' <summary>
        ''' v_sCAClass starts as Nothing and v_dtTradeDate at Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Class code at Order 0, trade date at Order 1.
        ''' </summary>
        Public Sub New(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date)
            MyBase.New
            Me.v_sCAClass = v_sCAClass
            Me.v_dtTradeDate = v_dtTradeDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCshPositionTrnTranApprovalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoCshPositionTrnTranApprovalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCshPositionTrnTranApprovalResult As DsProCshFo.FoCshPositionTrnDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned FoCshPositionTrnDataTable reference.
        ''' </summary>
        Public Sub New(ByVal GetFoCshPositionTrnTranApprovalResult As DsProCshFo.FoCshPositionTrnDataTable)
            MyBase.New
            Me.GetFoCshPositionTrnTranApprovalResult = GetFoCshPositionTrnTranApprovalResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCshProposeTrnByCshTrnID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoCshProposeTrnByCshTrnIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_ID As String
        
        ''' <summary>
        ''' v_ID is a String starting as Nothing, so an identifier that is numeric elsewhere has to
        ''' be passed as text here.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single Order 0 argument.
        ''' </summary>
        Public Sub New(ByVal v_ID As String)
            MyBase.New
            Me.v_ID = v_ID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCshProposeTrnByCshTrnIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoCshProposeTrnByCshTrnIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCshProposeTrnByCshTrnIDResult As DsProCshFo.FoCshProposeTrnDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned FoCshProposeTrnDataTable reference.
        ''' </summary>
        Public Sub New(ByVal GetFoCshProposeTrnByCshTrnIDResult As DsProCshFo.FoCshProposeTrnDataTable)
            MyBase.New
            Me.GetFoCshProposeTrnByCshTrnIDResult = GetFoCshProposeTrnByCshTrnIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCshTranByBreachID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoCshTranByBreachIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBreachID As String
        
        ''' <summary>
        ''' v_sBreachID starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single Order 0 argument, as text.
        ''' </summary>
        Public Sub New(ByVal v_sBreachID As String)
            MyBase.New
            Me.v_sBreachID = v_sBreachID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCshTranByBreachIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoCshTranByBreachIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCshTranByBreachIDResult As DsProCshFo.FoCshPositionTrnDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns FoCshPositionTrnDataTable, the same type as the other position listings in this
        ''' file.
        ''' </summary>
        Public Sub New(ByVal GetFoCshTranByBreachIDResult As DsProCshFo.FoCshPositionTrnDataTable)
            MyBase.New
            Me.GetFoCshTranByBreachIDResult = GetFoCshTranByBreachIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGLBankBalance", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetGLBankBalanceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtTBDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrency As String
        
        ''' <summary>
        ''' Same three members, with the same names and Order, as
        ''' GetGLBankBalance_NonSelectedCurrencyRequest; only the wrapper name tells them apart.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code, TB date, currency, in Order 0 to 2.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtTBDate As Date, ByVal v_sCurrency As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtTBDate = v_dtTBDate
            Me.v_sCurrency = v_sCurrency
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGLBankBalanceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetGLBankBalanceResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetGLBankBalanceResult As DsProCshFo.sp_GetGLBankBalanceDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns sp_GetGLBankBalanceDataTable, the same type the NonSelectedCurrency variant
        ''' returns.
        ''' </summary>
        Public Sub New(ByVal GetGLBankBalanceResult As DsProCshFo.sp_GetGLBankBalanceDataTable)
            MyBase.New
            Me.GetGLBankBalanceResult = GetGLBankBalanceResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGLBankBalance_NonSelectedCurrency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetGLBankBalance_NonSelectedCurrencyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtTBDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrency As String
        
        ''' <summary>
        ''' Shares its shape with GetGLBankBalanceRequest; the wrapper name
        ''' GetGLBankBalance_NonSelectedCurrency selects a different operation.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same parameter order as GetGLBankBalanceRequest, so the two can be built from the same
        ''' values.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtTBDate As Date, ByVal v_sCurrency As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtTBDate = v_dtTBDate
            Me.v_sCurrency = v_sCurrency
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGLBankBalance_NonSelectedCurrencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetGLBankBalance_NonSelectedCurrencyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetGLBankBalance_NonSelectedCurrencyResult As DsProCshFo.sp_GetGLBankBalanceDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned sp_GetGLBankBalanceDataTable reference.
        ''' </summary>
        Public Sub New(ByVal GetGLBankBalance_NonSelectedCurrencyResult As DsProCshFo.sp_GetGLBankBalanceDataTable)
            MyBase.New
            Me.GetGLBankBalance_NonSelectedCurrencyResult = GetGLBankBalance_NonSelectedCurrencyResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGlobalLimit", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetGlobalLimitRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        ''' <summary>
        ''' v_dtBizDate starts at Date.MinValue and cannot be Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The only argument of GetGlobalLimit, at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_dtBizDate As Date)
            MyBase.New
            Me.v_dtBizDate = v_dtBizDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGlobalLimitResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetGlobalLimitResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetGlobalLimitResult As DsProCshBo.sp_GenGlobalLimitDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns a DsProCshBo table, sp_GenGlobalLimitDataTable.
        ''' </summary>
        Public Sub New(ByVal GetGlobalLimitResult As DsProCshBo.sp_GenGlobalLimitDataTable)
            MyBase.New
            Me.GetGlobalLimitResult = GetGlobalLimitResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRCBankDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRCBankDetailsRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtLastBizDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrustee As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_iPlaceFlag As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrency As String
        
        ''' <summary>
        ''' Seven members, the same as GetCashPoolFundComponentRequest's without v_iPrintPageFlag
        ''' and v_sStockCode, so v_iCycle moves to Order 5 and v_sCurrency to Order 6.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Because the Order numbers shift relative to GetCashPoolFundComponentRequest, arguments
        ''' cannot be copied positionally between the two constructors without dropping
        ''' v_iPrintPageFlag.
        ''' </summary>
        Public Sub New(ByVal v_dtBizDate As Date, ByVal v_dtLastBizDate As Date, ByVal v_sFundCode As String, ByVal v_sTrustee As String, ByVal v_iPlaceFlag As String, ByVal v_iCycle As Integer, ByVal v_sCurrency As String)
            MyBase.New
            Me.v_dtBizDate = v_dtBizDate
            Me.v_dtLastBizDate = v_dtLastBizDate
            Me.v_sFundCode = v_sFundCode
            Me.v_sTrustee = v_sTrustee
            Me.v_iPlaceFlag = v_iPlaceFlag
            Me.v_iCycle = v_iCycle
            Me.v_sCurrency = v_sCurrency
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRCBankDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRCBankDetailsResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRCBankDetailsResult As DsProCshFo.sp_GenRCBankDetailDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned sp_GenRCBankDetailDataTable reference.
        ''' </summary>
        Public Sub New(ByVal GetRCBankDetailsResult As DsProCshFo.sp_GenRCBankDetailDataTable)
            MyBase.New
            Me.GetRCBankDetailsResult = GetRCBankDetailsResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRCashSODCashAvailable", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRCashSODCashAvailableRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_iFOIncludeFlag As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtBizDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrency As String
        
        ''' <summary>
        ''' v_sCPCode and v_sCurrency start as Nothing, v_iFOIncludeFlag at 0 and v_dtBizDate at
        ''' Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_iFOIncludeFlag is an Integer, so it has no empty state; leaving it out of a build
        ''' means 0.
        ''' </summary>
        Public Sub New(ByVal v_sCPCode As String, ByVal v_iFOIncludeFlag As Integer, ByVal v_dtBizDate As Date, ByVal v_sCurrency As String)
            MyBase.New
            Me.v_sCPCode = v_sCPCode
            Me.v_iFOIncludeFlag = v_iFOIncludeFlag
            Me.v_dtBizDate = v_dtBizDate
            Me.v_sCurrency = v_sCurrency
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRCashSODCashAvailableResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRCashSODCashAvailableResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRCashSODCashAvailableResult As DsProCshFo.sp_GenRCSODCashAvailableDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned sp_GenRCSODCashAvailableDataTable reference.
        ''' </summary>
        Public Sub New(ByVal GetRCashSODCashAvailableResult As DsProCshFo.sp_GenRCSODCashAvailableDataTable)
            MyBase.New
            Me.GetRCashSODCashAvailableResult = GetRCashSODCashAvailableResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRepoMaturityByPaymentEntity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRepoMaturityByPaymentEntityRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_PaymentEntity As String
        
        ''' <summary>
        ''' v_dtBizDate starts at Date.MinValue and v_PaymentEntity at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Date first at Order 0, payment entity at Order 1.
        ''' </summary>
        Public Sub New(ByVal v_dtBizDate As Date, ByVal v_PaymentEntity As String)
            MyBase.New
            Me.v_dtBizDate = v_dtBizDate
            Me.v_PaymentEntity = v_PaymentEntity
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRepoMaturityByPaymentEntityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRepoMaturityByPaymentEntityResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRepoMaturityByPaymentEntityResult As DsProCshBo.pCshGetRepoMaturityByPaymentEntityDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns a DsProCshBo table, pCshGetRepoMaturityByPaymentEntityDataTable.
        ''' </summary>
        Public Sub New(ByVal GetRepoMaturityByPaymentEntityResult As DsProCshBo.pCshGetRepoMaturityByPaymentEntityDataTable)
            MyBase.New
            Me.GetRepoMaturityByPaymentEntityResult = GetRepoMaturityByPaymentEntityResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRptCashFlowDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRptCashFlowDetailsRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPlaceFlag As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtBizDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iPrintPageFlag As Integer
        
        ''' <summary>
        ''' v_sPlaceFlag is a String here, where other requests name the same kind of flag
        ''' v_iPlaceFlag; each request keeps its own spelling in its element name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Place flag, fund code, date, then the Integer v_iPrintPageFlag, in Order 0 to 3; the two
        ''' Strings first can be swapped unnoticed.
        ''' </summary>
        Public Sub New(ByVal v_sPlaceFlag As String, ByVal v_sFundCode As String, ByVal v_dtBizDate As Date, ByVal v_iPrintPageFlag As Integer)
            MyBase.New
            Me.v_sPlaceFlag = v_sPlaceFlag
            Me.v_sFundCode = v_sFundCode
            Me.v_dtBizDate = v_dtBizDate
            Me.v_iPrintPageFlag = v_iPrintPageFlag
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRptCashFlowDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetRptCashFlowDetailsResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRptCashFlowDetailsResult As DsProCshFo.sp_RptRCCashFlowDetailsDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned sp_RptRCCashFlowDetailsDataTable reference.
        ''' </summary>
        Public Sub New(ByVal GetRptCashFlowDetailsResult As DsProCshFo.sp_RptRCCashFlowDetailsDataTable)
            MyBase.New
            Me.GetRptCashFlowDetailsResult = GetRptCashFlowDetailsResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_FoCshBankDetailByFund_Currency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_FoCshBankDetailByFund_CurrencyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrencyCode As String
        
        ''' <summary>
        ''' Same two String members as Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest and
        ''' CheckCashFlowExistsRequest; the wrapper name decides which operation runs.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code at Order 0, currency code at Order 1; both are Strings, so the order is not
        ''' checked by the compiler.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sCurrencyCode = v_sCurrencyCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_FoCshBankDetailByFund_CurrencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_FoCshBankDetailByFund_CurrencyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_FoCshBankDetailByFund_CurrencyResult As DsProCshFo._FoCshBankDetailDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the same _FoCshBankDetailDataTable type as GetAll_FoCshBankDetail.
        ''' </summary>
        Public Sub New(ByVal Get_FoCshBankDetailByFund_CurrencyResult As DsProCshFo._FoCshBankDetailDataTable)
            MyBase.New
            Me.Get_FoCshBankDetailByFund_CurrencyResult = Get_FoCshBankDetailByFund_CurrencyResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_FoCshBankDetailByFund_NonSelectedCurrency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrencyCode As String
        
        ''' <summary>
        ''' Identical shape to the _Currency request above; only the wrapper name differs.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same argument order as Get_FoCshBankDetailByFund_CurrencyRequest.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sCurrencyCode = v_sCurrencyCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Get_FoCshBankDetailByFund_NonSelectedCurrencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Get_FoCshBankDetailByFund_NonSelectedCurrencyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Get_FoCshBankDetailByFund_NonSelectedCurrencyResult As DsProCshFo._FoCshBankDetailDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned _FoCshBankDetailDataTable reference.
        ''' </summary>
        Public Sub New(ByVal Get_FoCshBankDetailByFund_NonSelectedCurrencyResult As DsProCshFo._FoCshBankDetailDataTable)
            MyBase.New
            Me.Get_FoCshBankDetailByFund_NonSelectedCurrencyResult = Get_FoCshBankDetailByFund_NonSelectedCurrencyResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportCFNorrotor", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ImportCFNorrotorRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        ''' <summary>
        ''' r_sMesg starts as Nothing; the same member name comes back in ImportCFNorrotorResponse
        ''' at Order 1.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the outgoing r_sMesg, the request's only argument.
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportCFNorrotorResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ImportCFNorrotorResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ImportCFNorrotorResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        ''' <summary>
        ''' The Boolean result starts False and r_sMesg Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Result at Order 0, then the returned r_sMesg at Order 1; a caller reads the returned
        ''' text from this object, not from the request it sent.
        ''' </summary>
        Public Sub New(ByVal ImportCFNorrotorResult As Boolean, ByVal r_sMesg As String)
            MyBase.New
            Me.ImportCFNorrotorResult = ImportCFNorrotorResult
            Me.r_sMesg = r_sMesg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBufferSetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBufferSettingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sqFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_sBufferPert As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_sBufferAbso As Double
        
        ''' <summary>
        ''' v_sqFundCode starts as Nothing; v_sBufferPert and v_sBufferAbso are Doubles starting at
        ''' 0, despite their s prefix.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The two Doubles are binary floating point, so a value such as 0.1 is stored only
        ''' approximately; both are at Order 1 and 2 and can be swapped without a compile error.
        ''' </summary>
        Public Sub New(ByVal v_sqFundCode As String, ByVal v_sBufferPert As Double, ByVal v_sBufferAbso As Double)
            MyBase.New
            Me.v_sqFundCode = v_sqFundCode
            Me.v_sBufferPert = v_sBufferPert
            Me.v_sBufferAbso = v_sBufferAbso
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBufferSettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBufferSettingResponse
        
        ''' <summary>
        ''' No body members, so the reply to UpdateBufferSetting carries nothing to report.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoCshPositionTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoCshPositionTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DsProCshFo.FoCshPositionTrnDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the FoCshPositionTrnDataTable reference as given; no rows are checked here.
        ''' </summary>
        Public Sub New(ByVal v_DT As DsProCshFo.FoCshPositionTrnDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoCshPositionTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoCshPositionTrnResponse
        
        ''' <summary>
        ''' Empty reply: no result member is declared.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoCshProposeTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoCshProposeTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As DsProCshFo.FoCshProposeTrnDataTable
        
        ''' <summary>
        ''' DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes a FoCshProposeTrnDataTable, the type GetDataByFundAndValuedDate and
        ''' GetFoCshProposeTrnByCshTrnID return.
        ''' </summary>
        Public Sub New(ByVal DT As DsProCshFo.FoCshProposeTrnDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoCshProposeTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoCshProposeTrnResponse
        
        ''' <summary>
        ''' Empty reply: no result member is declared.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdatePostionTrnCashRollOverFlagByEventID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdatePostionTrnCashRollOverFlagByEventIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_EventID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_RollFlag As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_KeyInBy As String
        
        ''' <summary>
        ''' v_EventID and v_KeyInBy start as Nothing and v_RollFlag at 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_RollFlag, an Integer at Order 1, sits between the two Strings, so the Strings cannot
        ''' be swapped by shifting a single position.
        ''' </summary>
        Public Sub New(ByVal v_EventID As String, ByVal v_RollFlag As Integer, ByVal v_KeyInBy As String)
            MyBase.New
            Me.v_EventID = v_EventID
            Me.v_RollFlag = v_RollFlag
            Me.v_KeyInBy = v_KeyInBy
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdatePostionTrnCashRollOverFlagByEventIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdatePostionTrnCashRollOverFlagByEventIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UpdatePostionTrnCashRollOverFlagByEventIDResult As Boolean
        
        ''' <summary>
        ''' Result starts False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Single Boolean reply.
        ''' </summary>
        Public Sub New(ByVal UpdatePostionTrnCashRollOverFlagByEventIDResult As Boolean)
            MyBase.New
            Me.UpdatePostionTrnCashRollOverFlagByEventIDResult = UpdatePostionTrnCashRollOverFlagByEventIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdatePostionTrnTranIncomeByEventID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdatePostionTrnTranIncomeByEventIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_EventID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_TranIncome As Decimal
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_Proceed As Decimal
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_KeyInBy As String
        
        ''' <summary>
        ''' The two Decimals start at 0 and the two Strings as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_TranIncome and v_Proceed are Decimal, which holds base-10 amounts such as 0.1 exactly,
        ''' unlike the Doubles in UpdateBufferSetting; both are at Order 1 and 2 and swappable
        ''' unnoticed.
        ''' </summary>
        Public Sub New(ByVal v_EventID As String, ByVal v_TranIncome As Decimal, ByVal v_Proceed As Decimal, ByVal v_KeyInBy As String)
            MyBase.New
            Me.v_EventID = v_EventID
            Me.v_TranIncome = v_TranIncome
            Me.v_Proceed = v_Proceed
            Me.v_KeyInBy = v_KeyInBy
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdatePostionTrnTranIncomeByEventIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdatePostionTrnTranIncomeByEventIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UpdatePostionTrnTranIncomeByEventIDResult As Boolean
        
        ''' <summary>
        ''' Result starts False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Single Boolean reply.
        ''' </summary>
        Public Sub New(ByVal UpdatePostionTrnTranIncomeByEventIDResult As Boolean)
            MyBase.New
            Me.UpdatePostionTrnTranIncomeByEventIDResult = UpdatePostionTrnTranIncomeByEventIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_FoCshBankDetail", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_FoCshBankDetailRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DsProCshFo._FoCshBankDetailDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes a _FoCshBankDetailDataTable, the type GetAll_FoCshBankDetail and the by-fund
        ''' queries return.
        ''' </summary>
        Public Sub New(ByVal v_DT As DsProCshFo._FoCshBankDetailDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Update_FoCshBankDetailResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Update_FoCshBankDetailResponse
        
        ''' <summary>
        ''' Empty reply: nothing in it reports the outcome of the update.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadCashPlacement", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UploadCashPlacementRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As DsProCshFo.FoCshPositionTrnDataTable
        
        ''' <summary>
        ''' DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the FoCshPositionTrnDataTable reference as given, without copying it.
        ''' </summary>
        Public Sub New(ByVal DT As DsProCshFo.FoCshPositionTrnDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadCashPlacementResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UploadCashPlacementResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UploadCashPlacementResult As Boolean
        
        ''' <summary>
        ''' Result starts False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Single Boolean reply.
        ''' </summary>
        Public Sub New(ByVal UploadCashPlacementResult As Boolean)
            MyBase.New
            Me.UploadCashPlacementResult = UploadCashPlacementResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadCashPoolFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UploadCashPoolFundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_totalCashAvailable As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_totalUnit As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_poolFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_FundPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_PricingCurrency As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        ''' <summary>
        ''' Three Doubles start at 0, two Strings at Nothing and v_DT at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 to 5 is total cash, total units, pool fund code, fund price, pricing currency,
        ''' then the table. Three of the numbers are Doubles, and v_totalCashAvailable and
        ''' v_totalUnit are both Doubles at adjacent positions, so swapping them compiles.
        ''' </summary>
        Public Sub New(ByVal v_totalCashAvailable As Double, ByVal v_totalUnit As Double, ByVal v_poolFundCode As String, ByVal v_FundPrice As Double, ByVal v_PricingCurrency As String, ByVal v_DT As System.Data.DataTable)
            MyBase.New
            Me.v_totalCashAvailable = v_totalCashAvailable
            Me.v_totalUnit = v_totalUnit
            Me.v_poolFundCode = v_poolFundCode
            Me.v_FundPrice = v_FundPrice
            Me.v_PricingCurrency = v_PricingCurrency
            ' v_DT is an untyped System.Data.DataTable, so this class enforces no column layout on
            ' it.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadCashPoolFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UploadCashPoolFundResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UploadCashPoolFundResult As Boolean
        
        ''' <summary>
        ''' Result starts False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Single Boolean reply.
        ''' </summary>
        Public Sub New(ByVal UploadCashPoolFundResult As Boolean)
            MyBase.New
            Me.UploadCashPoolFundResult = UploadCashPoolFundResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadNorrotorCashFlow", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UploadNorrotorCashFlowRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDT As System.Data.DataTable
        
        ''' <summary>
        ''' v_sDT starts as Nothing; it is a plain DataTable despite the s prefix.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the untyped table reference; nothing here checks its columns.
        ''' </summary>
        Public Sub New(ByVal v_sDT As System.Data.DataTable)
            MyBase.New
            Me.v_sDT = v_sDT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadNorrotorCashFlowResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UploadNorrotorCashFlowResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UploadNorrotorCashFlowResult As Boolean
        
        ''' <summary>
        ''' Result starts False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Single Boolean reply.
        ''' </summary>
        Public Sub New(ByVal UploadNorrotorCashFlowResult As Boolean)
            MyBase.New
            Me.UploadNorrotorCashFlowResult = UploadNorrotorCashFlowResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadProposeTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UploadProposeTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As DsProCshFo.FoCshProposeTrnDataTable
        
        ''' <summary>
        ''' DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the FoCshProposeTrnDataTable reference as given.
        ''' </summary>
        Public Sub New(ByVal DT As DsProCshFo.FoCshProposeTrnDataTable)
            MyBase.New
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadProposeTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UploadProposeTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UploadProposeTrnResult As Boolean
        
        ''' <summary>
        ''' Result starts False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Single Boolean reply.
        ''' </summary>
        Public Sub New(ByVal UploadProposeTrnResult As Boolean)
            MyBase.New
            Me.UploadProposeTrnResult = UploadProposeTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getDataForRptCshHolding", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class getDataForRptCshHoldingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtHistoryDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtMaturityDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_iUTFlag As String
        
        ''' <summary>
        ''' The class and wrapper names begin with a lowercase g; XML element names are case
        ''' sensitive, so that casing has to stay as it is. Two Dates start at Date.MinValue and two
        ''' Strings at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_iUTFlag is a String despite its prefix; the two Dates at Order 0 and 1 can be swapped
        ''' without a compile error.
        ''' </summary>
        Public Sub New(ByVal v_dtHistoryDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sFundCode As String, ByVal v_iUTFlag As String)
            MyBase.New
            Me.v_dtHistoryDate = v_dtHistoryDate
            Me.v_dtMaturityDate = v_dtMaturityDate
            Me.v_sFundCode = v_sFundCode
            Me.v_iUTFlag = v_iUTFlag
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getDataForRptCshHoldingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class getDataForRptCshHoldingResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public getDataForRptCshHoldingResult As DsProCshFo.sp_RptCshHoldingDataTable
        
        ''' <summary>
        ''' Result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned sp_RptCshHoldingDataTable reference.
        ''' </summary>
        Public Sub New(ByVal getDataForRptCshHoldingResult As DsProCshFo.sp_RptCshHoldingDataTable)
            MyBase.New
            Me.getDataForRptCshHoldingResult = getDataForRptCshHoldingResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getDataForRptCshPlacementSlip", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class getDataForRptCshPlacementSlipRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrustee As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrintPage As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUTFlag As String
        
        ''' <summary>
        ''' All four members are Strings and start as Nothing; v_sPrintPage is text here, while
        ''' other requests carry a print page value as the Integer v_iPrintPageFlag.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Four String parameters in Order 0 to 3, so any pair can be swapped without the compiler
        ''' noticing; named arguments keep them straight.
        ''' </summary>
        Public Sub New(ByVal v_sTrustee As String, ByVal v_sCPCode As String, ByVal v_sPrintPage As String, ByVal v_sUTFlag As String)
            MyBase.New
            Me.v_sTrustee = v_sTrustee
            Me.v_sCPCode = v_sCPCode
            Me.v_sPrintPage = v_sPrintPage
            Me.v_sUTFlag = v_sUTFlag
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getDataForRptCshPlacementSlipResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class getDataForRptCshPlacementSlipResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public getDataForRptCshPlacementSlipResult As DsProCshFo.rptCshPlacementSlipToTrusteeDataTable
        
        ''' <summary>
        ''' Result starts as Nothing; the lowercase wrapper name has to be kept exactly.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned rptCshPlacementSlipToTrusteeDataTable reference.
        ''' </summary>
        Public Sub New(ByVal getDataForRptCshPlacementSlipResult As DsProCshFo.rptCshPlacementSlipToTrusteeDataTable)
            MyBase.New
            Me.getDataForRptCshPlacementSlipResult = getDataForRptCshPlacementSlipResult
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
        ''' Backing store for MessageText; it is read and written through the property, so each
        ''' assignment made that way raises the change notification.
        ''' </summary>
        Private messageTextField As String
        
        ''' <summary>
        ''' Backing store for StackTraceText, handled the same way as messageTextField.
        ''' </summary>
        Private stackTraceTextField As String
        
        ''' <summary>
        ''' Together with RaisePropertyChanged this satisfies INotifyPropertyChanged; VB keeps the
        ''' attached handlers in a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' XmlElement Order 0 writes MessageText before StackTraceText; IsNullable keeps Nothing
        ''' distinct from an empty string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                ' Returns the stored text unchanged, Nothing until something has been assigned.
                Return Me.messageTextField
            End Get
            Set
                ' The field is written before the event fires, so a handler that reads MessageText
                ' during the notification already sees the new value. There is no equality check,
                ' so assigning the same text again still raises the event.
                Me.messageTextField = value
                ' The name string must match the property name exactly; a misspelling would make
                ' listeners that filter by name ignore the change, and the compiler would not
                ' catch it.
                Me.RaisePropertyChanged("MessageText")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places StackTraceText after MessageText when the fault is written as XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property StackTraceText() As String
            Get
                ' Returns the stored stack text, Nothing until assigned.
                Return Me.stackTraceTextField
            End Get
            Set
                ' Same store-then-notify order as MessageText, so listeners see the updated text
                ' when called.
                Me.stackTraceTextField = value
                ' This literal has to follow any rename of the property, since nothing ties the
                ' two together at compile time.
                Me.RaisePropertyChanged("StackTraceText")
            End Set
        End Property
        
        ''' <summary>
        ''' Protected so a derived class can raise the notification for members it adds;
        ''' propertyName goes into PropertyChangedEventArgs without validation.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the handler list into a local first, so a handler removed on another thread
            ' between the test and the call cannot leave the call made on Nothing.
            Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no handlers attached the field is Nothing and nothing is raised; this test
            ' keeps the call from throwing a NullReferenceException.
            If (Not (propertyChanged) Is Nothing) Then
                ' Passes Me as sender and a new args object on each call; handlers run in attach
                ' order, and an exception from one stops the rest and surfaces in the property
                ' setter's caller.
                propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
