Option Strict Off
Option Explicit On

Namespace RS_RadarDerivative
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLNKFoList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLNKFoListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' The parameterless constructor lets the messaging layer create an empty instance and then
        ''' fill each body member from the incoming XML. Built this way, v_dtTradeDate holds
        ''' Date.MinValue and v_sFundCode holds Nothing until set. The Date member is still written
        ''' on send, because a value-type field has no absent state.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a wrapped GetLNKFoList request in one step. The parameters come in
        ''' trade-date-then-fund-code order, matching the Order values 0 and 1 that fix the order of
        ''' the two elements inside the wrapper.
        ''' </summary>
        Public Sub New(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String)
            MyBase.New
            ' Me. is required here because each parameter shadows the field of the same name.
            ' Without it the statement would assign the parameter to itself and leave the field at
            ' its default.
            Me.v_dtTradeDate = v_dtTradeDate
            ' A Nothing fund code is kept as Nothing. Because the field is marked IsNullable, the
            ' XmlSerializer writes it as a nil element rather than dropping it from the message.
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLNKFoListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLNKFoListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLNKFoListResult As DsProDevFo.FoLnkPositionTrnDataTable
        
        ''' <summary>
        ''' Used when the reply is read. The instance starts with GetLNKFoListResult set to Nothing,
        ''' and the deserializer assigns the table from the single body element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an already filled FoLnkPositionTrnDataTable as the sole body member at Order 0.
        ''' The reference passed in is stored, so rows the caller adds afterwards, before sending,
        ''' are part of what gets written.
        ''' </summary>
        Public Sub New(ByVal GetLNKFoListResult As DsProDevFo.FoLnkPositionTrnDataTable)
            MyBase.New
            ' The same table type is returned by the GetLNKFoTrnByTrnID, GetLNKFoTrnByOrderID,
            ' GetLNKFoTrn and GetLNKFoTrnByFund responses and sent by UpdateFOLNKTranRequest, so
            ' rows read through any of them share one column layout.
            Me.GetLNKFoListResult = GetLNKFoListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveLNKFoTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveLNKFoTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOrderID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBaseCurr As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAltCurr As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_dtValueDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_dtExpiryDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_dtMaturityDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public v_dtPayDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public v_iTenor As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public v_dPrincipalAmt As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public v_dYield As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public v_dWSYield As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public v_dSpotRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public v_dStrikeRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public v_dSettleAmount As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public v_dWSProfit As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public v_dWSSettleValue As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRepresentativeID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemarks As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUploaded As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public v_dCurrentMktYield As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBankAccNo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sInstructionID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTreasuryDealer As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrencyPair As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCurr As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public v_dPriceMultiple As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sUnderlyingAsset As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32)>  _
        Public v_iExcelBasis As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=33)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sValCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=34)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDerType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=35)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=36)>  _
        Public v_dLNPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=37)>  _
        Public v_dUnderlyingUnit As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=38)>  _
        Public v_dExchgRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=39)>  _
        Public v_dMaturityProfit As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=40)>  _
        Public v_bConvUnderlying As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=41)>  _
        Public v_dHandlingRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=42)>  _
        Public v_dHandlingFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=43)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sMaturityMasterID As String
        
        ''' <summary>
        ''' The parameterless form leaves all 44 members at their defaults. That is 20 strings as
        ''' Nothing, 5 dates at Date.MinValue, 16 doubles and 2 integers at 0, and v_bConvUnderlying
        ''' at False. Every value-type member is still written on send, so a caller filling fields
        ''' one at a time must set each date, rate and amount it means to pass, or zero and
        ''' Date.MinValue go out in its place.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Positional constructor for all 44 body members. The parameters follow Order 0 through 43
        ''' exactly, so v_sTrnID becomes the first element inside the SaveLNKFoTrn wrapper and
        ''' v_sMaturityMasterID the last. Long runs share one type, such as the five consecutive
        ''' Date parameters and many adjacent Double parameters. Swapping two such arguments
        ''' compiles and silently sends wrong data, so named arguments are the practical guard when
        ''' calling this.
        ''' </summary>
        Public Sub New(ByVal v_sTrnID As String, ByVal v_sOrderID As String, ByVal v_sFundCode As String, ByVal v_sBaseCurr As String, ByVal v_sAltCurr As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtExpiryDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtPayDate As Date, ByVal v_iTenor As Integer, ByVal v_dPrincipalAmt As Double, ByVal v_dYield As Double, ByVal v_dWSYield As Double, ByVal v_dSpotRate As Double, ByVal v_dStrikeRate As Double, ByVal v_dSettleAmount As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettleValue As Double, ByVal v_sRepresentativeID As String, ByVal v_sCPCode As String, ByVal v_sRemarks As String, ByVal v_sUploaded As String, ByVal v_dCurrentMktYield As Double, ByVal v_sBankAccNo As String, ByVal v_sInstructionID As String, ByVal v_sTreasuryDealer As String, ByVal v_sCurrencyPair As String, ByVal v_sSettCurr As String, ByVal v_dPriceMultiple As Double, ByVal v_sUnderlyingAsset As String, ByVal v_iExcelBasis As Integer, ByVal v_sValCode As String, ByVal v_sDerType As String, ByVal v_sTrnCode As String, ByVal v_dLNPrice As Double, ByVal v_dUnderlyingUnit As Double, ByVal v_dExchgRate As Double, ByVal v_dMaturityProfit As Double, ByVal v_bConvUnderlying As Boolean, ByVal v_dHandlingRate As Double, ByVal v_dHandlingFee As Double, ByVal v_sMaturityMasterID As String)
            MyBase.New
            ' Assignments run in the same sequence as the Order values, so comparing this block
            ' line by line against the member declarations is the quickest way to spot a missing
            ' or doubled field after an edit.
            Me.v_sTrnID = v_sTrnID
            Me.v_sOrderID = v_sOrderID
            Me.v_sFundCode = v_sFundCode
            Me.v_sBaseCurr = v_sBaseCurr
            Me.v_sAltCurr = v_sAltCurr
            Me.v_sStockCode = v_sStockCode
            ' The five Date members (trade, value, expiry, maturity, pay) are copied exactly as
            ' given. Nothing in this class relates them to one another, so a value date before the
            ' trade date, for example, reaches the service unchanged.
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dtValueDate = v_dtValueDate
            Me.v_dtExpiryDate = v_dtExpiryDate
            Me.v_dtMaturityDate = v_dtMaturityDate
            Me.v_dtPayDate = v_dtPayDate
            ' v_iTenor is carried as a separate Integer rather than derived from the dates. A
            ' tenor that disagrees with the trade and maturity dates passed alongside it is sent
            ' as it stands.
            Me.v_iTenor = v_iTenor
            ' From here the Double members travel as plain floating-point numbers. This
            ' constructor neither rounds nor scales amounts, rates or yields, so whatever unit the
            ' caller uses is the unit the service receives.
            Me.v_dPrincipalAmt = v_dPrincipalAmt
            Me.v_dYield = v_dYield
            Me.v_dWSYield = v_dWSYield
            Me.v_dSpotRate = v_dSpotRate
            Me.v_dStrikeRate = v_dStrikeRate
            Me.v_dSettleAmount = v_dSettleAmount
            Me.v_dWSProfit = v_dWSProfit
            Me.v_dWSSettleValue = v_dWSSettleValue
            ' String members such as v_sRepresentativeID may be Nothing. With IsNullable set, the
            ' XmlSerializer writes them as nil elements, which the receiver can tell apart from an
            ' empty string.
            Me.v_sRepresentativeID = v_sRepresentativeID
            Me.v_sCPCode = v_sCPCode
            Me.v_sRemarks = v_sRemarks
            Me.v_sUploaded = v_sUploaded
            ' v_dCurrentMktYield is a Double that sits among string members in the element order
            ' (Order 24). Keeping this assignment in sequence keeps the block readable against the
            ' Order values.
            Me.v_dCurrentMktYield = v_dCurrentMktYield
            Me.v_sBankAccNo = v_sBankAccNo
            Me.v_sInstructionID = v_sInstructionID
            Me.v_sTreasuryDealer = v_sTreasuryDealer
            Me.v_sCurrencyPair = v_sCurrencyPair
            Me.v_sSettCurr = v_sSettCurr
            Me.v_dPriceMultiple = v_dPriceMultiple
            Me.v_sUnderlyingAsset = v_sUnderlyingAsset
            ' v_iExcelBasis is passed through as an Integer. No range is checked here, so any
            ' value the caller supplies, including 0 from an unset field, is sent.
            Me.v_iExcelBasis = v_iExcelBasis
            Me.v_sValCode = v_sValCode
            Me.v_sDerType = v_sDerType
            Me.v_sTrnCode = v_sTrnCode
            Me.v_dLNPrice = v_dLNPrice
            Me.v_dUnderlyingUnit = v_dUnderlyingUnit
            Me.v_dExchgRate = v_dExchgRate
            Me.v_dMaturityProfit = v_dMaturityProfit
            ' v_bConvUnderlying is a plain Boolean. Leaving it unset sends False rather than an
            ' absent element, so "not specified" and "false" look the same to the receiver.
            Me.v_bConvUnderlying = v_bConvUnderlying
            Me.v_dHandlingRate = v_dHandlingRate
            Me.v_dHandlingFee = v_dHandlingFee
            ' Last member, at Order 43. Adding a member to this message means giving it a fresh
            ' Order value and adding a matching parameter here; otherwise the new field can only
            ' be set by assignment after construction.
            Me.v_sMaturityMasterID = v_sMaturityMasterID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveLNKFoTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveLNKFoTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SaveLNKFoTrnResult As Boolean
        
        ''' <summary>
        ''' SaveLNKFoTrnResult starts as False. An instance not yet filled from a reply therefore
        ''' reads as an unsuccessful save if its result is checked too early.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries the Boolean outcome of SaveLNKFoTrn as the only body member, at Order 0. As a
        ''' value type it has no nil form and is written as true or false.
        ''' </summary>
        Public Sub New(ByVal SaveLNKFoTrnResult As Boolean)
            MyBase.New
            Me.SaveLNKFoTrnResult = SaveLNKFoTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLNKFoTrnByTrnID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLNKFoTrnByTrnIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnID As String
        
        ''' <summary>
        ''' Used when the request is read. v_sTrnID stays Nothing until the deserializer or the
        ''' caller assigns it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Single-key lookup whose only body member is the transaction id string at Order 0. A
        ''' Nothing id is still sent, as a nil element, so the service sees the member present
        ''' rather than missing.
        ''' </summary>
        Public Sub New(ByVal v_sTrnID As String)
            MyBase.New
            Me.v_sTrnID = v_sTrnID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLNKFoTrnByTrnIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLNKFoTrnByTrnIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLNKFoTrnByTrnIDResult As DsProDevFo.FoLnkPositionTrnDataTable
        
        ''' <summary>
        ''' The result reference starts as Nothing. Because the member is nullable, a reply carrying
        ''' a nil result element also leaves it Nothing, so readers should test for that before
        ''' touching rows.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns rows in the same FoLnkPositionTrnDataTable type as GetLNKFoListResponse. Code
        ''' written to read one of these results can read this one without change.
        ''' </summary>
        Public Sub New(ByVal GetLNKFoTrnByTrnIDResult As DsProDevFo.FoLnkPositionTrnDataTable)
            MyBase.New
            Me.GetLNKFoTrnByTrnIDResult = GetLNKFoTrnByTrnIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFOLNKTran", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFOLNKTranRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As DsProDevFo.FoLnkPositionTrnDataTable
        
        ''' <summary>
        ''' Starts with v_DT as Nothing. A request sent without assigning the table carries a nil
        ''' table element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends a whole FoLnkPositionTrnDataTable to the service. It is the same table type the
        ''' LNK lookups in this file return, so rows fetched by those calls and edited by the caller
        ''' can be passed straight in.
        ''' </summary>
        Public Sub New(ByVal v_DT As DsProDevFo.FoLnkPositionTrnDataTable)
            MyBase.New
            ' Stores the caller's table reference. The table is serialized only when the message
            ' is written, so edits made between construction and the call are included in what is
            ' sent.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFOLNKTranResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFOLNKTranResponse
        
        ''' <summary>
        ''' The reply wrapper declares no body members. The returned message is just the empty
        ''' UpdateFOLNKTranResponse element and carries no outcome value of its own.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLNKFoTrnByOrderID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLNKFoTrnByOrderIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOrderID As String
        
        ''' <summary>
        ''' Parameterless form for deserialization; v_sOrderID remains Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same shape as GetLNKFoTrnByTrnIDRequest, one nullable string at Order 0, but keyed by
        ''' order id. The reply uses the same FoLnkPositionTrnDataTable type, so both lookups feed
        ''' the same reading code.
        ''' </summary>
        Public Sub New(ByVal v_sOrderID As String)
            MyBase.New
            ' The id is stored unchanged; no trimming or case change happens on the client side.
            Me.v_sOrderID = v_sOrderID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLNKFoTrnByOrderIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLNKFoTrnByOrderIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLNKFoTrnByOrderIDResult As DsProDevFo.FoLnkPositionTrnDataTable
        
        ''' <summary>
        ''' The result table is Nothing until the reply is read into it, and it stays Nothing if the
        ''' reply carries a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps the table of rows found for an order id as the single body member at Order 0.
        ''' </summary>
        Public Sub New(ByVal GetLNKFoTrnByOrderIDResult As DsProDevFo.FoLnkPositionTrnDataTable)
            MyBase.New
            Me.GetLNKFoTrnByOrderIDResult = GetLNKFoTrnByOrderIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLNKStatusDesc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLNKStatusDescRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        ''' <summary>
        ''' Parameterless form; v_sStatus is Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends one status string. The matching response returns one string, so this class only
        ''' carries the input and the text mapping happens elsewhere.
        ''' </summary>
        Public Sub New(ByVal v_sStatus As String)
            MyBase.New
            ' The status string is copied as given; an empty string and Nothing are distinct
            ' values on the wire because the member is nullable.
            Me.v_sStatus = v_sStatus
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLNKStatusDescResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLNKStatusDescResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLNKStatusDescResult As String
        
        ''' <summary>
        ''' GetLNKStatusDescResult starts as Nothing, which is also what a nil reply element
        ''' produces. Display code should handle Nothing before calling string methods on it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries the description text as the only body member at Order 0.
        ''' </summary>
        Public Sub New(ByVal GetLNKStatusDescResult As String)
            MyBase.New
            Me.GetLNKStatusDescResult = GetLNKStatusDescResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLNKFoTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLNKFoTrnRequest
        
        ''' <summary>
        ''' This request declares no body members and has no other constructor. The wrapper element
        ''' alone identifies the call, and nothing in the request narrows which rows come back.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLNKFoTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLNKFoTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLNKFoTrnResult As DsProDevFo.FoLnkPositionTrnDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing and is filled from the reply's single body element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the same FoLnkPositionTrnDataTable type as the other LNK lookups, so the rows
        ''' can be merged with or compared against results from the keyed calls.
        ''' </summary>
        Public Sub New(ByVal GetLNKFoTrnResult As DsProDevFo.FoLnkPositionTrnDataTable)
            MyBase.New
            Me.GetLNKFoTrnResult = GetLNKFoTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLNKFoTrnByFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLNKFoTrnByFundRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Parameterless form; the fund code is Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Filters by fund code alone. A Nothing fund code is sent as a nil element rather than as
        ''' an empty string.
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLNKFoTrnByFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLNKFoTrnByFundResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLNKFoTrnByFundResult As DsProDevFo.FoLnkPositionTrnDataTable
        
        ''' <summary>
        ''' The result stays Nothing until the reply is read; a nil element leaves it Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries rows for one fund in the shared FoLnkPositionTrnDataTable type at Order 0.
        ''' </summary>
        Public Sub New(ByVal GetLNKFoTrnByFundResult As DsProDevFo.FoLnkPositionTrnDataTable)
            MyBase.New
            Me.GetLNKFoTrnByFundResult = GetLNKFoTrnByFundResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLNKTrnListing", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLNKTrnListingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        ''' <summary>
        ''' Parameterless form. v_dtTradeDate starts at Date.MinValue and is still written if left
        ''' unset, while the two strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Filters by fund code, trade date and a transaction code, in that element order (Order 0
        ''' to 2). The fund code comes before the date here, the reverse of GetLNKFoListRequest. The
        ''' compiler catches a Date passed in a String position, but swapping the two String
        ''' arguments compiles and sends the codes in each other's elements.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String)
            MyBase.New
            ' Assignments follow the element order; v_sTrnCode is last at Order 2.
            Me.v_sFundCode = v_sFundCode
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_sTrnCode = v_sTrnCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLNKTrnListingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLNKTrnListingResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLNKTrnListingResult As RS_JALVIVIK.DsProGenBo.pvLorvoVexPositionTrnGetTrnMstExtDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result type differs from the other LNK lookups. It is a table from
        ''' RS_JALVIVIK.DsProGenBo rather than DsProDevFo, so code that reads
        ''' FoLnkPositionTrnDataTable rows cannot be reused on it unchanged.
        ''' </summary>
        Public Sub New(ByVal GetLNKTrnListingResult As RS_JALVIVIK.DsProGenBo.pvLorvoVexPositionTrnGetTrnMstExtDataTable)
            MyBase.New
            Me.GetLNKTrnListingResult = GetLNKTrnListingResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseLNKEvent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseLNKEventRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_bReplaceMatDate As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtRevAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtRevMatDate As Date
        
        ''' <summary>
        ''' Parameterless form. v_bReplaceMatDate starts False and both dates start at
        ''' Date.MinValue, all of which are sent if not assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends an untyped System.Data.DataTable plus a flag and two dates. The dates are plain
        ''' values, so v_dtRevMatDate is written even when v_bReplaceMatDate is False; what the
        ''' receiver does with it in that case is not settled here.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal v_bReplaceMatDate As Boolean, ByVal v_dtRevAccDate As Date, ByVal v_dtRevMatDate As Date)
            MyBase.New
            ' The table reference is stored, not cloned; later changes by the caller before the
            ' call are part of the message.
            Me.v_DT = v_DT
            Me.v_bReplaceMatDate = v_bReplaceMatDate
            ' The two reversal dates are separate members with no ordering check between them in
            ' this class.
            Me.v_dtRevAccDate = v_dtRevAccDate
            Me.v_dtRevMatDate = v_dtRevMatDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseLNKEventResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseLNKEventResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ReverseLNKEventResult As Boolean
        
        ''' <summary>
        ''' ReverseLNKEventResult starts False, matching a failed outcome until a reply fills it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries the Boolean outcome as the only body member at Order 0.
        ''' </summary>
        Public Sub New(ByVal ReverseLNKEventResult As Boolean)
            MyBase.New
            Me.ReverseLNKEventResult = ReverseLNKEventResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccrInterest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAccrInterestRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtPurchaseDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtMaturityDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dPar As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_iBasis As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCur As String
        
        ''' <summary>
        ''' Parameterless form. Both dates start at Date.MinValue, par and rate at 0, basis at 0 and
        ''' the settlement currency at Nothing; every value-type member is still sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries the inputs for an accrued-interest figure: purchase and maturity dates, par,
        ''' rate, an integer basis and a settlement currency, in Order 0 to 5. The calculation
        ''' happens on the service; this class only fixes element order and types.
        ''' </summary>
        Public Sub New(ByVal v_dtPurchaseDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dPar As Double, ByVal v_dRate As Double, ByVal v_iBasis As Integer, ByVal v_sSettCur As String)
            MyBase.New
            Me.v_dtPurchaseDate = v_dtPurchaseDate
            Me.v_dtMaturityDate = v_dtMaturityDate
            ' v_dPar is copied as a Double with no rounding. Large par values keep only Double
            ' precision, about 15 to 16 significant digits.
            Me.v_dPar = v_dPar
            ' The rate is sent exactly as given. This class does not scale it, so the caller and
            ' the service must agree on its unit.
            Me.v_dRate = v_dRate
            ' v_iBasis is an Integer passed through unchecked. An unset basis goes out as 0.
            Me.v_iBasis = v_iBasis
            Me.v_sSettCur = v_sSettCur
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAccrInterestResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetAccrInterestResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetAccrInterestResult As Double
        
        ''' <summary>
        ''' GetAccrInterestResult starts at 0, which cannot be told apart from a genuine zero
        ''' accrual. Callers should use the value read from an actual reply, not a
        ''' default-constructed object.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries the accrued-interest figure as a single Double at Order 0.
        ''' </summary>
        Public Sub New(ByVal GetAccrInterestResult As Double)
            MyBase.New
            Me.GetAccrInterestResult = GetAccrInterestResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrencyHedgeData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurrencyHedgeDataRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Parameterless form; v_sFundCode is Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Requests currency-hedge data for one fund. The fund code is the only filter this message
        ''' carries.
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrencyHedgeDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurrencyHedgeDataResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCurrencyHedgeDataResult As DsProDevFo.spFoFWDGetCurHedgeDataDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries the spFoFWDGetCurHedgeDataDataTable rows as the only body member.
        ''' </summary>
        Public Sub New(ByVal GetCurrencyHedgeDataResult As DsProDevFo.spFoFWDGetCurHedgeDataDataTable)
            MyBase.New
            Me.GetCurrencyHedgeDataResult = GetCurrencyHedgeDataResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurHedgeFWDMstDrill", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurHedgeFWDMstDrillRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sHedgeCurrency As String
        
        ''' <summary>
        ''' Parameterless form; both strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the fund code and then the hedge currency, both strings. Swapping them still
        ''' compiles, so argument order has to be checked by eye against Order 0 and 1.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sHedgeCurrency As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sHedgeCurrency = v_sHedgeCurrency
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurHedgeFWDMstDrillResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurHedgeFWDMstDrillResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCurHedgeFWDMstDrillResult As DsProDevFo.pGetCurHedgeFWDMstListDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries pGetCurHedgeFWDMstListDataTable rows, a different table type from the one
        ''' returned by GetCurrencyHedgeData.
        ''' </summary>
        Public Sub New(ByVal GetCurHedgeFWDMstDrillResult As DsProDevFo.pGetCurHedgeFWDMstListDataTable)
            MyBase.New
            Me.GetCurHedgeFWDMstDrillResult = GetCurHedgeFWDMstDrillResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurHedgeOthMstDrill", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurHedgeOthMstDrillRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAssetCurrency As String
        
        ''' <summary>
        ''' Parameterless form; both strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same two-string shape as GetCurHedgeFWDMstDrillRequest, but the second member is an
        ''' asset currency, not a hedge currency. The compiler cannot catch a mix-up of the two
        ''' codes.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sAssetCurrency As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sAssetCurrency = v_sAssetCurrency
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurHedgeOthMstDrillResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurHedgeOthMstDrillResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCurHedgeOthMstDrillResult As DsProDevFo.pGetCurHedgeOthAssetMstListDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries pGetCurHedgeOthAssetMstListDataTable rows at Order 0.
        ''' </summary>
        Public Sub New(ByVal GetCurHedgeOthMstDrillResult As DsProDevFo.pGetCurHedgeOthAssetMstListDataTable)
            MyBase.New
            Me.GetCurHedgeOthMstDrillResult = GetCurHedgeOthMstDrillResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveFOFWDTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveFOFWDTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_bAllocate As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_bRollover As Boolean
        
        ''' <summary>
        ''' Parameterless form. Both flags start False and are sent as False if not set; the table
        ''' starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends an untyped DataTable with two Boolean switches, v_bAllocate then v_bRollover.
        ''' Because the two flags share a type, swapping the arguments compiles and inverts their
        ''' meaning on the wire.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal v_bAllocate As Boolean, ByVal v_bRollover As Boolean)
            MyBase.New
            ' The caller's table reference is stored, and its rows are written when the message is
            ' serialized.
            Me.v_DT = v_DT
            Me.v_bAllocate = v_bAllocate
            Me.v_bRollover = v_bRollover
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveFOFWDTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveFOFWDTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SaveFOFWDTrnResult As Boolean
        
        ''' <summary>
        ''' SaveFOFWDTrnResult starts False until a reply sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries the Boolean outcome of the save at Order 0.
        ''' </summary>
        Public Sub New(ByVal SaveFOFWDTrnResult As Boolean)
            MyBase.New
            Me.SaveFOFWDTrnResult = SaveFOFWDTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoCurOrdTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoCurOrdTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As DsProDevFo.FoCurOrderTrnDataTable
        
        ''' <summary>
        ''' Parameterless form; DT is Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The member is named DT, without the v_ prefix used elsewhere. It is the same
        ''' FoCurOrderTrnDataTable type sent by SaveFoCurrencyOrderTrnRequest and returned by the
        ''' FoCurOrdTrn lookups, so fetched rows can be edited and sent back here.
        ''' </summary>
        Public Sub New(ByVal DT As DsProDevFo.FoCurOrderTrnDataTable)
            MyBase.New
            ' Stores the reference to the caller's typed table; its rows are serialized when the
            ' message is written.
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFoCurOrdTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFoCurOrdTrnResponse
        
        ''' <summary>
        ''' The reply wrapper has no body members, so this call returns no value of its own.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveFoCurrencyOrderTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveFoCurrencyOrderTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DT As DsProDevFo.FoCurOrderTrnDataTable
        
        ''' <summary>
        ''' Parameterless form; DT is Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries a FoCurOrderTrnDataTable for saving, with the same member name and type as
        ''' UpdateFoCurOrdTrnRequest. Only the wrapper name tells the two requests apart.
        ''' </summary>
        Public Sub New(ByVal DT As DsProDevFo.FoCurOrderTrnDataTable)
            MyBase.New
            ' Stores the caller's table reference without copying.
            Me.DT = DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveFoCurrencyOrderTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveFoCurrencyOrderTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SaveFoCurrencyOrderTrnResult As Boolean
        
        ''' <summary>
        ''' SaveFoCurrencyOrderTrnResult starts False until a reply sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Unlike UpdateFoCurOrdTrnResponse, this reply does carry a Boolean outcome, at Order 0.
        ''' </summary>
        Public Sub New(ByVal SaveFoCurrencyOrderTrnResult As Boolean)
            MyBase.New
            Me.SaveFoCurrencyOrderTrnResult = SaveFoCurrencyOrderTrnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCurOrdTrnByFundNTradeDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoCurOrdTrnByFundNTradeDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        ''' <summary>
        ''' Parameterless form. The trade date starts at Date.MinValue and is sent if left unset;
        ''' the three strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Filters by trade date, fund, status and product type, in Order 0 to 3. The last three
        ''' are adjacent String parameters, so passing them in the wrong order compiles and sends
        ''' each value in another's element.
        ''' </summary>
        Public Sub New(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String, ByVal v_sStatus As String, ByVal v_sProductType As String)
            MyBase.New
            ' Assignments follow the element order, with the date first.
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_sFundCode = v_sFundCode
            Me.v_sStatus = v_sStatus
            Me.v_sProductType = v_sProductType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCurOrdTrnByFundNTradeDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoCurOrdTrnByFundNTradeDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCurOrdTrnByFundNTradeDateResult As DsProDevFo.FoCurOrderTrnDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns FoCurOrderTrnDataTable rows, the same type the save and update requests send.
        ''' </summary>
        Public Sub New(ByVal GetFoCurOrdTrnByFundNTradeDateResult As DsProDevFo.FoCurOrderTrnDataTable)
            MyBase.New
            Me.GetFoCurOrdTrnByFundNTradeDateResult = GetFoCurOrdTrnByFundNTradeDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCurOrdTrnByFundNTradeDateForOrder", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoCurOrdTrnByFundNTradeDateForOrderRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        ''' <summary>
        ''' Parameterless form with the same defaults as GetFoCurOrdTrnByFundNTradeDateRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Member names, types and order are identical to GetFoCurOrdTrnByFundNTradeDateRequest.
        ''' Only the wrapper name differs, so choosing the wrong class sends the same data to a
        ''' different operation without any compile error.
        ''' </summary>
        Public Sub New(ByVal v_dtTradeDate As Date, ByVal v_sFundCode As String, ByVal v_sStatus As String, ByVal v_sProductType As String)
            MyBase.New
            ' Trade date is copied as given, time part included; no truncation to midnight happens
            ' here.
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_sFundCode = v_sFundCode
            Me.v_sStatus = v_sStatus
            Me.v_sProductType = v_sProductType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCurOrdTrnByFundNTradeDateForOrderResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoCurOrdTrnByFundNTradeDateForOrderResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCurOrdTrnByFundNTradeDateForOrderResult As DsProDevFo.FoCurOrderTrnDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns the same FoCurOrderTrnDataTable type as the non-ForOrder variant.
        ''' </summary>
        Public Sub New(ByVal GetFoCurOrdTrnByFundNTradeDateForOrderResult As DsProDevFo.FoCurOrderTrnDataTable)
            MyBase.New
            Me.GetFoCurOrdTrnByFundNTradeDateForOrderResult = GetFoCurOrdTrnByFundNTradeDateForOrderResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCurOrdTrnByFundUploadedFT", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoCurOrdTrnByFundUploadedFTRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        ''' <summary>
        ''' Parameterless form; both strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Filters by fund code and product type, two adjacent strings whose order the compiler
        ''' cannot check.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sProductType As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sProductType = v_sProductType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCurOrdTrnByFundUploadedFTResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoCurOrdTrnByFundUploadedFTResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCurOrdTrnByFundUploadedFTResult As DsProDevFo.FoCurOrderTrnDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries FoCurOrderTrnDataTable rows at Order 0.
        ''' </summary>
        Public Sub New(ByVal GetFoCurOrdTrnByFundUploadedFTResult As DsProDevFo.FoCurOrderTrnDataTable)
            MyBase.New
            Me.GetFoCurOrdTrnByFundUploadedFTResult = GetFoCurOrdTrnByFundUploadedFTResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurGrpID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurGrpIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurGrpID As String
        
        ''' <summary>
        ''' Parameterless form; v_sCurGrpID is Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Looks up by a single group id string.
        ''' </summary>
        Public Sub New(ByVal v_sCurGrpID As String)
            MyBase.New
            Me.v_sCurGrpID = v_sCurGrpID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurGrpIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurGrpIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCurGrpIDResult As DsProDevFo.FoCurOrderTrnDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns FoCurOrderTrnDataTable, so a group lookup yields rows of the same layout as the
        ''' fund and id lookups.
        ''' </summary>
        Public Sub New(ByVal GetCurGrpIDResult As DsProDevFo.FoCurOrderTrnDataTable)
            MyBase.New
            Me.GetCurGrpIDResult = GetCurGrpIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCurOrdTrnByCurOrdID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoCurOrdTrnByCurOrdIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_ID As String
        
        ''' <summary>
        ''' Parameterless form; v_ID is Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The member is named v_ID; it is the only key this lookup carries.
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoCurOrdTrnByCurOrdIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoCurOrdTrnByCurOrdIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoCurOrdTrnByCurOrdIDResult As DsProDevFo.FoCurOrderTrnDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries the rows found for the given id, in the shared FoCurOrderTrnDataTable type.
        ''' </summary>
        Public Sub New(ByVal GetFoCurOrdTrnByCurOrdIDResult As DsProDevFo.FoCurOrderTrnDataTable)
            MyBase.New
            Me.GetFoCurOrdTrnByCurOrdIDResult = GetFoCurOrdTrnByCurOrdIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLNKHoldingForMaturity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLNKHoldingForMaturityRequest
        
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
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtMaturityDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDerType As String
        
        ''' <summary>
        ''' Parameterless form. v_iCycle starts at 0 and the maturity date at Date.MinValue, and
        ''' both are sent if not assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Five filters in Order 0 to 4: stock code, fund code, an integer cycle, a maturity date
        ''' and a type string. Stock code comes before fund code here, the reverse of most requests
        ''' in this file, and the two are both String, so a swap compiles.
        ''' </summary>
        Public Sub New(ByVal v_sStockCode As String, ByVal v_sFundCode As String, ByVal v_iCycle As Integer, ByVal v_dtMaturityDate As Date, ByVal v_sDerType As String)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
            Me.v_sFundCode = v_sFundCode
            ' v_iCycle is passed through unchecked; a value of 0 from an unset field is sent like
            ' any other.
            Me.v_iCycle = v_iCycle
            Me.v_dtMaturityDate = v_dtMaturityDate
            Me.v_sDerType = v_sDerType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLNKHoldingForMaturityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLNKHoldingForMaturityResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLNKHoldingForMaturityResult As RS_JALVIVIK.DsProGenBo.pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result type comes from RS_JALVIVIK.DsProGenBo, not DsProDevFo, so its columns differ
        ''' from the LNK transaction tables.
        ''' </summary>
        Public Sub New(ByVal GetLNKHoldingForMaturityResult As RS_JALVIVIK.DsProGenBo.pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable)
            MyBase.New
            Me.GetLNKHoldingForMaturityResult = GetLNKHoldingForMaturityResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenLNKMaturity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenLNKMaturityRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtSettDate As Date
        
        ''' <summary>
        ''' Parameterless form. Both dates start at Date.MinValue and are sent if left unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends an untyped DataTable together with an accounting date and a settlement date. Both
        ''' dates are Date, so passing them in reverse order compiles.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal v_dtAccDate As Date, ByVal v_dtSettDate As Date)
            MyBase.New
            ' Stores the caller's table reference; its contents are written at send time.
            Me.v_DT = v_DT
            Me.v_dtAccDate = v_dtAccDate
            Me.v_dtSettDate = v_dtSettDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenLNKMaturityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenLNKMaturityResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GenLNKMaturityResult As Boolean
        
        ''' <summary>
        ''' GenLNKMaturityResult starts False until a reply sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries the Boolean outcome at Order 0.
        ''' </summary>
        Public Sub New(ByVal GenLNKMaturityResult As Boolean)
            MyBase.New
            Me.GenLNKMaturityResult = GenLNKMaturityResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundAnalyticsData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundAnalyticsDataRequest
        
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSimMethod As String
        
        ''' <summary>
        ''' Parameterless form; start and end dates default to Date.MinValue and are sent if unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes fund code, start date, end date and a method string, in Order 0 to 3. Nothing here
        ''' checks that the start is not after the end; a reversed range is sent unchanged.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sSimMethod As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            ' Start and end dates are copied with their time parts; no rounding to whole days
            ' happens here.
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
            Me.v_sSimMethod = v_sSimMethod
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundAnalyticsDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundAnalyticsDataResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundAnalyticsDataResult As dsProRskPa.spFundAnalyticsDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns a table from dsProRskPa, a different data set from the DsProDevFo tables used by
        ''' the transaction calls.
        ''' </summary>
        Public Sub New(ByVal GetFundAnalyticsDataResult As dsProRskPa.spFundAnalyticsDataTable)
            MyBase.New
            Me.GetFundAnalyticsDataResult = GetFundAnalyticsDataResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundAnalyticsSingleStock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundAnalyticsSingleStockRequest
        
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
        Public v_dtStartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtEndDate As Date
        
        ''' <summary>
        ''' Parameterless form; the two strings are Nothing and both dates are Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Like GetFundAnalyticsDataRequest but narrowed to one stock code and without the method
        ''' string. Fund and stock codes are adjacent strings, so their order is not checked by the
        ''' compiler.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundAnalyticsSingleStockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundAnalyticsSingleStockResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundAnalyticsSingleStockResult As dsProRskPa.spFundAnalyticsSingleStockDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries spFundAnalyticsSingleStockDataTable rows at Order 0.
        ''' </summary>
        Public Sub New(ByVal GetFundAnalyticsSingleStockResult As dsProRskPa.spFundAnalyticsSingleStockDataTable)
            MyBase.New
            Me.GetFundAnalyticsSingleStockResult = GetFundAnalyticsSingleStockResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSimDailyStockRtn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSimDailyStockRtnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCodeList As String
        
        ''' <summary>
        ''' Parameterless form; the list string is Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Several stock codes travel in one string member. The separator format is not defined by
        ''' this class, so caller and service must agree on it.
        ''' </summary>
        Public Sub New(ByVal v_sStockCodeList As String)
            MyBase.New
            Me.v_sStockCodeList = v_sStockCodeList
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSimDailyStockRtnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSimDailyStockRtnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSimDailyStockRtnResult As dsProRskPa.pGetSimDailyStockRtnDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries pGetSimDailyStockRtnDataTable rows at Order 0.
        ''' </summary>
        Public Sub New(ByVal GetSimDailyStockRtnResult As dsProRskPa.pGetSimDailyStockRtnDataTable)
            MyBase.New
            Me.GetSimDailyStockRtnResult = GetSimDailyStockRtnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundTWRR", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundTWRRRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValueDate As Date
        
        ''' <summary>
        ''' Parameterless form; the value date defaults to Date.MinValue and is sent if unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes one fund code and one value date, in that element order.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtValueDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtValueDate = v_dtValueDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundTWRRResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFundTWRRResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundTWRRResult As dsProRskPa.sp_GetFundTWRRDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries sp_GetFundTWRRDataTable rows at Order 0.
        ''' </summary>
        Public Sub New(ByVal GetFundTWRRResult As dsProRskPa.sp_GetFundTWRRDataTable)
            MyBase.New
            Me.GetFundTWRRResult = GetFundTWRRResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RunDeepMining", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RunDeepMiningRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValueDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dTargetPerc As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_iTop As Integer
        
        ''' <summary>
        ''' Parameterless form. v_dTargetPerc and v_iTop start at 0 and are sent at 0 if not
        ''' assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Five members in Order 0 to 4: fund, value date, product type, a Double target and an
        ''' Integer count. The percentage is sent as given with no scaling, so its unit is fixed by
        ''' agreement, not by this class.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtValueDate As Date, ByVal v_sProductType As String, ByVal v_dTargetPerc As Double, ByVal v_iTop As Integer)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtValueDate = v_dtValueDate
            Me.v_sProductType = v_sProductType
            ' v_dTargetPerc is copied as a raw Double.
            Me.v_dTargetPerc = v_dTargetPerc
            ' v_iTop is copied unchecked; negative or zero counts pass through as they are.
            Me.v_iTop = v_iTop
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RunDeepMiningResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RunDeepMiningResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public RunDeepMiningResult As dsProRskPa.spFADeepMiningDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries spFADeepMiningDataTable rows at Order 0.
        ''' </summary>
        Public Sub New(ByVal RunDeepMiningResult As dsProRskPa.spFADeepMiningDataTable)
            MyBase.New
            Me.RunDeepMiningResult = RunDeepMiningResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBondAnalyticsData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBondAnalyticsDataRequest
        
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBenchmarkCode As String
        
        ''' <summary>
        ''' Parameterless form; both dates are Date.MinValue and the strings are Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund, start date, end date and benchmark code, in Order 0 to 3. The two dates share a
        ''' type, so a reversed range compiles and is sent as is.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sBenchmarkCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
            Me.v_sBenchmarkCode = v_sBenchmarkCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBondAnalyticsDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBondAnalyticsDataResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBondAnalyticsDataResult As dsProRskPa.spBondAnalyticsDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries spBondAnalyticsDataTable rows at Order 0.
        ''' </summary>
        Public Sub New(ByVal GetBondAnalyticsDataResult As dsProRskPa.spBondAnalyticsDataTable)
            MyBase.New
            Me.GetBondAnalyticsDataResult = GetBondAnalyticsDataResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBondAnalyticsSingleBond", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBondAnalyticsSingleBondRequest
        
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
        Public v_dtStartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtEndDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBenchmarkCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_dUFV As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_dBndPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_dYTM As Double
        
        ''' <summary>
        ''' Parameterless form. The three Double members start at 0 and are sent at 0 if not
        ''' assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eight members in Order 0 to 7. After fund, stock, two dates and a benchmark come three
        ''' adjacent Double values: v_dUFV, v_dBndPrice and v_dYTM. Any permutation of those three
        ''' compiles, so callers should match them to the element order carefully.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sBenchmarkCode As String, ByVal v_dUFV As Double, ByVal v_dBndPrice As Double, ByVal v_dYTM As Double)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
            Me.v_sBenchmarkCode = v_sBenchmarkCode
            ' The three numeric inputs are copied as raw Doubles with no rounding or unit change.
            Me.v_dUFV = v_dUFV
            Me.v_dBndPrice = v_dBndPrice
            Me.v_dYTM = v_dYTM
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBondAnalyticsSingleBondResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBondAnalyticsSingleBondResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBondAnalyticsSingleBondResult As dsProRskPa.spBondAnalyticsSingleBondDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries spBondAnalyticsSingleBondDataTable rows at Order 0.
        ''' </summary>
        Public Sub New(ByVal GetBondAnalyticsSingleBondResult As dsProRskPa.spBondAnalyticsSingleBondDataTable)
            MyBase.New
            Me.GetBondAnalyticsSingleBondResult = GetBondAnalyticsSingleBondResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaAnalyticDataByAnalyticIDNType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaAnalyticDataByAnalyticIDNTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAnalyticsID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_AnalyticType As String
        
        ''' <summary>
        ''' Parameterless form; both strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Two string keys in Order 0 and 1. The second member is named v_AnalyticType, without the
        ''' s used in v_sAnalyticsID, and the two can be swapped without a compile error.
        ''' </summary>
        Public Sub New(ByVal v_sAnalyticsID As String, ByVal v_AnalyticType As String)
            MyBase.New
            Me.v_sAnalyticsID = v_sAnalyticsID
            Me.v_AnalyticType = v_AnalyticType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetaAnalyticDataByAnalyticIDNTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetaAnalyticDataByAnalyticIDNTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetaAnalyticDataByAnalyticIDNTypeResult As dsProRskPa.aaDORDAVIOAnalyticDataCalsavoDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries aaDORDAVIOAnalyticDataCalsavoDataTable rows at Order 0.
        ''' </summary>
        Public Sub New(ByVal GetaAnalyticDataByAnalyticIDNTypeResult As dsProRskPa.aaDORDAVIOAnalyticDataCalsavoDataTable)
            MyBase.New
            Me.GetaAnalyticDataByAnalyticIDNTypeResult = GetaAnalyticDataByAnalyticIDNTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetYieldCurveByDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetYieldCurveByDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtEndDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBenchmarkCode As String
        
        ''' <summary>
        ''' Parameterless form; both dates are Date.MinValue and the benchmark code is Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Date range first, then benchmark code, which is the reverse of the bond analytics
        ''' requests where the code follows the fund. The two dates are not checked against each
        ''' other here.
        ''' </summary>
        Public Sub New(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sBenchmarkCode As String)
            MyBase.New
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
            Me.v_sBenchmarkCode = v_sBenchmarkCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetYieldCurveByDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetYieldCurveByDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetYieldCurveByDateResult As dsProRskPa.pGetYieldCurveByDateDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries pGetYieldCurveByDateDataTable rows at Order 0.
        ''' </summary>
        Public Sub New(ByVal GetYieldCurveByDateResult As dsProRskPa.pGetYieldCurveByDateDataTable)
            MyBase.New
            Me.GetYieldCurveByDateResult = GetYieldCurveByDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RunBADeepMining", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RunBADeepMiningRequest
        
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
        Public v_dtValueDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dDuration As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dDurTolerance As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_iTop As Integer
        
        ''' <summary>
        ''' Parameterless form. Duration, tolerance and v_iTop start at 0 and are sent at 0 if
        ''' unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Six members in Order 0 to 5. v_dDuration and v_dDurTolerance are adjacent Doubles, so
        ''' swapping them compiles; with a duration of 5 and a tolerance of 0.5, a swap would send
        ''' 0.5 as the duration and 5 as the tolerance.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtValueDate As Date, ByVal v_dDuration As Double, ByVal v_dDurTolerance As Double, ByVal v_iTop As Integer)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_dtValueDate = v_dtValueDate
            ' Both Double values are copied unchanged; this class does not check that the
            ' tolerance is positive.
            Me.v_dDuration = v_dDuration
            Me.v_dDurTolerance = v_dDurTolerance
            Me.v_iTop = v_iTop
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RunBADeepMiningResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RunBADeepMiningResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public RunBADeepMiningResult As dsProRskPa.spBADeepMiningDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries spBADeepMiningDataTable rows at Order 0.
        ''' </summary>
        Public Sub New(ByVal RunBADeepMiningResult As dsProRskPa.spBADeepMiningDataTable)
            MyBase.New
            Me.RunBADeepMiningResult = RunBADeepMiningResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDEVMstFundView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDEVMstFundViewRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strFundGrpCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtHistoryDate As Date
        
        ''' <summary>
        ''' Parameterless form; the history date is Date.MinValue until set and is still sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes a fund group code, not a single fund code, and a history date.
        ''' </summary>
        Public Sub New(ByVal v_strFundGrpCode As String, ByVal v_dtHistoryDate As Date)
            MyBase.New
            Me.v_strFundGrpCode = v_strFundGrpCode
            Me.v_dtHistoryDate = v_dtHistoryDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDEVMstFundViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetDEVMstFundViewResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDEVMstFundViewResult As DsProDevFo.sp_GetDevMstFundViewDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries sp_GetDevMstFundViewDataTable rows at Order 0.
        ''' </summary>
        Public Sub New(ByVal GetDEVMstFundViewResult As DsProDevFo.sp_GetDevMstFundViewDataTable)
            MyBase.New
            Me.GetDEVMstFundViewResult = GetDEVMstFundViewResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDEVMstFundView", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDEVMstFundViewRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strFundGrpCode As String
        
        ''' <summary>
        ''' Parameterless form; the group code is Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same group code as GetDEVMstFundViewRequest but without a date, so it carries one filter
        ''' only.
        ''' </summary>
        Public Sub New(ByVal v_strFundGrpCode As String)
            MyBase.New
            Me.v_strFundGrpCode = v_strFundGrpCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoDEVMstFundViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFoDEVMstFundViewResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFoDEVMstFundViewResult As DsProDevFo.FoDevMstFundViewDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns FoDevMstFundViewDataTable, a different type from sp_GetDevMstFundViewDataTable
        ''' returned by GetDEVMstFundView, so the two views cannot share reading code without
        ''' mapping.
        ''' </summary>
        Public Sub New(ByVal GetFoDEVMstFundViewResult As DsProDevFo.FoDevMstFundViewDataTable)
            MyBase.New
            Me.GetFoDEVMstFundViewResult = GetFoDEVMstFundViewResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurFWDMaturityList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurFWDMaturityListRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        ''' <summary>
        ''' Parameterless form; v_iCycle is 0 and sent as 0 if unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The integer cycle comes first and the fund code second, the reverse of
        ''' GetLNKHoldingForMaturityRequest, where the fund code precedes the cycle.
        ''' </summary>
        Public Sub New(ByVal v_iCycle As Integer, ByVal v_sFundCode As String)
            MyBase.New
            Me.v_iCycle = v_iCycle
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurFWDMaturityListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurFWDMaturityListResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCurFWDMaturityListResult As DsProDevFo.pGetCurFWDMaturityListDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries pGetCurFWDMaturityListDataTable rows at Order 0.
        ''' </summary>
        Public Sub New(ByVal GetCurFWDMaturityListResult As DsProDevFo.pGetCurFWDMaturityListDataTable)
            MyBase.New
            Me.GetCurFWDMaturityListResult = GetCurFWDMaturityListResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdFWDMaturityAmt", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdFWDMaturityAmtRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        ''' <summary>
        ''' Parameterless form; v_DT is Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends one untyped DataTable and nothing else, so all the update data must sit in its
        ''' rows and columns.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable)
            MyBase.New
            ' Stores the caller's table reference; rows are serialized when the message is
            ' written.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdFWDMaturityAmtResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdFWDMaturityAmtResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UpdFWDMaturityAmtResult As Boolean
        
        ''' <summary>
        ''' UpdFWDMaturityAmtResult starts False until a reply sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries the Boolean outcome at Order 0.
        ''' </summary>
        Public Sub New(ByVal UpdFWDMaturityAmtResult As Boolean)
            MyBase.New
            Me.UpdFWDMaturityAmtResult = UpdFWDMaturityAmtResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFWDTrnListValCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFWDTrnListValCodeRequest
        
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
        Public v_dtTradeDate As Date
        
        ''' <summary>
        ''' Parameterless form; the trade date is Date.MinValue until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code, stock code and trade date, in Order 0 to 2. The two codes are adjacent
        ''' strings, so their order is not checked by the compiler.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_dtTradeDate = v_dtTradeDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFWDTrnListValCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetFWDTrnListValCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFWDTrnListValCodeResult As DsProDevBo.pGetFWDTrnValCodeDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result comes from DsProDevBo rather than DsProDevFo, so its columns follow that data
        ''' set's table.
        ''' </summary>
        Public Sub New(ByVal GetFWDTrnListValCodeResult As DsProDevBo.pGetFWDTrnValCodeDataTable)
            MyBase.New
            Me.GetFWDTrnListValCodeResult = GetFWDTrnListValCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFWDValCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFWDValCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMsg As String
        
        ''' <summary>
        ''' Parameterless form; both the table and r_sMsg start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends an untyped DataTable and a string r_sMsg. The response also declares r_sMsg, so a
        ''' message string can be sent in and a message string read back from the reply.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal r_sMsg As String)
            MyBase.New
            Me.v_DT = v_DT
            ' Whatever string the caller passes is sent. It does not clear the field in the reply,
            ' which is a separate object.
            Me.r_sMsg = r_sMsg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFWDValCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateFWDValCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UpdateFWDValCodeResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMsg As String
        
        ''' <summary>
        ''' Both members start at their defaults, False and Nothing, until the reply fills them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns a Boolean result at Order 0 and the r_sMsg text at Order 1. Callers reading a
        ''' failure should look at r_sMsg, since the Boolean alone carries no reason.
        ''' </summary>
        Public Sub New(ByVal UpdateFWDValCodeResult As Boolean, ByVal r_sMsg As String)
            MyBase.New
            Me.UpdateFWDValCodeResult = UpdateFWDValCodeResult
            Me.r_sMsg = r_sMsg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSelectedYCurve", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSelectedYCurveRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStart As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtEnd As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qBenchmarkCode As String
        
        ''' <summary>
        ''' Parameterless form; both dates are Date.MinValue and the code is Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Start date, end date, then a benchmark code named v_qBenchmarkCode, not v_sBenchmarkCode
        ''' as in the other yield and bond requests.
        ''' </summary>
        Public Sub New(ByVal v_dtStart As Date, ByVal v_dtEnd As Date, ByVal v_qBenchmarkCode As String)
            MyBase.New
            Me.v_dtStart = v_dtStart
            Me.v_dtEnd = v_dtEnd
            Me.v_qBenchmarkCode = v_qBenchmarkCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSelectedYCurveResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSelectedYCurveResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSelectedYCurveResult As dsProRskPa.aaDORDAVIOYieldCurveHstDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns aaDORDAVIOYieldCurveHstDataTable, the same type
        ''' UpdateaaDORDAVIOYieldCurveHstRequest sends, so selected curve rows can be edited and
        ''' sent back.
        ''' </summary>
        Public Sub New(ByVal GetSelectedYCurveResult As dsProRskPa.aaDORDAVIOYieldCurveHstDataTable)
            MyBase.New
            Me.GetSelectedYCurveResult = GetSelectedYCurveResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaDORDAVIOYieldCurveHst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaDORDAVIOYieldCurveHstRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsProRskPa.aaDORDAVIOYieldCurveHstDataTable
        
        ''' <summary>
        ''' Parameterless form; v_DT is Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sends a typed aaDORDAVIOYieldCurveHstDataTable, matching the type GetSelectedYCurve
        ''' returns.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsProRskPa.aaDORDAVIOYieldCurveHstDataTable)
            MyBase.New
            ' Stores the caller's table reference; edits before the call are included.
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaDORDAVIOYieldCurveHstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaDORDAVIOYieldCurveHstResponse
        
        ''' <summary>
        ''' The reply wrapper has no body members, so this call returns no value of its own.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteYCurve", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteYCurveRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValdate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qBenchmarkCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtTenor As Double
        
        ''' <summary>
        ''' Parameterless form. The date is Date.MinValue and v_dtTenor is 0, and both are sent if
        ''' left unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_dtTenor is declared Double, not Date, so the tenor travels as a number. A caller
        ''' passing a date here gets a compile error under Option Strict On, but this file has
        ''' Strict Off, so an implicit conversion may be attempted instead.
        ''' </summary>
        Public Sub New(ByVal v_dtValdate As Date, ByVal v_qBenchmarkCode As String, ByVal v_dtTenor As Double)
            MyBase.New
            ' The value date is copied with its time part; no truncation happens here.
            Me.v_dtValdate = v_dtValdate
            Me.v_qBenchmarkCode = v_qBenchmarkCode
            Me.v_dtTenor = v_dtTenor
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteYCurveResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteYCurveResponse
        
        ''' <summary>
        ''' The reply wrapper has no body members, so this call returns no value of its own.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GENEvent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GENEventRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParcelID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDerType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public v_dtSettleDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_dtMaturityDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_dtPurchaseDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRiskCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTradeCPCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCur As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAssetAccType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sParcelAve As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sValMethod As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sInvType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public v_dPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public v_dYield As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public v_iBasis As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public v_dIntRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public v_iFreq As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public v_dtLCD As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public v_dtNCD As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public v_dt1stPmtDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public v_iPmtMethod As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemarks As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMessage As String
        
        ''' <summary>
        ''' Parameterless form for the 28-member GENEvent request. It leaves 13 strings and the
        ''' table as Nothing, 8 dates at Date.MinValue, and 3 doubles and 3 integers at 0, all of
        ''' which are sent if not assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Positional constructor for the 28 members, in Order 0 to 27. It has eight Date
        ''' parameters spread over two runs (five, then three) and several adjacent String
        ''' parameters, so argument mix-ups compile; named arguments are the practical guard.
        ''' r_sMessage is last here and is also the only member of GENEventResponse, so a message
        ''' string goes in and one comes back.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal v_sParcelID As String, ByVal v_sTrnCode As String, ByVal v_sStockCode As String, ByVal v_sDerType As String, ByVal v_dtTradeDate As Date, ByVal v_dtAccDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtPurchaseDate As Date, ByVal v_sRiskCPCode As String, ByVal v_sTradeCPCode As String, ByVal v_sSettCur As String, ByVal v_sAssetAccType As String, ByVal v_sParcelAve As String, ByVal v_sValMethod As String, ByVal v_sInvType As String, ByVal v_dPrice As Double, ByVal v_dYield As Double, ByVal v_iBasis As Integer, ByVal v_dIntRate As Double, ByVal v_iFreq As Integer, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dt1stPmtDate As Date, ByVal v_iPmtMethod As Integer, ByVal v_sRemarks As String, ByVal r_sMessage As String)
            MyBase.New
            ' Stores the caller's DataTable reference; the table is serialized with the rest of
            ' the members at send time.
            Me.v_DT = v_DT
            Me.v_sParcelID = v_sParcelID
            Me.v_sTrnCode = v_sTrnCode
            Me.v_sStockCode = v_sStockCode
            Me.v_sDerType = v_sDerType
            ' The five trade-related dates are copied in element order with no checks on how they
            ' relate to one another.
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dtAccDate = v_dtAccDate
            Me.v_dtSettleDate = v_dtSettleDate
            Me.v_dtMaturityDate = v_dtMaturityDate
            Me.v_dtPurchaseDate = v_dtPurchaseDate
            Me.v_sRiskCPCode = v_sRiskCPCode
            Me.v_sTradeCPCode = v_sTradeCPCode
            Me.v_sSettCur = v_sSettCur
            Me.v_sAssetAccType = v_sAssetAccType
            Me.v_sParcelAve = v_sParcelAve
            Me.v_sValMethod = v_sValMethod
            Me.v_sInvType = v_sInvType
            Me.v_dPrice = v_dPrice
            Me.v_dYield = v_dYield
            ' v_iBasis and v_iFreq are plain Integers passed through unchecked; an unset field
            ' sends 0.
            Me.v_iBasis = v_iBasis
            Me.v_dIntRate = v_dIntRate
            Me.v_iFreq = v_iFreq
            ' The three coupon-related dates (v_dtLCD, v_dtNCD, v_dt1stPmtDate) are copied as
            ' given; nothing here orders or validates them.
            Me.v_dtLCD = v_dtLCD
            Me.v_dtNCD = v_dtNCD
            Me.v_dt1stPmtDate = v_dt1stPmtDate
            Me.v_iPmtMethod = v_iPmtMethod
            Me.v_sRemarks = v_sRemarks
            ' Whatever r_sMessage the caller supplies is sent; the returned message comes only
            ' through GENEventResponse.
            Me.r_sMessage = r_sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GENEventResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GENEventResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMessage As String
        
        ''' <summary>
        ''' r_sMessage starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The reply carries only this string, with no Boolean, so success or failure has to be
        ''' read from the message text or signalled some other way.
        ''' </summary>
        Public Sub New(ByVal r_sMessage As String)
            MyBase.New
            Me.r_sMessage = r_sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadGENHoldingbyFundNStock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class LoadGENHoldingbyFundNStockRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Parameterless form; both strings start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code then stock code, both strings, so a swap compiles and sends each in the
        ''' other's element.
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoadGENHoldingbyFundNStockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class LoadGENHoldingbyFundNStockResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public LoadGENHoldingbyFundNStockResult As RS_JALVIVIK.DsProGenBo.pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries a RS_JALVIVIK.DsProGenBo table at Order 0, not a DsProDevFo table.
        ''' </summary>
        Public Sub New(ByVal LoadGENHoldingbyFundNStockResult As RS_JALVIVIK.DsProGenBo.pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable)
            MyBase.New
            Me.LoadGENHoldingbyFundNStockResult = LoadGENHoldingbyFundNStockResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AssignGENLimit", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AssignGENLimitRequest
        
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
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAction As String
        
        ''' <summary>
        ''' Parameterless form. r_DT is Nothing, v_iRange is 0 and the accounting date is
        ''' Date.MinValue until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' r_DT is declared in both this request and AssignGENLimitResponse, so a table is sent and
        ''' a table of the same declared type comes back. The remaining inputs, stock code, v_sTrn,
        ''' range, accounting date and action string, are sent in Order 1 to 5.
        ''' </summary>
        Public Sub New(ByVal r_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String, ByVal v_iRange As Integer, ByVal v_dtAccDate As Date, ByVal v_sAction As String)
            MyBase.New
            ' Stores the caller's table reference. The table read back from the reply is a
            ' separate object in the response, not this one updated in place.
            Me.r_DT = r_DT
            Me.v_sStockCode = v_sStockCode
            Me.v_sTrn = v_sTrn
            ' v_iRange is an Integer passed through unchecked.
            Me.v_iRange = v_iRange
            Me.v_dtAccDate = v_dtAccDate
            Me.v_sAction = v_sAction
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AssignGENLimitResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class AssignGENLimitResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_DT As System.Data.DataTable
        
        ''' <summary>
        ''' r_DT starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries the returned DataTable as the only body member.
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseGENEvent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseGENEventRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtRevDate As Date
        
        ''' <summary>
        ''' Parameterless form; the reversal date is Date.MinValue until set and is still sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' An untyped DataTable plus one reversal date, in that element order.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal v_dtRevDate As Date)
            MyBase.New
            Me.v_DT = v_DT
            Me.v_dtRevDate = v_dtRevDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReverseGENEventResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ReverseGENEventResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ReverseGENEventResult As Boolean
        
        ''' <summary>
        ''' ReverseGENEventResult starts False until a reply sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries the Boolean outcome at Order 0.
        ''' </summary>
        Public Sub New(ByVal ReverseGENEventResult As Boolean)
            MyBase.New
            Me.ReverseGENEventResult = ReverseGENEventResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGENTrnListing", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetGENTrnListingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockcode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtTradeDate As Date
        
        ''' <summary>
        ''' Parameterless form; the trade date is Date.MinValue until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The stock code member is spelled v_sStockcode with a lower-case c, unlike v_sStockCode
        ''' elsewhere; code that sets fields by name must use this exact spelling.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockcode As String, ByVal v_dtTradeDate As Date)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockcode = v_sStockcode
            Me.v_dtTradeDate = v_dtTradeDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGENTrnListingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetGENTrnListingResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetGENTrnListingResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries LorvoVexPositionTrnDataTable rows from RS_JALVIVIK.DsProGenBo at Order 0.
        ''' </summary>
        Public Sub New(ByVal GetGENTrnListingResult As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            MyBase.New
            Me.GetGENTrnListingResult = GetGENTrnListingResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenDerEvent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenDerEventRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBizDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDerType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundGrp As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCoID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgentCode As String
        
        ''' <summary>
        ''' Parameterless form; the business date is Date.MinValue and all five strings are Nothing
        ''' until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A business date followed by five adjacent String members in Order 1 to 5. Any reordering
        ''' of the five strings compiles, so callers should match them to the declared order.
        ''' </summary>
        Public Sub New(ByVal v_dtBizDate As Date, ByVal v_sDerType As String, ByVal v_sFundGrp As String, ByVal v_sStockCode As String, ByVal v_sFundCoID As String, ByVal v_sAgentCode As String)
            MyBase.New
            ' The date is copied as given, time part included.
            Me.v_dtBizDate = v_dtBizDate
            Me.v_sDerType = v_sDerType
            Me.v_sFundGrp = v_sFundGrp
            Me.v_sStockCode = v_sStockCode
            Me.v_sFundCoID = v_sFundCoID
            Me.v_sAgentCode = v_sAgentCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenDerEventResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenDerEventResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GenDerEventResult As DsProDevBo.spGenDerEventDataTable
        
        ''' <summary>
        ''' Result table starts as Nothing until the reply is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns a DsProDevBo table rather than a Boolean, so the outcome is read from its rows.
        ''' </summary>
        Public Sub New(ByVal GenDerEventResult As DsProDevBo.spGenDerEventDataTable)
            MyBase.New
            Me.GenDerEventResult = GenDerEventResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExecuteDevEvent", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ExecuteDevEventRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_bKO As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtAccDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dtSettleDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMsg As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_dHandlingFee As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sHFSplitMethod As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_bCoupon As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_bFixing As Boolean
        
        ''' <summary>
        ''' Parameterless form. The three Boolean flags start False, the dates at Date.MinValue and
        ''' the fee at 0, and all are sent if not assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Ten members in Order 0 to 9. r_sMsg sits at Order 5, between the settlement date and the
        ''' handling fee, rather than at the end, and it also appears in ExecuteDevEventResponse.
        ''' The three Boolean flags v_bKO, v_bCoupon and v_bFixing can be swapped without a compile
        ''' error.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal v_bKO As Boolean, ByVal v_dtTradeDate As Date, ByVal v_dtAccDate As Date, ByVal v_dtSettleDate As Date, ByVal r_sMsg As String, ByVal v_dHandlingFee As Double, ByVal v_sHFSplitMethod As String, ByVal v_bCoupon As Boolean, ByVal v_bFixing As Boolean)
            MyBase.New
            Me.v_DT = v_DT
            Me.v_bKO = v_bKO
            ' The trade, accounting and settlement dates are three adjacent Date values copied in
            ' element order without cross-checks.
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dtAccDate = v_dtAccDate
            Me.v_dtSettleDate = v_dtSettleDate
            Me.r_sMsg = r_sMsg
            ' v_dHandlingFee is sent as a raw Double, and v_sHFSplitMethod as a free string; this
            ' class does not validate either.
            Me.v_dHandlingFee = v_dHandlingFee
            Me.v_sHFSplitMethod = v_sHFSplitMethod
            ' v_bCoupon and v_bFixing default to False; leaving them unset is the same on the wire
            ' as choosing False.
            Me.v_bCoupon = v_bCoupon
            Me.v_bFixing = v_bFixing
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ExecuteDevEventResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ExecuteDevEventResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ExecuteDevEventResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMsg As String
        
        ''' <summary>
        ''' Both reply members start at their defaults, False and Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns a Boolean at Order 0 and r_sMsg at Order 1, the same pattern as
        ''' UpdateFWDValCodeResponse.
        ''' </summary>
        Public Sub New(ByVal ExecuteDevEventResult As Boolean, ByVal r_sMsg As String)
            MyBase.New
            Me.ExecuteDevEventResult = ExecuteDevEventResult
            Me.r_sMsg = r_sMsg
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateDevEventReport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenerateDevEventReportRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public eventType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public fundGrpCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public startDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public endDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public destination As String
        
        ''' <summary>
        ''' Parameterless form; the strings are Nothing and both dates are Date.MinValue until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Members here use plain names without the v_ prefix: eventType, fundGrpCode, startDate,
        ''' endDate and destination. The element names on the wire follow these field names, so
        ''' renaming a field changes the message.
        ''' </summary>
        Public Sub New(ByVal eventType As String, ByVal fundGrpCode As String, ByVal startDate As Date, ByVal endDate As Date, ByVal destination As String)
            MyBase.New
            Me.eventType = eventType
            Me.fundGrpCode = fundGrpCode
            ' The start and end dates are copied without a range check.
            Me.startDate = startDate
            Me.endDate = endDate
            Me.destination = destination
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateDevEventReportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenerateDevEventReportResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GenerateDevEventReportResult As Boolean
        
        ''' <summary>
        ''' GenerateDevEventReportResult starts False until a reply sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries the Boolean outcome at Order 0.
        ''' </summary>
        Public Sub New(ByVal GenerateDevEventReportResult As Boolean)
            MyBase.New
            Me.GenerateDevEventReportResult = GenerateDevEventReportResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
    Partial Public Class ServiceFault
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Private backing store for MessageText. Changes made through the property go through its
        ''' setter, which raises PropertyChanged.
        ''' </summary>
        Private messageTextField As String
        
        ''' <summary>
        ''' Private backing store for StackTraceText, updated only through its property setter.
        ''' </summary>
        Private stackTraceTextField As String
        
        ''' <summary>
        ''' Declaring the event makes the language create a hidden PropertyChangedEvent field, which
        ''' RaisePropertyChanged reads to find the current subscribers.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Order 0 makes MessageText the first child element when the XmlSerializer reads or writes
        ''' this type. IsNullable lets a Nothing value appear as a nil element rather than be
        ''' omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                ' Reading returns the stored text as is and raises no event.
                Return Me.messageTextField
            End Get
            Set
                ' The field is written before the event fires, so a handler that reads MessageText
                ' back sees the new value.
                Me.messageTextField = value
                ' The name is a string literal, so renaming the property without updating this
                ' text leaves listeners that match on the name unaware of changes. No comparison
                ' with the old value is made, so assigning the same text again still raises the
                ' event.
                Me.RaisePropertyChanged("MessageText")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places StackTraceText after MessageText in the serialized form.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property StackTraceText() As String
            Get
                ' Returns the stored stack text unchanged, without raising any event.
                Return Me.stackTraceTextField
            End Get
            Set
                ' Stores the value first so handlers observe the updated text.
                Me.stackTraceTextField = value
                ' As with MessageText, the event fires on every assignment and relies on this
                ' literal matching the property name.
                Me.RaisePropertyChanged("StackTraceText")
            End Set
        End Property
        
        ''' <summary>
        ''' Protected so other parts of this partial class, or a subclass, can raise the same event
        ''' for more properties using this pattern.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate to a local before testing it, so a handler removed on another
            ' thread between the test and the call cannot leave a Nothing to invoke.
            Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the method does nothing, which is
            ' what happens whenever no one is listening.
            If (Not (propertyChanged) Is Nothing) Then
                ' Passes Me as the sender so a handler attached to several fault objects can tell
                ' which one changed, along with the property name.
                propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
