' Defines the wire messages for three service operations (ExecuteProposeDeal, executeUpliftProcess
' and executeQuickCashAdjustment) and declares row-change handler delegates inside the DsProCshFo
' dataset class. Each operation has a request class that holds its inputs and a response class
' that holds a Boolean result plus the values sent back. The proposal table and the error message
' text appear in both the request and the response, so the caller gets the service's version back.
' Each class wraps its body in one element named by its MessageContract wrapper name, and each
' member's Order value fixes its position inside that element. The classes only hold data:
' constructors assign arguments to public fields and check nothing.
Option Strict On
Option Explicit On

Imports System
Imports System.Data

Namespace RS_GarleNo

    Partial Public Class DsProCshFo
        Inherits System.Data.DataSet

        ''' <summary>
        ''' Signature for handlers of row-change notifications on BreachDT rows. The sender is the
        ''' object raising the event, and e is the typed event object whose class name is the row
        ''' name plus RowChangeEvent. Every delegate below follows this same shape, one per typed
        ''' row, so a new table needs a delegate named the same way.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub BreachDTRowChangeEventHandler(ByVal sender As Object, ByVal e As BreachDTRowChangeEvent)

        ''' <summary>
        ''' Handlers attached through this type receive CashPoolFund row events only, because the
        ''' second parameter is typed. A handler written for another row's event class will not bind
        ''' to it under Option Strict.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub CashPoolFundRowChangeEventHandler(ByVal sender As Object, ByVal e As CashPoolFundRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub FoCshBufferSettingCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCshBufferSettingCalsavoRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub FoCshFundViewRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCshFundViewRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub FoCshPositionTrnHstRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCshPositionTrnHstRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub FoCshPositionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCshPositionTrnRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub FoCshProposeTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCshProposeTrnRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub GetCshMstFundViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCshMstFundViewRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub TmpCYDATRAWithdrawalProcessRowChangeEventHandler(ByVal sender As Object, ByVal e As TmpCYDATRAWithdrawalProcessRowChangeEvent)

        ''' <summary>
        ''' A leading underscore is part of the declared name. The delegate and its event class must
        ''' keep matching spellings, or the declaration no longer compiles.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub _FoCshBankDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As _FoCshBankDetailRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub _FoCshBankDetail_BloombergAIM_CNCRRowChangeEventHandler(ByVal sender As Object, ByVal e As _FoCshBankDetail_BloombergAIM_CNCRRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub rptCshPlacementSlipToTrusteeRowChangeEventHandler(ByVal sender As Object, ByVal e As rptCshPlacementSlipToTrusteeRowChangeEvent)

        ''' <summary>
        ''' Names prefixed sp_ follow the same pattern as the others. Nothing in this declaration
        ''' treats them differently from the plain table delegates above.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub sp_GenCashPoolFundComponentRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenCashPoolFundComponentRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub sp_GenCashProjectionRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenCashProjectionRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub sp_GenCashProjectionSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenCashProjectionSummaryRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub sp_GenCashProjectionSummaryTodaySettFlagRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenCashProjectionSummaryTodaySettFlagRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub sp_GenRCBankDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenRCBankDetailRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub sp_GenRCSODCashAvailableRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenRCSODCashAvailableRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub sp_GetGLBankBalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetGLBankBalanceRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub sp_GetMaxPrintPageFlagRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetMaxPrintPageFlagRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub sp_GetPlacementandProposeDealRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetPlacementandProposeDealRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub sp_RptCshHoldingRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_RptCshHoldingRowChangeEvent)

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Delegate Sub sp_RptRCCashFlowDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_RptRCCashFlowDetailsRowChangeEvent)

    End Class

    ''' <summary>
    ''' Request for ExecuteProposeDeal. IsWrapped:=True places the body members inside a single
    ''' wrapper element named ExecuteProposeDeal in the contract namespace. Changing WrapperName or
    ''' WrapperNamespace changes the XML that the receiving side must accept.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExecuteProposeDeal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class ExecuteProposeDealRequest

        ''' <summary>
        ''' The proposal table sent to the service, and the only body member here, hence Order 0.
        ''' With the XmlSerializer, IsNullable:=True writes an explicit nil element when the field
        ''' is Nothing instead of leaving the element out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable

        ''' <summary>
        ''' Leaves r_DTProposeTrn as Nothing. A request sent in that state carries a nil table
        ''' element, not an empty table.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Assigns the caller's table reference to the field without validation. Changes made to
        ''' that table before the message is serialized are therefore what gets sent.
        ''' </summary>
        Public Sub New(ByVal r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable)
            MyBase.New()
            Me.r_DTProposeTrn = r_DTProposeTrn
        End Sub
    End Class

    ''' <summary>
    ''' Response for ExecuteProposeDeal. The Boolean outcome is at Order 0 and the proposal table at
    ''' Order 1, so a reader of the wrapper element expects the result element before the table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExecuteProposeDealResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class ExecuteProposeDealResponse

        ''' <summary>
        ''' Boolean cannot be Nothing, so it has no IsNullable setting. A response built with the
        ''' parameterless constructor reports False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)> _
        Public ExecuteProposeDealResult As Boolean

        ''' <summary>
        ''' The table the service sends back. It has the same field name as in the request, so a
        ''' caller can replace its own table with this one after the call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Arguments follow the Order values: the result first, then the table.
        ''' </summary>
        Public Sub New(ByVal ExecuteProposeDealResult As Boolean, ByVal r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable)
            MyBase.New()
            Me.ExecuteProposeDealResult = ExecuteProposeDealResult
            Me.r_DTProposeTrn = r_DTProposeTrn
        End Sub
    End Class

    ''' <summary>
    ''' Request for executeUpliftProcess. It has 32 body members numbered Order 0 through 31, and
    ''' serialization writes them inside the executeUpliftProcess wrapper in that sequence.
    ''' Inserting a member means renumbering the rest to match what the service expects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executeUpliftProcess", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class executeUpliftProcessRequest

        ''' <summary>
        ''' With the XmlSerializer, each String member marked IsNullable:=True is written as nil
        ''' when Nothing. An empty string is written as an empty element instead, so the receiver
        ''' can tell the two apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sTrnCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sUpliftCshID As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sStockCode As String

        ''' <summary>
        ''' Double, Date, Integer and Boolean members are value types and are always written.
        ''' Leaving one unset sends 0, False or Date's default value, and the receiver cannot tell
        ''' that from a value that was set deliberately.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)> _
        Public v_dbRate As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)> _
        Public v_dbUnitFaceValue As Double

        ''' <summary>
        ''' Boolean flag at Order 5, serialized as a plain boolean element with no nil option.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)> _
        Public v_bManAccDate As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)> _
        Public v_dtAccDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)> _
        Public v_dtTradeDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)> _
        Public v_dtMaturityDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sCPCode As String

        ''' <summary>
        ''' Integer at Order 10. An unset request sends 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)> _
        Public v_iCycle As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sFundcode As String

        ''' <summary>
        ''' VarsCustodian breaks the v_ prefix pattern, but its Order value and its element name
        ''' come only from this declaration. Its name is what appears on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public VarsCustodian As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sSourceBankAccNo As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sSettCcy As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)> _
        Public v_dbCostFC As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)> _
        Public v_dbCostSC As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)> _
        Public v_dbGrossProceed As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)> _
        Public v_dbExchRateSF As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)> _
        Public v_dbNetProceed As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)> _
        Public v_dbMstCostFC As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sRemarks As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)> _
        Public v_dbIntReceive As Double

        ''' <summary>
        ''' Declared Boolean despite the s in its name, so it serializes as a boolean element and
        ''' accepts only True or False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)> _
        Public v_sTransfer As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sFundCodeTransfer As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sCPCodeTransfer As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sSourceBankAccNoTransfer As String

        ''' <summary>
        ''' Date at Order 27. Like the other Date members, it is written even when never assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)> _
        Public v_dtAccDateTransfer As Date

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sTrnIDCapital As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sKeyInBy As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)> _
        Public v_dtDealerKeyInDate As Date

        ''' <summary>
        ''' Last request member (Order 31). The response declares a field with the same name, so the
        ''' message text can travel out in the request and come back in the response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public r_sErrMesg As String

        ''' <summary>
        ''' Leaves every field at its default, so callers can set only the fields they need. Any
        ''' unset value-type field is still sent as its default.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Arguments are positional and follow the Order sequence 0 to 31. Many neighbours share a
        ''' type: v_dbCostFC and v_dbCostSC are both Double, and five Date values are spread through
        ''' the list. Swapping two of them compiles under Option Strict and sends the wrong values,
        ''' and named arguments avoid that.
        ''' </summary>
        Public Sub New(ByVal v_sTrnCode As String, ByVal v_sUpliftCshID As String, ByVal v_sStockCode As String, ByVal v_dbRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_bManAccDate As Boolean, ByVal v_dtAccDate As Date, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_iCycle As Integer, ByVal v_sFundcode As String, ByVal VarsCustodian As String, ByVal v_sSourceBankAccNo As String, ByVal v_sSettCcy As String, ByVal v_dbCostFC As Double, ByVal v_dbCostSC As Double, ByVal v_dbGrossProceed As Double, ByVal v_dbExchRateSF As Double, ByVal v_dbNetProceed As Double, ByVal v_dbMstCostFC As Double, ByVal v_sRemarks As String, ByVal v_dbIntReceive As Double, ByVal v_sTransfer As Boolean, ByVal v_sFundCodeTransfer As String, ByVal v_sCPCodeTransfer As String, ByVal v_sSourceBankAccNoTransfer As String, ByVal v_dtAccDateTransfer As Date, ByVal v_sTrnIDCapital As String, ByVal v_sKeyInBy As String, ByVal v_dtDealerKeyInDate As Date, ByVal r_sErrMesg As String)
            MyBase.New()
            ' Each line assigns one argument to the field of the same name. Me. is required
            ' because every parameter shadows its field.
            Me.v_sTrnCode = v_sTrnCode
            Me.v_sUpliftCshID = v_sUpliftCshID
            Me.v_sStockCode = v_sStockCode
            Me.v_dbRate = v_dbRate
            Me.v_dbUnitFaceValue = v_dbUnitFaceValue
            Me.v_bManAccDate = v_bManAccDate
            Me.v_dtAccDate = v_dtAccDate
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dtMaturityDate = v_dtMaturityDate
            Me.v_sCPCode = v_sCPCode
            Me.v_iCycle = v_iCycle
            Me.v_sFundcode = v_sFundcode
            Me.VarsCustodian = VarsCustodian
            Me.v_sSourceBankAccNo = v_sSourceBankAccNo
            Me.v_sSettCcy = v_sSettCcy
            Me.v_dbCostFC = v_dbCostFC
            Me.v_dbCostSC = v_dbCostSC
            Me.v_dbGrossProceed = v_dbGrossProceed
            Me.v_dbExchRateSF = v_dbExchRateSF
            Me.v_dbNetProceed = v_dbNetProceed
            Me.v_dbMstCostFC = v_dbMstCostFC
            Me.v_sRemarks = v_sRemarks
            Me.v_dbIntReceive = v_dbIntReceive
            Me.v_sTransfer = v_sTransfer
            Me.v_sFundCodeTransfer = v_sFundCodeTransfer
            Me.v_sCPCodeTransfer = v_sCPCodeTransfer
            Me.v_sSourceBankAccNoTransfer = v_sSourceBankAccNoTransfer
            ' The Date assignments here and for v_dtDealerKeyInDate copy the value exactly as
            ' given. No time-zone or date-only adjustment is made before serialization.
            Me.v_dtAccDateTransfer = v_dtAccDateTransfer
            Me.v_sTrnIDCapital = v_sTrnIDCapital
            Me.v_sKeyInBy = v_sKeyInBy
            Me.v_dtDealerKeyInDate = v_dtDealerKeyInDate
            ' The error text passed in is stored like any other input. The response carries its
            ' own r_sErrMesg for whatever the service returns.
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class

    ''' <summary>
    ''' Response for executeUpliftProcess. It holds only the Boolean outcome and the error text, in
    ''' that order, inside the executeUpliftProcessResponse wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executeUpliftProcessResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class executeUpliftProcessResponse

        ''' <summary>
        ''' Boolean result at Order 0. A response left at defaults reads as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)> _
        Public executeUpliftProcessResult As Boolean

        ''' <summary>
        ''' Error text at Order 1. With the XmlSerializer it is written as nil when Nothing, so
        ''' callers should check for Nothing before reading it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public r_sErrMesg As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Arguments match the Order sequence: the result, then the message.
        ''' </summary>
        Public Sub New(ByVal executeUpliftProcessResult As Boolean, ByVal r_sErrMesg As String)
            MyBase.New()
            Me.executeUpliftProcessResult = executeUpliftProcessResult
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class

    ''' <summary>
    ''' Request for executeQuickCashAdjustment. Its five members, Order 0 to 4, are wrapped in an
    ''' element named executeQuickCashAdjustment.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executeQuickCashAdjustment", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class executeQuickCashAdjustmentRequest

        ''' <summary>
        ''' The only identifier in this request. A Nothing value is sent as a nil element under the
        ''' XmlSerializer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sqMasterID As String

        ''' <summary>
        ''' Double at Order 1. An unset request sends 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)> _
        Public v_dbRate As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)> _
        Public v_dtAccDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)> _
        Public v_dtMaturityDate As Date

        ''' <summary>
        ''' Error text sent with the request. The response has a field of the same name for the
        ''' returned text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public r_sErrMesg As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' v_dtAccDate and v_dtMaturityDate are adjacent Date parameters at positions 3 and 4.
        ''' Passing them in reverse order compiles and sends swapped dates.
        ''' </summary>
        Public Sub New(ByVal v_sqMasterID As String, ByVal v_dbRate As Double, ByVal v_dtAccDate As Date, ByVal v_dtMaturityDate As Date, ByVal r_sErrMesg As String)
            MyBase.New()
            Me.v_sqMasterID = v_sqMasterID
            Me.v_dbRate = v_dbRate
            Me.v_dtAccDate = v_dtAccDate
            Me.v_dtMaturityDate = v_dtMaturityDate
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class

    ''' <summary>
    ''' Response for executeQuickCashAdjustment, with the same two-member shape as the uplift
    ''' response: the Boolean outcome, then the error text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="executeQuickCashAdjustmentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class executeQuickCashAdjustmentResponse

        ''' <summary>
        ''' Boolean outcome at Order 0. A response left at defaults reports False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)> _
        Public executeQuickCashAdjustmentResult As Boolean

        ''' <summary>
        ''' Returned error text at Order 1. It is Nothing unless the response sets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public r_sErrMesg As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Arguments follow the Order values: the result first, then the message.
        ''' </summary>
        Public Sub New(ByVal executeQuickCashAdjustmentResult As Boolean, ByVal r_sErrMesg As String)
            MyBase.New()
            Me.executeQuickCashAdjustmentResult = executeQuickCashAdjustmentResult
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class

End Namespace
