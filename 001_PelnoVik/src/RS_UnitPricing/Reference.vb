' Defines the messages a client exchanges with a remote SOAP service for two operations, EqtDeal
' and UpdateEqtTransaction, plus a ServiceFault type that carries message and stack-trace text.
' Each request and response class is a wrapped message contract, so WCF writes its public fields
' as child elements of one wrapper element, in the sequence given by each field's Order. The
' classes hold no logic. A caller fills a request either through the full constructor or by
' setting fields after the empty constructor, a client channel serializes it, and the reply is
' read back into the matching response class. ServiceFault is shaped differently: it is an
' XML-serialized data type whose setters raise PropertyChanged.
Option Strict On
Option Explicit On


Namespace RS_UnitPricing
    
    ''' <summary>
    ''' The XmlType namespace must match the namespace the service puts on this type's elements, or
    ''' deserialization will not bind them to this class. Serializable also permits runtime
    ''' serialization, and DebuggerStepThrough makes the debugger step over these members instead of
    ''' into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
    Public Class ServiceFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This backing field for MessageText holds whatever the setter receives, including
        ''' Nothing, with no validation or trimming.
        ''' </summary>
        Private messageTextField As String
        
        ''' <summary>
        ''' This backing field for StackTraceText has the same rules as messageTextField: it takes
        ''' any string or Nothing as given.
        ''' </summary>
        Private stackTraceTextField As String
        
        ''' <summary>
        ''' This event is raised only through RaisePropertyChanged, and only after a setter has
        ''' already stored the new value, so a handler that reads the property sees the updated
        ''' text.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' With IsNullable true, a Nothing value is written as an element marked nil rather than
        ''' being dropped. Order 0 places this element before StackTraceText in the serialized type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                Return Me.messageTextField
            End Get
            Set
                Me.messageTextField = value
                ' The setter does not compare old and new values, so it raises PropertyChanged on
                ' every assignment, even one that repeats the current text.
                Me.RaisePropertyChanged("MessageText")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places this element after MessageText. A reader that expects the other sequence
        ''' would not map the two fields correctly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property StackTraceText() As String
            Get
                Return Me.stackTraceTextField
            End Get
            Set
                Me.stackTraceTextField = value
                Me.RaisePropertyChanged("StackTraceText")
            End Set
        End Property
        
        ''' <summary>
        ''' This method is Protected so that derived classes can raise notifications for their own
        ''' properties. RaiseEvent in VB does nothing when no handler is attached, so no null check
        ''' is needed before raising.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped true makes the body a single EqtDeal element whose children are the fields below.
    ''' EditorBrowsable Advanced hides the type from the default IntelliSense list, although it
    ''' stays fully usable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EqtDeal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EqtDealRequest
        
        ''' <summary>
        ''' No Name is given on MessageBodyMember, so the field name becomes the XML element name.
        ''' Renaming a field changes what goes on the wire. Order values 0 through 32 fix the child
        ''' sequence, and each value is used once.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_Delete As Integer
        
        ''' <summary>
        ''' String fields marked IsNullable are sent as nil elements when left as Nothing, so an
        ''' unset string is still present in the message rather than absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qTrnCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qEventTrxID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qStockCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qCPCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CustodianCode As String
        
        ''' <summary>
        ''' Double is a value type and cannot be nil, so any amount not assigned is sent as 0. A
        ''' receiver cannot tell a real zero from a field the caller forgot to set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_UnitFaceValue As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_TranPrice As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_WSPrice As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public v_WSProfit As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public v_WSSettledValue As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public v_SCGrossProceed As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public v_SCNetProceed As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_MarriedDeal As String
        
        ''' <summary>
        ''' Date fields cannot be nil either. An unassigned one is sent as the default Date value,
        ''' the earliest value DateTime can hold, so callers must set every date explicitly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public v_TradeDate As Date
        
        ''' <summary>
        ''' v_PayDate follows the same rule as the other Date fields: an unset value goes out as the
        ''' default Date, not as an empty element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public v_PayDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public v_AccDate As Date
        
        ''' <summary>
        ''' From here through Order 27 the message carries a run of Double amounts. Each one
        ''' defaults to 0 when the caller does not assign it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public v_BrokerageFee As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public v_ClearingFee As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public v_StampDuty As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public v_OtherFee As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public v_VAT As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public v_VATF As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public v_SalesTax As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public v_TransactionLevy As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        Public v_GSTRevCharge As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public v_CustodianFeeCC As Double
        
        ''' <summary>
        ''' v_SettCurrency is a nullable string sent between the two Double fields at Orders 27 and
        ''' 29. Its position on the wire comes from Order, not from where it is declared.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_SettCurrency As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public v_ExchgRateSF As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Status As String
        
        ''' <summary>
        ''' v_sErrMsg is sent as part of the outbound request. EqtDealResponse has its own field of
        ''' the same name, so a caller reads the reply's copy from the response object, not from
        ''' this one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sErrMsg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSellMasterID As String
        
        ''' <summary>
        ''' The empty constructor lets the serializer create an instance before filling fields, and
        ''' lets callers set only the fields they need. Every field then keeps its type default
        ''' until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the same sequence as the Order values, and each one is copied onto
        ''' the field with the same name. Passing two same-typed arguments in swapped positions
        ''' compiles without error but sends each value under the wrong element.
        ''' </summary>
        Public Sub New(ByVal v_Delete As Integer, ByVal v_qTrnCode As String, ByVal v_qEventTrxID As String, ByVal v_qFundCode As String, ByVal v_qStockCode As String, ByVal v_qCPCode As String, ByVal v_CustodianCode As String, ByVal v_UnitFaceValue As Double, ByVal v_TranPrice As Double, ByVal v_WSPrice As Double, ByVal v_WSProfit As Double, ByVal v_WSSettledValue As Double, ByVal v_SCGrossProceed As Double, ByVal v_SCNetProceed As Double, ByVal v_MarriedDeal As String, ByVal v_TradeDate As Date, ByVal v_PayDate As Date, ByVal v_AccDate As Date, ByVal v_BrokerageFee As Double, ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double, ByVal v_OtherFee As Double, ByVal v_VAT As Double, ByVal v_VATF As Double, ByVal v_SalesTax As Double, ByVal v_TransactionLevy As Double, ByVal v_GSTRevCharge As Double, ByVal v_CustodianFeeCC As Double, ByVal v_SettCurrency As String, ByVal v_ExchgRateSF As Double, ByVal v_Status As String, ByVal v_sErrMsg As String, ByVal v_sSellMasterID As String)
            MyBase.New
            ' Me. is required because each parameter shadows its field. Without it the assignment
            ' would target the parameter, and the field would stay at its default.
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
            ' The status and error strings are copied as given. Nothing stays Nothing and is then
            ' serialized as a nil element.
            Me.v_Status = v_Status
            Me.v_sErrMsg = v_sErrMsg
            Me.v_sSellMasterID = v_sSellMasterID
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped true makes the reply a single EqtDealResponse element. Only its two children below
    ''' are mapped; any other element in the reply is not bound to a field of this class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EqtDealResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EqtDealResponse
        
        ''' <summary>
        ''' The Boolean result cannot be nil. On a freshly constructed instance it starts as False
        ''' until deserialization or the constructor assigns it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public EqtDealResult As Boolean
        
        ''' <summary>
        ''' This nullable string comes back alongside the Boolean result. It can be Nothing when the
        ''' reply carries a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sErrMsg As String
        
        ''' <summary>
        ''' The empty constructor is used when the serializer builds the response, and the fields
        ''' are then filled from the reply body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor copies both values unchanged, in the same order as their Order
        ''' attributes. It lets a caller or test build a response without a live call.
        ''' </summary>
        Public Sub New(ByVal EqtDealResult As Boolean, ByVal v_sErrMsg As String)
            MyBase.New
            Me.EqtDealResult = EqtDealResult
            Me.v_sErrMsg = v_sErrMsg
        End Sub
    End Class
    
    ''' <summary>
    ''' This request wraps 57 fields under one UpdateEqtTransaction element, with Order values 0
    ''' through 56. Adding, removing or renumbering a field changes the body sequence the service
    ''' must accept.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateEqtTransaction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateEqtTransactionRequest
        
        ''' <summary>
        ''' v_sTrnID is sent first, at Order 0. Like every string here, it is marked nullable, so
        ''' Nothing produces a nil element rather than an omitted one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' v_dtTradeDate is a non-nullable Date, so the default value is sent when it is unset. The
        ''' same holds for every Date field in this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dtTradeDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_dTrnExchangeRate As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_dTrnUnitFaceValue As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_dSCNetProceed As Double
        
        ''' <summary>
        ''' The field name v_sCouterPartyCode is used as the wire element name, so its spelling must
        ''' stay exactly as it is to keep matching the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCouterPartyCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_dSCBrokerageFee As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public v_dSCClearingFee As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public v_dSCStampDuty As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public v_dOtherFee As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public v_dGSTRevCharge As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCustodianCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public v_dSCCustodianFee As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public v_dtSettlementDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMarriedDeal As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public v_dTranPrice As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemarks As String
        
        ''' <summary>
        ''' v_dtDealerKeyInDate and v_sDealerKeyInBy travel as an adjacent Date and string pair at
        ''' Orders 20 and 21.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public v_dtDealerKeyInDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDealerKeyInBy As String
        
        ''' <summary>
        ''' Boolean fields such as v_bManAccDate are always sent as either true or false, and
        ''' default to false when not assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public v_bManAccDate As Boolean
        
        ''' <summary>
        ''' v_dtAccDate is sent whatever v_bManAccDate holds. The message itself does not skip this
        ''' field based on the flag.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public v_dtAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public v_dRatio As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEntStockCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEntStockName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEntStockDesc As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        Public v_dExercisePrice As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public v_dTaxDividendRate As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public v_dTEDividendRate As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        Public v_dTaxRate As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEvtDecID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=33)>  _
        Public v_dtMaturityDate As Date
        
        ''' <summary>
        ''' The Integer fields at Orders 34 through 36 are plain numbers on the wire. Any value an
        ''' Integer can hold is accepted here, and there is no range check before sending.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=34)>  _
        Public v_iRoundDecPoint As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=35)>  _
        Public v_iRoundOpt As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=36)>  _
        Public v_iTBasis As Integer
        
        ''' <summary>
        ''' v_bManualCal is a Boolean that is always present in the body and defaults to false.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=37)>  _
        Public v_bManualCal As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=38)>  _
        Public v_dWSPrice As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=39)>  _
        Public v_dWSProfit As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=40)>  _
        Public v_dWSSettledValue As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=41)>  _
        Public v_dVAT As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=42)>  _
        Public v_dVATF As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=43)>  _
        Public v_dSalesTax As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=44)>  _
        Public v_dTransactionLevy As Double
        
        ''' <summary>
        ''' v_dOthDivFeeRate, like the other rate and price fields, is a Double and defaults to 0
        ''' when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=45)>  _
        Public v_dOthDivFeeRate As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=46)>  _
        Public v_dReinvestPrice As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=47)>  _
        Public v_dtReinvestDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=48), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettleCurr As String
        
        ''' <summary>
        ''' v_iByGrossProceed is an Integer rather than a Boolean, so any integer value can be sent.
        ''' It defaults to 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=49)>  _
        Public v_iByGrossProceed As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=50), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=51), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceMasterID As String
        
        ''' <summary>
        ''' v_bSkipRollEQT defaults to false, so the field is always sent with a value even when the
        ''' caller never touches it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=52)>  _
        Public v_bSkipRollEQT As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=53), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParcelID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=54)>  _
        Public v_dFCCustodianFee As Double
        
        ''' <summary>
        ''' The last two strings, at Orders 55 and 56, close the body. Like the others, they become
        ''' nil elements when left as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=55), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCustCurrency As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=56), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBankAccNo As String
        
        ''' <summary>
        ''' The empty constructor leaves all 57 fields at their defaults: Nothing for strings, 0 for
        ''' numbers, false for Booleans and the default Date for dates.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments map one to one onto fields in Order sequence. The long list of same-typed
        ''' Double and String parameters makes positional mix-ups easy, so named arguments are the
        ''' clearer choice at call sites.
        ''' </summary>
        Public Sub New(ByVal v_sTrnID As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dTrnExchangeRate As Double, ByVal v_dTrnUnitFaceValue As Double, ByVal v_dSCNetProceed As Double, ByVal v_sCouterPartyCode As String, ByVal v_dSCBrokerageFee As Double, ByVal v_dSCClearingFee As Double, ByVal v_dSCStampDuty As Double, ByVal v_dOtherFee As Double, ByVal v_dGSTRevCharge As Double, ByVal v_sCustodianCode As String, ByVal v_dSCCustodianFee As Double, ByVal v_dtSettlementDate As Date, ByVal v_sMarriedDeal As String, ByVal v_dTranPrice As Double, ByVal v_sRemarks As String, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_bManAccDate As Boolean, ByVal v_dtAccDate As Date, ByVal v_dRatio As Double, ByVal v_sEntStockCode As String, ByVal v_sEntStockName As String, ByVal v_sEntStockDesc As String, ByVal v_dExercisePrice As Double, ByVal v_dTaxDividendRate As Double, ByVal v_dTEDividendRate As Double, ByVal v_dTaxRate As Double, ByVal v_sEvtDecID As String, ByVal v_dtMaturityDate As Date, ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOpt As Integer, ByVal v_iTBasis As Integer, ByVal v_bManualCal As Boolean, ByVal v_dWSPrice As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dVAT As Double, ByVal v_dVATF As Double, ByVal v_dSalesTax As Double, ByVal v_dTransactionLevy As Double, ByVal v_dOthDivFeeRate As Double, ByVal v_dReinvestPrice As Double, ByVal v_dtReinvestDate As Date, ByVal v_sSettleCurr As String, ByVal v_iByGrossProceed As Integer, ByVal v_sSourceCode As String, ByVal v_sSourceMasterID As String, ByVal v_bSkipRollEQT As Boolean, ByVal v_sParcelID As String, ByVal v_dFCCustodianFee As Double, ByVal v_sCustCurrency As String, ByVal v_sBankAccNo As String)
            MyBase.New
            ' Each assignment uses Me. so the shadowing parameter does not capture the write.
            ' Nothing is checked or converted, so each value is stored exactly as passed.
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
            ' This final assignment completes the copy. No field is derived from another, so the
            ' order of these statements does not affect the result.
            Me.v_sBankAccNo = v_sBankAccNo
        End Sub
    End Class
    
    ''' <summary>
    ''' This reply wraps a single string result inside an UpdateEqtTransactionResponse element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateEqtTransactionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateEqtTransactionResponse
        
        ''' <summary>
        ''' The result is a nullable string. A nil element in the reply leaves it as Nothing, so
        ''' callers must check for Nothing before using it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public UpdateEqtTransactionResult As String
        
        ''' <summary>
        ''' The empty constructor is used by the serializer when it reads the reply into this class.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor stores the result string unchanged, including Nothing.
        ''' </summary>
        Public Sub New(ByVal UpdateEqtTransactionResult As String)
            MyBase.New
            Me.UpdateEqtTransactionResult = UpdateEqtTransactionResult
        End Sub
    End Class
End Namespace
