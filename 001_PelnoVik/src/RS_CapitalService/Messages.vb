Option Strict Off
Option Explicit On

Namespace RS_CapitalService
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CapitalInjectionDriver", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CapitalInjectionDriverRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public doneNum As Integer
        
        ''' <summary>
        ''' A fresh request built with this constructor has dtCapital set to Nothing and doneNum set
        ''' to 0. Code that fills the message member by member, instead of through the two-argument
        ''' overload, starts from this state. Any member left untouched is sent at that default.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters come in the same order as the body members, dtCapital (Order 0) and then
        ''' doneNum (Order 1). For example, New(table, 5) puts table inside the
        ''' CapitalInjectionDriver wrapper first and 5 after it. Changing an Order value changes the
        ''' element sequence the receiving side expects.
        ''' </summary>
        Public Sub New(ByVal dtCapital As System.Data.DataTable, ByVal doneNum As Integer)
            MyBase.New
            ' Assigning a DataTable stores a reference to the caller's table. Rows the caller adds
            ' or edits after construction and before the message is written are therefore part of
            ' what gets sent. A Nothing table is written as an explicit nil element, because the
            ' field carries IsNullable true.
            Me.dtCapital = dtCapital
            ' doneNum is an Integer with no IsNullable setting, so it is always present in the
            ' body. If no value was given it is sent as 0, and a receiver cannot tell that apart
            ' from an explicit 0.
            Me.doneNum = doneNum
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CapitalInjectionDriverResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CapitalInjectionDriverResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CapitalInjectionDriverResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public doneNum As Integer
        
        ''' <summary>
        ''' Until it is filled, CapitalInjectionDriverResult reads False, dtCapital reads Nothing
        ''' and doneNum reads 0. A False read from an unfilled instance looks the same as a reply
        ''' that reported False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Boolean result is body member Order 0, followed by dtCapital and doneNum at Orders 1
        ''' and 2. Those two repeat the request's members by name and type, so the operation can
        ''' hand both back. A caller reading them after the call sees what the response carried, not
        ''' necessarily what it sent.
        ''' </summary>
        Public Sub New(ByVal CapitalInjectionDriverResult As Boolean, ByVal dtCapital As System.Data.DataTable, ByVal doneNum As Integer)
            MyBase.New
            Me.CapitalInjectionDriverResult = CapitalInjectionDriverResult
            ' As in the request, only the reference is stored. The response and whoever built it
            ' share one DataTable instance.
            Me.dtCapital = dtCapital
            Me.doneNum = doneNum
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyTransactionDriver", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CurrencyTransactionDriverRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrencyCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFI As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBankAccNo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dbAmount As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemarks As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrencyCodeFor As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFIFor As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBankAccNoFor As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public v_dbAmountFor As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public v_dbExchangeRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCodeFor As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public v_bAutoSettle As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public v_bAutoSettleFor As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public v_iCycle As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public v_dtTradeDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public v_dtSettleDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public v_dbWSSettleValueCommodity As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public v_dbWSSettleValue As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public v_dbWsExchangeRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public v_dbWsExchangeRateRetailPrice As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public v_dbWSProfit As Double
        
        ''' <summary>
        ''' All 23 body members start at their type defaults. The strings are Nothing, the Doubles
        ''' are 0, both Booleans are False, v_iCycle is 0, and both Date members hold Date's default
        ''' value. Each of these is sent as-is if the caller never assigns it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The 23 parameters are positional and follow body Orders 0 through 22. Long runs share a
        ''' type, such as the String members in Orders 0 to 3 and 7 to 9, and the Doubles in Orders
        ''' 18 to 22. Swapping two neighbours therefore still compiles and sends values under the
        ''' wrong element names. Named arguments, such as v_dbAmount:=100, make the mapping visible
        ''' at the call site.
        ''' </summary>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String, ByVal v_sFI As String, ByVal v_sBankAccNo As String, ByVal v_dbAmount As Double, ByVal v_sRemarks As String, ByVal v_sTrnCode As String, ByVal v_sCurrencyCodeFor As String, ByVal v_sFIFor As String, ByVal v_sBankAccNoFor As String, ByVal v_dbAmountFor As Double, ByVal v_dbExchangeRate As Double, ByVal v_sTrnCodeFor As String, ByVal v_bAutoSettle As Boolean, ByVal v_bAutoSettleFor As Boolean, ByVal v_iCycle As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dbWSSettleValueCommodity As Double, ByVal v_dbWSSettleValue As Double, ByVal v_dbWsExchangeRate As Double, ByVal v_dbWsExchangeRateRetailPrice As Double, ByVal v_dbWSProfit As Double)
            MyBase.New
            ' The string members from here through v_sTrnCode carry IsNullable true. A Nothing
            ' value among them is sent as a nil element rather than being dropped from the
            ' wrapper.
            Me.v_sFundCode = v_sFundCode
            Me.v_sCurrencyCode = v_sCurrencyCode
            Me.v_sFI = v_sFI
            Me.v_sBankAccNo = v_sBankAccNo
            ' v_dbAmount is a Double with no nullability setting, so it always goes out. An amount
            ' the caller never set is sent as 0.
            Me.v_dbAmount = v_dbAmount
            Me.v_sRemarks = v_sRemarks
            Me.v_sTrnCode = v_sTrnCode
            ' The members from here to v_sTrnCodeFor mirror the earlier currency, FI, bank
            ' account, amount and transaction code members, each with a For suffix.
            ' v_dbExchangeRate sits between the two groups at Order 11. Keeping each pair in step
            ' is the caller's job, since nothing here checks one against the other.
            Me.v_sCurrencyCodeFor = v_sCurrencyCodeFor
            Me.v_sFIFor = v_sFIFor
            Me.v_sBankAccNoFor = v_sBankAccNoFor
            Me.v_dbAmountFor = v_dbAmountFor
            Me.v_dbExchangeRate = v_dbExchangeRate
            Me.v_sTrnCodeFor = v_sTrnCodeFor
            ' The two Boolean members are always sent. An unset flag travels as False, which is
            ' the same as a deliberate False.
            Me.v_bAutoSettle = v_bAutoSettle
            Me.v_bAutoSettleFor = v_bAutoSettleFor
            ' v_iCycle is a plain Integer at Order 15, sent as 0 when unset.
            Me.v_iCycle = v_iCycle
            ' The two Date members have no nullability setting. A date that was never assigned
            ' still goes out as Date's default value rather than being left out, so a receiver
            ' sees a real, if meaningless, date.
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dtSettleDate = v_dtSettleDate
            ' The five Double members from here to the end occupy Orders 18 through 22, all of the
            ' same type. These are the easiest arguments to mix up in the positional constructor
            ' above.
            Me.v_dbWSSettleValueCommodity = v_dbWSSettleValueCommodity
            Me.v_dbWSSettleValue = v_dbWSSettleValue
            Me.v_dbWsExchangeRate = v_dbWsExchangeRate
            Me.v_dbWsExchangeRateRetailPrice = v_dbWsExchangeRateRetailPrice
            ' v_dbWSProfit is Order 22, the last element inside the CurrencyTransactionDriver
            ' wrapper. A member added to this message would need Order 23 or higher to keep the
            ' existing sequence.
            Me.v_dbWSProfit = v_dbWSProfit
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyTransactionDriverResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CurrencyTransactionDriverResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CurrencyTransactionDriverResult As Boolean
        
        ''' <summary>
        ''' The reply to CurrencyTransactionDriver carries only a Boolean. None of the 23 request
        ''' values come back, unlike CapitalInjectionDriverResponse, which returns its table and
        ''' count.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The single body member is Order 0, and an unfilled instance reads False.
        ''' </summary>
        Public Sub New(ByVal CurrencyTransactionDriverResult As Boolean)
            MyBase.New
            Me.CurrencyTransactionDriverResult = CurrencyTransactionDriverResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CYDATRAWithdrawalBatchConfirmation", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CYDATRAWithdrawalBatchConfirmationRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBatchID As String
        
        ''' <summary>
        ''' Both members start as Nothing, and each would be written as a nil element if sent that
        ''' way.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' dtCapital comes first at Order 0 and v_sBatchID second at Order 1. The table is stored
        ''' by reference, as in the other requests.
        ''' </summary>
        Public Sub New(ByVal dtCapital As System.Data.DataTable, ByVal v_sBatchID As String)
            MyBase.New
            Me.dtCapital = dtCapital
            Me.v_sBatchID = v_sBatchID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CYDATRAWithdrawalBatchConfirmationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class CYDATRAWithdrawalBatchConfirmationResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBatchID As String
        
        ''' <summary>
        ''' This response has exactly the same two members, with the same names, types and orders,
        ''' as CYDATRAWithdrawalBatchConfirmationRequest. Both the table and the batch id can
        ''' therefore flow back to the caller.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments map to Orders 0 and 1 the same way as in the request constructor. A response
        ''' built from a request's values keeps the same pairing.
        ''' </summary>
        Public Sub New(ByVal dtCapital As System.Data.DataTable, ByVal v_sBatchID As String)
            MyBase.New
            Me.dtCapital = dtCapital
            Me.v_sBatchID = v_sBatchID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteCYDATRAWithdrawal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteCYDATRAWithdrawalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTempTrnID As String
        
        ''' <summary>
        ''' The only body member is the string v_sTempTrnID. An instance built with this constructor
        ''' sends it as a nil element unless it is assigned first.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the identifier at Order 0 inside the DeleteCYDATRAWithdrawal wrapper. No other
        ''' value identifies what the call acts on.
        ''' </summary>
        Public Sub New(ByVal v_sTempTrnID As String)
            MyBase.New
            Me.v_sTempTrnID = v_sTempTrnID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteCYDATRAWithdrawalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteCYDATRAWithdrawalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public DeleteCYDATRAWithdrawalResult As Boolean
        
        ''' <summary>
        ''' An unfilled reply reads False, the same value a reply reporting False would carry.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Boolean is the only value returned by DeleteCYDATRAWithdrawal.
        ''' </summary>
        Public Sub New(ByVal DeleteCYDATRAWithdrawalResult As Boolean)
            MyBase.New
            Me.DeleteCYDATRAWithdrawalResult = DeleteCYDATRAWithdrawalResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenWithdrawalFigure", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenWithdrawalFigureRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBatchNum As String
        
        ''' <summary>
        ''' dtCapital and v_sBatchNum both start as Nothing. The batch member is named v_sBatchNum
        ''' here, while other messages use v_sBatchID. Because a body member's element name follows
        ''' the field name, the two produce differently named elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The table is Order 0 and the batch string is Order 1. Renaming either field would rename
        ''' its element on the wire.
        ''' </summary>
        Public Sub New(ByVal dtCapital As System.Data.DataTable, ByVal v_sBatchNum As String)
            MyBase.New
            Me.dtCapital = dtCapital
            Me.v_sBatchNum = v_sBatchNum
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenWithdrawalFigureResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenWithdrawalFigureResponse
        
        ''' <summary>
        ''' GenWithdrawalFigureResponse declares no body members, so its wrapper element is empty.
        ''' The caller gets no table, count or flag back from this operation through this type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCYDATRAWithdrawalByBatchID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCYDATRAWithdrawalByBatchIDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBatchID As String
        
        ''' <summary>
        ''' v_sBatchID is the only filter carried by GetCYDATRAWithdrawalByBatchID. Left unset, it
        ''' is sent as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the batch id at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sBatchID As String)
            MyBase.New
            Me.v_sBatchID = v_sBatchID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCYDATRAWithdrawalByBatchIDResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCYDATRAWithdrawalByBatchIDResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCYDATRAWithdrawalByBatchIDResult As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
        
        ''' <summary>
        ''' The result member is typed as DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable. That same
        ''' table type is the result of all six GetCYDATRAWithdrawal responses in this namespace, so
        ''' code handling one can handle rows from any of them. An unfilled instance holds Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the given typed table, not a copy.
        ''' </summary>
        Public Sub New(ByVal GetCYDATRAWithdrawalByBatchIDResult As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable)
            MyBase.New
            Me.GetCYDATRAWithdrawalByBatchIDResult = GetCYDATRAWithdrawalByBatchIDResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCYDATRAWithdrawalByBatchIDNStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCYDATRAWithdrawalByBatchIDNStatusRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBatchID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        ''' <summary>
        ''' Both filters start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Two adjacent String parameters, batch id (Order 0) then status (Order 1). Passing them
        ''' in reverse compiles and sends each value under the other's element name.
        ''' </summary>
        Public Sub New(ByVal v_sBatchID As String, ByVal v_sStatus As String)
            MyBase.New
            Me.v_sBatchID = v_sBatchID
            Me.v_sStatus = v_sStatus
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCYDATRAWithdrawalByBatchIDNStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCYDATRAWithdrawalByBatchIDNStatusResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCYDATRAWithdrawalByBatchIDNStatusResult As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
        
        ''' <summary>
        ''' The result reads Nothing until it is filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The stored result is the same typed table type used by the other GetCYDATRAWithdrawal
        ''' responses.
        ''' </summary>
        Public Sub New(ByVal GetCYDATRAWithdrawalByBatchIDNStatusResult As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable)
            MyBase.New
            Me.GetCYDATRAWithdrawalByBatchIDNStatusResult = GetCYDATRAWithdrawalByBatchIDNStatusResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCYDATRAWithdrawalByBatchIDStatusCurrency", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCYDATRAWithdrawalByBatchIDStatusCurrencyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBatchID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurr As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_pCurr As String
        
        ''' <summary>
        ''' All four string filters start as Nothing, and each is sent as a nil element if left that
        ''' way.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Four String parameters in a row map to Orders 0 to 3: v_sBatchID, v_sStatus, v_sCurr,
        ''' then v_pCurr. The two currency members differ by one letter and sit next to each other,
        ''' so argument order must be checked by hand.
        ''' </summary>
        Public Sub New(ByVal v_sBatchID As String, ByVal v_sStatus As String, ByVal v_sCurr As String, ByVal v_pCurr As String)
            MyBase.New
            Me.v_sBatchID = v_sBatchID
            Me.v_sStatus = v_sStatus
            ' v_sCurr is Order 2 and v_pCurr, assigned next, is Order 3. Each keeps its own
            ' element name, derived from its field name.
            Me.v_sCurr = v_sCurr
            Me.v_pCurr = v_pCurr
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCYDATRAWithdrawalByBatchIDStatusCurrencyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCYDATRAWithdrawalByBatchIDStatusCurrencyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCYDATRAWithdrawalByBatchIDStatusCurrencyResult As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
        
        ''' <summary>
        ''' Reads Nothing until a result table is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the reference to the typed result table.
        ''' </summary>
        Public Sub New(ByVal GetCYDATRAWithdrawalByBatchIDStatusCurrencyResult As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable)
            MyBase.New
            Me.GetCYDATRAWithdrawalByBatchIDStatusCurrencyResult = GetCYDATRAWithdrawalByBatchIDStatusCurrencyResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCYDATRAWithdrawalByBatchIDToProcess", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCYDATRAWithdrawalByBatchIDToProcessRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBatchID As String
        
        ''' <summary>
        ''' v_sBatchID starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The batch id is the only input to GetCYDATRAWithdrawalByBatchIDToProcess, which is
        ''' shaped exactly like GetCYDATRAWithdrawalByBatchIDRequest. Only the wrapper name tells
        ''' the two operations apart on the wire.
        ''' </summary>
        Public Sub New(ByVal v_sBatchID As String)
            MyBase.New
            Me.v_sBatchID = v_sBatchID
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCYDATRAWithdrawalByBatchIDToProcessResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCYDATRAWithdrawalByBatchIDToProcessResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCYDATRAWithdrawalByBatchIDToProcessResult As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
        
        ''' <summary>
        ''' The result reads Nothing until it is filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the same typed table type that the other Get responses use.
        ''' </summary>
        Public Sub New(ByVal GetCYDATRAWithdrawalByBatchIDToProcessResult As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable)
            MyBase.New
            Me.GetCYDATRAWithdrawalByBatchIDToProcessResult = GetCYDATRAWithdrawalByBatchIDToProcessResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCYDATRAWithdrawalByStatus", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCYDATRAWithdrawalByStatusRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        ''' <summary>
        ''' v_sStatus starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Status is the only filter here. This message has no batch id, unlike the ByBatchID
        ''' variants.
        ''' </summary>
        Public Sub New(ByVal v_sStatus As String)
            MyBase.New
            Me.v_sStatus = v_sStatus
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCYDATRAWithdrawalByStatusResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCYDATRAWithdrawalByStatusResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCYDATRAWithdrawalByStatusResult As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
        
        ''' <summary>
        ''' The result reads Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the typed result table by reference.
        ''' </summary>
        Public Sub New(ByVal GetCYDATRAWithdrawalByStatusResult As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable)
            MyBase.New
            Me.GetCYDATRAWithdrawalByStatusResult = GetCYDATRAWithdrawalByStatusResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCYDATRAWithdrawalByStatusNNotificationDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCYDATRAWithdrawalByStatusNNotificationDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_sNotificationDate As Date
        
        ''' <summary>
        ''' v_sStatus starts as Nothing, and v_sNotificationDate holds Date's default value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' v_sNotificationDate is declared as Date despite its prefix and carries no nullability
        ''' setting. It is always sent, even when never set, in which case it goes out as Date's
        ''' default value.
        ''' </summary>
        Public Sub New(ByVal v_sStatus As String, ByVal v_sNotificationDate As Date)
            MyBase.New
            Me.v_sStatus = v_sStatus
            ' The date goes to Order 1, after the status string at Order 0.
            Me.v_sNotificationDate = v_sNotificationDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCYDATRAWithdrawalByStatusNNotificationDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCYDATRAWithdrawalByStatusNNotificationDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCYDATRAWithdrawalByStatusNNotificationDateResult As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable
        
        ''' <summary>
        ''' The result reads Nothing until it is filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the typed result table by reference.
        ''' </summary>
        Public Sub New(ByVal GetCYDATRAWithdrawalByStatusNNotificationDateResult As DsProCshFo.TmpCYDATRAWithdrawalProcessDataTable)
            MyBase.New
            Me.GetCYDATRAWithdrawalByStatusNNotificationDateResult = GetCYDATRAWithdrawalByStatusNNotificationDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateReportDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateReportDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        ''' <summary>
        ''' dtCapital starts as Nothing and would be sent as a nil element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The table is the only body member of UpdateReportDate. It is stored by reference, so
        ''' later edits to the same table before the send are included.
        ''' </summary>
        Public Sub New(ByVal dtCapital As System.Data.DataTable)
            MyBase.New
            Me.dtCapital = dtCapital
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateReportDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateReportDateResponse
        
        ''' <summary>
        ''' UpdateReportDateResponse declares no body members, so its wrapper is empty and nothing
        ''' is returned through it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadCYDATRAWithdrawal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UploadCYDATRAWithdrawalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public doneNum As Integer
        
        ''' <summary>
        ''' dtCapital starts as Nothing and doneNum as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same shape and order as CapitalInjectionDriverRequest: table at Order 0, Integer at
        ''' Order 1. Only the UploadCYDATRAWithdrawal wrapper name distinguishes the two on the
        ''' wire.
        ''' </summary>
        Public Sub New(ByVal dtCapital As System.Data.DataTable, ByVal doneNum As Integer)
            MyBase.New
            Me.dtCapital = dtCapital
            Me.doneNum = doneNum
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadCYDATRAWithdrawalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UploadCYDATRAWithdrawalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UploadCYDATRAWithdrawalResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public doneNum As Integer
        
        ''' <summary>
        ''' An unfilled reply reads False, Nothing and 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is Order 0, with dtCapital and doneNum at Orders 1 and 2, repeating the
        ''' request's members. Both can come back to the caller along with the Boolean.
        ''' </summary>
        Public Sub New(ByVal UploadCYDATRAWithdrawalResult As Boolean, ByVal dtCapital As System.Data.DataTable, ByVal doneNum As Integer)
            MyBase.New
            Me.UploadCYDATRAWithdrawalResult = UploadCYDATRAWithdrawalResult
            Me.dtCapital = dtCapital
            Me.doneNum = doneNum
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadCYDATRAWithdrawalFinal", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UploadCYDATRAWithdrawalFinalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_sCYDATRARate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_sTreasuryRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_sClientRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBenefitFund As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCounterParty As String
        
        ''' <summary>
        ''' The table and both strings start as Nothing, and the three rate members start at 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The three Doubles v_sCYDATRARate, v_sTreasuryRate and v_sClientRate sit next to each
        ''' other at Orders 1 to 3, despite their string-style prefix. Passing, say, (t, 1.2, 3.4,
        ''' 5.6, …) maps 1.2, 3.4 and 5.6 in that order. Swapping two of them still compiles, so
        ''' named arguments are the safer call form.
        ''' </summary>
        Public Sub New(ByVal dtCapital As System.Data.DataTable, ByVal v_sCYDATRARate As Double, ByVal v_sTreasuryRate As Double, ByVal v_sClientRate As Double, ByVal v_sBenefitFund As String, ByVal v_sCounterParty As String)
            MyBase.New
            Me.dtCapital = dtCapital
            ' The rate members have no nullability setting, so an unset rate is sent as 0 rather
            ' than omitted.
            Me.v_sCYDATRARate = v_sCYDATRARate
            Me.v_sTreasuryRate = v_sTreasuryRate
            Me.v_sClientRate = v_sClientRate
            ' The two trailing strings, v_sBenefitFund and v_sCounterParty, are Orders 4 and 5.
            ' They are also adjacent and of the same type.
            Me.v_sBenefitFund = v_sBenefitFund
            Me.v_sCounterParty = v_sCounterParty
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadCYDATRAWithdrawalFinalResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UploadCYDATRAWithdrawalFinalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UploadCYDATRAWithdrawalFinalResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        ''' <summary>
        ''' The result reads False and dtCapital reads Nothing until the instance is filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Unlike UploadCYDATRAWithdrawalResponse, this reply returns the Boolean and the table but
        ''' no doneNum. None of the three rates or two strings from the request come back either.
        ''' </summary>
        Public Sub New(ByVal UploadCYDATRAWithdrawalFinalResult As Boolean, ByVal dtCapital As System.Data.DataTable)
            MyBase.New
            Me.UploadCYDATRAWithdrawalFinalResult = UploadCYDATRAWithdrawalFinalResult
            Me.dtCapital = dtCapital
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WithdrawalApproveReject", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class WithdrawalApproveRejectRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        ''' <summary>
        ''' Both members start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Table at Order 0, status string at Order 1. The table is stored by reference.
        ''' </summary>
        Public Sub New(ByVal dtCapital As System.Data.DataTable, ByVal v_sStatus As String)
            MyBase.New
            Me.dtCapital = dtCapital
            Me.v_sStatus = v_sStatus
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WithdrawalApproveRejectResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class WithdrawalApproveRejectResponse
        
        ''' <summary>
        ''' WithdrawalApproveRejectResponse has no body members, so the wrapper is empty. Any change
        ''' made to the rows is not returned through this type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WithdrawalRequestApproveReject", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class WithdrawalRequestApproveRejectRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStatus As String
        
        ''' <summary>
        ''' Both members start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same members, types and order as WithdrawalApproveRejectRequest. The
        ''' WithdrawalRequestApproveReject wrapper name is what makes the two messages different
        ''' operations, so one cannot stand in for the other.
        ''' </summary>
        Public Sub New(ByVal dtCapital As System.Data.DataTable, ByVal v_sStatus As String)
            MyBase.New
            Me.dtCapital = dtCapital
            Me.v_sStatus = v_sStatus
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="WithdrawalRequestApproveRejectResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class WithdrawalRequestApproveRejectResponse
        
        ''' <summary>
        ''' WithdrawalRequestApproveRejectResponse is also empty, so the operation returns nothing
        ''' through this type.
        ''' </summary>
        Public Sub New()
            MyBase.New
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
        ''' Backing storage for MessageText, read and written only through the property so that
        ''' every change goes through RaisePropertyChanged.
        ''' </summary>
        Private messageTextField As String
        
        ''' <summary>
        ''' Backing storage for StackTraceText, kept private for the same reason as
        ''' messageTextField.
        ''' </summary>
        Private stackTraceTextField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                ' Returns the stored text, which is Nothing when the element arrived as nil or was
                ' never set.
                Return Me.messageTextField
            End Get
            Set
                ' The value is stored first, so a handler reading MessageText during the
                ' notification already sees the new text.
                Me.messageTextField = value
                ' There is no equality check before raising. Assigning the same string twice
                ' raises PropertyChanged twice.
                Me.RaisePropertyChanged("MessageText")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property StackTraceText() As String
            Get
                ' Returns the stored stack text, or Nothing when none was set or it arrived as
                ' nil.
                Return Me.stackTraceTextField
            End Get
            Set
                ' Stores before notifying, matching the MessageText setter. The element is Order
                ' 1, written after MessageText.
                Me.stackTraceTextField = value
                ' The name passed must match the property name exactly, because listeners identify
                ' the changed property by this string. Renaming the property without changing the
                ' string leaves listeners watching a name that never fires.
                Me.RaisePropertyChanged("StackTraceText")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring this event makes Visual Basic create a hidden delegate field named
        ''' PropertyChangedEvent. RaisePropertyChanged reads that field directly, because a declared
        ''' event cannot be invoked as a value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Both property setters call this method. It is Protected, so code in another part of this
        ''' partial class, or a subclass, can raise the event for properties of its own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local means the check and the call below use the same
            ' value. If the last handler is removed on another thread after the check, the local
            ' copy is still non-Nothing and the call cannot fail on a null delegate.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no handlers attached the field is Nothing, and the method does nothing at all.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invokes every attached handler in turn, with this instance as sender and a new
                ' event-args object carrying the property name, for example "MessageText" when the
                ' message setter runs.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
