' Declares one event-handler delegate per table row type of a cash dataset, then defines request
' and response message contracts for three service operations: proposing deals, running an uplift
' process and making a quick cash adjustment. Each request is wrapped in an element named after
' its operation. Each response pairs a Boolean result with returned data: the propose-transaction
' table, or error message text. Body members are serialized by their Order values, so field order,
' constructor parameter order and the remote contract must stay in step. Option Strict Off allows
' implicit narrowing and late binding anywhere in this file.
Option Strict Off
Option Explicit On

Namespace RS_ExcelReport
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Each delegate here takes the sender plus an event-args type that belongs to exactly one
        ''' table, so a handler's second parameter decides which table's row events it can be
        ''' attached to.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BreachDTRowChangeEventHandler(ByVal sender As Object, ByVal e As BreachDTRowChangeEvent)
        
        ''' <summary>
        ''' The live-position and history tables get separate delegates and separate event-args
        ''' types, so one handler method cannot serve both unless it is written twice or takes a
        ''' common base type.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCshPositionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCshPositionTrnRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCshPositionTrnHstRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCshPositionTrnHstRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCshBufferSettingCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCshBufferSettingCalsavoRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCshFundViewRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCshFundViewRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub GetCshMstFundViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCshMstFundViewRowChangeEvent)
        
        ''' <summary>
        ''' Delegates prefixed sp_ follow the same pattern as the others; the prefix is part of the
        ''' type name and has to be spelled exactly when declaring handlers.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetMaxPrintPageFlagRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetMaxPrintPageFlagRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetPlacementandProposeDealRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetPlacementandProposeDealRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenCashProjectionSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenCashProjectionSummaryRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenCashProjectionSummaryTodaySettFlagRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenCashProjectionSummaryTodaySettFlagRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenCashProjectionRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenCashProjectionRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetGLBankBalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetGLBankBalanceRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenRCBankDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenRCBankDetailRowChangeEvent)
        
        ''' <summary>
        ''' The leading underscore is part of the declared name and is used as it stands by any code
        ''' that refers to this delegate or its event-args type.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _FoCshBankDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As _FoCshBankDetailRowChangeEvent)
        
        ''' <summary>
        ''' This delegate and the one above are distinct types even though their names share a stem,
        ''' so their handlers are not interchangeable.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _FoCshBankDetail_BloombergAIM_CNCRRowChangeEventHandler(ByVal sender As Object, ByVal e As _FoCshBankDetail_BloombergAIM_CNCRRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenRCSODCashAvailableRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenRCSODCashAvailableRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_RptRCCashFlowDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_RptRCCashFlowDetailsRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_RptCshHoldingRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_RptCshHoldingRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub rptCshPlacementSlipToTrusteeRowChangeEventHandler(ByVal sender As Object, ByVal e As rptCshPlacementSlipToTrusteeRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub CashPoolFundRowChangeEventHandler(ByVal sender As Object, ByVal e As CashPoolFundRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCshProposeTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCshProposeTrnRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TmpCYDATRAWithdrawalProcessRowChangeEventHandler(ByVal sender As Object, ByVal e As TmpCYDATRAWithdrawalProcessRowChangeEvent)
        
        ''' <summary>
        ''' Like every delegate above, the signature is fixed by its event-args type; changing that
        ''' type breaks every handler method already written against it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenCashPoolFundComponentRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenCashPoolFundComponentRowChangeEvent)
        
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExecuteProposeDeal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ExecuteProposeDealRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable
        
        '''<remarks/>
        Public Sub New()
            ' The serializer needs this public parameterless constructor to build an empty message
            ' before filling it; until then r_DTProposeTrn is Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable)
            ' Lets a caller build the whole request in one call; the argument may be Nothing, and
            ' because the member is nillable that goes out as an explicit nil element rather than
            ' being dropped.
            MyBase.New
            ' Stores the table reference itself, so row changes the caller makes after
            ' construction but before sending are part of what gets serialized.
            Me.r_DTProposeTrn = r_DTProposeTrn
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExecuteProposeDealResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ExecuteProposeDealResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ExecuteProposeDealResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable
        
        '''<remarks/>
        Public Sub New()
            ' Used when a reply is deserialized: both members start at their defaults (False and
            ' Nothing) until the body is read into them.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal ExecuteProposeDealResult As Boolean, ByVal r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable)
            ' Parameters follow the Order values, with the Boolean at 0 and the table at 1,
            ' matching how the reply body is laid out.
            MyBase.New
            ' The Boolean is a value type with no nil form, so it is always present in the reply;
            ' a missing element would leave it at False.
            Me.ExecuteProposeDealResult = ExecuteProposeDealResult
            ' The reply carries its own table instance, which after deserialization is a separate
            ' object from the one sent, so callers must read the returned table to see its rows.
            Me.r_DTProposeTrn = r_DTProposeTrn
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executeUpliftProcess", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class executeUpliftProcessRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUpliftCshID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dbRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public v_dbUnitFaceValue As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public v_bManAccDate As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public v_dtMaturityDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundcode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public VarsCustodian As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceBankAccNo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCcy As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15)>  _
        Public v_dbCostFC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16)>  _
        Public v_dbCostSC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=17)>  _
        Public v_dbGrossProceed As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=18)>  _
        Public v_dbExchRateSF As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=19)>  _
        Public v_dbNetProceed As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=20)>  _
        Public v_dbMstCostFC As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=21),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemarks As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=22)>  _
        Public v_dbIntReceive As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=23)>  _
        Public v_sTransfer As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=24),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCodeTransfer As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=25),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCodeTransfer As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=26),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceBankAccNoTransfer As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=27)>  _
        Public v_dtAccDateTransfer As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=28),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnIDCapital As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=29),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sKeyInBy As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=30)>  _
        Public v_dtDealerKeyInDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=31),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        '''<remarks/>
        Public Sub New()
            ' Fields left unset after this constructor keep their type defaults: Nothing for
            ' strings, 0 for numbers, False for Booleans and 1 January 0001 for dates, and all of
            ' them are serialized.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal v_sTrnCode As String, ByVal v_sUpliftCshID As String, ByVal v_sStockCode As String, ByVal v_dbRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_bManAccDate As Boolean, ByVal v_dtAccDate As Date, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_iCycle As Integer, ByVal v_sFundcode As String, ByVal VarsCustodian As String, ByVal v_sSourceBankAccNo As String, ByVal v_sSettCcy As String, ByVal v_dbCostFC As Double, ByVal v_dbCostSC As Double, ByVal v_dbGrossProceed As Double, ByVal v_dbExchRateSF As Double, ByVal v_dbNetProceed As Double, ByVal v_dbMstCostFC As Double, ByVal v_sRemarks As String, ByVal v_dbIntReceive As Double, ByVal v_sTransfer As Boolean, ByVal v_sFundCodeTransfer As String, ByVal v_sCPCodeTransfer As String, ByVal v_sSourceBankAccNoTransfer As String, ByVal v_dtAccDateTransfer As Date, ByVal v_sTrnIDCapital As String, ByVal v_sKeyInBy As String, ByVal v_dtDealerKeyInDate As Date, ByVal r_sErrMesg As String)
            ' Parameter order matches Order 0 through 31, so a positional call maps straight onto
            ' the wire order. Many neighbours share a type: v_dbCostFC and v_dbCostSC are both
            ' Double, so swapping those two arguments compiles and sends each value under the
            ' other's element.
            MyBase.New
            Me.v_sTrnCode = v_sTrnCode
            Me.v_sUpliftCshID = v_sUpliftCshID
            Me.v_sStockCode = v_sStockCode
            ' v_dbRate and v_dbUnitFaceValue are Doubles with no nil option, so a rate the caller
            ' never set goes out as 0, not as an absent value.
            Me.v_dbRate = v_dbRate
            Me.v_dbUnitFaceValue = v_dbUnitFaceValue
            ' The Boolean flag and the account date beside it are independent members; v_dtAccDate
            ' is sent even when v_bManAccDate is False, because a Date cannot be omitted or nil
            ' here.
            Me.v_bManAccDate = v_bManAccDate
            Me.v_dtAccDate = v_dtAccDate
            ' Trade and maturity dates are serialized as given; nothing in this class checks that
            ' one falls before the other.
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dtMaturityDate = v_dtMaturityDate
            Me.v_sCPCode = v_sCPCode
            ' v_iCycle is a plain Integer, so any value, including 0 or a negative number, passes
            ' through unchecked.
            Me.v_iCycle = v_iCycle
            Me.v_sFundcode = v_sFundcode
            ' VarsCustodian keeps its own spelling without the v_ prefix, and the element name
            ' follows the field name, so renaming this field changes the element the service
            ' expects.
            Me.VarsCustodian = VarsCustodian
            Me.v_sSourceBankAccNo = v_sSourceBankAccNo
            Me.v_sSettCcy = v_sSettCcy
            ' Cost and proceeds amounts at Order 15 to 20 are all Doubles next to each other, the
            ' easiest place for a positional argument slip to go unnoticed.
            Me.v_dbCostFC = v_dbCostFC
            Me.v_dbCostSC = v_dbCostSC
            Me.v_dbGrossProceed = v_dbGrossProceed
            ' v_dbExchRateSF is carried as sent; this class does not derive it from the cost
            ' fields or check it against them, so the caller must keep them consistent.
            Me.v_dbExchRateSF = v_dbExchRateSF
            Me.v_dbNetProceed = v_dbNetProceed
            Me.v_dbMstCostFC = v_dbMstCostFC
            ' v_sRemarks is nillable like the other strings: Nothing is sent as a nil element,
            ' while an empty string is sent as an empty element.
            Me.v_sRemarks = v_sRemarks
            Me.v_dbIntReceive = v_dbIntReceive
            ' v_sTransfer is a Boolean despite its s prefix; the transfer fund, counterparty,
            ' account and date members that follow are serialized whatever its value.
            Me.v_sTransfer = v_sTransfer
            Me.v_sFundCodeTransfer = v_sFundCodeTransfer
            Me.v_sCPCodeTransfer = v_sCPCodeTransfer
            Me.v_sSourceBankAccNoTransfer = v_sSourceBankAccNoTransfer
            ' v_dtAccDateTransfer is a Date, so it is always present even when no transfer is
            ' requested and goes out as 1 January 0001 if never set.
            Me.v_dtAccDateTransfer = v_dtAccDateTransfer
            Me.v_sTrnIDCapital = v_sTrnIDCapital
            ' The key-in user and the dealer key-in date travel with every uplift request at Order
            ' 29 and 30.
            Me.v_sKeyInBy = v_sKeyInBy
            Me.v_dtDealerKeyInDate = v_dtDealerKeyInDate
            ' The request also has a nillable r_sErrMesg slot at Order 31, and the response
            ' declares a member of the same name, so the error text has a place in both
            ' directions.
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executeUpliftProcessResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class executeUpliftProcessResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public executeUpliftProcessResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        '''<remarks/>
        Public Sub New()
            ' A reply deserialized into this class starts with a False result and Nothing error
            ' text until its body is read.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal executeUpliftProcessResult As Boolean, ByVal r_sErrMesg As String)
            ' Parameters follow Order 0 then 1, the same layout as the other responses in this
            ' file.
            MyBase.New
            ' The Boolean is always serialized, so the reply can never leave the result unstated;
            ' a missing element on read leaves False.
            Me.executeUpliftProcessResult = executeUpliftProcessResult
            ' The error text is independent of the result flag; nothing here requires it to be set
            ' when the result is False or empty when it is True.
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executeQuickCashAdjustment", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class executeQuickCashAdjustmentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sqMasterID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dbRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtMaturityDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        '''<remarks/>
        Public Sub New()
            ' Needed by the serializer; after it runs, v_sqMasterID and r_sErrMesg are Nothing and
            ' both dates hold 1 January 0001.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal v_sqMasterID As String, ByVal v_dbRate As Double, ByVal v_dtAccDate As Date, ByVal v_dtMaturityDate As Date, ByVal r_sErrMesg As String)
            ' Five parameters in Order 0 to 4; the two dates share a type, so passing them in
            ' reverse compiles and swaps the account and maturity dates on the wire.
            MyBase.New
            ' v_sqMasterID is a string used as it stands; it is nillable, so Nothing is sent as an
            ' explicit nil element rather than left out.
            Me.v_sqMasterID = v_sqMasterID
            ' This rate is a Double, so an unset value goes out as 0, exactly as in the uplift
            ' request.
            Me.v_dbRate = v_dbRate
            Me.v_dtAccDate = v_dtAccDate
            ' Maturity date is stored without comparison to the account date; any ordering rule is
            ' left to the receiving side.
            Me.v_dtMaturityDate = v_dtMaturityDate
            ' As in the uplift request, the error message member is present in the request body as
            ' well as in the response.
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executeQuickCashAdjustmentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class executeQuickCashAdjustmentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public executeQuickCashAdjustmentResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        '''<remarks/>
        Public Sub New()
            ' A reply deserialized into this class starts with a False result and Nothing error
            ' text until its body is read.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal executeQuickCashAdjustmentResult As Boolean, ByVal r_sErrMesg As String)
            ' Parameter order matches Order 0 and 1, so the constructor lines up with the reply
            ' body.
            MyBase.New
            ' The Boolean has no nil form, so it is always present; a reply missing the element
            ' would leave it at False.
            Me.executeQuickCashAdjustmentResult = executeQuickCashAdjustmentResult
            ' Error text comes back as a nillable string, so callers should expect Nothing as well
            ' as empty or filled text.
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
End Namespace
