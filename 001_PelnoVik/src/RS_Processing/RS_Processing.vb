' Carries the request and response messages for four remote operations, named by their wrappers as
' RecreateFWDEvent, RecreateCashEvent, CreateBAEvent and LoanEVT. Each Request class is a wrapped
' message contract: its public fields become child elements of one wrapper element named after the
' operation, written in ascending Order. Each Response class declares no body members, so a reply
' is only an empty wrapper element and returns no data. A caller fills a Request with the
' parameterless constructor plus field assignments, or with the all-argument constructor, and
' sends it. The classes share no state; what ties them to the service is the wire shape: wrapper
' names, element names, types and Order values.
Namespace RS_Processing
    
    ''' <summary>
    ''' The debugger steps over this class's members, and editors may hide it from completion lists
    ''' under the Advanced browsable state. Neither attribute changes what goes on the wire; the
    ''' MessageContract attribute below does. Its wrapper element is named RecreateFWDEvent, without
    ''' the Request suffix. So renaming the class is harmless, but changing WrapperName or
    ''' WrapperNamespace breaks matching with the service.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="RecreateFWDEvent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RecreateFWDEventRequest
        
        ''' <summary>
        ''' With no Name given, the element name comes from the field name, so renaming a field
        ''' renames its element. Order 0 puts it first inside the wrapper. IsNullable on the
        ''' XmlElement attribute means a Nothing string is still written, as an element marked nil,
        ''' rather than left out. Every String field here carries the same pairing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCloseID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Date, Double, Decimal, Integer and Boolean fields have no IsNullable because a value
        ''' type cannot be Nothing. A Date left unassigned is sent as DateTime.MinValue (midnight, 1
        ''' January of year 1), not omitted. The service cannot tell "not set" from that value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public v_dtTradeDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public v_dtSettleDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public v_dtMaturityDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public v_dtAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public v_dtFixDate As Date
        
        ''' <summary>
        ''' The amounts in this contract mix Double and Decimal: face value and settled amounts are
        ''' Double, while the exchange rate and both forward-point fields are Decimal. Moving a
        ''' field between the two types changes its XML schema type as well as its precision.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public v_dFaceValue As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public v_dSettledAmt As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        ''' <summary>
        ''' This is Decimal here but Double in LoanEVTRequest. Values copied from one contract to
        ''' the other therefore need an explicit conversion, and Decimal to Double can lose digits
        ''' beyond about 15 significant figures.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public v_dExRate As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13)>  _
        Public v_dFwdPointClient As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)>  _
        Public v_dFwdPointBank As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15)>  _
        Public v_dWSRefPrice As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16)>  _
        Public v_dClientRefPrice As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=17)>  _
        Public v_dSettledBnkAmt As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=18)>  _
        Public v_dWSProfit As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=19), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCurrency As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=20), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=21), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCustodianCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=22), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemarks As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=23)>  _
        Public v_dtDealerKeyInDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=24), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDealerKeyInBy As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=25), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sGroupID As String
        
        ''' <summary>
        ''' The three Boolean members sit at Orders 26 to 28. An unset Boolean is sent as False, so
        ''' the service receives an explicit false rather than a missing value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=26)>  _
        Public v_bBOKeyInDeal As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=27)>  _
        Public v_bAutoSettleMaturity As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=28)>  _
        Public v_bReverse As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=29), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sHedgeTagKey As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=30), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMasterBuyID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=31), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sValCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=32), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOpenRefNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=33)>  _
        Public v_dtPurchaseDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=34), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRefNo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=35)>  _
        Public v_dCloseRefPrice As Double
        
        ''' <summary>
        ''' This last body member, Order 36, is an Integer and defaults to 0 when unassigned. Adding
        ''' a new field means giving it an Order above 36 and matching the service's expected
        ''' sequence. Reusing or reshuffling Order numbers changes element order and can break
        ''' deserialization on the receiving side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=36)>  _
        Public v_iDeliverFXFlag As Integer
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create the object on receipt. It also
        ''' lets a caller set only some fields, and the rest keep their defaults: Nothing for
        ''' strings, 0 for numbers, False for Booleans, DateTime.MinValue for dates.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the same sequence as the Order values 0 to 36. Positional callers
        ''' are therefore sensitive to that sequence. Many adjacent parameters share a type, for
        ''' example the five Dates after v_sFundCode, so a swapped argument compiles silently and
        ''' sends wrong data.
        ''' </summary>
        Public Sub New(ByVal v_sTrnID As String, ByVal v_sTrnCloseID As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtAccDate As Date, ByVal v_dtFixDate As Date, ByVal v_dFaceValue As Double, ByVal v_dSettledAmt As Double, ByVal v_sCPCode As String, ByVal v_dExRate As Decimal, ByVal v_dFwdPointClient As Decimal, ByVal v_dFwdPointBank As Decimal, ByVal v_dWSRefPrice As Double, ByVal v_dClientRefPrice As Double, ByVal v_dSettledBnkAmt As Double, ByVal v_dWSProfit As Double, ByVal v_sSettCurrency As String, ByVal v_sStockCode As String, ByVal v_sCustodianCode As String, ByVal v_sRemarks As String, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_sGroupID As String, ByVal v_bBOKeyInDeal As Boolean, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_bReverse As Boolean, ByVal v_sHedgeTagKey As String, ByVal v_sMasterBuyID As String, ByVal v_sValCode As String, ByVal v_sOpenRefNo As String, ByVal v_dtPurchaseDate As Date, ByVal v_sRefNo As String, ByVal v_dCloseRefPrice As Double, ByVal v_iDeliverFXFlag As Integer)
            MyBase.New
            ' Each assignment uses Me because the parameter shadows the field of the same name.
            ' Without Me, the line would assign the parameter to itself and leave the field at its
            ' default.
            Me.v_sTrnID = v_sTrnID
            Me.v_sTrnCloseID = v_sTrnCloseID
            Me.v_sTrnCode = v_sTrnCode
            Me.v_sFundCode = v_sFundCode
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dtSettleDate = v_dtSettleDate
            Me.v_dtMaturityDate = v_dtMaturityDate
            Me.v_dtAccDate = v_dtAccDate
            Me.v_dtFixDate = v_dtFixDate
            Me.v_dFaceValue = v_dFaceValue
            Me.v_dSettledAmt = v_dSettledAmt
            Me.v_sCPCode = v_sCPCode
            Me.v_dExRate = v_dExRate
            Me.v_dFwdPointClient = v_dFwdPointClient
            Me.v_dFwdPointBank = v_dFwdPointBank
            Me.v_dWSRefPrice = v_dWSRefPrice
            Me.v_dClientRefPrice = v_dClientRefPrice
            Me.v_dSettledBnkAmt = v_dSettledBnkAmt
            Me.v_dWSProfit = v_dWSProfit
            Me.v_sSettCurrency = v_sSettCurrency
            Me.v_sStockCode = v_sStockCode
            Me.v_sCustodianCode = v_sCustodianCode
            Me.v_sRemarks = v_sRemarks
            Me.v_dtDealerKeyInDate = v_dtDealerKeyInDate
            Me.v_sDealerKeyInBy = v_sDealerKeyInBy
            Me.v_sGroupID = v_sGroupID
            Me.v_bBOKeyInDeal = v_bBOKeyInDeal
            Me.v_bAutoSettleMaturity = v_bAutoSettleMaturity
            Me.v_bReverse = v_bReverse
            Me.v_sHedgeTagKey = v_sHedgeTagKey
            Me.v_sMasterBuyID = v_sMasterBuyID
            Me.v_sValCode = v_sValCode
            Me.v_sOpenRefNo = v_sOpenRefNo
            Me.v_dtPurchaseDate = v_dtPurchaseDate
            Me.v_sRefNo = v_sRefNo
            Me.v_dCloseRefPrice = v_dCloseRefPrice
            Me.v_iDeliverFXFlag = v_iDeliverFXFlag
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply wrapper for RecreateFWDEvent has no body members. Receiving it only signals that
    ''' the call returned without a fault; any outcome data must come from elsewhere.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="RecreateFWDEventResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RecreateFWDEventResponse
        
        ''' <summary>
        ''' The only constructor is needed so the serializer can create the empty reply object.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper element is named RecreateCashEvent. The 23 body members run from Order 0 to 22
    ''' and carry no transaction or close identifier, unlike RecreateFWDEventRequest. Its first
    ''' field is v_sTrnCode.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="RecreateCashEvent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RecreateCashEventRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtTradeDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public v_dtMaturityDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCur As String
        
        ''' <summary>
        ''' Rate and face-value amounts in this contract are Double, so fractional values use binary
        ''' floating point. For example, 0.1 is stored only approximately before serialization.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public v_dbIntRate As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public v_dbUnitFaceValue As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCustodianCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceBankAcc As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemarks As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sKeyInBy As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13)>  _
        Public v_dtKeyInDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTranIDPlacement As String
        
        ''' <summary>
        ''' Each Boolean here is a separate member from the Date that follows it, such as
        ''' v_bBackAccDatePlace and v_BackAccDatePlace. Nothing in this class links them, so both
        ''' are always serialized. When the Boolean is False, the Date still goes out, as
        ''' DateTime.MinValue if unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15)>  _
        Public v_bBackAccDatePlace As Boolean
        
        ''' <summary>
        ''' These Date fields lack the dt marker that the other dates use, and they keep their names
        ''' exactly as written. The element name on the wire is the field name, so it must stay as
        ''' it is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16)>  _
        Public v_BackAccDatePlace As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=17)>  _
        Public v_bBackAccDateMature As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=18)>  _
        Public v_BackAccDateMature As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=19)>  _
        Public v_bAutoSettleMaturity As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=20)>  _
        Public v_dbInterestReceived As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=21), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettleGroupOmnibus As String
        
        ''' <summary>
        ''' This is the only Integer in this contract, at the final Order 22. Any new member must
        ''' follow it at Order 23 or higher to keep the existing sequence intact.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=22)>  _
        Public v_iCshAccruedValuation As Integer
        
        ''' <summary>
        ''' The serializer uses this constructor on receipt. Callers can use it to set members one
        ''' by one instead of passing all 23 arguments.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order matches Order 0 through 22. Adjacent Strings such as
        ''' v_sCustodianCode, v_sSourceBankAcc, v_sRemarks and v_sKeyInBy are easy to transpose
        ''' without any compile error.
        ''' </summary>
        Public Sub New(ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_sCustodianCode As String, ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_BackAccDatePlace As Date, ByVal v_bBackAccDateMature As Boolean, ByVal v_BackAccDateMature As Date, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_dbInterestReceived As Double, ByVal v_sSettleGroupOmnibus As String, ByVal v_iCshAccruedValuation As Integer)
            MyBase.New
            Me.v_sTrnCode = v_sTrnCode
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dtMaturityDate = v_dtMaturityDate
            Me.v_sCPCode = v_sCPCode
            Me.v_sSettCur = v_sSettCur
            Me.v_dbIntRate = v_dbIntRate
            Me.v_dbUnitFaceValue = v_dbUnitFaceValue
            Me.v_sCustodianCode = v_sCustodianCode
            Me.v_sSourceBankAcc = v_sSourceBankAcc
            Me.v_sRemarks = v_sRemarks
            Me.v_sKeyInBy = v_sKeyInBy
            Me.v_dtKeyInDate = v_dtKeyInDate
            Me.v_sTranIDPlacement = v_sTranIDPlacement
            Me.v_bBackAccDatePlace = v_bBackAccDatePlace
            Me.v_BackAccDatePlace = v_BackAccDatePlace
            Me.v_bBackAccDateMature = v_bBackAccDateMature
            Me.v_BackAccDateMature = v_BackAccDateMature
            Me.v_bAutoSettleMaturity = v_bAutoSettleMaturity
            Me.v_dbInterestReceived = v_dbInterestReceived
            Me.v_sSettleGroupOmnibus = v_sSettleGroupOmnibus
            Me.v_iCshAccruedValuation = v_iCshAccruedValuation
        End Sub
    End Class
    
    ''' <summary>
    ''' The empty reply wrapper for RecreateCashEvent carries nothing back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="RecreateCashEventResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RecreateCashEventResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper element is named CreateBAEvent. Its members repeat most of
    ''' RecreateCashEventRequest but begin at v_sFundCode with no transaction code, so the same
    ''' field sits at an Order one lower here. For example, v_sStockCode is Order 1 in this class
    ''' and Order 2 in RecreateCashEventRequest. Copying attribute lines between the two classes
    ''' without renumbering would misplace elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="CreateBAEvent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CreateBAEventRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dtTradeDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtMaturityDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCur As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public v_dbIntRate As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public v_dbUnitFaceValue As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCustodianCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSourceBankAcc As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemarks As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sKeyInBy As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public v_dtKeyInDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTranIDPlacement As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)>  _
        Public v_bBackAccDatePlace As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15)>  _
        Public v_BackAccDatePlace As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16)>  _
        Public v_bBackAccDateMature As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=17)>  _
        Public v_BackAccDateMature As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=18)>  _
        Public v_bAutoSettleMaturity As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=19)>  _
        Public v_dbInterestReceived As Double
        
        ''' <summary>
        ''' This replaces v_sSettleGroupOmnibus from the cash contract at the same Order 20. Both
        ''' classes serialize a nullable string in that slot, but under different element names.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=20), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBACode As String
        
        ''' <summary>
        ''' Despite the i prefix, this member is a Double, and it serializes as a floating-point
        ''' value. Changing it to Integer would change the schema type and truncate fractional
        ''' amounts.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=21)>  _
        Public v_iPaidAmount As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order matches Order 0 through 21. The last two parameters are a String then
        ''' a Double, in the same order as the fields.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_sCustodianCode As String, ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_BackAccDatePlace As Date, ByVal v_bBackAccDateMature As Boolean, ByVal v_BackAccDateMature As Date, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_dbInterestReceived As Double, ByVal v_sBACode As String, ByVal v_iPaidAmount As Double)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dtMaturityDate = v_dtMaturityDate
            Me.v_sCPCode = v_sCPCode
            Me.v_sSettCur = v_sSettCur
            Me.v_dbIntRate = v_dbIntRate
            Me.v_dbUnitFaceValue = v_dbUnitFaceValue
            Me.v_sCustodianCode = v_sCustodianCode
            Me.v_sSourceBankAcc = v_sSourceBankAcc
            Me.v_sRemarks = v_sRemarks
            Me.v_sKeyInBy = v_sKeyInBy
            Me.v_dtKeyInDate = v_dtKeyInDate
            Me.v_sTranIDPlacement = v_sTranIDPlacement
            Me.v_bBackAccDatePlace = v_bBackAccDatePlace
            Me.v_BackAccDatePlace = v_BackAccDatePlace
            Me.v_bBackAccDateMature = v_bBackAccDateMature
            Me.v_BackAccDateMature = v_BackAccDateMature
            Me.v_bAutoSettleMaturity = v_bAutoSettleMaturity
            Me.v_dbInterestReceived = v_dbInterestReceived
            Me.v_sBACode = v_sBACode
            Me.v_iPaidAmount = v_iPaidAmount
        End Sub
    End Class
    
    ''' <summary>
    ''' The empty reply wrapper for CreateBAEvent. The call yields no body data.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="CreateBAEventResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CreateBAEventResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper element is LoanEVT, matching the operation name exactly. This differs from the
    ''' other three pairs, where the Request and Response class names add a suffix to the wrapper
    ''' name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="LoanEVT", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoanEVTRequest
        
        ''' <summary>
        ''' The two identifiers lead the message at Orders 0 and 1, ahead of the four Dates at
        ''' Orders 2 to 5.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sEventID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMasterID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dtTradeDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dtAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public v_dtSettleDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public v_dtValueDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sLoanAccCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Money amounts in this contract are Decimal, while the rates (interest, penalty and
        ''' exchange) are Double. For example, v_dIntRate is Double but v_dIntAmt is Decimal. Any
        ''' arithmetic combining them needs a conversion first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public v_dSCNetProceed As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public v_dPrincipalAmt As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public v_dIntRate As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public v_dIntAmt As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13)>  _
        Public v_dPenaltyRate As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)>  _
        Public v_dPenaltyAmt As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15)>  _
        Public v_dExpenses As Decimal
        
        ''' <summary>
        ''' In this contract the exchange rate is a Double, whereas RecreateFWDEventRequest declares
        ''' its v_dExRate as Decimal.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16)>  _
        Public v_dExRate As Double
        
        ''' <summary>
        ''' These two Dates, like every Date here, are sent as DateTime.MinValue when left unset,
        ''' because Date cannot be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=17)>  _
        Public v_dtLPD As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=18)>  _
        Public v_dtNPD As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=19), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=20), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemarks As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=21), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParcelID As String
        
        ''' <summary>
        ''' The name carries an ov prefix rather than v, but it is still a request body member at
        ''' Order 22, sent from caller to service. The Response class below declares no members, so
        ''' nothing comes back through this field. Its element name is ov_bAutoSettle, so renaming
        ''' it changes the wire format.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=22)>  _
        Public ov_bAutoSettle As Boolean
        
        ''' <summary>
        ''' The serializer needs this constructor to create the message. Any field not assigned
        ''' afterward keeps its type default.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow Order 0 through 22. The Decimal and Double parameters alternate
        ''' from v_dPrincipalAmt through v_dExRate. Because Visual Basic widens numbers implicitly,
        ''' passing one in the other's slot can still compile.
        ''' </summary>
        Public Sub New(ByVal v_sEventID As String, ByVal v_sMasterID As String, ByVal v_dtTradeDate As Date, ByVal v_dtAccDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dtValueDate As Date, ByVal v_sLoanAccCode As String, ByVal v_sFundCode As String, ByVal v_dSCNetProceed As Decimal, ByVal v_sTrnCode As String, ByVal v_dPrincipalAmt As Decimal, ByVal v_dIntRate As Double, ByVal v_dIntAmt As Decimal, ByVal v_dPenaltyRate As Double, ByVal v_dPenaltyAmt As Decimal, ByVal v_dExpenses As Decimal, ByVal v_dExRate As Double, ByVal v_dtLPD As Date, ByVal v_dtNPD As Date, ByVal v_sCPCode As String, ByVal v_sRemarks As String, ByVal v_sParcelID As String, ByVal ov_bAutoSettle As Boolean)
            MyBase.New
            Me.v_sEventID = v_sEventID
            Me.v_sMasterID = v_sMasterID
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dtAccDate = v_dtAccDate
            Me.v_dtSettleDate = v_dtSettleDate
            Me.v_dtValueDate = v_dtValueDate
            Me.v_sLoanAccCode = v_sLoanAccCode
            Me.v_sFundCode = v_sFundCode
            Me.v_dSCNetProceed = v_dSCNetProceed
            Me.v_sTrnCode = v_sTrnCode
            Me.v_dPrincipalAmt = v_dPrincipalAmt
            Me.v_dIntRate = v_dIntRate
            Me.v_dIntAmt = v_dIntAmt
            Me.v_dPenaltyRate = v_dPenaltyRate
            Me.v_dPenaltyAmt = v_dPenaltyAmt
            Me.v_dExpenses = v_dExpenses
            Me.v_dExRate = v_dExRate
            Me.v_dtLPD = v_dtLPD
            Me.v_dtNPD = v_dtNPD
            Me.v_sCPCode = v_sCPCode
            Me.v_sRemarks = v_sRemarks
            Me.v_sParcelID = v_sParcelID
            Me.ov_bAutoSettle = ov_bAutoSettle
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply wrapper for LoanEVT has no body members. Its wrapper name is LoanEVTResponse, the
    ''' same as the class name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="LoanEVTResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class LoanEVTResponse
        
        ''' <summary>
        ''' This constructor exists only so the serializer can create the empty reply on receipt.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
End Namespace
