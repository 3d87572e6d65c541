' Defines the message types for two WCF operations, an equity deal call and an equity transaction
' update, plus a fault detail type. Each request class is wrapped into one element named by its
' MessageContract WrapperName. Its public fields are written as child elements in ascending Order,
' and the paired response class is read back the same way. The request and response classes hold
' no logic beyond constructors that copy arguments into fields. A caller fills a request and reads
' the result from the matching response: a Boolean plus error text for the deal call, and a single
' String for the update. ServiceFault carries message text and stack trace text, and raises change
' notification whenever either is set.
Namespace RS_Transaction

    ''' <summary>
    ''' XML-serializable carrier for a fault's message text and stack trace text. Its XmlType
    ''' namespace is not the wrapper namespace used by the message classes below, so its elements
    ''' are qualified differently on the wire, and changing that namespace changes how they are
    ''' matched. DebuggerStepThrough makes the debugger step over its members, and Serializable also
    ''' allows runtime serialization of the instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")> _
    Public Class ServiceFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for MessageText; writing it directly instead of through the property skips
        ''' the PropertyChanged notification.
        ''' </summary>
        Private messageTextField As String

        ''' <summary>
        ''' Backing field for StackTraceText; the same rule applies, so write it only through the
        ''' property setter.
        ''' </summary>
        Private stackTraceTextField As String

        ''' <summary>
        ''' Raised by each setter after the backing field has been assigned, so a handler that reads
        ''' the property sees the new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Order 0 puts MessageText first inside the serialized element. IsNullable True writes a
        ''' Nothing value as an element marked xsi:nil instead of leaving it out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)> _
        Public Property MessageText() As String
            Get
                Return Me.messageTextField
            End Get
            Set
                Me.messageTextField = value
                ' The literal must match the property name exactly, or listeners bound to
                ' MessageText never hear of the change. The setter does not compare old and new
                ' values, so assigning the same text twice raises the event twice.
                Me.RaisePropertyChanged("MessageText")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 keeps StackTraceText after MessageText; swapping the two Order values changes
        ''' the element sequence the serializer writes and expects to read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)> _
        Public Property StackTraceText() As String
            Get
                Return Me.stackTraceTextField
            End Get
            Set
                Me.stackTraceTextField = value
                ' Same rule as in MessageText: this string has to track the property name if the
                ' property is renamed.
                Me.RaisePropertyChanged("StackTraceText")
            End Set
        End Property

        ''' <summary>
        ''' Protected so a derived class can announce its own properties through the same event.
        ''' RaiseEvent in Visual Basic does nothing when no handler is attached, so no Nothing check
        ''' is needed before it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for EqtDeal. IsWrapped True places all 33 body members inside one EqtDeal
    ''' element. Each field name becomes its element name, so renaming a field changes the XML that
    ''' is sent. Integer, Double and Date members cannot be Nothing and are always written, even
    ''' when never set: an unset Double goes out as 0 and an unset Date as 0001-01-01 at midnight.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EqtDeal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class EqtDealRequest

        ''' <summary>
        ''' Order runs from 0 to 32 with no gaps across the 33 members. Inserting a member in the
        ''' middle means renumbering every member after it so the sequence stays consistent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)> _
        Public v_Delete As Integer

        ''' <summary>
        ''' String members here carry IsNullable True, so a field left as Nothing is sent as a nil
        ''' element rather than dropped from the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_qTrnCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_qEventTrxID As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_qFundCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_qStockCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_qCPCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_CustodianCode As String

        ''' <summary>
        ''' Orders 7 to 13 and 18 to 27 are all plain Doubles. On the wire, a value of 0 looks the
        ''' same as a field that was never assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)> _
        Public v_UnitFaceValue As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)> _
        Public v_TranPrice As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)> _
        Public v_WSPrice As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)> _
        Public v_WSProfit As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)> _
        Public v_WSSettledValue As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)> _
        Public v_SCGrossProceed As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)> _
        Public v_SCNetProceed As Double

        ''' <summary>
        ''' v_MarriedDeal is the only String between the two runs of amounts; like the other
        ''' Strings, it may be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_MarriedDeal As String

        ''' <summary>
        ''' v_TradeDate, v_PayDate and v_AccDate are serialized as full date-time values. Passing
        ''' Now instead of Today also sends the clock time.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)> _
        Public v_TradeDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)> _
        Public v_PayDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)> _
        Public v_AccDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)> _
        Public v_BrokerageFee As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)> _
        Public v_ClearingFee As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)> _
        Public v_StampDuty As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)> _
        Public v_OtherFee As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)> _
        Public v_VAT As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)> _
        Public v_VATF As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)> _
        Public v_SalesTax As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)> _
        Public v_TransactionLevy As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)> _
        Public v_GSTRevCharge As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)> _
        Public v_CustodianFeeCC As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_SettCurrency As String

        ''' <summary>
        ''' v_ExchgRateSF is an ordinary Double. Nothing in this class ties it to v_SettCurrency, so
        ''' any pairing of the two is accepted and sent as is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)> _
        Public v_ExchgRateSF As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_Status As String

        ''' <summary>
        ''' v_sErrMsg also appears on EqtDealResponse. This copy is only what the caller sends, and
        ''' any message coming back has to be read from the response's own field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sErrMsg As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sSellMasterID As String

        ''' <summary>
        ''' Leaves every field at its type default so the object can be created empty and then
        ''' filled one field at a time.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Copies each argument into the field of the same name, in the same sequence as the Order
        ''' values. With 33 positional arguments, most of them Double, swapping two adjacent amounts
        ''' such as v_TranPrice and v_WSPrice still compiles. Named arguments such as
        ''' v_TranPrice:=price make such slips visible.
        ''' </summary>
        Public Sub New(ByVal v_Delete As Integer, ByVal v_qTrnCode As String, ByVal v_qEventTrxID As String, ByVal v_qFundCode As String, ByVal v_qStockCode As String, ByVal v_qCPCode As String, ByVal v_CustodianCode As String, ByVal v_UnitFaceValue As Double, ByVal v_TranPrice As Double, ByVal v_WSPrice As Double, ByVal v_WSProfit As Double, ByVal v_WSSettledValue As Double, ByVal v_SCGrossProceed As Double, ByVal v_SCNetProceed As Double, ByVal v_MarriedDeal As String, ByVal v_TradeDate As Date, ByVal v_PayDate As Date, ByVal v_AccDate As Date, ByVal v_BrokerageFee As Double, ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double, ByVal v_OtherFee As Double, ByVal v_VAT As Double, ByVal v_VATF As Double, ByVal v_SalesTax As Double, ByVal v_TransactionLevy As Double, ByVal v_GSTRevCharge As Double, ByVal v_CustodianFeeCC As Double, ByVal v_SettCurrency As String, ByVal v_ExchgRateSF As Double, ByVal v_Status As String, ByVal v_sErrMsg As String, ByVal v_sSellMasterID As String)
            MyBase.New
            Me.v_Delete = v_Delete
            Me.v_qTrnCode = v_qTrnCode
            Me.v_qEventTrxID = v_qEventTrxID
            Me.v_qFundCode = v_qFundCode
            Me.v_qStockCode = v_qStockCode
            Me.v_qCPCode = v_qCPCode
            Me.v_CustodianCode = v_CustodianCode
            Me.v_UnitFaceValue = v_UnitFaceValue
            Me.v_TranPrice = v_TranPrice
            Me.v_WSPrice = v_WSPrice
            Me.v_WSProfit = v_WSProfit
            Me.v_WSSettledValue = v_WSSettledValue
            Me.v_SCGrossProceed = v_SCGrossProceed
            Me.v_SCNetProceed = v_SCNetProceed
            Me.v_MarriedDeal = v_MarriedDeal
            Me.v_TradeDate = v_TradeDate
            Me.v_PayDate = v_PayDate
            Me.v_AccDate = v_AccDate
            Me.v_BrokerageFee = v_BrokerageFee
            Me.v_ClearingFee = v_ClearingFee
            Me.v_StampDuty = v_StampDuty
            Me.v_OtherFee = v_OtherFee
            Me.v_VAT = v_VAT
            Me.v_VATF = v_VATF
            Me.v_SalesTax = v_SalesTax
            Me.v_TransactionLevy = v_TransactionLevy
            Me.v_GSTRevCharge = v_GSTRevCharge
            Me.v_CustodianFeeCC = v_CustodianFeeCC
            Me.v_SettCurrency = v_SettCurrency
            Me.v_ExchgRateSF = v_ExchgRateSF
            Me.v_Status = v_Status
            Me.v_sErrMsg = v_sErrMsg
            Me.v_sSellMasterID = v_sSellMasterID
        End Sub
    End Class

    ''' <summary>
    ''' Reply to EqtDeal, read from the EqtDealResponse wrapper element. EqtDealResult comes first
    ''' (Order 0) as a Boolean, followed by v_sErrMsg, which may arrive as a nil element and then
    ''' holds Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EqtDealResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class EqtDealResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)> _
        Public EqtDealResult As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sErrMsg As String

        ''' <summary>
        ''' Empty constructor, so the reply object can be created first and its two fields filled
        ''' afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Fills both fields at once, in the same order as their Order values.
        ''' </summary>
        Public Sub New(ByVal EqtDealResult As Boolean, ByVal v_sErrMsg As String)
            MyBase.New
            Me.EqtDealResult = EqtDealResult
            Me.v_sErrMsg = v_sErrMsg
        End Sub
    End Class

    ''' <summary>
    ''' Request for UpdateEqtTransaction, carrying 57 members with Order 0 to 56 inside one
    ''' UpdateEqtTransaction element. Every field follows the prefix pattern in its own
    ''' declarations: v_s on Strings, v_d on Doubles, v_dt on Dates, v_i on Integers and v_b on
    ''' Booleans. The members are 19 Strings, 25 Doubles, 6 Dates, 4 Integers and 3 Booleans.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateEqtTransaction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class UpdateEqtTransactionRequest

        ''' <summary>
        ''' v_sTrnID leads the sequence at Order 0. Like every String member here, it is sent as a
        ''' nil element when left as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sTrnID As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sTrnCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sFundCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sStockCode As String

        ''' <summary>
        ''' The six Date members (v_dtTradeDate, v_dtSettlementDate, v_dtDealerKeyInDate,
        ''' v_dtAccDate, v_dtMaturityDate and v_dtReinvestDate) are always sent. Any of them left
        ''' unset goes out as 0001-01-01.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)> _
        Public v_dtTradeDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)> _
        Public v_dTrnExchangeRate As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)> _
        Public v_dTrnUnitFaceValue As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)> _
        Public v_dSCNetProceed As Double

        ''' <summary>
        ''' The element name comes from the field as spelled, v_sCouterPartyCode. Correcting the
        ''' spelling would change the element name this message writes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sCouterPartyCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)> _
        Public v_dSCBrokerageFee As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)> _
        Public v_dSCClearingFee As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)> _
        Public v_dSCStampDuty As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)> _
        Public v_dOtherFee As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)> _
        Public v_dGSTRevCharge As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sCustodianCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)> _
        Public v_dSCCustodianFee As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)> _
        Public v_dtSettlementDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sMarriedDeal As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)> _
        Public v_dTranPrice As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sRemarks As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)> _
        Public v_dtDealerKeyInDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sDealerKeyInBy As String

        ''' <summary>
        ''' v_bManAccDate and v_dtAccDate are separate members, and both are always sent because
        ''' Boolean and Date cannot be Nothing. This class applies no rule linking one to the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)> _
        Public v_bManAccDate As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)> _
        Public v_dtAccDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)> _
        Public v_dRatio As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sEntStockCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sEntStockName As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sEntStockDesc As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)> _
        Public v_dExercisePrice As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)> _
        Public v_dTaxDividendRate As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)> _
        Public v_dTEDividendRate As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)> _
        Public v_dTaxRate As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sEvtDecID As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=33)> _
        Public v_dtMaturityDate As Date

        ''' <summary>
        ''' v_iRoundDecPoint, v_iRoundOpt and v_iTBasis are plain Integers with no range check here.
        ''' Whatever value the caller sets, including a negative one, is serialized unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=34)> _
        Public v_iRoundDecPoint As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=35)> _
        Public v_iRoundOpt As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=36)> _
        Public v_iTBasis As Integer

        ''' <summary>
        ''' v_bManualCal defaults to False when the caller does not set it, and that False is sent
        ''' like an explicit one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=37)> _
        Public v_bManualCal As Boolean

        ''' <summary>
        ''' Orders 38 to 46 form nine consecutive Doubles, from v_dWSPrice to v_dReinvestPrice. This
        ''' is the longest run where positional arguments of the same type can be swapped without a
        ''' compile error.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=38)> _
        Public v_dWSPrice As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=39)> _
        Public v_dWSProfit As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=40)> _
        Public v_dWSSettledValue As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=41)> _
        Public v_dVAT As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=42)> _
        Public v_dVATF As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=43)> _
        Public v_dSalesTax As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=44)> _
        Public v_dTransactionLevy As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=45)> _
        Public v_dOthDivFeeRate As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=46)> _
        Public v_dReinvestPrice As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=47)> _
        Public v_dtReinvestDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=48), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sSettleCurr As String

        ''' <summary>
        ''' v_iByGrossProceed is an Integer, not a Boolean, so it can carry values other than 0 and
        ''' 1. An unset field sends 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=49)> _
        Public v_iByGrossProceed As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=50), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sSourceCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=51), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sSourceMasterID As String

        ''' <summary>
        ''' v_bSkipRollEQT is always present in the message and is False unless set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=52)> _
        Public v_bSkipRollEQT As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=53), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sParcelID As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=54)> _
        Public v_dFCCustodianFee As Double

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=55), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sCustCurrency As String

        ''' <summary>
        ''' v_sBankAccNo is the last member at Order 56. A member appended after it would take Order
        ''' 57 and leave the existing sequence untouched.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=56), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public v_sBankAccNo As String

        ''' <summary>
        ''' Empty constructor; all 57 fields keep their type defaults until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Takes all 57 values positionally in Order sequence and copies each into the field of the
        ''' same name. The 25 Double parameters are the easiest to misplace, so named arguments are
        ''' the clearer way to call it.
        ''' </summary>
        Public Sub New(ByVal v_sTrnID As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dTrnExchangeRate As Double, ByVal v_dTrnUnitFaceValue As Double, ByVal v_dSCNetProceed As Double, ByVal v_sCouterPartyCode As String, ByVal v_dSCBrokerageFee As Double, ByVal v_dSCClearingFee As Double, ByVal v_dSCStampDuty As Double, ByVal v_dOtherFee As Double, ByVal v_dGSTRevCharge As Double, ByVal v_sCustodianCode As String, ByVal v_dSCCustodianFee As Double, ByVal v_dtSettlementDate As Date, ByVal v_sMarriedDeal As String, ByVal v_dTranPrice As Double, ByVal v_sRemarks As String, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_bManAccDate As Boolean, ByVal v_dtAccDate As Date, ByVal v_dRatio As Double, ByVal v_sEntStockCode As String, ByVal v_sEntStockName As String, ByVal v_sEntStockDesc As String, ByVal v_dExercisePrice As Double, ByVal v_dTaxDividendRate As Double, ByVal v_dTEDividendRate As Double, ByVal v_dTaxRate As Double, ByVal v_sEvtDecID As String, ByVal v_dtMaturityDate As Date, ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOpt As Integer, ByVal v_iTBasis As Integer, ByVal v_bManualCal As Boolean, ByVal v_dWSPrice As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dVAT As Double, ByVal v_dVATF As Double, ByVal v_dSalesTax As Double, ByVal v_dTransactionLevy As Double, ByVal v_dOthDivFeeRate As Double, ByVal v_dReinvestPrice As Double, ByVal v_dtReinvestDate As Date, ByVal v_sSettleCurr As String, ByVal v_iByGrossProceed As Integer, ByVal v_sSourceCode As String, ByVal v_sSourceMasterID As String, ByVal v_bSkipRollEQT As Boolean, ByVal v_sParcelID As String, ByVal v_dFCCustodianFee As Double, ByVal v_sCustCurrency As String, ByVal v_sBankAccNo As String)
            MyBase.New
            Me.v_sTrnID = v_sTrnID
            Me.v_sTrnCode = v_sTrnCode
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dTrnExchangeRate = v_dTrnExchangeRate
            Me.v_dTrnUnitFaceValue = v_dTrnUnitFaceValue
            Me.v_dSCNetProceed = v_dSCNetProceed
            Me.v_sCouterPartyCode = v_sCouterPartyCode
            Me.v_dSCBrokerageFee = v_dSCBrokerageFee
            Me.v_dSCClearingFee = v_dSCClearingFee
            Me.v_dSCStampDuty = v_dSCStampDuty
            Me.v_dOtherFee = v_dOtherFee
            Me.v_dGSTRevCharge = v_dGSTRevCharge
            Me.v_sCustodianCode = v_sCustodianCode
            Me.v_dSCCustodianFee = v_dSCCustodianFee
            Me.v_dtSettlementDate = v_dtSettlementDate
            Me.v_sMarriedDeal = v_sMarriedDeal
            Me.v_dTranPrice = v_dTranPrice
            Me.v_sRemarks = v_sRemarks
            Me.v_dtDealerKeyInDate = v_dtDealerKeyInDate
            Me.v_sDealerKeyInBy = v_sDealerKeyInBy
            Me.v_bManAccDate = v_bManAccDate
            Me.v_dtAccDate = v_dtAccDate
            Me.v_dRatio = v_dRatio
            Me.v_sEntStockCode = v_sEntStockCode
            Me.v_sEntStockName = v_sEntStockName
            Me.v_sEntStockDesc = v_sEntStockDesc
            Me.v_dExercisePrice = v_dExercisePrice
            Me.v_dTaxDividendRate = v_dTaxDividendRate
            Me.v_dTEDividendRate = v_dTEDividendRate
            Me.v_dTaxRate = v_dTaxRate
            Me.v_sEvtDecID = v_sEvtDecID
            Me.v_dtMaturityDate = v_dtMaturityDate
            Me.v_iRoundDecPoint = v_iRoundDecPoint
            Me.v_iRoundOpt = v_iRoundOpt
            Me.v_iTBasis = v_iTBasis
            Me.v_bManualCal = v_bManualCal
            Me.v_dWSPrice = v_dWSPrice
            Me.v_dWSProfit = v_dWSProfit
            Me.v_dWSSettledValue = v_dWSSettledValue
            Me.v_dVAT = v_dVAT
            Me.v_dVATF = v_dVATF
            Me.v_dSalesTax = v_dSalesTax
            Me.v_dTransactionLevy = v_dTransactionLevy
            Me.v_dOthDivFeeRate = v_dOthDivFeeRate
            Me.v_dReinvestPrice = v_dReinvestPrice
            Me.v_dtReinvestDate = v_dtReinvestDate
            Me.v_sSettleCurr = v_sSettleCurr
            Me.v_iByGrossProceed = v_iByGrossProceed
            Me.v_sSourceCode = v_sSourceCode
            Me.v_sSourceMasterID = v_sSourceMasterID
            Me.v_bSkipRollEQT = v_bSkipRollEQT
            Me.v_sParcelID = v_sParcelID
            Me.v_dFCCustodianFee = v_dFCCustodianFee
            Me.v_sCustCurrency = v_sCustCurrency
            Me.v_sBankAccNo = v_sBankAccNo
        End Sub
    End Class

    ''' <summary>
    ''' Reply to UpdateEqtTransaction holding a single String, unlike the Boolean-plus-message pair
    ''' of EqtDealResponse. This class places no constraint on the text, and IsNullable lets it
    ''' arrive as Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateEqtTransactionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class UpdateEqtTransactionResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public UpdateEqtTransactionResult As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the one result value; the empty constructor above leaves it as Nothing until the
        ''' reply is read.
        ''' </summary>
        Public Sub New(ByVal UpdateEqtTransactionResult As String)
            MyBase.New
            Me.UpdateEqtTransactionResult = UpdateEqtTransactionResult
        End Sub
    End Class
End Namespace
