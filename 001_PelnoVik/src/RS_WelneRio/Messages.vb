Option Strict Off
Option Explicit On

Namespace RS_WelneRio
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddFoBndTransaction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddFoBndTransactionRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DTdataGrid As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_iTranMethod As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTran As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_iFrequency As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_dtValueDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCurr As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_dCoupon As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_dYield As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public v_dPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public v_dMaxPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public v_dtLCD As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public v_dtNCD As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public v_bFrontOffice As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public v_dtMaturityDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sApprovalID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBreachID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public v_dWSPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public v_iCross As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPriceType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemark As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDealerName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public ov_bOrder As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_sRepID As String
        
        ''' <summary>
        ''' The serializer uses this parameterless constructor to create the request before filling
        ''' its 27 body members from the wrapped element. Built this way, v_DTdataGrid and every
        ''' String stay Nothing, the three Integers and five Doubles are 0, the six Dates are
        ''' Date.MinValue and both Booleans are False. Those defaults are sent unchanged if the
        ''' caller sets nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments map to fields by name and come in the same sequence as Order 0 to 26, so a
        ''' positional call must follow that sequence. Swapping two arguments of the same type, such
        ''' as v_dtTradeDate and v_dtValueDate or v_dPrice and v_dMaxPrice, compiles and sends the
        ''' wrong values.
        ''' </summary>
        Public Sub New(ByVal v_DTdataGrid As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer, ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal ov_bOrder As Boolean, ByVal ov_sRepID As String)
            MyBase.New
            ' Stores the caller's DataTable reference, not a copy, so rows the caller adds or
            ' edits after construction but before the message is serialized are sent as well.
            Me.v_DTdataGrid = v_DTdataGrid
            ' Me. is needed because each parameter has the same name as its field. Without the
            ' prefix, the line would assign the parameter to itself and leave the field at
            ' Nothing.
            Me.v_sStockCode = v_sStockCode
            Me.v_iTranMethod = v_iTranMethod
            Me.v_sTran = v_sTran
            Me.v_iFrequency = v_iFrequency
            ' The trade and value dates are both Date and have no nil option, so a date that was
            ' never set arrives as Date.MinValue rather than as a missing element.
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dtValueDate = v_dtValueDate
            Me.v_sSettCurr = v_sSettCurr
            Me.v_dCoupon = v_dCoupon
            Me.v_dYield = v_dYield
            Me.v_sCPCode = v_sCPCode
            Me.v_dPrice = v_dPrice
            Me.v_dMaxPrice = v_dMaxPrice
            Me.v_dtLCD = v_dtLCD
            Me.v_dtNCD = v_dtNCD
            ' v_bFrontOffice is a plain Boolean with no nil form, so the receiver cannot tell an
            ' unset flag from False.
            Me.v_bFrontOffice = v_bFrontOffice
            Me.v_dtMaturityDate = v_dtMaturityDate
            ' v_sApprovalID and v_sBreachID are nullable elements: Nothing is sent as nil, while
            ' an empty string is sent as an empty element, and the receiver sees two different
            ' values.
            Me.v_sApprovalID = v_sApprovalID
            Me.v_sBreachID = v_sBreachID
            Me.v_dtAccDate = v_dtAccDate
            Me.v_dWSPrice = v_dWSPrice
            Me.v_iCross = v_iCross
            Me.v_sPriceType = v_sPriceType
            Me.v_sRemark = v_sRemark
            Me.v_sDealerName = v_sDealerName
            ' In this request, ov_bOrder and ov_sRepID are at Order 25 and 26. The WS variant
            ' places them at 34 and 35, so the two requests cannot be treated as positionally
            ' interchangeable.
            Me.ov_bOrder = ov_bOrder
            Me.ov_sRepID = ov_sRepID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddFoBndTransactionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddFoBndTransactionResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AddFoBndTransactionResult As dsProBndFo.FoBndPositionTrnDataTable
        
        ''' <summary>
        ''' This is the response wrapper for the same operation. Its single body member is a typed
        ''' FoBndPositionTrnDataTable from dsProBndFo, and a Nothing result arrives as nil, so
        ''' callers should check it before reading rows.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The response carries only the result table. None of the request's ov_ fields are echoed
        ''' back, so a value such as ov_sRepID is not returned through this message.
        ''' </summary>
        Public Sub New(ByVal AddFoBndTransactionResult As dsProBndFo.FoBndPositionTrnDataTable)
            MyBase.New
            Me.AddFoBndTransactionResult = AddFoBndTransactionResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddFoBndTransactionWS", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddFoBndTransactionWSRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DTdataGrid As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_iTranMethod As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTran As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_iFrequency As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_dtValueDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCurr As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_dCoupon As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_dYield As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public v_dPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public v_dMaxPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public v_dtLCD As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public v_dtNCD As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public v_bFrontOffice As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public v_dtMaturityDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sApprovalID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBreachID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public v_dWSPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public v_iCross As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPriceType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemark As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDealerName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public ws_dYield As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sGlobalFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public v_dAllocateUnit As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        Public v_dMarketValue As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public v_dAccruedInt As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public v_dWSProfit As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        Public v_dProceed As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32)>  _
        Public v_dWSSettValue As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=33)>  _
        Public v_dOtherfee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=34)>  _
        Public ov_bOrder As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=35)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_sRepID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=36)>  _
        Public ov_bSkip As Boolean
        
        ''' <summary>
        ''' This request has 37 body members. Left to this constructor, v_DTdataGrid and the eleven
        ''' Strings are Nothing, the three Integers and thirteen Doubles are 0, the six Dates are
        ''' Date.MinValue and the three Booleans are False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor takes all 37 members in the Order sequence 0 to 36. The first 25 match
        ''' AddFoBndTransactionRequest one for one; the twelve after them, from ws_dYield to
        ''' ov_bSkip, exist only in this variant.
        ''' </summary>
        Public Sub New(ByVal v_DTdataGrid As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer, ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal ws_dYield As Double, ByVal sGlobalFundCode As String, ByVal v_dAllocateUnit As Double, ByVal v_dMarketValue As Double, ByVal v_dAccruedInt As Double, ByVal v_dWSProfit As Double, ByVal v_dProceed As Double, ByVal v_dWSSettValue As Double, ByVal v_dOtherfee As Double, ByVal ov_bOrder As Boolean, ByVal ov_sRepID As String, ByVal ov_bSkip As Boolean)
            MyBase.New
            ' Like the non-WS request, this keeps a reference to the caller's grid table rather
            ' than a copy, so later edits to the table before sending are included.
            Me.v_DTdataGrid = v_DTdataGrid
            Me.v_sStockCode = v_sStockCode
            Me.v_iTranMethod = v_iTranMethod
            Me.v_sTran = v_sTran
            Me.v_iFrequency = v_iFrequency
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dtValueDate = v_dtValueDate
            Me.v_sSettCurr = v_sSettCurr
            Me.v_dCoupon = v_dCoupon
            Me.v_dYield = v_dYield
            Me.v_sCPCode = v_sCPCode
            Me.v_dPrice = v_dPrice
            Me.v_dMaxPrice = v_dMaxPrice
            Me.v_dtLCD = v_dtLCD
            Me.v_dtNCD = v_dtNCD
            Me.v_bFrontOffice = v_bFrontOffice
            Me.v_dtMaturityDate = v_dtMaturityDate
            Me.v_sApprovalID = v_sApprovalID
            Me.v_sBreachID = v_sBreachID
            Me.v_dtAccDate = v_dtAccDate
            Me.v_dWSPrice = v_dWSPrice
            Me.v_iCross = v_iCross
            Me.v_sPriceType = v_sPriceType
            Me.v_sRemark = v_sRemark
            Me.v_sDealerName = v_sDealerName
            ' ws_dYield and v_dYield are separate Doubles and nothing here links them. Leaving one
            ' at its default sends a real zero for it.
            Me.ws_dYield = ws_dYield
            ' sGlobalFundCode lacks the v_ prefix of its neighbours but is still a nullable body
            ' member at Order 26, so Nothing is sent as nil.
            Me.sGlobalFundCode = sGlobalFundCode
            ' v_dAllocateUnit through v_dOtherfee are seven Doubles passed in a row. A shifted
            ' argument still compiles: passing a market value of 1000000 where accrued interest of
            ' 2500 belongs sends v_dAccruedInt = 1000000 without error.
            Me.v_dAllocateUnit = v_dAllocateUnit
            Me.v_dMarketValue = v_dMarketValue
            Me.v_dAccruedInt = v_dAccruedInt
            Me.v_dWSProfit = v_dWSProfit
            Me.v_dProceed = v_dProceed
            Me.v_dWSSettValue = v_dWSSettValue
            Me.v_dOtherfee = v_dOtherfee
            Me.ov_bOrder = ov_bOrder
            Me.ov_sRepID = ov_sRepID
            ' ov_bSkip is the last member, at Order 36, and has no counterpart in
            ' AddFoBndTransactionRequest.
            Me.ov_bSkip = ov_bSkip
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddFoBndTransactionWSResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AddFoBndTransactionWSResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AddFoBndTransactionWSResult As dsProBndFo.FoBndPositionTrnDataTable
        
        ''' <summary>
        ''' The WS response returns the same FoBndPositionTrnDataTable type as
        ''' AddFoBndTransactionResponse, so code that reads either result can share one routine.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the reference to the result table as given. Any change to the table before
        ''' serialization is what gets sent.
        ''' </summary>
        Public Sub New(ByVal AddFoBndTransactionWSResult As dsProBndFo.FoBndPositionTrnDataTable)
            MyBase.New
            Me.AddFoBndTransactionWSResult = AddFoBndTransactionWSResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AssignVetoandLimitTable", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AssignVetoandLimitTableRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_DT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrn As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iRange As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAction As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_bCrossTrade As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public ExchgRateFlag As Boolean
        
        ''' <summary>
        ''' This request has eight members: the r_DT table, the stock and v_sTrn strings, the
        ''' v_iRange Integer, the trade date, the action string and two Booleans. Unset, v_iRange is
        ''' 0 and both flags are False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' ExchgRateFlag has no v_ prefix but is an ordinary body member at Order 7. v_bCrossTrade
        ''' and ExchgRateFlag are adjacent Booleans, so swapping them compiles.
        ''' </summary>
        Public Sub New(ByVal r_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal v_bCrossTrade As Boolean, ByVal ExchgRateFlag As Boolean)
            MyBase.New
            ' r_DT appears in both this request and the response under the same name. Across the
            ' service boundary, the response holds a separately deserialized table, so the caller
            ' has to take the returned r_DT to see the service's changes.
            Me.r_DT = r_DT
            Me.v_sStockCode = v_sStockCode
            Me.v_sTrn = v_sTrn
            Me.v_iRange = v_iRange
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_sAction = v_sAction
            Me.v_bCrossTrade = v_bCrossTrade
            Me.ExchgRateFlag = ExchgRateFlag
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AssignVetoandLimitTableResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AssignVetoandLimitTableResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_DT As System.Data.DataTable
        
        ''' <summary>
        ''' The response has one body member, r_DT, which is a plain DataTable. Its columns are
        ''' known only by name at run time.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference that will be serialized as the response body.
        ''' </summary>
        Public Sub New(ByVal r_DT As System.Data.DataTable)
            MyBase.New
            Me.r_DT = r_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BndDTwithLimit", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class BndDTwithLimitRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnMode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iRange As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAction As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public ov_bLimit As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public ov_bCrossTrade As Boolean
        
        ''' <summary>
        ''' This request has eight members. v_DT is sent in and also returned in the response, but
        ''' ov_bLimit and ov_bCrossTrade exist only here, so any values the service sets for them do
        ''' not reach the caller through this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The order is table, stock, trade-mode string, range, trade date, action, then the two
        ''' Booleans. v_sStockCode and v_sTrnMode are adjacent Strings, so swapping them compiles.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrnMode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sAction As String, ByVal ov_bLimit As Boolean, ByVal ov_bCrossTrade As Boolean)
            MyBase.New
            ' The caller's DataTable is held by reference until it is serialized.
            Me.v_DT = v_DT
            Me.v_sStockCode = v_sStockCode
            Me.v_sTrnMode = v_sTrnMode
            Me.v_iRange = v_iRange
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_sAction = v_sAction
            Me.ov_bLimit = ov_bLimit
            Me.ov_bCrossTrade = ov_bCrossTrade
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BndDTwithLimitResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class BndDTwithLimitResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        ''' <summary>
        ''' The response brings back v_DT as a new plain DataTable. Replacing the caller's table
        ''' with it is the only way to see what the service produced.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned table as given.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BondEVT", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class BondEVTRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMasterID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettGroupID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundcode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_dFaceValue As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_dCost As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_dTranPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public v_dPurchYTM As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public v_dGrossProceed As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public v_dNetProceed As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public v_dAccInt As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public v_dtPurchaseDt As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public v_dtValueDt As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCurrency As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParcelID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public v_dCustodianFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCustodianCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public v_iTranMethod As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public v_dtDealerKeyInDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDealerKeyInBy As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public v_iCrossTrade As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCounterParty As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemarks As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public v_dtLCD As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        Public v_dtNCD As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public v_dExchgRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public v_dWSPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        Public v_WSYield As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32)>  _
        Public v_dWSProfit As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=33)>  _
        Public v_dWSSettledValue As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=34)>  _
        Public v_dOtherFees As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=35)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sInvtType As String
        
        ''' <summary>
        ''' This request has 36 scalar members and no table: thirteen Strings, seven Dates, fourteen
        ''' Doubles and two Integers. With this constructor the Strings are Nothing, the Dates
        ''' Date.MinValue and the numbers 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor takes all 36 values in Order sequence. v_iCrossTrade is an Integer here,
        ''' while AssignVetoandLimitTableRequest and BndDTwithLimitRequest carry cross-trade as a
        ''' Boolean, so callers moving between these messages must map True/False to an Integer
        ''' themselves.
        ''' </summary>
        Public Sub New(ByVal v_sMasterID As String, ByVal v_sSettGroupID As String, ByVal v_sFundcode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String, ByVal v_sTrnID As String, ByVal v_dFaceValue As Double, ByVal v_dCost As Double, ByVal v_dTranPrice As Double, ByVal v_dPurchYTM As Double, ByVal v_dGrossProceed As Double, ByVal v_dNetProceed As Double, ByVal v_dAccInt As Double, ByVal v_dtPurchaseDt As Date, ByVal v_dtValueDt As Date, ByVal v_dtAccDate As Date, ByVal v_sSettCurrency As String, ByVal v_sParcelID As String, ByVal v_dCustodianFee As Double, ByVal v_sCustodianCode As String, ByVal v_iTranMethod As Integer, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_iCrossTrade As Integer, ByVal v_sCounterParty As String, ByVal v_sRemarks As String, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dExchgRate As Double, ByVal v_dWSPrice As Double, ByVal v_WSYield As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dOtherFees As Double, ByVal v_sInvtType As String)
            MyBase.New
            Me.v_sMasterID = v_sMasterID
            Me.v_sSettGroupID = v_sSettGroupID
            Me.v_sFundcode = v_sFundcode
            Me.v_sStockCode = v_sStockCode
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_sTrnCode = v_sTrnCode
            Me.v_sTrnID = v_sTrnID
            ' v_dFaceValue is Double, while the breach approval table stores FaceValue as Decimal,
            ' so a value copied from there needs CDbl and may lose digits beyond Double precision.
            Me.v_dFaceValue = v_dFaceValue
            Me.v_dCost = v_dCost
            Me.v_dTranPrice = v_dTranPrice
            Me.v_dPurchYTM = v_dPurchYTM
            Me.v_dGrossProceed = v_dGrossProceed
            Me.v_dNetProceed = v_dNetProceed
            Me.v_dAccInt = v_dAccInt
            Me.v_dtPurchaseDt = v_dtPurchaseDt
            ' v_dtPurchaseDt, v_dtValueDt and v_dtAccDate are consecutive Dates, so passing them
            ' out of order compiles and sends the dates in the wrong fields.
            Me.v_dtValueDt = v_dtValueDt
            Me.v_dtAccDate = v_dtAccDate
            Me.v_sSettCurrency = v_sSettCurrency
            Me.v_sParcelID = v_sParcelID
            Me.v_dCustodianFee = v_dCustodianFee
            Me.v_sCustodianCode = v_sCustodianCode
            Me.v_iTranMethod = v_iTranMethod
            Me.v_dtDealerKeyInDate = v_dtDealerKeyInDate
            Me.v_sDealerKeyInBy = v_sDealerKeyInBy
            Me.v_iCrossTrade = v_iCrossTrade
            Me.v_sCounterParty = v_sCounterParty
            Me.v_sRemarks = v_sRemarks
            Me.v_dtLCD = v_dtLCD
            Me.v_dtNCD = v_dtNCD
            ' v_dExchgRate is a Double with no nil form, so an unset rate arrives as 0, and any
            ' amount multiplied by it becomes 0.
            Me.v_dExchgRate = v_dExchgRate
            Me.v_dWSPrice = v_dWSPrice
            Me.v_WSYield = v_WSYield
            Me.v_dWSProfit = v_dWSProfit
            Me.v_dWSSettledValue = v_dWSSettledValue
            Me.v_dOtherFees = v_dOtherFees
            ' v_sInvtType is the final member, at Order 35, and is nullable like the other
            ' Strings.
            Me.v_sInvtType = v_sInvtType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BondEVTResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class BondEVTResponse
        
        ''' <summary>
        ''' The response body is empty and only the wrapper element comes back, so the caller learns
        ''' of success only from the call returning without a fault.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BondFoDORDAVIOTranUpadate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class BondFoDORDAVIOTranUpadateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtBond As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public doneNum As Integer
        
        ''' <summary>
        ''' This request has two members, the dtBond table and the Integer doneNum. The response
        ''' carries both back under the same names.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' dtBond is kept by reference and doneNum by value. An unset doneNum is sent as 0.
        ''' </summary>
        Public Sub New(ByVal dtBond As System.Data.DataTable, ByVal doneNum As Integer)
            MyBase.New
            Me.dtBond = dtBond
            Me.doneNum = doneNum
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="BondFoDORDAVIOTranUpadateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class BondFoDORDAVIOTranUpadateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtBond As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public doneNum As Integer
        
        ''' <summary>
        ''' The response returns dtBond and doneNum. Because they travel back as new objects, the
        ''' caller has to read both from this response rather than from its own request.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both returned values in the same order as the request.
        ''' </summary>
        Public Sub New(ByVal dtBond As System.Data.DataTable, ByVal doneNum As Integer)
            MyBase.New
            Me.dtBond = dtBond
            Me.doneNum = doneNum
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBNDByFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBNDByFundCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strFundCode As String
        
        ''' <summary>
        ''' This request has a single member, v_strFundCode. Left unset, it is sent as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the one fund code.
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBNDByFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBNDByFundCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBNDByFundCodeResult As dsProBndFo.FoBndPositionTrnDataTable
        
        ''' <summary>
        ''' The result is a typed FoBndPositionTrnDataTable from dsProBndFo, the same table type
        ''' returned by several other operations in this file.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result table.
        ''' </summary>
        Public Sub New(ByVal GetBNDByFundCodeResult As dsProBndFo.FoBndPositionTrnDataTable)
            MyBase.New
            Me.GetBNDByFundCodeResult = GetBNDByFundCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBNDCounponTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBNDCounponTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStock As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtLCD As Date
        
        ''' <summary>
        ''' This request has two members, the stock string and v_dtLCD. An unset date is sent as
        ''' Date.MinValue rather than being left out.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stock first, then the date, following Order 0 and 1.
        ''' </summary>
        Public Sub New(ByVal v_sStock As String, ByVal v_dtLCD As Date)
            MyBase.New
            Me.v_sStock = v_sStock
            Me.v_dtLCD = v_dtLCD
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBNDCounponTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBNDCounponTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBNDCounponTrnResult As DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' The result type comes from DsProGenBo, not dsProBndFo, so it is a different class from
        ''' the bond position tables returned elsewhere and cannot be assigned to them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned table reference.
        ''' </summary>
        Public Sub New(ByVal GetBNDCounponTrnResult As DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            Me.GetBNDCounponTrnResult = GetBNDCounponTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndConfirmationPrintData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBndConfirmationPrintDataRequest
        
        ''' <summary>
        ''' This request has no body members and only this constructor, so the operation sends an
        ''' empty wrapper element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndConfirmationPrintDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBndConfirmationPrintDataResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBndConfirmationPrintDataResult As dsProBndFo.sp_RPTVBndConfirmationLetterDataTable
        
        ''' <summary>
        ''' The result is the typed confirmation-letter table from dsProBndFo. A nil result arrives
        ''' as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetBndConfirmationPrintDataResult As dsProBndFo.sp_RPTVBndConfirmationLetterDataTable)
            MyBase.New
            Me.GetBndConfirmationPrintDataResult = GetBndConfirmationPrintDataResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBondMstFundView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBondMstFundViewRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_HistoryDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qProductType As String
        
        ''' <summary>
        ''' This request has three members: fund code, v_HistoryDate and product type. The two
        ''' Strings are nullable; the date always carries a value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The fund code and product type are both Strings, with the date between them, so swapping
        ''' them in a call compiles.
        ''' </summary>
        Public Sub New(ByVal v_qFundCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String)
            MyBase.New
            Me.v_qFundCode = v_qFundCode
            Me.v_HistoryDate = v_HistoryDate
            Me.v_qProductType = v_qProductType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBondMstFundViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBondMstFundViewResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBondMstFundViewResult As DsProBndBo.sp_GetBndMstFundViewDataTable
        
        ''' <summary>
        ''' The result is the typed sp_GetBndMstFundViewDataTable from DsProBndBo.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetBondMstFundViewResult As DsProBndBo.sp_GetBndMstFundViewDataTable)
            MyBase.New
            Me.GetBondMstFundViewResult = GetBondMstFundViewResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBondMstStockView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBondMstStockViewRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_HistoryDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qProductType As String
        
        ''' <summary>
        ''' This request has the same shape as GetBondMstFundViewRequest, with the stock code in
        ''' place of the fund code at Order 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The stock code comes first, then v_HistoryDate, then product type.
        ''' </summary>
        Public Sub New(ByVal v_qStockCode As String, ByVal v_HistoryDate As Date, ByVal v_qProductType As String)
            MyBase.New
            Me.v_qStockCode = v_qStockCode
            Me.v_HistoryDate = v_HistoryDate
            Me.v_qProductType = v_qProductType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBondMstStockViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBondMstStockViewResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBondMstStockViewResult As DsProBndBo.sp_GetBndMstStockViewDataTable
        
        ''' <summary>
        ''' The result is sp_GetBndMstStockViewDataTable from DsProBndBo, a different type from the
        ''' fund-view result.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetBondMstStockViewResult As DsProBndBo.sp_GetBndMstStockViewDataTable)
            MyBase.New
            Me.GetBondMstStockViewResult = GetBondMstStockViewResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataDynamically", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDataDynamicallyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sColumn As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTable As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sField As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSign As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sValue As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sExtraCondition As String
        
        ''' <summary>
        ''' This request has six String members, all nullable: column, table, field, sign, value and
        ''' an extra condition. Left unset, every one is sent as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' All six parameters are Strings, so the compiler cannot catch a misplaced argument. The
        ''' order must follow Order 0 to 5 exactly.
        ''' </summary>
        Public Sub New(ByVal v_sColumn As String, ByVal v_sTable As String, ByVal v_sField As String, ByVal v_sSign As String, ByVal v_sValue As String, ByVal v_sExtraCondition As String)
            MyBase.New
            ' Each string is passed through unchanged, with no trimming or checking in this class.
            Me.v_sColumn = v_sColumn
            Me.v_sTable = v_sTable
            Me.v_sField = v_sField
            Me.v_sSign = v_sSign
            Me.v_sValue = v_sValue
            Me.v_sExtraCondition = v_sExtraCondition
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataDynamicallyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDataDynamicallyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDataDynamicallyResult As dsProBndFo.pBondTransactionsDynamicDataTable
        
        ''' <summary>
        ''' The result is the typed pBondTransactionsDynamicDataTable from dsProBndFo.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetDataDynamicallyResult As dsProBndFo.pBondTransactionsDynamicDataTable)
            MyBase.New
            Me.GetDataDynamicallyResult = GetDataDynamicallyResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoBndPositionTrnTranApproval", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoBndPositionTrnTranApprovalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCAClass As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtTradeDate As Date
        
        ''' <summary>
        ''' This request has two members, v_sCAClass and the trade date.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The class string comes first, then the date.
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoBndPositionTrnTranApprovalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoBndPositionTrnTranApprovalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoBndPositionTrnTranApprovalResult As dsProBndFo.FoBndPositionTrnDataTable
        
        ''' <summary>
        ''' The result is FoBndPositionTrnDataTable from dsProBndFo.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetFoBndPositionTrnTranApprovalResult As dsProBndFo.FoBndPositionTrnDataTable)
            MyBase.New
            Me.GetFoBndPositionTrnTranApprovalResult = GetFoBndPositionTrnTranApprovalResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoBndTranByBreachID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoBndTranByBreachIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strBreachID As String
        
        ''' <summary>
        ''' This request has a single member, v_strBreachID. Nothing is sent as nil, and an empty
        ''' string is sent as an empty element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the breach ID to look up.
        ''' </summary>
        Public Sub New(ByVal v_strBreachID As String)
            MyBase.New
            Me.v_strBreachID = v_strBreachID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoBndTranByBreachIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoBndTranByBreachIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoBndTranByBreachIDResult As dsProBndFo.FoBndPositionTrnDataTable
        
        ''' <summary>
        ''' The result is FoBndPositionTrnDataTable, so rows found by breach ID have the same shape
        ''' as those from the other bond position queries.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetFoBndTranByBreachIDResult As dsProBndFo.FoBndPositionTrnDataTable)
            MyBase.New
            Me.GetFoBndTranByBreachIDResult = GetFoBndTranByBreachIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoBndTranDuplicate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoBndTranDuplicateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStock As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dUnit As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_dWSPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        ''' <summary>
        ''' This request has seven members: stock and fund Strings, the trade date, three Doubles
        ''' (v_dUnit, v_dPrice, v_dWSPrice) and v_sCPCode. The Doubles default to 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_dUnit, v_dPrice and v_dWSPrice are adjacent Doubles. Passing a price of 101.25 where
        ''' the unit count belongs compiles and sends v_dUnit = 101.25.
        ''' </summary>
        Public Sub New(ByVal v_sStock As String, ByVal v_sFund As String, ByVal v_dtTradeDate As Date, ByVal v_dUnit As Double, ByVal v_dPrice As Double, ByVal v_dWSPrice As Double, ByVal v_sCPCode As String)
            MyBase.New
            Me.v_sStock = v_sStock
            Me.v_sFund = v_sFund
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dUnit = v_dUnit
            Me.v_dPrice = v_dPrice
            Me.v_dWSPrice = v_dWSPrice
            Me.v_sCPCode = v_sCPCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoBndTranDuplicateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoBndTranDuplicateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoBndTranDuplicateResult As dsProBndFo.FoBndPositionTrnDataTable
        
        ''' <summary>
        ''' The result is FoBndPositionTrnDataTable. An empty table and a nil result are distinct
        ''' cases for the caller to handle.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetFoBndTranDuplicateResult As dsProBndFo.FoBndPositionTrnDataTable)
            MyBase.New
            Me.GetFoBndTranDuplicateResult = GetFoBndTranDuplicateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoBndTranbyTradeDate_Uploadedflag", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoBndTranbyTradeDate_UploadedflagRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtTradeDate As Date
        
        ''' <summary>
        ''' This request has a single Date member, which has no nil form, so an unset date is sent
        ''' as Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the trade date.
        ''' </summary>
        Public Sub New(ByVal v_dtTradeDate As Date)
            MyBase.New
            Me.v_dtTradeDate = v_dtTradeDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoBndTranbyTradeDate_UploadedflagResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoBndTranbyTradeDate_UploadedflagResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoBndTranbyTradeDate_UploadedflagResult As dsProBndFo.FoBndPositionTrnDataTable
        
        ''' <summary>
        ''' The result is FoBndPositionTrnDataTable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetFoBndTranbyTradeDate_UploadedflagResult As dsProBndFo.FoBndPositionTrnDataTable)
            MyBase.New
            Me.GetFoBndTranbyTradeDate_UploadedflagResult = GetFoBndTranbyTradeDate_UploadedflagResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoBndTranbyUploadedFlag", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoBndTranbyUploadedFlagRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFlag As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStock As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        ''' <summary>
        ''' This request has four nullable Strings: flag, transaction code, stock and fund.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' All four parameters are Strings, so their order (flag, trn code, stock, fund) is the
        ''' only guard against mixing them up.
        ''' </summary>
        Public Sub New(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String)
            MyBase.New
            Me.v_sFlag = v_sFlag
            Me.v_sTrnCode = v_sTrnCode
            Me.v_sStock = v_sStock
            Me.v_sFund = v_sFund
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoBndTranbyUploadedFlagResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoBndTranbyUploadedFlagResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoBndTranbyUploadedFlagResult As dsProBndFo.FoBndPositionTrnDataTable
        
        ''' <summary>
        ''' The result is FoBndPositionTrnDataTable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetFoBndTranbyUploadedFlagResult As dsProBndFo.FoBndPositionTrnDataTable)
            MyBase.New
            Me.GetFoBndTranbyUploadedFlagResult = GetFoBndTranbyUploadedFlagResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoBndTranbyUploadedFlagwithHolding", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoBndTranbyUploadedFlagwithHoldingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFlag As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStock As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        ''' <summary>
        ''' This request has exactly the same four String members as
        ''' GetFoBndTranbyUploadedFlagRequest. Only the wrapper name and the result type differ.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same argument order: flag, trn code, stock, fund.
        ''' </summary>
        Public Sub New(ByVal v_sFlag As String, ByVal v_sTrnCode As String, ByVal v_sStock As String, ByVal v_sFund As String)
            MyBase.New
            Me.v_sFlag = v_sFlag
            Me.v_sTrnCode = v_sTrnCode
            Me.v_sStock = v_sStock
            Me.v_sFund = v_sFund
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoBndTranbyUploadedFlagwithHoldingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoBndTranbyUploadedFlagwithHoldingResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoBndTranbyUploadedFlagwithHoldingResult As dsProBndFo.pvFoBndPositionTrnSelectUploadedTrnWithHoldingDataTable
        
        ''' <summary>
        ''' The result is pvFoBndPositionTrnSelectUploadedTrnWithHoldingDataTable, not
        ''' FoBndPositionTrnDataTable, so code written for the plain uploaded-flag result cannot
        ''' take this table unchanged.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetFoBndTranbyUploadedFlagwithHoldingResult As dsProBndFo.pvFoBndPositionTrnSelectUploadedTrnWithHoldingDataTable)
            MyBase.New
            Me.GetFoBndTranbyUploadedFlagwithHoldingResult = GetFoBndTranbyUploadedFlagwithHoldingResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoBondFundView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoBondFundViewRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qFundCode As String
        
        ''' <summary>
        ''' This request has a single fund code member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the fund code.
        ''' </summary>
        Public Sub New(ByVal v_qFundCode As String)
            MyBase.New
            Me.v_qFundCode = v_qFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoBondFundViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoBondFundViewResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoBondFundViewResult As dsProBndFo.FoBndFundViewDataTable
        
        ''' <summary>
        ''' The result is FoBndFundViewDataTable from dsProBndFo.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetFoBondFundViewResult As dsProBndFo.FoBndFundViewDataTable)
            MyBase.New
            Me.GetFoBondFundViewResult = GetFoBondFundViewResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoBondStockView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoBondStockViewRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qStockCode As String
        
        ''' <summary>
        ''' This request has a single stock code member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the stock code.
        ''' </summary>
        Public Sub New(ByVal v_qStockCode As String)
            MyBase.New
            Me.v_qStockCode = v_qStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoBondStockViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoBondStockViewResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoBondStockViewResult As dsProBndFo.FoBndStockViewDataTable
        
        ''' <summary>
        ''' The result is FoBndStockViewDataTable from dsProBndFo.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetFoBondStockViewResult As dsProBndFo.FoBndStockViewDataTable)
            MyBase.New
            Me.GetFoBondStockViewResult = GetFoBondStockViewResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetHoldingForBndImpairment", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetHoldingForBndImpairmentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtImpairDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStock As String
        
        ''' <summary>
        ''' This request has three members, in the order date, fund, then stock.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund comes before stock here, but GetHoldingbyHistDateStockFundRequest puts stock before
        ''' fund. Both are Strings, so copying one call to the other compiles and swaps the values.
        ''' </summary>
        Public Sub New(ByVal v_dtImpairDate As Date, ByVal v_sFund As String, ByVal v_sStock As String)
            MyBase.New
            Me.v_dtImpairDate = v_dtImpairDate
            Me.v_sFund = v_sFund
            Me.v_sStock = v_sStock
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetHoldingForBndImpairmentResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetHoldingForBndImpairmentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetHoldingForBndImpairmentResult As DsProGenBo.LorvoVexPositionMstHstDataTable
        
        ''' <summary>
        ''' The result is LorvoVexPositionMstHstDataTable from DsProGenBo.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetHoldingForBndImpairmentResult As DsProGenBo.LorvoVexPositionMstHstDataTable)
            MyBase.New
            Me.GetHoldingForBndImpairmentResult = GetHoldingForBndImpairmentResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetHoldingbyHistDateStockFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetHoldingbyHistDateStockFundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtHistDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStock As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        ''' <summary>
        ''' This request has three members in the order date, stock, then fund, the reverse of the
        ''' impairment request's fund-then-stock.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stock comes second and fund third, following Order 1 and 2.
        ''' </summary>
        Public Sub New(ByVal v_dtHistDate As Date, ByVal v_sStock As String, ByVal v_sFund As String)
            MyBase.New
            Me.v_dtHistDate = v_dtHistDate
            Me.v_sStock = v_sStock
            Me.v_sFund = v_sFund
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetHoldingbyHistDateStockFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetHoldingbyHistDateStockFundResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetHoldingbyHistDateStockFundResult As DsProGenBo.LorvoVexPositionMstHstDataTable
        
        ''' <summary>
        ''' The result is the same DsProGenBo table type as the impairment result.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetHoldingbyHistDateStockFundResult As DsProGenBo.LorvoVexPositionMstHstDataTable)
            MyBase.New
            Me.GetHoldingbyHistDateStockFundResult = GetHoldingbyHistDateStockFundResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMstClientSIFlag", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMstClientSIFlagRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public FundCode As String
        
        ''' <summary>
        ''' This request has a single member, FundCode, with no v_ prefix. It is still a nullable
        ''' body member at Order 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the fund code.
        ''' </summary>
        Public Sub New(ByVal FundCode As String)
            MyBase.New
            Me.FundCode = FundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMstClientSIFlagResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMstClientSIFlagResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetMstClientSIFlagResult As DsProGenFo.SELDALIX_MstClient_GetSIDataTable
        
        ''' <summary>
        ''' The result type comes from the DsProGenFo dataset, which no other response in this file
        ''' uses.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetMstClientSIFlagResult As DsProGenFo.SELDALIX_MstClient_GetSIDataTable)
            MyBase.New
            Me.GetMstClientSIFlagResult = GetMstClientSIFlagResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetNAVbyValueDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetNAVbyValueDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValueDate As Date
        
        ''' <summary>
        ''' This request has a single Date member. An unset date is sent as Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the value date.
        ''' </summary>
        Public Sub New(ByVal v_dtValueDate As Date)
            MyBase.New
            Me.v_dtValueDate = v_dtValueDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetNAVbyValueDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetNAVbyValueDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetNAVbyValueDateResult As DsProGenBo.LorvoVexNavTwrrHstDataTable
        
        ''' <summary>
        ''' The result is LorvoVexNavTwrrHstDataTable from DsProGenBo.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetNAVbyValueDateResult As DsProGenBo.LorvoVexNavTwrrHstDataTable)
            MyBase.New
            Me.GetNAVbyValueDateResult = GetNAVbyValueDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetP2PHoldingNStatic", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetP2PHoldingNStaticRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrpCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtHistoryDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public iMasterFlag As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMasterID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrusteeOrArranger As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public iStockCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_svaCoID As String
        
        ''' <summary>
        ''' This request has eight members: five Strings, v_dtHistoryDate and the two Integers
        ''' iMasterFlag and iStockCycle, both 0 unless set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The order is fund group, date, iMasterFlag, stock, master ID, trustee-or-arranger,
        ''' iStockCycle, v_svaCoID. The Strings and Integers are interleaved, so a shifted argument
        ''' may still compile where the types happen to line up.
        ''' </summary>
        Public Sub New(ByVal v_sFundGrpCode As String, ByVal v_dtHistoryDate As Date, ByVal iMasterFlag As Integer, ByVal v_sStockCode As String, ByVal v_sMasterID As String, ByVal v_sTrusteeOrArranger As String, ByVal iStockCycle As Integer, ByVal v_svaCoID As String)
            MyBase.New
            Me.v_sFundGrpCode = v_sFundGrpCode
            Me.v_dtHistoryDate = v_dtHistoryDate
            Me.iMasterFlag = iMasterFlag
            Me.v_sStockCode = v_sStockCode
            Me.v_sMasterID = v_sMasterID
            Me.v_sTrusteeOrArranger = v_sTrusteeOrArranger
            Me.iStockCycle = iStockCycle
            ' v_svaCoID is the last member, at Order 7.
            Me.v_svaCoID = v_svaCoID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetP2PHoldingNStaticResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetP2PHoldingNStaticResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetP2PHoldingNStaticResult As DsProBndBo.pLorvoVexPositionMstHstSelectP2PHoldingNStaticDataTable
        
        ''' <summary>
        ''' The result is pLorvoVexPositionMstHstSelectP2PHoldingNStaticDataTable from DsProBndBo.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetP2PHoldingNStaticResult As DsProBndBo.pLorvoVexPositionMstHstSelectP2PHoldingNStaticDataTable)
            MyBase.New
            Me.GetP2PHoldingNStaticResult = GetP2PHoldingNStaticResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReverseRepoBndbyFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReverseRepoBndbyFundCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_PlacementDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_MaturityDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_case As Integer
        
        ''' <summary>
        ''' This request has four members: fund code, v_PlacementDate, v_MaturityDate and the
        ''' Integer v_case, which defaults to 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The two Dates are adjacent, so passing the maturity date before the placement date
        ''' compiles and sends them reversed.
        ''' </summary>
        Public Sub New(ByVal v_qFundCode As String, ByVal v_PlacementDate As Date, ByVal v_MaturityDate As Date, ByVal v_case As Integer)
            MyBase.New
            Me.v_qFundCode = v_qFundCode
            Me.v_PlacementDate = v_PlacementDate
            Me.v_MaturityDate = v_MaturityDate
            Me.v_case = v_case
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReverseRepoBndbyFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReverseRepoBndbyFundCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetReverseRepoBndbyFundCodeResult As DsProBndBo.ReverseRepoBondDataDataTable
        
        ''' <summary>
        ''' The result is ReverseRepoBondDataDataTable from DsProBndBo.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetReverseRepoBndbyFundCodeResult As DsProBndBo.ReverseRepoBondDataDataTable)
            MyBase.New
            Me.GetReverseRepoBndbyFundCodeResult = GetReverseRepoBndbyFundCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReverseRepoRDdata", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReverseRepoRDdataRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_PlacementDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qTrnCode As String
        
        ''' <summary>
        ''' This request has three members: v_PlacementDate, fund code and v_qTrnCode. The date
        ''' comes first here, unlike GetReverseRepoBndbyFundCodeRequest, where the fund code comes
        ''' first.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code and trn code are adjacent Strings, so swapping them compiles.
        ''' </summary>
        Public Sub New(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String)
            MyBase.New
            Me.v_PlacementDate = v_PlacementDate
            Me.v_qFundCode = v_qFundCode
            Me.v_qTrnCode = v_qTrnCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReverseRepoRDdataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReverseRepoRDdataResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetReverseRepoRDdataResult As DsProBndBo.ReverseRepoRDListingDataDataTable
        
        ''' <summary>
        ''' The result is ReverseRepoRDListingDataDataTable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetReverseRepoRDdataResult As DsProBndBo.ReverseRepoRDListingDataDataTable)
            MyBase.New
            Me.GetReverseRepoRDdataResult = GetReverseRepoRDdataResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReverseRepoREdata", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReverseRepoREdataRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_PlacementDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qTrnCode As String
        
        ''' <summary>
        ''' This request has exactly the same three members as GetReverseRepoRDdataRequest. Only the
        ''' wrapper name and the result type differ.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same order: date, fund code, trn code.
        ''' </summary>
        Public Sub New(ByVal v_PlacementDate As Date, ByVal v_qFundCode As String, ByVal v_qTrnCode As String)
            MyBase.New
            Me.v_PlacementDate = v_PlacementDate
            Me.v_qFundCode = v_qFundCode
            Me.v_qTrnCode = v_qTrnCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetReverseRepoREdataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetReverseRepoREdataResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetReverseRepoREdataResult As DsProBndBo.ReverseRepoREListingDataDataTable
        
        ''' <summary>
        ''' The result is ReverseRepoREListingDataDataTable, a separate type from the RD listing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetReverseRepoREdataResult As DsProBndBo.ReverseRepoREListingDataDataTable)
            MyBase.New
            Me.GetReverseRepoREdataResult = GetReverseRepoREdataResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettbySettID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSettbySettIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettleID As String
        
        ''' <summary>
        ''' This request has a single settlement ID string.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the settlement ID.
        ''' </summary>
        Public Sub New(ByVal v_sSettleID As String)
            MyBase.New
            Me.v_sSettleID = v_sSettleID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettbySettIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSettbySettIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSettbySettIDResult As DsProGenBo.LorvoVexSettlementTrnDataTable
        
        ''' <summary>
        ''' The result is LorvoVexSettlementTrnDataTable from DsProGenBo, the same type
        ''' GetSettlement4ReversalResponse returns.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetSettbySettIDResult As DsProGenBo.LorvoVexSettlementTrnDataTable)
            MyBase.New
            Me.GetSettbySettIDResult = GetSettbySettIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettlement4Reversal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSettlement4ReversalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' This request has two members: v_dtAccDate, then v_sFundCode.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The date comes first, then the fund code.
        ''' </summary>
        Public Sub New(ByVal v_dtAccDate As Date, ByVal v_sFundCode As String)
            MyBase.New
            Me.v_dtAccDate = v_dtAccDate
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSettlement4ReversalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSettlement4ReversalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSettlement4ReversalResult As DsProGenBo.LorvoVexSettlementTrnDataTable
        
        ''' <summary>
        ''' The result is the same settlement table type as GetSettbySettIDResponse, so both results
        ''' can be handled by the same code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetSettlement4ReversalResult As DsProGenBo.LorvoVexSettlementTrnDataTable)
            MyBase.New
            Me.GetSettlement4ReversalResult = GetSettlement4ReversalResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTop1HoldingbyStock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTop1HoldingbyStockRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStock As String
        
        ''' <summary>
        ''' This request has a single stock string.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the stock code.
        ''' </summary>
        Public Sub New(ByVal v_sStock As String)
            MyBase.New
            Me.v_sStock = v_sStock
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTop1HoldingbyStockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTop1HoldingbyStockResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTop1HoldingbyStockResult As dsProBndFo.LorvoVexPositionMstHstDataTable
        
        ''' <summary>
        ''' The result is LorvoVexPositionMstHstDataTable from dsProBndFo, not from DsProGenBo as in
        ''' the two holding responses above. The short names match, but the classes differ and
        ''' cannot be assigned to each other.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetTop1HoldingbyStockResult As dsProBndFo.LorvoVexPositionMstHstDataTable)
            MyBase.New
            Me.GetTop1HoldingbyStockResult = GetTop1HoldingbyStockResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTrnbyFundStockTradeDTProdType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTrnbyFundStockTradeDTProdTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStock As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProdType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dtTradedate As Date
        
        ''' <summary>
        ''' This request has five members: four Strings (fund, stock, product type, trn code)
        ''' followed by the trade date.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The four leading Strings are adjacent, so only argument position keeps the fund, stock,
        ''' product type and trn code apart.
        ''' </summary>
        Public Sub New(ByVal v_sFund As String, ByVal v_sStock As String, ByVal v_sProdType As String, ByVal v_sTrnCode As String, ByVal v_dtTradedate As Date)
            MyBase.New
            Me.v_sFund = v_sFund
            Me.v_sStock = v_sStock
            Me.v_sProdType = v_sProdType
            Me.v_sTrnCode = v_sTrnCode
            Me.v_dtTradedate = v_dtTradedate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTrnbyFundStockTradeDTProdTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTrnbyFundStockTradeDTProdTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTrnbyFundStockTradeDTProdTypeResult As DsProGenBo.pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable
        
        ''' <summary>
        ''' The result is the typed
        ''' pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable from
        ''' DsProGenBo.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetTrnbyFundStockTradeDTProdTypeResult As DsProGenBo.pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable)
            MyBase.New
            Me.GetTrnbyFundStockTradeDTProdTypeResult = GetTrnbyFundStockTradeDTProdTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTrnbyMstBuyIDAccDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTrnbyMstBuyIDAccDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMstBuyID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtAccDate As Date
        
        ''' <summary>
        ''' This request has two members, v_sMstBuyID and v_dtAccDate.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The ID comes first, then the date.
        ''' </summary>
        Public Sub New(ByVal v_sMstBuyID As String, ByVal v_dtAccDate As Date)
            MyBase.New
            Me.v_sMstBuyID = v_sMstBuyID
            Me.v_dtAccDate = v_dtAccDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTrnbyMstBuyIDAccDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetTrnbyMstBuyIDAccDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTrnbyMstBuyIDAccDateResult As DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' The result is LorvoVexPositionTrnDataTable from DsProGenBo, the same type as the
        ''' coupon-transaction result.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed result.
        ''' </summary>
        Public Sub New(ByVal GetTrnbyMstBuyIDAccDateResult As DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            Me.GetTrnbyMstBuyIDAccDateResult = GetTrnbyMstBuyIDAccDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InitializeBondPurchaseDT", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InitializeBondPurchaseDTRequest
        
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
        Public v_iRange As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtTradeDate As Date
        
        ''' <summary>
        ''' This request has four members: fund code, stock code, v_iRange (0 unless set) and the
        ''' trade date.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code comes before stock code here, and both are Strings, so swapping them compiles.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_iRange = v_iRange
            Me.v_dtTradeDate = v_dtTradeDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InitializeBondPurchaseDTResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class InitializeBondPurchaseDTResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public InitializeBondPurchaseDTResult As System.Data.DataTable
        
        ''' <summary>
        ''' The result is a plain DataTable with no typed columns, so callers read its cells by
        ''' column name and cast them themselves.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the untyped result.
        ''' </summary>
        Public Sub New(ByVal InitializeBondPurchaseDTResult As System.Data.DataTable)
            MyBase.New
            Me.InitializeBondPurchaseDTResult = InitializeBondPurchaseDTResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadBondHoldingbyStock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class LoadBondHoldingbyStockRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_iRange As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAction As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_iBackDate As Integer
        
        ''' <summary>
        ''' This request has five members: stock, v_dtAccDate, v_iRange, v_sAction and v_iBackDate.
        ''' Both Integers default to 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_iRange and v_iBackDate are both Integers separated by a String. v_iBackDate exists
        ''' only in this request, not in the stock-and-fund variant.
        ''' </summary>
        Public Sub New(ByVal v_sStockCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String, ByVal v_iBackDate As Integer)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
            Me.v_dtAccDate = v_dtAccDate
            Me.v_iRange = v_iRange
            Me.v_sAction = v_sAction
            Me.v_iBackDate = v_iBackDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadBondHoldingbyStockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class LoadBondHoldingbyStockResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LoadBondHoldingbyStockResult As System.Data.DataTable
        
        ''' <summary>
        ''' The result is an untyped DataTable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the untyped result.
        ''' </summary>
        Public Sub New(ByVal LoadBondHoldingbyStockResult As System.Data.DataTable)
            MyBase.New
            Me.LoadBondHoldingbyStockResult = LoadBondHoldingbyStockResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadBondHoldingbyStocknFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class LoadBondHoldingbyStocknFundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iRange As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAction As String
        
        ''' <summary>
        ''' This request has five members: stock code, fund code, v_dtAccDate, v_iRange and
        ''' v_sAction. Unlike LoadBondHoldingbyStockRequest, it adds a fund code and has no
        ''' v_iBackDate.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stock comes first and fund second. Both are Strings, so the compiler does not catch a
        ''' swap.
        ''' </summary>
        Public Sub New(ByVal v_sStockCode As String, ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer, ByVal v_sAction As String)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
            Me.v_sFundCode = v_sFundCode
            Me.v_dtAccDate = v_dtAccDate
            Me.v_iRange = v_iRange
            Me.v_sAction = v_sAction
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadBondHoldingbyStocknFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class LoadBondHoldingbyStocknFundResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LoadBondHoldingbyStocknFundResult As System.Data.DataTable
        
        ''' <summary>
        ''' The result is an untyped DataTable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the untyped result.
        ''' </summary>
        Public Sub New(ByVal LoadBondHoldingbyStocknFundResult As System.Data.DataTable)
            MyBase.New
            Me.LoadBondHoldingbyStocknFundResult = LoadBondHoldingbyStocknFundResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBondTranOmgeoFlag", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBondTranOmgeoFlagRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public BondTranId As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public omgeoFlag As String
        
        ''' <summary>
        ''' This request has two String members, the transaction ID and the flag value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are Strings, so passing the flag first compiles and sends it as the
        ''' transaction ID.
        ''' </summary>
        Public Sub New(ByVal BondTranId As String, ByVal omgeoFlag As String)
            MyBase.New
            Me.BondTranId = BondTranId
            Me.omgeoFlag = omgeoFlag
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBondTranOmgeoFlagResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBondTranOmgeoFlagResponse
        
        ''' <summary>
        ''' The response has no body, so only the absence of a fault tells the caller that the
        ''' update call returned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBreachAppDT", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBreachAppDTRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTApp As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable
        
        ''' <summary>
        ''' The only member is a typed _FoDORDAVIOBreachAprTrnDataTable from DsProRskMo, so the
        ''' fifteen-column breach approval schema defined there is what this request sends.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the caller's breach table by reference until it is serialized, so rows added after
        ''' construction are included.
        ''' </summary>
        Public Sub New(ByVal DTApp As DsProRskMo._FoDORDAVIOBreachAprTrnDataTable)
            MyBase.New
            Me.DTApp = DTApp
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBreachAppDTResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBreachAppDTResponse
        
        ''' <summary>
        ''' The response body is empty. Nothing about the rows is returned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBreachAppDetDT", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBreachAppDetDTRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTAppDet As DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable
        
        ''' <summary>
        ''' The only member is the typed breach detail table from DsProRskMo, with its nine columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the caller's detail table by reference.
        ''' </summary>
        Public Sub New(ByVal DTAppDet As DsProRskMo._FoDORDAVIOBreachDetailTrnDataTable)
            MyBase.New
            Me.DTAppDet = DTAppDet
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBreachAppDetDTResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBreachAppDetDTResponse
        
        ''' <summary>
        ''' The response body is empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoBndTranUploadedFlag", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoBndTranUploadedFlagRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sWhere As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFlag As String
        
        ''' <summary>
        ''' This request has two String members, v_sWhere and v_sFlag, and both are sent as given.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are Strings, so their order is the only thing that keeps the two values
        ''' apart.
        ''' </summary>
        Public Sub New(ByVal v_sWhere As String, ByVal v_sFlag As String)
            MyBase.New
            Me.v_sWhere = v_sWhere
            Me.v_sFlag = v_sFlag
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoBndTranUploadedFlagResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoBndTranUploadedFlagResponse
        
        ''' <summary>
        ''' The response body is empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoBndTransaction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoBndTransactionRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DTFoBNDTRn As dsProBndFo.FoBndPositionTrnDataTable
        
        ''' <summary>
        ''' The only member is a typed FoBndPositionTrnDataTable, the same type that the bond
        ''' transaction queries return, so a table read through one of those queries fits this
        ''' request.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the caller's table by reference.
        ''' </summary>
        Public Sub New(ByVal DTFoBNDTRn As dsProBndFo.FoBndPositionTrnDataTable)
            MyBase.New
            Me.DTFoBNDTRn = DTFoBNDTRn
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoBndTransactionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoBndTransactionResponse
        
        ''' <summary>
        ''' The response body is empty, so changes the service makes to the table do not come back
        ''' through this message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoBndTrnbyDT", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoBndTrnbyDTRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DTBnd As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStock As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCurr As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iFrequency As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_dtValueDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_dYield As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_dPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_dMaxPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public v_dtLCD As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public v_dtNCD As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public v_iTranMethod As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public v_dWSPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public v_iCrossTrade As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemark As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDealerName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        ''' <summary>
        ''' This request has 18 members. r_sErrMsg, at Order 17, is sent in the request and also
        ''' returned in UpdateFoBndTrnbyDTResponse, so the caller has to read the message from the
        ''' response rather than from its own field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The order runs table, stock, settlement currency, frequency, the two dates, CP code,
        ''' yield, price, max price, the two coupon dates, method, WS price, cross trade, remark,
        ''' dealer and error message. v_dYield, v_dPrice and v_dMaxPrice are adjacent Doubles.
        ''' </summary>
        Public Sub New(ByVal v_DTBnd As System.Data.DataTable, ByVal v_sStock As String, ByVal v_sSettCurr As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_dYield As Double, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_iTranMethod As Integer, ByVal v_dWSPrice As Double, ByVal v_iCrossTrade As Integer, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal r_sErrMsg As String)
            MyBase.New
            Me.v_DTBnd = v_DTBnd
            Me.v_sStock = v_sStock
            Me.v_sSettCurr = v_sSettCurr
            Me.v_iFrequency = v_iFrequency
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dtValueDate = v_dtValueDate
            Me.v_sCPCode = v_sCPCode
            Me.v_dYield = v_dYield
            Me.v_dPrice = v_dPrice
            Me.v_dMaxPrice = v_dMaxPrice
            Me.v_dtLCD = v_dtLCD
            Me.v_dtNCD = v_dtNCD
            Me.v_iTranMethod = v_iTranMethod
            Me.v_dWSPrice = v_dWSPrice
            ' v_iCrossTrade is an Integer here, matching BondEVTRequest rather than the Boolean
            ' cross-trade fields of the limit requests.
            Me.v_iCrossTrade = v_iCrossTrade
            Me.v_sRemark = v_sRemark
            Me.v_sDealerName = v_sDealerName
            ' Whatever the caller places in r_sErrMsg is sent out as a request member; it is
            ' separate from the value the response returns.
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoBndTrnbyDTResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoBndTrnbyDTResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        ''' <summary>
        ''' The response carries only r_sErrMsg. Nothing sent is nil, and an empty string is an
        ''' empty element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned message.
        ''' </summary>
        Public Sub New(ByVal r_sErrMsg As String)
            MyBase.New
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoBndTrnbyDTWS", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoBndTrnbyDTWSRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DTBnd As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStock As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCurr As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iFrequency As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_dtValueDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_dYield As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_dPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_dMaxPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public v_dtLCD As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public v_dtNCD As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public v_iTranMethod As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public v_dWSPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public ws_dYield As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public v_iCrossTrade As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemark As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDealerName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sGlobalFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public v_dAllocateUnit As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public v_dMarketValue As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public v_dAccruedInt As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public v_dWSProfit As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public v_dProceed As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        Public v_dWSSettValue As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public v_dOtherfee As Double
        
        ''' <summary>
        ''' This request has 28 members. Orders 0 to 13 match UpdateFoBndTrnbyDTRequest; ws_dYield
        ''' is inserted at 14, which moves v_iCrossTrade, v_sRemark, v_sDealerName and r_sErrMsg one
        ''' place later, and v_dtAccDate through v_dOtherfee are added at 19 to 27.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Because of the inserted ws_dYield, a call copied from UpdateFoBndTrnbyDTRequest would
        ''' pass its cross-trade Integer where a Double is expected. That converts implicitly, so
        ''' the call may compile and shift every later argument.
        ''' </summary>
        Public Sub New(ByVal v_DTBnd As System.Data.DataTable, ByVal v_sStock As String, ByVal v_sSettCurr As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sCPCode As String, ByVal v_dYield As Double, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_iTranMethod As Integer, ByVal v_dWSPrice As Double, ByVal ws_dYield As Double, ByVal v_iCrossTrade As Integer, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal r_sErrMsg As String, ByVal v_dtAccDate As Date, ByVal sGlobalFundCode As String, ByVal v_dAllocateUnit As Double, ByVal v_dMarketValue As Double, ByVal v_dAccruedInt As Double, ByVal v_dWSProfit As Double, ByVal v_dProceed As Double, ByVal v_dWSSettValue As Double, ByVal v_dOtherfee As Double)
            MyBase.New
            Me.v_DTBnd = v_DTBnd
            Me.v_sStock = v_sStock
            Me.v_sSettCurr = v_sSettCurr
            Me.v_iFrequency = v_iFrequency
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dtValueDate = v_dtValueDate
            Me.v_sCPCode = v_sCPCode
            Me.v_dYield = v_dYield
            Me.v_dPrice = v_dPrice
            Me.v_dMaxPrice = v_dMaxPrice
            Me.v_dtLCD = v_dtLCD
            Me.v_dtNCD = v_dtNCD
            Me.v_iTranMethod = v_iTranMethod
            Me.v_dWSPrice = v_dWSPrice
            ' ws_dYield sits between v_dWSPrice and v_iCrossTrade and has its own slot, apart from
            ' v_dYield at Order 7.
            Me.ws_dYield = ws_dYield
            Me.v_iCrossTrade = v_iCrossTrade
            Me.v_sRemark = v_sRemark
            Me.v_sDealerName = v_sDealerName
            Me.r_sErrMsg = r_sErrMsg
            Me.v_dtAccDate = v_dtAccDate
            Me.sGlobalFundCode = sGlobalFundCode
            ' The seven Doubles from v_dAllocateUnit to v_dOtherfee follow in one run and default
            ' to 0, so an omitted fee is sent as an actual zero.
            Me.v_dAllocateUnit = v_dAllocateUnit
            Me.v_dMarketValue = v_dMarketValue
            Me.v_dAccruedInt = v_dAccruedInt
            Me.v_dWSProfit = v_dWSProfit
            Me.v_dProceed = v_dProceed
            Me.v_dWSSettValue = v_dWSSettValue
            Me.v_dOtherfee = v_dOtherfee
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoBndTrnbyDTWSResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoBndTrnbyDTWSResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        ''' <summary>
        ''' As in the non-WS update, the reply returns only r_sErrMsg.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned message.
        ''' </summary>
        Public Sub New(ByVal r_sErrMsg As String)
            MyBase.New
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadBoBndbyTranID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UploadBoBndbyTranIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFoTrnID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUploadFlag As String
        
        ''' <summary>
        ''' This request has two Strings, v_sFoTrnID and v_sUploadFlag.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are Strings, so their order is the only guard against swapping the ID
        ''' and the flag.
        ''' </summary>
        Public Sub New(ByVal v_sFoTrnID As String, ByVal v_sUploadFlag As String)
            MyBase.New
            Me.v_sFoTrnID = v_sFoTrnID
            Me.v_sUploadFlag = v_sUploadFlag
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadBoBndbyTranIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UploadBoBndbyTranIDResponse
        
        ''' <summary>
        ''' The response body is empty, so completion is known only from the call returning without
        ''' a fault.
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
        ''' Backing field for MessageText. It is written only through the property, so every change
        ''' raises PropertyChanged.
        ''' </summary>
        Private messageTextField As String
        
        ''' <summary>
        ''' Backing field for StackTraceText, handled the same way as messageTextField.
        ''' </summary>
        Private stackTraceTextField As String
        
        ''' <summary>
        ''' VB keeps the handler list for this event in a hidden field named PropertyChangedEvent,
        ''' which RaisePropertyChanged reads below.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Order 0 puts MessageText before StackTraceText in the serialized fault, and IsNullable
        ''' lets a Nothing message travel as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                ' Returns the stored text, or Nothing when the fault arrived with a nil element.
                Return Me.messageTextField
            End Get
            Set
                ' Stores the new value first, so handlers reading MessageText during the event see
                ' the updated text.
                Me.messageTextField = value
                ' The event is raised on every set, including when the new value equals the old
                ' one, because the setter does not compare them.
                Me.RaisePropertyChanged("MessageText")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places the stack text after the message. It is also nullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property StackTraceText() As String
            Get
                Return Me.stackTraceTextField
            End Get
            Set
                ' Stores the value before raising the event, in the same order as the MessageText
                ' setter.
                Me.stackTraceTextField = value
                ' The name passed here must match the property name exactly, or listeners bound to
                ' StackTraceText will miss the change.
                Me.RaisePropertyChanged("StackTraceText")
            End Set
        End Property
        
        ''' <summary>
        ''' The setters of both properties route their notification through this method, passing the
        ''' property name as a string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the handler list into a local first, so a handler removed on another thread
            ' between the check and the call cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers, the local is Nothing and nothing is raised.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invokes all subscribed handlers with this object as sender and a new
                ' PropertyChangedEventArgs carrying the property name.
                propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
