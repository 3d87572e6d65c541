Namespace RS_UtilityService
    
    ''' <summary>
    ''' Request message for the AutoCreateSecurity call. Because IsWrapped is true, every field
    ''' below is written as a child of one wrapper element named AutoCreateSecurity in the
    ''' tempuri.org namespace, and the receiving side binds children by that element name and
    ''' namespace. Renaming a field, its wrapper or its namespace therefore changes the wire shape,
    ''' and the other end stops filling that value. DebuggerStepThrough makes the debugger step over
    ''' the constructors. EditorBrowsable Advanced can hide the class from IntelliSense lists,
    ''' depending on editor settings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AutoCreateSecurity", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AutoCreateSecurityRequest
        
        ''' <summary>
        ''' Order 0 puts this element first inside the wrapper. Orders 0 to 17 below must stay
        ''' unique and in this sequence, because the body is read in that order. When the contract
        ''' is serialized with XmlSerializer, which honours these XmlElement attributes, IsNullable
        ''' true writes a Nothing string as an element flagged xsi:nil instead of leaving it out.
        ''' The other end can then tell an explicit null from an empty string, which is written as
        ''' an empty element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockDesc As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sProductType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAssetClass As String
        
        ''' <summary>
        ''' Order 5. The same field name reappears in the tax request classes further down, where it
        ''' sits at Order 5 behind five other members. A value copied from this class into one of
        ''' those must land in the field of the same name, not at the same position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCurr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccType As String
        
        ''' <summary>
        ''' Orders 8 and 9 are two strings side by side with the same type and attributes. Only the
        ''' element name tells them apart on the wire, so a caller who swaps them gets no error from
        ''' either side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSecPdfTable As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSecPdfType As String
        
        ''' <summary>
        ''' The first value-type member. Integer cannot be Nothing, so there is no IsNullable
        ''' setting and the element is always sent. When the parameterless constructor is used and
        ''' the field is never set, 0 goes out, and the receiver cannot tell that from a deliberate
        ''' 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public v_iCycle As Integer
        
        ''' <summary>
        ''' A Boolean defaults to False. A request built with the parameterless constructor
        ''' therefore sends False here unless the caller sets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public v_bApprove As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDevFloatCurr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDevFixCode As String
        
        ''' <summary>
        ''' Order 14, an Integer sent as a plain number. This class applies no range check, so any
        ''' Integer value, including negatives, is serialized as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=14)>  _
        Public v_iCalcMethod As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=15)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrencyPair As String
        
        ''' <summary>
        ''' A Double is sent as its text form. Binary floating point cannot hold many decimals
        ''' exactly, so 0.1 arrives as the nearest Double. Calculations on the other end may differ
        ''' from a decimal expectation in the last digits.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=16)>  _
        Public v_dIntRate As Double
        
        ''' <summary>
        ''' The last body member, Order 17. A new member added after it needs Order 18 or higher to
        ''' keep the existing sequence intact.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=17)>  _
        Public v_iBasis As Integer
        
        ''' <summary>
        ''' Empty constructor used when fields are filled one by one. The thirteen strings start as
        ''' Nothing, and would be sent as nil under XmlSerializer. The three Integers start at 0,
        ''' the Boolean at False and the Double at 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies all eighteen arguments into the fields of the same name. Me. is needed because
        ''' each parameter hides the field it fills. The argument order matches the Order values 0
        ''' to 17. Thirteen of the parameters are String, so swapping two string arguments still
        ''' compiles and silently sends each value under the wrong element; named arguments at call
        ''' sites avoid that.
        ''' </summary>
        Public Sub New(ByVal v_sStockCode As String, ByVal v_sStockName As String, ByVal v_sStockDesc As String, ByVal v_sProductType As String, ByVal v_sAssetClass As String, ByVal v_sCPCode As String, ByVal v_sSettCurr As String, ByVal v_sAccType As String, ByVal v_sSecPdfTable As String, ByVal v_sSecPdfType As String, ByVal v_iCycle As Integer, ByVal v_bApprove As Boolean, ByVal v_sDevFloatCurr As String, ByVal v_sDevFixCode As String, ByVal v_iCalcMethod As Integer, ByVal v_sCurrencyPair As String, ByVal v_dIntRate As Double, ByVal v_iBasis As Integer)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
            Me.v_sStockName = v_sStockName
            Me.v_sStockDesc = v_sStockDesc
            Me.v_sProductType = v_sProductType
            Me.v_sAssetClass = v_sAssetClass
            Me.v_sCPCode = v_sCPCode
            Me.v_sSettCurr = v_sSettCurr
            Me.v_sAccType = v_sAccType
            Me.v_sSecPdfTable = v_sSecPdfTable
            Me.v_sSecPdfType = v_sSecPdfType
            Me.v_iCycle = v_iCycle
            Me.v_bApprove = v_bApprove
            Me.v_sDevFloatCurr = v_sDevFloatCurr
            Me.v_sDevFixCode = v_sDevFixCode
            Me.v_iCalcMethod = v_iCalcMethod
            Me.v_sCurrencyPair = v_sCurrencyPair
            Me.v_dIntRate = v_dIntRate
            Me.v_iBasis = v_iBasis
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for AutoCreateSecurity. It carries a single Boolean inside a wrapper
    ''' element whose name is the request wrapper plus Response. The receiver finds the result by
    ''' that wrapper name, so it must match what the other end writes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AutoCreateSecurityResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AutoCreateSecurityResponse
        
        ''' <summary>
        ''' A Boolean result cannot be Nothing. If the element is absent on read, the field keeps
        ''' its default False, which looks the same as a False answer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public AutoCreateSecurityResult As Boolean
        
        ''' <summary>
        ''' Leaves the result at False until it is assigned or read from the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AutoCreateSecurityResult As Boolean)
            MyBase.New
            Me.AutoCreateSecurityResult = AutoCreateSecurityResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for CalcCcyPairExchgRate. It carries a pair identifier and then two currency and
    ''' amount pairs, written in the order pair, currency 1, amount 1, currency 2, amount 2 (Orders
    ''' 0 to 4). The two halves alternate string, Double, string, Double, so each amount must follow
    ''' its own currency.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CalcCcyPairExchgRate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CalcCcyPairExchgRateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrencyPair As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrency1 As String
        
        ''' <summary>
        ''' Amount for the first currency. As a Double it is always present; an unset field sends 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dAmount1 As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrency2 As String
        
        ''' <summary>
        ''' Amount for the second currency at Order 4, the last body element. Like amount 1 it
        ''' defaults to 0 under the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public v_dAmount2 As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes its arguments in the same interleaved order as the Order values. Here the types
        ''' alternate String and Double, so mixing up a currency and an amount fails to compile,
        ''' while swapping the two currencies does not.
        ''' </summary>
        Public Sub New(ByVal v_sCurrencyPair As String, ByVal v_sCurrency1 As String, ByVal v_dAmount1 As Double, ByVal v_sCurrency2 As String, ByVal v_dAmount2 As Double)
            MyBase.New
            Me.v_sCurrencyPair = v_sCurrencyPair
            Me.v_sCurrency1 = v_sCurrency1
            Me.v_dAmount1 = v_dAmount1
            Me.v_sCurrency2 = v_sCurrency2
            Me.v_dAmount2 = v_dAmount2
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for CalcCcyPairExchgRate, holding one Double under the Response wrapper. A Double
    ''' result has no null form; a missing element leaves 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CalcCcyPairExchgRateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CalcCcyPairExchgRateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public CalcCcyPairExchgRateResult As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CalcCcyPairExchgRateResult As Double)
            MyBase.New
            Me.CalcCcyPairExchgRateResult = CalcCcyPairExchgRateResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for CheckExtFundMng. Its only body member is the string at Order 0. The wrapper
    ''' element is written even when that string is Nothing, and the string itself then goes out as
    ''' nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckExtFundMng", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CheckExtFundMngRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for CheckExtFundMng with a single Boolean result. A missing result element is
    ''' indistinguishable from False, because the field defaults to False.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckExtFundMngResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CheckExtFundMngResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public CheckExtFundMngResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CheckExtFundMngResult As Boolean)
            MyBase.New
            Me.CheckExtFundMngResult = CheckExtFundMngResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for CheckRecExist with four strings at Orders 0 to 3: a column name, a value, a
    ''' table name and an extra condition. Its field prefixes differ (v_ on three, o_ on the last).
    ''' The prefix is part of the element name, so it must stay exactly as written to match the
    ''' receiver.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckRecExist", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CheckRecExistRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPrimColName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sValue As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTableName As String
        
        ''' <summary>
        ''' The fourth member uses an o_ prefix where its neighbours use v_. The element on the wire
        ''' is named o_ExtraCondition, and a rename to match the others would change the XML.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public o_ExtraCondition As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order is column, value, table, condition, mirroring Orders 0 to 3. All four
        ''' are strings, so argument order is the only guard against swapping, for example, table
        ''' and column.
        ''' </summary>
        Public Sub New(ByVal v_sPrimColName As String, ByVal v_sValue As String, ByVal v_sTableName As String, ByVal o_ExtraCondition As String)
            MyBase.New
            Me.v_sPrimColName = v_sPrimColName
            Me.v_sValue = v_sValue
            Me.v_sTableName = v_sTableName
            Me.o_ExtraCondition = o_ExtraCondition
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for CheckRecExist with one Boolean. False is both the default and a possible
    ''' answer, so a caller cannot tell a missing element from a negative result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckRecExistResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CheckRecExistResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public CheckRecExistResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CheckRecExistResult As Boolean)
            MyBase.New
            Me.CheckRecExistResult = CheckRecExistResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for CurrencyRound. The Double amount comes first (Order 0) and the currency string
    ''' second. This is the reverse of the string then Double layout in several other classes here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRound", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CurrencyRoundRequest
        
        ''' <summary>
        ''' The amount is a Double, so it carries binary floating-point precision. A value such as
        ''' 2.675 may already be stored as slightly less than that before any rounding is applied on
        ''' the other side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dAmount As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrency As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order is amount then currency, matching Orders 0 and 1. The types differ, so a
        ''' swap will not compile.
        ''' </summary>
        Public Sub New(ByVal v_dAmount As Double, ByVal v_sCurrency As String)
            MyBase.New
            Me.v_dAmount = v_dAmount
            Me.v_sCurrency = v_sCurrency
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for CurrencyRound. The rounded amount returns as a Double, with the same binary
    ''' precision limits as the input.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRoundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CurrencyRoundResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public CurrencyRoundResult As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CurrencyRoundResult As Double)
            MyBase.New
            Me.CurrencyRoundResult = CurrencyRoundResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for CustomRound with three members: a Double followed by two Integers. The two
    ''' Integers sit next to each other with the same type, so their order in the constructor and on
    ''' the wire is what separates them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomRound", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CustomRoundRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dUFV As Double
        
        ''' <summary>
        ''' Order 1 Integer. Nothing here limits its range; a negative or very large value is sent
        ''' unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_iRoundDecPoint As Integer
        
        ''' <summary>
        ''' Order 2 Integer. It defaults to 0 when left unset under the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_iRoundOpt As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the Double then the two Integers. Swapping the last two arguments compiles, because
        ''' both are Integer.
        ''' </summary>
        Public Sub New(ByVal v_dUFV As Double, ByVal v_iRoundDecPoint As Integer, ByVal v_iRoundOpt As Integer)
            MyBase.New
            Me.v_dUFV = v_dUFV
            Me.v_iRoundDecPoint = v_iRoundDecPoint
            Me.v_iRoundOpt = v_iRoundOpt
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for CustomRound. It returns a string result at Order 0 and a Double named v_dUFV at
    ''' Order 1, the same name as the first request member. The returned Double lives on this
    ''' response instance; nothing in these classes copies it back into the request object, so a
    ''' caller must read it from here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomRoundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CustomRoundResponse
        
        ''' <summary>
        ''' The result is a String, not a number. Under XmlSerializer a Nothing result travels as
        ''' nil, which differs from an empty string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public CustomRoundResult As String
        
        ''' <summary>
        ''' Same element name as the request member, but a separate field on a separate object.
        ''' Order 1 places it after the string result inside the response wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dUFV As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomRoundResult As String, ByVal v_dUFV As Double)
            MyBase.New
            Me.CustomRoundResult = CustomRoundResult
            Me.v_dUFV = v_dUFV
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for DownloadFile with two strings. The first field name starts with a capital letter
    ''' and the second does not, and those exact spellings are the element names the receiver
    ''' expects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DownloadFileRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DownloadType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public fileName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are strings in the order download type then file name. A swap compiles
        ''' and sends each value under the other element.
        ''' </summary>
        Public Sub New(ByVal DownloadType As String, ByVal fileName As String)
            MyBase.New
            Me.DownloadType = DownloadType
            Me.fileName = fileName
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for DownloadFile whose only body member is a Stream. A stream in a body is read
    ''' forward as it arrives, so the content can be consumed once; a caller that needs it twice
    ''' must copy it first. The caller owns the stream it receives and should close it when done, so
    ''' that resources held for the transfer are released.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DownloadFileResponse
        
        ''' <summary>
        ''' IsNullable true lets a Nothing stream be flagged as nil under XmlSerializer instead of
        ''' the element being dropped.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public DownloadFileResult As System.IO.Stream
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DownloadFileResult As System.IO.Stream)
            MyBase.New
            Me.DownloadFileResult = DownloadFileResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GenerateAndDownloadISSHoldingReport. A Date comes first, then a string. The Date
    ''' is a value type with no null form, so an unset field sends Date's default value, the
    ''' earliest Date, which is rarely meaningful as a report date.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateAndDownloadISSHoldingReport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GenerateAndDownloadISSHoldingReportRequest
        
        ''' <summary>
        ''' Date is written in XML date-time form. Time zone handling depends on the Date's Kind and
        ''' the serializer, so a value built as local time may shift when read in another zone.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public HistoryDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qFundGrpCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the date then the group code. Their types differ, so the compiler catches a swap.
        ''' </summary>
        Public Sub New(ByVal HistoryDate As Date, ByVal qFundGrpCode As String)
            MyBase.New
            Me.HistoryDate = HistoryDate
            Me.qFundGrpCode = qFundGrpCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GenerateAndDownloadISSHoldingReport with a single Stream body member. The same
    ''' one-pass reading applies as for DownloadFile: read or copy the content once, then close the
    ''' stream.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateAndDownloadISSHoldingReportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GenerateAndDownloadISSHoldingReportResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GenerateAndDownloadISSHoldingReportResult As System.IO.Stream
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GenerateAndDownloadISSHoldingReportResult As System.IO.Stream)
            MyBase.New
            Me.GenerateAndDownloadISSHoldingReportResult = GenerateAndDownloadISSHoldingReportResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetAmountByCcyPairExchg. Orders 0 to 3 hold two strings and then two Doubles: a
    ''' pair, a currency, an amount and a rate. Both Doubles default to 0 when unset, so a forgotten
    ''' rate goes out as 0 rather than as a missing value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmountByCcyPairExchg", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmountByCcyPairExchgRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrencyPair As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrency As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dAmount As Double
        
        ''' <summary>
        ''' Exchange rate at Order 3. A rate of 0 is a valid Double and is sent as is; any check for
        ''' zero happens on the receiving end, not here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_dExchgRate As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The two strings come first and then the two Doubles. Swapping amount and rate compiles,
        ''' because both are Double, and would send the amount as the rate.
        ''' </summary>
        Public Sub New(ByVal v_sCurrencyPair As String, ByVal v_sCurrency As String, ByVal v_dAmount As Double, ByVal v_dExchgRate As Double)
            MyBase.New
            Me.v_sCurrencyPair = v_sCurrencyPair
            Me.v_sCurrency = v_sCurrency
            Me.v_dAmount = v_dAmount
            Me.v_dExchgRate = v_dExchgRate
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetAmountByCcyPairExchg. It returns one Double, which reads as 0 when the
    ''' element is absent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetAmountByCcyPairExchgResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetAmountByCcyPairExchgResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetAmountByCcyPairExchgResult As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAmountByCcyPairExchgResult As Double)
            MyBase.New
            Me.GetAmountByCcyPairExchgResult = GetAmountByCcyPairExchgResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetBaseFundCurrency with one fund code string at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBaseFundCurrency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetBaseFundCurrencyRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetBaseFundCurrency. The result is a string, so under XmlSerializer a nil
    ''' element yields Nothing, which is distinct from an empty currency code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBaseFundCurrencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetBaseFundCurrencyResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBaseFundCurrencyResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetBaseFundCurrencyResult As String)
            MyBase.New
            Me.GetBaseFundCurrencyResult = GetBaseFundCurrencyResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetCashCycle with a fund code then a stock code, both strings.
    ''' GetCloseCycleRequest has the identical shape, so only the wrapper name decides which call is
    ''' made.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashCycle", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCashCycleRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fund code first, stock code second. Both are strings, so argument order is the only
        ''' safeguard.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetCashCycle with one Integer result. A missing element leaves 0, the Integer
    ''' default.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCashCycleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCashCycleResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetCashCycleResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCashCycleResult As Integer)
            MyBase.New
            Me.GetCashCycleResult = GetCashCycleResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetCloseCycle. Its members, orders and types are identical to
    ''' GetCashCycleRequest, and it differs only in the wrapper element name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCloseCycle", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCloseCycleRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetCloseCycle with a single Integer that defaults to 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCloseCycleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCloseCycleResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetCloseCycleResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCloseCycleResult As Integer)
            MyBase.New
            Me.GetCloseCycleResult = GetCloseCycleResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetColList with a single table string at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetColList", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetColListRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTable As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sTable As String)
            MyBase.New
            Me.v_sTable = v_sTable
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetColList. Its result type, dsCALSAVOSystem.sp_DynamicSQLDataTable, is shared
    ''' with GetDynamicDataResponse, so code that consumes one table can consume the other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetColListResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetColListResponse
        
        ''' <summary>
        ''' IsNullable true lets a missing table be written as nil under XmlSerializer rather than
        ''' being omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetColListResult As dsCALSAVOSystem.sp_DynamicSQLDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetColListResult As dsCALSAVOSystem.sp_DynamicSQLDataTable)
            MyBase.New
            Me.GetColListResult = GetColListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetCompanySetting carrying one setting name. The field prefix is v_str, not v_s
    ''' as in most other classes; the prefix is part of the element name and must stay as written.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCompanySetting", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCompanySettingRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strSettingName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_strSettingName As String)
            MyBase.New
            Me.v_strSettingName = v_strSettingName
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetCompanySetting. Every setting comes back as a string, so a caller needing a
    ''' number or flag must convert it and handle Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCompanySettingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCompanySettingResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCompanySettingResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCompanySettingResult As String)
            MyBase.New
            Me.GetCompanySettingResult = GetCompanySettingResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetCounterPartyCode with one account number string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCounterPartyCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCounterPartyCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAccNumber As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sAccNumber As String)
            MyBase.New
            Me.v_sAccNumber = v_sAccNumber
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetCounterPartyCode with one string result. It may arrive as Nothing under
    ''' XmlSerializer when the element is nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCounterPartyCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCounterPartyCodeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCounterPartyCodeResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCounterPartyCodeResult As String)
            MyBase.New
            Me.GetCounterPartyCodeResult = GetCounterPartyCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetCycleDetails. It takes a column name string and an Integer cycle. The Integer
    ''' is always sent and defaults to 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCycleDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCycleDetailsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCol As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_iCycle As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' String first, then Integer, matching Orders 0 and 1. Their types differ, so a swap fails
        ''' to compile.
        ''' </summary>
        Public Sub New(ByVal v_sCol As String, ByVal v_iCycle As Integer)
            MyBase.New
            Me.v_sCol = v_sCol
            Me.v_iCycle = v_iCycle
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetCycleDetails, holding one string result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCycleDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCycleDetailsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCycleDetailsResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCycleDetailsResult As String)
            MyBase.New
            Me.GetCycleDetailsResult = GetCycleDetailsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetDBServerName with no body members. The message body is just the empty wrapper
    ''' element, which is enough for the receiver to pick the operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDBServerName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDBServerNameRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetDBServerName with one string result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDBServerNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDBServerNameResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDBServerNameResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDBServerNameResult As String)
            MyBase.New
            Me.GetDBServerNameResult = GetDBServerNameResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetDesc with five strings at Orders 0 to 4: a field, a table, a key column, a
    ''' key value and an extra condition. All five share a type, so only the constructor's argument
    ''' order and the element names keep them apart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDesc", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDescRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Field As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Table As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_PKey As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_KeyRecord As String
        
        ''' <summary>
        ''' The last member at Order 4. Under XmlSerializer, a Nothing here is sent as nil, which
        ''' the receiver may treat differently from an empty condition.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_ExtraCondition As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Orders 0 to 4. Passing table before field compiles, because both are
        ''' strings, and sends each under the other's element.
        ''' </summary>
        Public Sub New(ByVal v_Field As String, ByVal v_Table As String, ByVal v_PKey As String, ByVal v_KeyRecord As String, ByVal v_ExtraCondition As String)
            MyBase.New
            Me.v_Field = v_Field
            Me.v_Table = v_Table
            Me.v_PKey = v_PKey
            Me.v_KeyRecord = v_KeyRecord
            Me.v_ExtraCondition = v_ExtraCondition
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetDesc with one string result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDescResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDescResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDescResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDescResult As String)
            MyBase.New
            Me.GetDescResult = GetDescResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetDynamicData. Its only member is one string, v_sSQL, at Order 0, so the whole
    ''' text goes out as a single element value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDynamicData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDynamicDataRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSQL As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sSQL As String)
            MyBase.New
            Me.v_sSQL = v_sSQL
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetDynamicData. It uses the same table type as GetColListResponse, so results
    ''' from both calls can be handled by shared code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetDynamicDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetDynamicDataResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetDynamicDataResult As dsCALSAVOSystem.sp_DynamicSQLDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDynamicDataResult As dsCALSAVOSystem.sp_DynamicSQLDataTable)
            MyBase.New
            Me.GetDynamicDataResult = GetDynamicDataResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetExchangeRate with nine members. Besides the inputs it carries r_sMesg and
    ''' r_sErrMesg at Orders 6 and 7, ahead of the last input, v_iFxSource, at Order 8. The same two
    ''' strings come back in GetExchangeRateResponse, so values sent here and values returned travel
    ''' in separate objects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExchangeRate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetExchangeRateRequest
        
        ''' <summary>
        ''' The rate date is the first element. A Date always has a value, so an unset field sends
        ''' Date's default.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_RateDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_CommodityCurr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_PriceCurr As String
        
        ''' <summary>
        ''' An Integer at Order 3, sent as a number and defaulting to 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public v_iBuyRate As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_ExchangeMethod As String
        
        ''' <summary>
        ''' An Integer at Order 5. No range check here; any Integer passes through.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public v_iErrLevel As Integer
        
        ''' <summary>
        ''' Sent with the request even though the response carries a field of the same name. Under
        ''' XmlSerializer a Nothing here is written as nil, so callers that only want the returned
        ''' text may leave it unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        ''' <summary>
        ''' The last request element, Order 8, placed after the two message strings. A new member
        ''' must take Order 9 or higher to keep this position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public v_iFxSource As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Nine arguments in Order sequence. Among them, v_iBuyRate, v_iErrLevel and v_iFxSource
        ''' are Integers, and v_CommodityCurr, v_PriceCurr, v_ExchangeMethod, r_sMesg and r_sErrMesg
        ''' are strings. Swaps within either group compile without error.
        ''' </summary>
        Public Sub New(ByVal v_RateDate As Date, ByVal v_CommodityCurr As String, ByVal v_PriceCurr As String, ByVal v_iBuyRate As Integer, ByVal v_ExchangeMethod As String, ByVal v_iErrLevel As Integer, ByVal r_sMesg As String, ByVal r_sErrMesg As String, ByVal v_iFxSource As Integer)
            MyBase.New
            Me.v_RateDate = v_RateDate
            Me.v_CommodityCurr = v_CommodityCurr
            Me.v_PriceCurr = v_PriceCurr
            Me.v_iBuyRate = v_iBuyRate
            Me.v_ExchangeMethod = v_ExchangeMethod
            Me.v_iErrLevel = v_iErrLevel
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
            Me.v_iFxSource = v_iFxSource
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetExchangeRate. The Double result comes first, then the two message strings at
    ''' Orders 1 and 2. A caller reads the rate and any text from this instance, because the request
    ''' object is not updated.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExchangeRateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetExchangeRateResponse
        
        ''' <summary>
        ''' A rate result of 0 is indistinguishable from a missing element, since 0 is the Double
        ''' default.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetExchangeRateResult As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sMesg As String
        
        ''' <summary>
        ''' Under XmlSerializer this string returns as Nothing when sent as nil, so callers should
        ''' test for Nothing before using it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMesg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetExchangeRateResult As Double, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            MyBase.New
            Me.GetExchangeRateResult = GetExchangeRateResult
            Me.r_sMesg = r_sMesg
            Me.r_sErrMesg = r_sErrMesg
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetExpFlagByFund with a single fund code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExpFlagByFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetExpFlagByFundRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetExpFlagByFund with one Boolean that defaults to False.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExpFlagByFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetExpFlagByFundResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetExpFlagByFundResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetExpFlagByFundResult As Boolean)
            MyBase.New
            Me.GetExpFlagByFundResult = GetExpFlagByFundResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetFendarenRunNo carrying one string, v_ModeCode, whose prefix lacks the s used
    ''' by most string fields here. The element name must keep that exact spelling.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFendarenRunNo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFendarenRunNoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_ModeCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_ModeCode As String)
            MyBase.New
            Me.v_ModeCode = v_ModeCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetFendarenRunNo. The result arrives as a string, so any numeric use needs
    ''' conversion by the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFendarenRunNoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFendarenRunNoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFendarenRunNoResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFendarenRunNoResult As String)
            MyBase.New
            Me.GetFendarenRunNoResult = GetFendarenRunNoResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetFendarenRunNoWithTrnCode. It has the same first member as
    ''' GetFendarenRunNoRequest plus a second string at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFendarenRunNoWithTrnCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFendarenRunNoWithTrnCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_ModeCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are strings, so argument order alone decides which becomes v_ModeCode.
        ''' </summary>
        Public Sub New(ByVal v_ModeCode As String, ByVal v_sTrnCode As String)
            MyBase.New
            Me.v_ModeCode = v_ModeCode
            Me.v_sTrnCode = v_sTrnCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetFendarenRunNoWithTrnCode with one string result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFendarenRunNoWithTrnCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFendarenRunNoWithTrnCodeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFendarenRunNoWithTrnCodeResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFendarenRunNoWithTrnCodeResult As String)
            MyBase.New
            Me.GetFendarenRunNoWithTrnCodeResult = GetFendarenRunNoWithTrnCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetFinYearEnd with a fund code and a valuation date. GetFinYearStartRequest has
    ''' the same members in the same order, so only the wrapper name separates the two calls.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinYearEnd", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinYearEndRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_FundCode As String
        
        ''' <summary>
        ''' An unset Date sends its default, the earliest Date value, which the receiver gets as a
        ''' real date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_ValDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_FundCode As String, ByVal v_ValDate As Date)
            MyBase.New
            Me.v_FundCode = v_FundCode
            Me.v_ValDate = v_ValDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetFinYearEnd. The Date result has no null form, so a missing element leaves
    ''' Date's default.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinYearEndResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinYearEndResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetFinYearEndResult As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFinYearEndResult As Date)
            MyBase.New
            Me.GetFinYearEndResult = GetFinYearEndResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetFinYearStart. Its shape matches GetFinYearEndRequest exactly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinYearStart", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinYearStartRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_FundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_ValDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_FundCode As String, ByVal v_ValDate As Date)
            MyBase.New
            Me.v_FundCode = v_FundCode
            Me.v_ValDate = v_ValDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetFinYearStart with one Date result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFinYearStartResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFinYearStartResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetFinYearStartResult As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFinYearStartResult As Date)
            MyBase.New
            Me.GetFinYearStartResult = GetFinYearStartResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetFundCode. Unlike most fund requests here, it sends a fund name and gets a
    ''' code back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundName As String)
            MyBase.New
            Me.v_sFundName = v_sFundName
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetFundCode with a single string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundCodeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundCodeResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundCodeResult As String)
            MyBase.New
            Me.GetFundCodeResult = GetFundCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetFundCshAccruedValuation with one fund code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundCshAccruedValuation", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundCshAccruedValuationRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetFundCshAccruedValuation. The result is an Integer, not an amount type, and
    ''' defaults to 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundCshAccruedValuationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundCshAccruedValuationResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetFundCshAccruedValuationResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundCshAccruedValuationResult As Integer)
            MyBase.New
            Me.GetFundCshAccruedValuationResult = GetFundCshAccruedValuationResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetFundCurrency with one fund code. Its shape is identical to
    ''' GetBaseFundCurrencyRequest; only the wrapper name differs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundCurrency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundCurrencyRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetFundCurrency with one string result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundCurrencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundCurrencyResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundCurrencyResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundCurrencyResult As String)
            MyBase.New
            Me.GetFundCurrencyResult = GetFundCurrencyResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetFundCycle with one fund code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundCycle", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundCycleRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetFundCycle. Its Integer result defaults to 0 when absent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundCycleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundCycleResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetFundCycleResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundCycleResult As Integer)
            MyBase.New
            Me.GetFundCycleResult = GetFundCycleResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetFundFXSource with one fund code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundFXSource", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundFXSourceRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetFundFXSource. Its Integer result sits alongside the v_iFxSource input of
    ''' GetExchangeRateRequest, which has the same type, though nothing here links the two.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundFXSourceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundFXSourceResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetFundFXSourceResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundFXSourceResult As Integer)
            MyBase.New
            Me.GetFundFXSourceResult = GetFundFXSourceResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetFundName with one fund code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundNameRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetFundName with one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundNameResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetFundNameResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundNameResult As String)
            MyBase.New
            Me.GetFundNameResult = GetFundNameResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetFundType with one fund code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundTypeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetFundType. The Integer result is 0 when absent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetFundTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetFundTypeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetFundTypeResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFundTypeResult As Integer)
            MyBase.New
            Me.GetFundTypeResult = GetFundTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetGSTExpFlagByFund. Its shape is the same as GetExpFlagByFundRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGSTExpFlagByFund", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetGSTExpFlagByFundRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetGSTExpFlagByFund with one Boolean defaulting to False.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGSTExpFlagByFundResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetGSTExpFlagByFundResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetGSTExpFlagByFundResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetGSTExpFlagByFundResult As Boolean)
            MyBase.New
            Me.GetGSTExpFlagByFundResult = GetGSTExpFlagByFundResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetGSTRateByCountryNDate. It has two strings followed by a Date at Order 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGSTRateByCountryNDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetGSTRateByCountryNDateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCountryID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCurrency As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_Date As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The two string parameters come first and can be swapped without a compile error. The
        ''' Date is last.
        ''' </summary>
        Public Sub New(ByVal v_sCountryID As String, ByVal v_sSettCurrency As String, ByVal v_Date As Date)
            MyBase.New
            Me.v_sCountryID = v_sCountryID
            Me.v_sSettCurrency = v_sSettCurrency
            Me.v_Date = v_Date
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetGSTRateByCountryNDate with one Double rate.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGSTRateByCountryNDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetGSTRateByCountryNDateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetGSTRateByCountryNDateResult As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetGSTRateByCountryNDateResult As Double)
            MyBase.New
            Me.GetGSTRateByCountryNDateResult = GetGSTRateByCountryNDateResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetGlobalCurrency with no body members, only the wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGlobalCurrency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetGlobalCurrencyRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetGlobalCurrency with one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetGlobalCurrencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetGlobalCurrencyResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetGlobalCurrencyResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetGlobalCurrencyResult As String)
            MyBase.New
            Me.GetGlobalCurrencyResult = GetGlobalCurrencyResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetLookUpData with six strings at Orders 0 to 5: columns, table, key, criteria,
    ''' filter and order. Each arrives as a separate text element; nothing here combines them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLookUpData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLookUpDataRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sColumnsList As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTableName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sKey As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCriteria As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFilterBy As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sOrderBy As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' All six parameters are strings in Order sequence, so any two can be swapped without a
        ''' compile error.
        ''' </summary>
        Public Sub New(ByVal v_sColumnsList As String, ByVal v_sTableName As String, ByVal v_sKey As String, ByVal v_sCriteria As String, ByVal v_sFilterBy As String, ByVal v_sOrderBy As String)
            MyBase.New
            Me.v_sColumnsList = v_sColumnsList
            Me.v_sTableName = v_sTableName
            Me.v_sKey = v_sKey
            Me.v_sCriteria = v_sCriteria
            Me.v_sFilterBy = v_sFilterBy
            Me.v_sOrderBy = v_sOrderBy
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetLookUpData. Its result is typed as dsCALSAVOGeneral.GeneralLookUpDataTable,
    ''' a different table type from the one returned by GetColList and GetDynamicData.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLookUpDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetLookUpDataResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLookUpDataResult As dsCALSAVOGeneral.GeneralLookUpDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLookUpDataResult As dsCALSAVOGeneral.GeneralLookUpDataTable)
            MyBase.New
            Me.GetLookUpDataResult = GetLookUpDataResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetNoOfSettleDays. Both fields carry an ov_ prefix, unlike the v_ prefix used
    ''' elsewhere, and that prefix forms part of each element name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetNoOfSettleDays", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetNoOfSettleDaysRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_strExchange As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_sStockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Exchange first, stock code second, both strings.
        ''' </summary>
        Public Sub New(ByVal ov_strExchange As String, ByVal ov_sStockCode As String)
            MyBase.New
            Me.ov_strExchange = ov_strExchange
            Me.ov_sStockCode = ov_sStockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetNoOfSettleDays. The Integer result is 0 when missing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetNoOfSettleDaysResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetNoOfSettleDaysResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetNoOfSettleDaysResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetNoOfSettleDaysResult As Integer)
            MyBase.New
            Me.GetNoOfSettleDaysResult = GetNoOfSettleDaysResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetRSPType with a fund code and a payment reference. GetRSPUTFStockCodeRequest
    ''' has the same two members in the same order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRSPType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRSPTypeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPayRefNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sPayRefNo As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sPayRefNo = v_sPayRefNo
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetRSPType with one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRSPTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRSPTypeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRSPTypeResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetRSPTypeResult As String)
            MyBase.New
            Me.GetRSPTypeResult = GetRSPTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetRSPUTFStockCode. It matches GetRSPTypeRequest member for member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRSPUTFStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRSPUTFStockCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPayRefNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sPayRefNo As String)
            MyBase.New
            Me.v_sFundCode = v_sFundCode
            Me.v_sPayRefNo = v_sPayRefNo
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetRSPUTFStockCode with one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetRSPUTFStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetRSPUTFStockCodeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetRSPUTFStockCodeResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetRSPUTFStockCodeResult As String)
            MyBase.New
            Me.GetRSPUTFStockCodeResult = GetRSPUTFStockCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetStockCurrency with one stock code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockCurrency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStockCurrencyRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetStockCurrency with one string result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockCurrencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStockCurrencyResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStockCurrencyResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetStockCurrencyResult As String)
            MyBase.New
            Me.GetStockCurrencyResult = GetStockCurrencyResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetStockCycle with one stock code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockCycle", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStockCycleRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetStockCycle with one Integer defaulting to 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockCycleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStockCycleResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetStockCycleResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetStockCycleResult As Integer)
            MyBase.New
            Me.GetStockCycleResult = GetStockCycleResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetStockName with one stock code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockName", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStockNameRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetStockName with one string result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetStockNameResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetStockNameResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetStockNameResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetStockNameResult As String)
            MyBase.New
            Me.GetStockNameResult = GetStockNameResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetTaxFixAmtByTaxCodeNDate with six members: a tax code, a value date and four
    ''' more strings. GetTaxRateByTaxCodeNDateRequest has the identical layout, so the same values
    ''' can fill either one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTaxFixAmtByTaxCodeNDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTaxFixAmtByTaxCodeNDateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTaxCode As String
        
        ''' <summary>
        ''' The value date at Order 1 is the only non-string member. An unset field sends Date's
        ''' default.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValueDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCountryID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Orders 0 to 5. Five of them are strings, so swapping, say, fund code
        ''' and stock code still compiles.
        ''' </summary>
        Public Sub New(ByVal v_sTaxCode As String, ByVal v_dtValueDate As Date, ByVal v_sCountryID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String)
            MyBase.New
            Me.v_sTaxCode = v_sTaxCode
            Me.v_dtValueDate = v_dtValueDate
            Me.v_sCountryID = v_sCountryID
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_sCPCode = v_sCPCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetTaxFixAmtByTaxCodeNDate with one Double that defaults to 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTaxFixAmtByTaxCodeNDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTaxFixAmtByTaxCodeNDateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetTaxFixAmtByTaxCodeNDateResult As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetTaxFixAmtByTaxCodeNDateResult As Double)
            MyBase.New
            Me.GetTaxFixAmtByTaxCodeNDateResult = GetTaxFixAmtByTaxCodeNDateResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetTaxRateByTaxCodeNDate, structurally the same as
    ''' GetTaxFixAmtByTaxCodeNDateRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTaxRateByTaxCodeNDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTaxRateByTaxCodeNDateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTaxCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValueDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCountryID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sTaxCode As String, ByVal v_dtValueDate As Date, ByVal v_sCountryID As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sCPCode As String)
            MyBase.New
            Me.v_sTaxCode = v_sTaxCode
            Me.v_dtValueDate = v_dtValueDate
            Me.v_sCountryID = v_sCountryID
            Me.v_sFundCode = v_sFundCode
            Me.v_sStockCode = v_sStockCode
            Me.v_sCPCode = v_sCPCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetTaxRateByTaxCodeNDate with one Double.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTaxRateByTaxCodeNDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTaxRateByTaxCodeNDateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetTaxRateByTaxCodeNDateResult As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetTaxRateByTaxCodeNDateResult As Double)
            MyBase.New
            Me.GetTaxRateByTaxCodeNDateResult = GetTaxRateByTaxCodeNDateResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetTranInvType with one string result inside its Response wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTranInvTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTranInvTypeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTranInvTypeResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetTranInvTypeResult As String)
            MyBase.New
            Me.GetTranInvTypeResult = GetTranInvTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetTrnRSPStockCode with a client code and a client bank number.
    ''' GetTrnRSPTypeRequest has the same two members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTrnRSPStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTrnRSPStockCodeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sClientCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sClientBankNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sClientCode As String, ByVal v_sClientBankNo As String)
            MyBase.New
            Me.v_sClientCode = v_sClientCode
            Me.v_sClientBankNo = v_sClientBankNo
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetTrnRSPStockCode with one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTrnRSPStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTrnRSPStockCodeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTrnRSPStockCodeResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetTrnRSPStockCodeResult As String)
            MyBase.New
            Me.GetTrnRSPStockCodeResult = GetTrnRSPStockCodeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetTrnRSPType, identical in shape to GetTrnRSPStockCodeRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTrnRSPType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTrnRSPTypeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sClientCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sClientBankNo As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal v_sClientCode As String, ByVal v_sClientBankNo As String)
            MyBase.New
            Me.v_sClientCode = v_sClientCode
            Me.v_sClientBankNo = v_sClientBankNo
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetTrnRSPType with one string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTrnRSPTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetTrnRSPTypeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetTrnRSPTypeResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetTrnRSPTypeResult As String)
            MyBase.New
            Me.GetTrnRSPTypeResult = GetTrnRSPTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetUpfrontFeeNTax. It holds a date, three Doubles and a string as inputs, and
    ''' two more Doubles, r_dUpforntAmt and r_dUpfrontTax, at Orders 5 and 6. Those two names
    ''' reappear as the whole body of the response. Field names such as r_dUpforntAmt are element
    ''' names and must keep their exact spelling to bind.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUpfrontFeeNTax", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUpfrontFeeNTaxRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValueDate As Date
        
        ''' <summary>
        ''' Rate at Order 1 and gross proceed at Order 2 are both Doubles. An unset field sends 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public v_dUpfrontRate As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dGrossProceed As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' An override amount at Order 4. A value of 0 cannot be told apart from an unset field,
        ''' because both serialize as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public v_dOvrUpfrontAmt As Double
        
        ''' <summary>
        ''' Sent with the request and also returned in the response under the same name. Values read
        ''' after the call should come from the response object.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public r_dUpforntAmt As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public r_dUpfrontTax As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Seven arguments in Order sequence. Five are Doubles in positions 2, 3, 5, 6 and 7, so a
        ''' swap among them compiles silently.
        ''' </summary>
        Public Sub New(ByVal v_dtValueDate As Date, ByVal v_dUpfrontRate As Double, ByVal v_dGrossProceed As Double, ByVal v_sStockCode As String, ByVal v_dOvrUpfrontAmt As Double, ByVal r_dUpforntAmt As Double, ByVal r_dUpfrontTax As Double)
            MyBase.New
            Me.v_dtValueDate = v_dtValueDate
            Me.v_dUpfrontRate = v_dUpfrontRate
            Me.v_dGrossProceed = v_dGrossProceed
            Me.v_sStockCode = v_sStockCode
            Me.v_dOvrUpfrontAmt = v_dOvrUpfrontAmt
            Me.r_dUpforntAmt = r_dUpforntAmt
            Me.r_dUpfrontTax = r_dUpfrontTax
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetUpfrontFeeNTax. There is no Result member; the wrapper holds only the two
    ''' Doubles at Orders 0 and 1. These two fields are the whole output, and each reads 0 when
    ''' missing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUpfrontFeeNTaxResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUpfrontFeeNTaxResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public r_dUpforntAmt As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public r_dUpfrontTax As Double
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Amount first, tax second, both Double. Swapping them compiles.
        ''' </summary>
        Public Sub New(ByVal r_dUpforntAmt As Double, ByVal r_dUpfrontTax As Double)
            MyBase.New
            Me.r_dUpforntAmt = r_dUpforntAmt
            Me.r_dUpfrontTax = r_dUpfrontTax
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetUserSession with no body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserSession", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUserSessionRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetUserSession. Its result is a UserSecurityInfo object, which is defined at
    ''' the end of this file.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUserSessionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUserSessionResponse
        
        ''' <summary>
        ''' IsNullable true lets a Nothing session object be sent as nil under XmlSerializer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetUserSessionResult As UserSecurityInfo
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetUserSessionResult As UserSecurityInfo)
            MyBase.New
            Me.GetUserSessionResult = GetUserSessionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetWorkDay with a begin date, a day count and a holiday country.
    ''' GetWorkDayCashRequest shares the first two members but has a stock code as its third, so the
    ''' two are not interchangeable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetWorkDay", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetWorkDayRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public dtBeginDate As Date
        
        ''' <summary>
        ''' The day count is an Integer with no range check here. A negative or zero count is sent
        ''' unchanged, and 0 is also the default when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iNoOfDay As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sHolidayCountry As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Date, Integer then String. Their types all differ, so the compiler rejects any swap.
        ''' </summary>
        Public Sub New(ByVal dtBeginDate As Date, ByVal iNoOfDay As Integer, ByVal sHolidayCountry As String)
            MyBase.New
            Me.dtBeginDate = dtBeginDate
            Me.iNoOfDay = iNoOfDay
            Me.sHolidayCountry = sHolidayCountry
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetWorkDay with one Date result, which has no null form.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetWorkDayResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetWorkDayResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetWorkDayResult As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetWorkDayResult As Date)
            MyBase.New
            Me.GetWorkDayResult = GetWorkDayResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetWorkDayCash. The first two members match GetWorkDayRequest; the third is a
    ''' stock code instead of a holiday country.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetWorkDayCash", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetWorkDayCashRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public dtBeginDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public iNoOfDay As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal dtBeginDate As Date, ByVal iNoOfDay As Integer, ByVal v_sStockCode As String)
            MyBase.New
            Me.dtBeginDate = dtBeginDate
            Me.iNoOfDay = iNoOfDay
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GetWorkDayCash with one Date result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetWorkDayCashResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetWorkDayCashResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public GetWorkDayCashResult As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetWorkDayCashResult As Date)
            MyBase.New
            Me.GetWorkDayCashResult = GetWorkDayCashResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GettheTableForReport with three strings: table, field and field value. The
    ''' wrapper name keeps its mixed-case spelling, GettheTableForReport, exactly as written.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GettheTableForReport", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GettheTableForReportRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Table As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_Field As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_FieldValue As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Three string parameters in Order sequence, so any swap compiles.
        ''' </summary>
        Public Sub New(ByVal v_Table As String, ByVal v_Field As String, ByVal v_FieldValue As String)
            MyBase.New
            Me.v_Table = v_Table
            Me.v_Field = v_Field
            Me.v_FieldValue = v_FieldValue
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GettheTableForReport whose result is a general DataSet rather than a typed
    ''' table. A DataSet serializes itself as XML with an inline schema, so the caller receives the
    ''' tables and column types together.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GettheTableForReportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GettheTableForReportResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GettheTableForReportResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GettheTableForReportResult As System.Data.DataSet)
            MyBase.New
            Me.GettheTableForReportResult = GettheTableForReportResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for UploadFile with no body members. A caller learns only that the call completed,
    ''' with no returned value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UploadFileResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Message for a file upload. FileName, FileOption and UserId travel as SOAP headers, not in
    ''' the body. The only body member is the Stream, which fits the rule that a streamed message
    ''' can have just one body part, so any extra data has to go in headers. A fourth value can only
    ''' be added as another header here; a second body member would break streaming.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoteFileInfo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RemoteFileInfo
        
        ''' <summary>
        ''' A message header named FileName in the tempuri.org namespace. Headers have no Order, so
        ''' their position is not fixed the way body members are.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FileName As String
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FileOption As String
        
        ''' <summary>
        ''' A user identifier carried as a header. It is sent as given; this class does not check
        ''' it.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public UserId As String
        
        ''' <summary>
        ''' The single body member. The stream is read forward once as it arrives, so the receiver
        ''' must consume it in one pass.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FileByteStream As System.IO.Stream
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the three headers and then the stream. The three strings can be swapped without a
        ''' compile error.
        ''' </summary>
        Public Sub New(ByVal FileName As String, ByVal FileOption As String, ByVal UserId As String, ByVal FileByteStream As System.IO.Stream)
            MyBase.New
            Me.FileName = FileName
            Me.FileOption = FileOption
            Me.UserId = UserId
            Me.FileByteStream = FileByteStream
        End Sub
    End Class
    
    ''' <summary>
    ''' A type mapped by XmlSerializer to the datacontract.org FendarenSvc namespace. It declares no
    ''' members, so XmlSerializer keeps nothing from the child elements of a GetUserSession result;
    ''' only whether the object is Nothing or not survives. Serializable allows binary serialization
    ''' of the empty instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc")>  _
    Public Class UserSecurityInfo
    End Class
    
    ''' <summary>
    ''' Fault detail type under DataContract, with name ServiceFault in the FendarenSvc namespace.
    ''' It implements IExtensibleDataObject so that unknown elements survive a read and a write, and
    ''' INotifyPropertyChanged so that bound UI sees changes to its two text properties.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class ServiceFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds any elements the data contract serializer read but did not recognise.
        ''' NonSerialized keeps this store out of binary serialization, though the data contract
        ''' serializer uses it through ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization accept a stream that lacks this field, leaving
        ''' it Nothing instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageTextField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StackTraceTextField As String
        
        ''' <summary>
        ''' Required by IExtensibleDataObject. Browsable false hides it from property grids.
        ''' Assigning Nothing drops whatever unknown data was kept.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember puts this property on the wire under the name MessageText, while the private
        ''' field behind it stays off the contract.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MessageText() As String
            Get
                Return Me.MessageTextField
            End Get
            Set
                ' The test is reference equality, not string equality. Setting the same instance
                ' again raises no event, but setting a new string with the same characters, such
                ' as a second "x" built at run time, does raise PropertyChanged.
                If (Object.ReferenceEquals(Me.MessageTextField, value) <> true) Then
                    Me.MessageTextField = value
                    Me.RaisePropertyChanged("MessageText")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Works the same way as MessageText: DataMember sends it as StackTraceText.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StackTraceText() As String
            Get
                Return Me.StackTraceTextField
            End Get
            Set
                ' Reference comparison again. Assigning Nothing when the field is already Nothing
                ' raises nothing, while replacing Nothing with any string raises the event.
                If (Object.ReferenceEquals(Me.StackTraceTextField, value) <> true) Then
                    Me.StackTraceTextField = value
                    Me.RaisePropertyChanged("StackTraceText")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only by the two property setters after a real change, never by ExtensionData.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises PropertyChanged with the given name. In Visual Basic, RaiseEvent does nothing
        ''' when no handler is attached, so no null check is needed. Protected lets derived classes
        ''' raise it for their own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
