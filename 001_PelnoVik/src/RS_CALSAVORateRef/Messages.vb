Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteBenchmarkRate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteBenchmarkRateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBenchmarkCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtdate As Date
        
        ''' <summary>
        ''' Leaves v_sBenchmarkCode as Nothing and v_dtdate at Date's default, DateTime.MinValue. An
        ''' instance built this way is sent with those defaults unless both fields are assigned
        ''' first. The date cannot be Nothing, because Date is a value type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the body Order values: the code at 0, the date at 1. A call with
        ''' ("A", d) therefore puts v_sBenchmarkCode first and v_dtdate second inside the
        ''' DeleteBenchmarkRate wrapper element.
        ''' </summary>
        Public Sub New(ByVal v_sBenchmarkCode As String, ByVal v_dtdate As Date)
            MyBase.New
            Me.v_sBenchmarkCode = v_sBenchmarkCode
            Me.v_dtdate = v_dtdate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteBenchmarkRateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteBenchmarkRateResponse
        
        ''' <summary>
        ''' The DeleteBenchmarkRateResponse wrapper declares no body members. A reply of this type
        ''' only confirms that the call returned; it carries no value to inspect.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteCurrencyPairCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteCurrencyPairCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrencyPair As String
        
        ''' <summary>
        ''' The single string starts as Nothing. Because the field is marked IsNullable, an unset
        ''' pair code can be written as a nil element under XmlSerializer formatting rather than
        ''' dropped from the wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's string as given in the only body member, at Order 0. Nothing here
        ''' trims or validates it, so an empty string travels as an empty element.
        ''' </summary>
        Public Sub New(ByVal v_sCurrencyPair As String)
            MyBase.New
            Me.v_sCurrencyPair = v_sCurrencyPair
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteCurrencyPairCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteCurrencyPairCalsavoResponse
        
        ''' <summary>
        ''' DeleteCurrencyPairCalsavoResponse has no members, so its body is an empty wrapper
        ''' element. The call completing is the whole answer.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeletePriceByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeletePriceByStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockCode As String
        
        ''' <summary>
        ''' StockCode starts as Nothing. Without a Name on MessageBodyMember, the element name on
        ''' the wire is the field name itself, so renaming this field changes the message the peer
        ''' receives.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the code into the Order 0 member. GetPriceByStockCodeRequest uses the same field
        ''' name, and the two bodies differ in their wrapper names.
        ''' </summary>
        Public Sub New(ByVal StockCode As String)
            MyBase.New
            Me.StockCode = StockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeletePriceByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeletePriceByStockCodeResponse
        
        ''' <summary>
        ''' The DeletePriceByStockCode reply wrapper is empty. It holds no flag or count, so a
        ''' caller cannot learn from this object what was removed.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteSpIndex", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteSpIndexRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sIndex As String
        
        ''' <summary>
        ''' v_sIndex stays Nothing until it is set. Since it is the only member, an unset index
        ''' leaves the DeleteSpIndex wrapper holding just that one element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the index string exactly as passed. Case and surrounding spaces go out
        ''' unchanged, because nothing here normalises them.
        ''' </summary>
        Public Sub New(ByVal v_sIndex As String)
            MyBase.New
            Me.v_sIndex = v_sIndex
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteSpIndexResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DeleteSpIndexResponse
        
        ''' <summary>
        ''' DeleteSpIndexResponse is an empty wrapper; no result travels back in it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadEqtPriceFromFendarenApi", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DownloadEqtPriceFromFendarenApiRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public priceDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public countryCode As String
        
        ''' <summary>
        ''' priceDate is a Date, so this form leaves it at DateTime.MinValue rather than Nothing.
        ''' countryCode alone starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters mirror body Order: priceDate at 0, countryCode at 1. The date comes first
        ''' here, unlike DeleteBenchmarkRateRequest where the string leads, so positional calls to
        ''' the two constructors differ.
        ''' </summary>
        Public Sub New(ByVal priceDate As Date, ByVal countryCode As String)
            MyBase.New
            Me.priceDate = priceDate
            Me.countryCode = countryCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadEqtPriceFromFendarenApiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class DownloadEqtPriceFromFendarenApiResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public DownloadEqtPriceFromFendarenApiResult As Boolean
        
        ''' <summary>
        ''' DownloadEqtPriceFromFendarenApiResult is a Boolean and starts False. An instance created
        ''' with this form reads as a false outcome until the field is filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps the single Boolean outcome at Order 0. As a value type it is always written and
        ''' has no nil case, unlike the string members elsewhere.
        ''' </summary>
        Public Sub New(ByVal DownloadEqtPriceFromFendarenApiResult As Boolean)
            MyBase.New
            Me.DownloadEqtPriceFromFendarenApiResult = DownloadEqtPriceFromFendarenApiResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenSpeicalIndexByBatch", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenSpeicalIndexByBatchRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        ''' <summary>
        ''' v_DT is a plain System.Data.DataTable rather than one of the typed dsCALSAVORateRef
        ''' tables. No column layout is fixed by this contract, and this form leaves the field
        ''' Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the caller's DataTable by reference, not a copy. Rows added or changed on that
        ''' table after construction but before the call are what the GenSpeicalIndexByBatch body
        ''' carries.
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="GenSpeicalIndexByBatchResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GenSpeicalIndexByBatchResponse
        
        ''' <summary>
        ''' GenSpeicalIndexByBatchResponse is an empty wrapper, so no per-row outcome comes back
        ''' through this type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBenchmark", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBenchmarkRequest
        
        ''' <summary>
        ''' GetBenchmarkRequest has no body members, so every instance serializes to the same empty
        ''' GetBenchmark wrapper. There is nothing to set before sending it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBenchmarkResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBenchmarkResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBenchmarkResult As dsCALSAVORateRef.aaDORDAVIOBenchmarkCalsavoDataTable
        
        ''' <summary>
        ''' GetBenchmarkResult starts as Nothing and the member is marked IsNullable. Code reading a
        ''' reply should test it for Nothing before walking its rows.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the typed aaDORDAVIOBenchmarkCalsavoDataTable by reference. The response and
        ''' whoever passed the table then share one instance, and edits through either are visible
        ''' to both.
        ''' </summary>
        Public Sub New(ByVal GetBenchmarkResult As dsCALSAVORateRef.aaDORDAVIOBenchmarkCalsavoDataTable)
            MyBase.New
            Me.GetBenchmarkResult = GetBenchmarkResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBenchMarkRate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBenchMarkRateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBenchMark As String
        
        ''' <summary>
        ''' v_dtDate is a value member at Order 0 and starts at DateTime.MinValue. v_sBenchMark, at
        ''' Order 1, starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter order (date, benchmark) mirrors Order 0 and 1. UpdateBenchMarkRateRequest
        ''' opens with the same two members in the same order and adds a table at Order 2.
        ''' </summary>
        Public Sub New(ByVal v_dtDate As Date, ByVal v_sBenchMark As String)
            MyBase.New
            Me.v_dtDate = v_dtDate
            Me.v_sBenchMark = v_sBenchMark
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBenchMarkRateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetBenchMarkRateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBenchMarkRateResult As dsCALSAVORateRef.paaDORDAVIOFloatIndexRateCALSAVOSelectDataTable
        
        ''' <summary>
        ''' The result member is the typed paaDORDAVIOFloatIndexRateCALSAVOSelectDataTable, left
        ''' Nothing by this form.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the reference to the passed table. The same table type is v_DT in
        ''' UpdateBenchMarkRateRequest, so rows fetched here can be handed to that request without
        ''' conversion.
        ''' </summary>
        Public Sub New(ByVal GetBenchMarkRateResult As dsCALSAVORateRef.paaDORDAVIOFloatIndexRateCALSAVOSelectDataTable)
            MyBase.New
            Me.GetBenchMarkRateResult = GetBenchMarkRateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClosePrice", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetClosePriceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' v_sStockCode starts as Nothing and is the entire body of the GetClosePrice wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the stock code into Order 0. No lookup or format check happens before sending.
        ''' </summary>
        Public Sub New(ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetClosePriceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetClosePriceResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetClosePriceResult As Double
        
        ''' <summary>
        ''' GetClosePriceResult is a Double that starts at 0.0. A reply object built with this form
        ''' reads as a price of zero until the field is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the single Double result. Being a value type, it is always serialized and never
        ''' nil.
        ''' </summary>
        Public Sub New(ByVal GetClosePriceResult As Double)
            MyBase.New
            Me.GetClosePriceResult = GetClosePriceResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrencyByDateCommPrice", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurrencyByDateCommPriceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CurrencyDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qCommodityCurrID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qPriceCurrID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iSource As Integer
        
        ''' <summary>
        ''' CurrencyDate starts at DateTime.MinValue and v_iSource at 0, while both currency ids
        ''' start as Nothing. All four go out with these defaults unless they are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments map one to one onto Order 0 to 3: date, commodity currency id, price
        ''' currency id, source. Both ids are String, so passing them in swapped positions compiles
        ''' and sends each in the other's element.
        ''' </summary>
        Public Sub New(ByVal CurrencyDate As Date, ByVal qCommodityCurrID As String, ByVal qPriceCurrID As String, ByVal v_iSource As Integer)
            MyBase.New
            Me.CurrencyDate = CurrencyDate
            Me.qCommodityCurrID = qCommodityCurrID
            Me.qPriceCurrID = qPriceCurrID
            Me.v_iSource = v_iSource
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrencyByDateCommPriceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurrencyByDateCommPriceResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCurrencyByDateCommPriceResult As dsCALSAVORateRef.aaDORDAVIOCurrencyRateCalsavoDataTable
        
        ''' <summary>
        ''' The result is a typed aaDORDAVIOCurrencyRateCalsavoDataTable. GetCurrencyRateByDateRange
        ''' and GetExchgRateByFundStock return this same type, and UpdateCurrencyRateCalsavo sends
        ''' it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the given currency-rate table by reference; no rows are copied.
        ''' </summary>
        Public Sub New(ByVal GetCurrencyByDateCommPriceResult As dsCALSAVORateRef.aaDORDAVIOCurrencyRateCalsavoDataTable)
            MyBase.New
            Me.GetCurrencyByDateCommPriceResult = GetCurrencyByDateCommPriceResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrencyPairDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurrencyPairDetailsRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrencyPair As String
        
        ''' <summary>
        ''' The single string member starts as Nothing. The GetCurrencyPairDetails wrapper carries
        ''' only this pair code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the pair code. DeleteCurrencyPairCalsavoRequest uses the same field name,
        ''' v_sCurrencyPair, so both wrappers carry an identically named child element.
        ''' </summary>
        Public Sub New(ByVal v_sCurrencyPair As String)
            MyBase.New
            Me.v_sCurrencyPair = v_sCurrencyPair
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrencyPairDetailsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurrencyPairDetailsResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCurrencyPairDetailsResult As dsCALSAVORateRef.aaDORDAVIOCurrencyPairCalsavoDataTable
        
        ''' <summary>
        ''' The result type, aaDORDAVIOCurrencyPairCalsavoDataTable, is also the v_DT member of
        ''' UpdateCurrencyPairCalsavoRequest. This form leaves it Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the passed pair table by reference. A fetched table with edited rows has the right
        ''' type to be passed straight into an update request.
        ''' </summary>
        Public Sub New(ByVal GetCurrencyPairDetailsResult As dsCALSAVORateRef.aaDORDAVIOCurrencyPairCalsavoDataTable)
            MyBase.New
            Me.GetCurrencyPairDetailsResult = GetCurrencyPairDetailsResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrencyRateByDateRange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurrencyRateByDateRangeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValDay As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtLstValDay As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_iSource As Integer
        
        ''' <summary>
        ''' Both Date members start at DateTime.MinValue and v_iSource at 0. None of the three can
        ''' be Nothing, so all three are always present in the body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 is v_dtValDay and Order 1 is v_dtLstValDay. Both are Date, so reversed arguments
        ''' compile and are sent reversed. For (d1, d2, 3), the wrapper lists d1, then d2, then 3.
        ''' </summary>
        Public Sub New(ByVal v_dtValDay As Date, ByVal v_dtLstValDay As Date, ByVal v_iSource As Integer)
            MyBase.New
            Me.v_dtValDay = v_dtValDay
            Me.v_dtLstValDay = v_dtLstValDay
            Me.v_iSource = v_iSource
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCurrencyRateByDateRangeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetCurrencyRateByDateRangeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetCurrencyRateByDateRangeResult As dsCALSAVORateRef.aaDORDAVIOCurrencyRateCalsavoDataTable
        
        ''' <summary>
        ''' Starts as Nothing. The table type matches GetCurrencyByDateCommPriceResponse, so one
        ''' routine that reads rows can serve both replies.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference to the returned rate table unchanged.
        ''' </summary>
        Public Sub New(ByVal GetCurrencyRateByDateRangeResult As dsCALSAVORateRef.aaDORDAVIOCurrencyRateCalsavoDataTable)
            MyBase.New
            Me.GetCurrencyRateByDateRangeResult = GetCurrencyRateByDateRangeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExchgRateByFundStock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetExchgRateByFundStockRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CurrencyDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public fundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public stockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_iSource As Integer
        
        ''' <summary>
        ''' CurrencyDate and v_iSource take the value defaults DateTime.MinValue and 0. fundCode and
        ''' stockCode start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Follows Order 0 to 3: date, fund code, stock code, source. The two codes are both
        ''' String, so a crossed pair of arguments is not caught at compile time.
        ''' </summary>
        Public Sub New(ByVal CurrencyDate As Date, ByVal fundCode As String, ByVal stockCode As String, ByVal v_iSource As Integer)
            MyBase.New
            Me.CurrencyDate = CurrencyDate
            Me.fundCode = fundCode
            Me.stockCode = stockCode
            Me.v_iSource = v_iSource
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetExchgRateByFundStockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetExchgRateByFundStockResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetExchgRateByFundStockResult As dsCALSAVORateRef.aaDORDAVIOCurrencyRateCalsavoDataTable
        
        ''' <summary>
        ''' Starts as Nothing; this is the same currency-rate table type used by the other rate
        ''' lookups here.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the passed table reference as is.
        ''' </summary>
        Public Sub New(ByVal GetExchgRateByFundStockResult As dsCALSAVORateRef.aaDORDAVIOCurrencyRateCalsavoDataTable)
            MyBase.New
            Me.GetExchgRateByFundStockResult = GetExchgRateByFundStockResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIndexBasketByValueDateNIndex", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetIndexBasketByValueDateNIndexRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValueDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sIndex As String
        
        ''' <summary>
        ''' v_dtValueDate starts at DateTime.MinValue; v_sIndex starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 is the value date and Order 1 the index code, and the parameters follow that
        ''' wire order.
        ''' </summary>
        Public Sub New(ByVal v_dtValueDate As Date, ByVal v_sIndex As String)
            MyBase.New
            Me.v_dtValueDate = v_dtValueDate
            Me.v_sIndex = v_sIndex
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIndexBasketByValueDateNIndexResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetIndexBasketByValueDateNIndexResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetIndexBasketByValueDateNIndexResult As dsCALSAVORateRef.LorvoVexIndexBasketDefCalsavoDataTable
        
        ''' <summary>
        ''' The basket table type, LorvoVexIndexBasketDefCalsavoDataTable, is shared with
        ''' GetLorvoVexIndexBasketDefCalsavoByStockCodeResponse. It is also the type of v_DT in
        ''' UpdateLorvoVexIndexBasketDefCalsavoRequest and of v_DTInsert in SaveIndexBasketRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the basket table by reference.
        ''' </summary>
        Public Sub New(ByVal GetIndexBasketByValueDateNIndexResult As dsCALSAVORateRef.LorvoVexIndexBasketDefCalsavoDataTable)
            MyBase.New
            Me.GetIndexBasketByValueDateNIndexResult = GetIndexBasketByValueDateNIndexResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIndexbyCategory", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetIndexbyCategoryRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_iCategory As Integer
        
        ''' <summary>
        ''' v_iCategory is an Integer, so it starts at 0 and is always written. A request built with
        ''' this form asks for category 0 unless the field is changed.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the category number at Order 0. No range check is made before sending.
        ''' </summary>
        Public Sub New(ByVal v_iCategory As Integer)
            MyBase.New
            Me.v_iCategory = v_iCategory
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIndexbyCategoryResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetIndexbyCategoryResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetIndexbyCategoryResult As dsCALSAVORateRef.aaDORDAVIOIndexTypeCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing. Its type, aaDORDAVIOIndexTypeCalsavoDataTable, is also
        ''' what GetIndexTypeResponse returns, so both replies share one row shape.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the reference to the index-type table passed in.
        ''' </summary>
        Public Sub New(ByVal GetIndexbyCategoryResult As dsCALSAVORateRef.aaDORDAVIOIndexTypeCalsavoDataTable)
            MyBase.New
            Me.GetIndexbyCategoryResult = GetIndexbyCategoryResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIndexByDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetIndexByDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sIndex As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtStartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtEndDate As Date
        
        ''' <summary>
        ''' v_sIndex starts as Nothing while both Date members start at DateTime.MinValue. An unset
        ''' range is therefore sent as two minimum dates.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The index is at Order 0, then the start and end dates at 1 and 2. GetSpIndexRateRequest
        ''' has the same three members in the same order.
        ''' </summary>
        Public Sub New(ByVal v_sIndex As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date)
            MyBase.New
            Me.v_sIndex = v_sIndex
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIndexByDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetIndexByDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetIndexByDateResult As dsCALSAVORateRef.LorvoVexIndexTrnDataTable
        
        ''' <summary>
        ''' The result type, LorvoVexIndexTrnDataTable, is shared with GetMaxIndexDateResponse and
        ''' with v_DT in UpdateIndexTrnRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the returned index table by reference.
        ''' </summary>
        Public Sub New(ByVal GetIndexByDateResult As dsCALSAVORateRef.LorvoVexIndexTrnDataTable)
            MyBase.New
            Me.GetIndexByDateResult = GetIndexByDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIndexCALSAVO", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetIndexCALSAVORequest
        
        ''' <summary>
        ''' There are no body members, so GetIndexCALSAVO is always sent as the same empty wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIndexCALSAVOResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetIndexCALSAVOResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetIndexCALSAVOResult As dsCALSAVORateRef.LorvoVexIndexCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing. Its type, LorvoVexIndexCalsavoDataTable, appears in no
        ''' other message declared here.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the index table reference as given.
        ''' </summary>
        Public Sub New(ByVal GetIndexCALSAVOResult As dsCALSAVORateRef.LorvoVexIndexCalsavoDataTable)
            MyBase.New
            Me.GetIndexCALSAVOResult = GetIndexCALSAVOResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIndexReturn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetIndexReturnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtBaseDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtEndDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sIndex As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sReturnType As String
        
        ''' <summary>
        ''' Both dates start at DateTime.MinValue; v_sIndex and v_sReturnType start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Order runs base date, end date, index, return type. The two String parameters sit
        ''' next to each other, so swapping them compiles and crosses the two elements.
        ''' </summary>
        Public Sub New(ByVal v_dtBaseDate As Date, ByVal v_dtEndDate As Date, ByVal v_sIndex As String, ByVal v_sReturnType As String)
            MyBase.New
            Me.v_dtBaseDate = v_dtBaseDate
            Me.v_dtEndDate = v_dtEndDate
            Me.v_sIndex = v_sIndex
            Me.v_sReturnType = v_sReturnType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIndexReturnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetIndexReturnResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetIndexReturnResult As System.Data.DataTable
        
        ''' <summary>
        ''' GetIndexReturnResult is an untyped System.Data.DataTable, so this contract does not fix
        ''' the columns of the reply. Readers must locate columns by name or position, and the field
        ''' starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the untyped reply table by reference.
        ''' </summary>
        Public Sub New(ByVal GetIndexReturnResult As System.Data.DataTable)
            MyBase.New
            Me.GetIndexReturnResult = GetIndexReturnResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIndexType", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetIndexTypeRequest
        
        ''' <summary>
        ''' GetIndexTypeRequest carries no inputs; every instance is the same empty wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetIndexTypeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetIndexTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetIndexTypeResult As dsCALSAVORateRef.aaDORDAVIOIndexTypeCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing; it is the same table type that GetIndexbyCategoryResponse
        ''' carries.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the reference to the index-type table.
        ''' </summary>
        Public Sub New(ByVal GetIndexTypeResult As dsCALSAVORateRef.aaDORDAVIOIndexTypeCalsavoDataTable)
            MyBase.New
            Me.GetIndexTypeResult = GetIndexTypeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLastAvailableExchgRateByCurrPriceSource", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLastAvailableExchgRateByCurrPriceSourceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qCommodityCurrID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public qPriceCurrID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_iSource As Integer
        
        ''' <summary>
        ''' Both currency ids start as Nothing and v_iSource at 0. Unlike
        ''' GetCurrencyByDateCommPriceRequest, this request has no date member at all.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 is the commodity id, 1 the price id, 2 the source. These are the same three
        ''' members, in the same relative order, that sit at Order 1 to 3 in
        ''' GetCurrencyByDateCommPriceRequest, shifted down by one because no date leads.
        ''' </summary>
        Public Sub New(ByVal qCommodityCurrID As String, ByVal qPriceCurrID As String, ByVal v_iSource As Integer)
            MyBase.New
            Me.qCommodityCurrID = qCommodityCurrID
            Me.qPriceCurrID = qPriceCurrID
            Me.v_iSource = v_iSource
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLastAvailableExchgRateByCurrPriceSourceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLastAvailableExchgRateByCurrPriceSourceResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetLastAvailableExchgRateByCurrPriceSourceResult As Double
        
        ''' <summary>
        ''' The result is a Double starting at 0.0. A reply object built with this form reads as a
        ''' rate of zero until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the single rate. As a value type, it is always present in the body.
        ''' </summary>
        Public Sub New(ByVal GetLastAvailableExchgRateByCurrPriceSourceResult As Double)
            MyBase.New
            Me.GetLastAvailableExchgRateByCurrPriceSourceResult = GetLastAvailableExchgRateByCurrPriceSourceResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLastUploadIndexDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLastUploadIndexDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtValueDate As Date
        
        ''' <summary>
        ''' v_dtValueDate is the only member and, as a Date, starts at DateTime.MinValue rather than
        ''' Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the value date at Order 0.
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
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLastUploadIndexDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLastUploadIndexDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLastUploadIndexDateResult As dsCALSAVORateRef.pLorvoVexIndexTrnGetLastUploadDateDataTable
        
        ''' <summary>
        ''' The result is a pLorvoVexIndexTrnGetLastUploadDateDataTable, a table rather than a
        ''' single Date, so any date it holds is read from its rows. It starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the reference to the returned table.
        ''' </summary>
        Public Sub New(ByVal GetLastUploadIndexDateResult As dsCALSAVORateRef.pLorvoVexIndexTrnGetLastUploadDateDataTable)
            MyBase.New
            Me.GetLastUploadIndexDateResult = GetLastUploadIndexDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexIndexBasketDefCalsavoByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLorvoVexIndexBasketDefCalsavoByStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' v_sStockCode starts as Nothing and makes up the whole
        ''' GetLorvoVexIndexBasketDefCalsavoByStockCode body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the stock code into Order 0.
        ''' </summary>
        Public Sub New(ByVal v_sStockCode As String)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexIndexBasketDefCalsavoByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLorvoVexIndexBasketDefCalsavoByStockCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetLorvoVexIndexBasketDefCalsavoByStockCodeResult As dsCALSAVORateRef.LorvoVexIndexBasketDefCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing; it is the same basket table type as
        ''' GetIndexBasketByValueDateNIndexResponse.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the basket table reference.
        ''' </summary>
        Public Sub New(ByVal GetLorvoVexIndexBasketDefCalsavoByStockCodeResult As dsCALSAVORateRef.LorvoVexIndexBasketDefCalsavoDataTable)
            MyBase.New
            Me.GetLorvoVexIndexBasketDefCalsavoByStockCodeResult = GetLorvoVexIndexBasketDefCalsavoByStockCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmark", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmarkRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBenchmark As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_sIntSector As Integer
        
        ''' <summary>
        ''' v_sBenchmark starts as Nothing. v_sIntSector is declared Integer, so it starts at 0 and
        ''' is always written.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 is the benchmark string and Order 1 the sector integer. Under Option Strict Off,
        ''' a String passed for the sector is converted implicitly at run time, and a non-numeric
        ''' one throws InvalidCastException.
        ''' </summary>
        Public Sub New(ByVal v_sBenchmark As String, ByVal v_sIntSector As Integer)
            MyBase.New
            Me.v_sBenchmark = v_sBenchmark
            Me.v_sIntSector = v_sIntSector
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmarkResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmarkResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmarkResult As Double
        
        ''' <summary>
        ''' The total weight is a Double that starts at 0.0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the weight. Being a Double, it is always serialized and never nil.
        ''' </summary>
        Public Sub New(ByVal GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmarkResult As Double)
            MyBase.New
            Me.GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmarkResult = GetLorvoVexIndexBasketDefCalsavoTotalWeightByIntSectorBenchmarkResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmark", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmarkRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBenchmark As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_sKLSESector As Integer
        
        ''' <summary>
        ''' This request has the same shape as the IntSector request: v_sBenchmark starts as Nothing
        ''' and the Integer v_sKLSESector starts at 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 is the benchmark and Order 1 the sector number, matching the parameter order.
        ''' The same implicit String-to-Integer conversion applies to the second argument under
        ''' Option Strict Off.
        ''' </summary>
        Public Sub New(ByVal v_sBenchmark As String, ByVal v_sKLSESector As Integer)
            MyBase.New
            Me.v_sBenchmark = v_sBenchmark
            Me.v_sKLSESector = v_sKLSESector
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmarkResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmarkResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmarkResult As Double
        
        ''' <summary>
        ''' The Double result reads 0.0 until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the weight value at Order 0.
        ''' </summary>
        Public Sub New(ByVal GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmarkResult As Double)
            MyBase.New
            Me.GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmarkResult = GetLorvoVexIndexBasketDefCalsavoTotalWeightByKLSESectorBenchmarkResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMaxIndexDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMaxIndexDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sIndex As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValDate As Date
        
        ''' <summary>
        ''' v_sIndex starts as Nothing; v_dtValDate starts at DateTime.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The index leads at Order 0 and the date follows at 1. This is the reverse of
        ''' GetIndexBasketByValueDateNIndexRequest, where the date comes first.
        ''' </summary>
        Public Sub New(ByVal v_sIndex As String, ByVal v_dtValDate As Date)
            MyBase.New
            Me.v_sIndex = v_sIndex
            Me.v_dtValDate = v_dtValDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetMaxIndexDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetMaxIndexDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetMaxIndexDateResult As dsCALSAVORateRef.LorvoVexIndexTrnDataTable
        
        ''' <summary>
        ''' The result starts as Nothing. It reuses the index transaction table type of
        ''' GetIndexByDateResponse rather than returning a single Date.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the table reference.
        ''' </summary>
        Public Sub New(ByVal GetMaxIndexDateResult As dsCALSAVORateRef.LorvoVexIndexTrnDataTable)
            MyBase.New
            Me.GetMaxIndexDateResult = GetMaxIndexDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPivotIndexData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPivotIndexDataRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtStartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtEndDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBMList As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBMColList As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBMType As String
        
        ''' <summary>
        ''' Both dates start at DateTime.MinValue, and the three String members start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' There are five members at Order 0 to 4: start date, end date, v_sBMList, v_sBMColList,
        ''' v_sBMType. v_sBMList and v_sBMColList are plain Strings, so each is a single element on
        ''' the wire.
        ''' </summary>
        Public Sub New(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sBMList As String, ByVal v_sBMColList As String, ByVal v_sBMType As String)
            MyBase.New
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
            Me.v_sBMList = v_sBMList
            Me.v_sBMColList = v_sBMColList
            Me.v_sBMType = v_sBMType
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPivotIndexDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPivotIndexDataResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetPivotIndexDataResult As dsCALSAVORateRef.spGetPivotBenchmarkDataDataTable
        
        ''' <summary>
        ''' The result is a spGetPivotBenchmarkDataDataTable, which starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the pivot table reference.
        ''' </summary>
        Public Sub New(ByVal GetPivotIndexDataResult As dsCALSAVORateRef.spGetPivotBenchmarkDataDataTable)
            MyBase.New
            Me.GetPivotIndexDataResult = GetPivotIndexDataResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPriceByDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPriceByDateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtDate As Date
        
        ''' <summary>
        ''' The only member is a Date, which starts at DateTime.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores v_dtDate at Order 0.
        ''' </summary>
        Public Sub New(ByVal v_dtDate As Date)
            MyBase.New
            Me.v_dtDate = v_dtDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPriceByDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPriceByDateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetPriceByDateResult As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable
        
        ''' <summary>
        ''' The result is the price table aaDORDAVIOPriceCalsavoDataTable. The five table-returning
        ''' price replies here share it, and UpdatePriceCALSAVO and UploadPrice send it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the price table reference.
        ''' </summary>
        Public Sub New(ByVal GetPriceByDateResult As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable)
            MyBase.New
            Me.GetPriceByDateResult = GetPriceByDateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPriceByStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPriceByStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockCode As String
        
        ''' <summary>
        ''' StockCode starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores StockCode. Because the element name is taken from the field name, this wrapper's
        ''' child is StockCode, not the v_sStockCode used by GetClosePriceRequest.
        ''' </summary>
        Public Sub New(ByVal StockCode As String)
            MyBase.New
            Me.StockCode = StockCode
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPriceByStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPriceByStockCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetPriceByStockCodeResult As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing and uses the same price table type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the price table reference.
        ''' </summary>
        Public Sub New(ByVal GetPriceByStockCodeResult As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable)
            MyBase.New
            Me.GetPriceByStockCodeResult = GetPriceByStockCodeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPriceByStockDateRange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPriceByStockDateRangeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_strStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dStartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dEndDate As Date
        
        ''' <summary>
        ''' v_strStockCode starts as Nothing, and the two dates start at DateTime.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Order is stock code, start, end. The range members here are named v_dStartDate and
        ''' v_dEndDate, unlike other range requests, so element names have to be matched message by
        ''' message.
        ''' </summary>
        Public Sub New(ByVal v_strStockCode As String, ByVal v_dStartDate As Date, ByVal v_dEndDate As Date)
            MyBase.New
            Me.v_strStockCode = v_strStockCode
            Me.v_dStartDate = v_dStartDate
            Me.v_dEndDate = v_dEndDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPriceByStockDateRangeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPriceByStockDateRangeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetPriceByStockDateRangeResult As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the price table reference.
        ''' </summary>
        Public Sub New(ByVal GetPriceByStockDateRangeResult As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable)
            MyBase.New
            Me.GetPriceByStockDateRangeResult = GetPriceByStockDateRangeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPriceChartDataByStockDateRange", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPriceChartDataByStockDateRangeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_iSource As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtBeginDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_dtEndDate As Date
        
        ''' <summary>
        ''' The stock code starts as Nothing, v_iSource at 0, and both dates at DateTime.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 to 3 is code, source, begin date, end date. Here the source sits between the
        ''' code and the dates, while in GetPriceCloseByDateCodeSourceRequest it comes last.
        ''' </summary>
        Public Sub New(ByVal v_sStockCode As String, ByVal v_iSource As Integer, ByVal v_dtBeginDate As Date, ByVal v_dtEndDate As Date)
            MyBase.New
            Me.v_sStockCode = v_sStockCode
            Me.v_iSource = v_iSource
            Me.v_dtBeginDate = v_dtBeginDate
            Me.v_dtEndDate = v_dtEndDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPriceChartDataByStockDateRangeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPriceChartDataByStockDateRangeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetPriceChartDataByStockDateRangeResult As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing; it is the price table type again.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the table reference.
        ''' </summary>
        Public Sub New(ByVal GetPriceChartDataByStockDateRangeResult As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable)
            MyBase.New
            Me.GetPriceChartDataByStockDateRangeResult = GetPriceChartDataByStockDateRangeResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPriceCloseByDateCodeSource", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPriceCloseByDateCodeSourceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PriceDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public Source As Integer
        
        ''' <summary>
        ''' PriceDate starts at DateTime.MinValue, StockCode as Nothing and Source at 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 is the date, 1 the code, 2 the source. For (d, "X", 2), the wrapper lists
        ''' PriceDate d, then StockCode X, then Source 2.
        ''' </summary>
        Public Sub New(ByVal PriceDate As Date, ByVal StockCode As String, ByVal Source As Integer)
            MyBase.New
            Me.PriceDate = PriceDate
            Me.StockCode = StockCode
            Me.Source = Source
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPriceCloseByDateCodeSourceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetPriceCloseByDateCodeSourceResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetPriceCloseByDateCodeSourceResult As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable
        
        ''' <summary>
        ''' The result starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the price table reference.
        ''' </summary>
        Public Sub New(ByVal GetPriceCloseByDateCodeSourceResult As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable)
            MyBase.New
            Me.GetPriceCloseByDateCodeSourceResult = GetPriceCloseByDateCodeSourceResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSelectedBenchmarkRate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSelectedBenchmarkRateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qBenchmarkCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtStart As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtEnd As Date
        
        ''' <summary>
        ''' v_qBenchmarkCode starts as Nothing; v_dtStart and v_dtEnd start at DateTime.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Order is benchmark code, start, end. The code element is named v_qBenchmarkCode
        ''' here, not the v_sBenchmarkCode of DeleteBenchmarkRateRequest.
        ''' </summary>
        Public Sub New(ByVal v_qBenchmarkCode As String, ByVal v_dtStart As Date, ByVal v_dtEnd As Date)
            MyBase.New
            Me.v_qBenchmarkCode = v_qBenchmarkCode
            Me.v_dtStart = v_dtStart
            Me.v_dtEnd = v_dtEnd
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSelectedBenchmarkRateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSelectedBenchmarkRateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSelectedBenchmarkRateResult As dsCALSAVORateRef.aaDORDAVIORateBenchmarkCalsavoDataTable
        
        ''' <summary>
        ''' The result type, aaDORDAVIORateBenchmarkCalsavoDataTable, is also v_DT in
        ''' UpdateaaDORDAVIORateBenchmarkCalsavoRequest. It starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the reference, so a fetched table can be edited and passed to that update request
        ''' without conversion.
        ''' </summary>
        Public Sub New(ByVal GetSelectedBenchmarkRateResult As dsCALSAVORateRef.aaDORDAVIORateBenchmarkCalsavoDataTable)
            MyBase.New
            Me.GetSelectedBenchmarkRateResult = GetSelectedBenchmarkRateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSpecialIndexCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSpecialIndexCalsavoRequest
        
        ''' <summary>
        ''' GetSpecialIndexCalsavo takes no inputs; every instance is the same empty wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSpecialIndexCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSpecialIndexCalsavoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSpecialIndexCalsavoResult As dsCALSAVORateRef.LorvoVexSpecialIndexCalsavoDataTable
        
        ''' <summary>
        ''' The result, a LorvoVexSpecialIndexCalsavoDataTable, has the same type as v_DT in
        ''' UpdateSpecialIndexCalsavoRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the table reference.
        ''' </summary>
        Public Sub New(ByVal GetSpecialIndexCalsavoResult As dsCALSAVORateRef.LorvoVexSpecialIndexCalsavoDataTable)
            MyBase.New
            Me.GetSpecialIndexCalsavoResult = GetSpecialIndexCalsavoResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSpIndexRate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSpIndexRateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sIndex As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtStartDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_dtEndDate As Date
        
        ''' <summary>
        ''' The index starts as Nothing and both dates at DateTime.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The members are the same three, in the same order, as GetIndexByDateRequest: index,
        ''' start date, end date.
        ''' </summary>
        Public Sub New(ByVal v_sIndex As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date)
            MyBase.New
            Me.v_sIndex = v_sIndex
            Me.v_dtStartDate = v_dtStartDate
            Me.v_dtEndDate = v_dtEndDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSpIndexRateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class GetSpIndexRateResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetSpIndexRateResult As dsCALSAVORateRef.LorvoVexSpIndexIntRateTrnDataTable
        
        ''' <summary>
        ''' The result type, LorvoVexSpIndexIntRateTrnDataTable, matches v_DT in
        ''' UpdateLorvoVexSpIndexIntRateTrnRequest.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the reference to the returned table.
        ''' </summary>
        Public Sub New(ByVal GetSpIndexRateResult As dsCALSAVORateRef.LorvoVexSpIndexIntRateTrnDataTable)
            MyBase.New
            Me.GetSpIndexRateResult = GetSpIndexRateResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveIndexBasket", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveIndexBasketRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DTInsert As dsCALSAVORateRef.LorvoVexIndexBasketDefCalsavoDataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public v_dtValueDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sIndexBenchmark As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public v_bNew As Boolean
        
        ''' <summary>
        ''' v_DTInsert and v_sIndexBenchmark start as Nothing, v_dtValueDate at DateTime.MinValue,
        ''' and v_bNew at False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 to 3 is table, value date, benchmark, flag. v_bNew is a Boolean that is always
        ''' sent, so leaving it unset sends False. The table is held by reference, not copied.
        ''' </summary>
        Public Sub New(ByVal v_DTInsert As dsCALSAVORateRef.LorvoVexIndexBasketDefCalsavoDataTable, ByVal v_dtValueDate As Date, ByVal v_sIndexBenchmark As String, ByVal v_bNew As Boolean)
            MyBase.New
            Me.v_DTInsert = v_DTInsert
            Me.v_dtValueDate = v_dtValueDate
            Me.v_sIndexBenchmark = v_sIndexBenchmark
            Me.v_bNew = v_bNew
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveIndexBasketResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SaveIndexBasketResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SaveIndexBasketResult As Boolean
        
        ''' <summary>
        ''' SaveIndexBasketResult starts as False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the Boolean outcome at Order 0.
        ''' </summary>
        Public Sub New(ByVal SaveIndexBasketResult As Boolean)
            MyBase.New
            Me.SaveIndexBasketResult = SaveIndexBasketResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SPIndexRateUpload", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SPIndexRateUploadRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sFileLoc As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtManual As System.Data.DataTable
        
        ''' <summary>
        ''' All three members start as Nothing: the file location, the type string and the manual
        ''' table.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 is sFileLoc, 1 is sType, 2 is dtManual. sFileLoc goes out as a plain string;
        ''' nothing here opens or checks the path. dtManual is an untyped DataTable held by
        ''' reference.
        ''' </summary>
        Public Sub New(ByVal sFileLoc As String, ByVal sType As String, ByVal dtManual As System.Data.DataTable)
            MyBase.New
            Me.sFileLoc = sFileLoc
            Me.sType = sType
            Me.dtManual = dtManual
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SPIndexRateUploadResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class SPIndexRateUploadResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public SPIndexRateUploadResult As String
        
        ''' <summary>
        ''' SPIndexRateUploadResult is a String, unlike the Boolean results of UploadPrice and
        ''' SaveIndexBasket. It can therefore be Nothing as well as any text.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned string.
        ''' </summary>
        Public Sub New(ByVal SPIndexRateUploadResult As String)
            MyBase.New
            Me.SPIndexRateUploadResult = SPIndexRateUploadResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaDORDAVIORateBenchmarkCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaDORDAVIORateBenchmarkCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVORateRef.aaDORDAVIORateBenchmarkCalsavoDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the rate-benchmark table by reference; the rows present at send time are what
        ''' travel.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVORateRef.aaDORDAVIORateBenchmarkCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateaaDORDAVIORateBenchmarkCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateaaDORDAVIORateBenchmarkCalsavoResponse
        
        ''' <summary>
        ''' UpdateaaDORDAVIORateBenchmarkCalsavoResponse is an empty reply wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAllStockCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAllStockCodeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ProductType As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public OriginStockCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public KeyInBy As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public KeyInDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public StockName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Description As String
        
        ''' <summary>
        ''' The six String members start as Nothing, and KeyInDate starts at DateTime.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' There are seven members at Order 0 to 6: ProductType, StockCode, OriginStockCode,
        ''' KeyInBy, KeyInDate, StockName, Description. Six are String, so a misplaced string
        ''' argument among them compiles and lands in the wrong element. Named arguments such as
        ''' StockCode:= avoid that.
        ''' </summary>
        Public Sub New(ByVal ProductType As String, ByVal StockCode As String, ByVal OriginStockCode As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal StockName As String, ByVal Description As String)
            MyBase.New
            Me.ProductType = ProductType
            Me.StockCode = StockCode
            Me.OriginStockCode = OriginStockCode
            Me.KeyInBy = KeyInBy
            Me.KeyInDate = KeyInDate
            Me.StockName = StockName
            Me.Description = Description
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateAllStockCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateAllStockCodeResponse
        
        ''' <summary>
        ''' UpdateAllStockCodeResponse is an empty reply wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBenchMarkRate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBenchMarkRateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public v_dtDate As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBenchMark As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVORateRef.paaDORDAVIOFloatIndexRateCALSAVOSelectDataTable
        
        ''' <summary>
        ''' v_dtDate starts at DateTime.MinValue, while v_sBenchMark and v_DT start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 is the date, 1 the benchmark, 2 the table. The table is kept by reference and is
        ''' the same type that GetBenchMarkRateResponse returns.
        ''' </summary>
        Public Sub New(ByVal v_dtDate As Date, ByVal v_sBenchMark As String, ByVal v_DT As dsCALSAVORateRef.paaDORDAVIOFloatIndexRateCALSAVOSelectDataTable)
            MyBase.New
            Me.v_dtDate = v_dtDate
            Me.v_sBenchMark = v_sBenchMark
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateBenchMarkRateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateBenchMarkRateResponse
        
        ''' <summary>
        ''' UpdateBenchMarkRateResponse is an empty reply wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCurrencyPairCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateCurrencyPairCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVORateRef.aaDORDAVIOCurrencyPairCalsavoDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the pair table by reference; it is the type GetCurrencyPairDetailsResponse
        ''' returns.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVORateRef.aaDORDAVIOCurrencyPairCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCurrencyPairCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateCurrencyPairCalsavoResponse
        
        ''' <summary>
        ''' UpdateCurrencyPairCalsavoResponse is an empty reply wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCurrencyRateCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateCurrencyRateCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVORateRef.aaDORDAVIOCurrencyRateCalsavoDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the currency-rate table by reference. This is the same type the three rate lookups
        ''' return.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVORateRef.aaDORDAVIOCurrencyRateCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateCurrencyRateCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateCurrencyRateCalsavoResponse
        
        ''' <summary>
        ''' UpdateCurrencyRateCalsavoResponse is an empty reply wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateIndexTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateIndexTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVORateRef.LorvoVexIndexTrnDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the index transaction table by reference; it has the type of GetIndexByDateResult.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVORateRef.LorvoVexIndexTrnDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateIndexTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateIndexTrnResponse
        
        ''' <summary>
        ''' UpdateIndexTrnResponse is an empty reply wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateIndicesOrRate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateIndicesOrRateRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sIndex As String
        
        ''' <summary>
        ''' The untyped v_DT and v_sIndex both start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The table is at Order 0 and the index at Order 1, so here the table comes before the
        ''' index. The DataTable is untyped, so no columns are fixed by this contract.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal v_sIndex As String)
            MyBase.New
            Me.v_DT = v_DT
            Me.v_sIndex = v_sIndex
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateIndicesOrRateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateIndicesOrRateResponse
        
        ''' <summary>
        ''' UpdateIndicesOrRateResponse is an empty reply wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateLorvoVexIndexBasketDefCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateLorvoVexIndexBasketDefCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVORateRef.LorvoVexIndexBasketDefCalsavoDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the basket table by reference; it is the type the two basket lookups return.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVORateRef.LorvoVexIndexBasketDefCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateLorvoVexIndexBasketDefCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateLorvoVexIndexBasketDefCalsavoResponse
        
        ''' <summary>
        ''' UpdateLorvoVexIndexBasketDefCalsavoResponse is an empty reply wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateLorvoVexSpIndexIntRateTrn", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateLorvoVexSpIndexIntRateTrnRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVORateRef.LorvoVexSpIndexIntRateTrnDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the rate table by reference; it matches GetSpIndexRateResult's type.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVORateRef.LorvoVexSpIndexIntRateTrnDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateLorvoVexSpIndexIntRateTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateLorvoVexSpIndexIntRateTrnResponse
        
        ''' <summary>
        ''' UpdateLorvoVexSpIndexIntRateTrnResponse is an empty reply wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdatePriceCALSAVO", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdatePriceCALSAVORequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the price table by reference. UploadPriceRequest takes the same type, but the two
        ''' replies differ: this one is empty and UploadPrice returns a Boolean.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdatePriceCALSAVOResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdatePriceCALSAVOResponse
        
        ''' <summary>
        ''' UpdatePriceCALSAVOResponse is an empty reply wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSpecialIndexCalsavo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateSpecialIndexCalsavoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVORateRef.LorvoVexSpecialIndexCalsavoDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the special index table by reference; it matches GetSpecialIndexCalsavoResult's
        ''' type.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVORateRef.LorvoVexSpecialIndexCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateSpecialIndexCalsavoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UpdateSpecialIndexCalsavoResponse
        
        ''' <summary>
        ''' UpdateSpecialIndexCalsavoResponse is an empty reply wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadPrice", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UploadPriceRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable
        
        ''' <summary>
        ''' v_DT starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the price table by reference, the same type as UpdatePriceCALSAVORequest's v_DT.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsCALSAVORateRef.aaDORDAVIOPriceCalsavoDataTable)
            MyBase.New
            Me.v_DT = v_DT
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UploadPriceResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class UploadPriceResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public UploadPriceResult As Boolean
        
        ''' <summary>
        ''' UploadPriceResult starts as False, so an unfilled reply reads as a false outcome.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the Boolean outcome at Order 0.
        ''' </summary>
        Public Sub New(ByVal UploadPriceResult As Boolean)
            MyBase.New
            Me.UploadPriceResult = UploadPriceResult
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
        ''' This is the backing field for MessageText. Writes through the property's setter also
        ''' raise PropertyChanged.
        ''' </summary>
        Private messageTextField As String
        
        ''' <summary>
        ''' This is the backing field for StackTraceText, written through its property setter.
        ''' </summary>
        Private stackTraceTextField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                ' Returns the stored text, which is Nothing until it is set. The IsNullable mark
                ' lets an unset value be written as a nil element.
                Return Me.messageTextField
            End Get
            Set
                ' The value is stored before the event is raised, so handlers that read
                ' MessageText see the new text.
                Me.messageTextField = value
                ' The literal must match the property name exactly; after a rename, listeners
                ' would be told of a name that no longer exists. The event is raised on every
                ' assignment, including one that repeats the current value.
                Me.RaisePropertyChanged("MessageText")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property StackTraceText() As String
            Get
                ' Returns the stored stack text, which is Nothing until assigned.
                Return Me.stackTraceTextField
            End Get
            Set
                ' The value is stored first so that handlers read the updated StackTraceText.
                Me.stackTraceTextField = value
                ' The name string must track the property name. With Order 0 and 1, MessageText is
                ' serialized before StackTraceText.
                Me.RaisePropertyChanged("StackTraceText")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event with Implements satisfies INotifyPropertyChanged. VB backs it with a
        ''' hidden PropertyChangedEvent field, which RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Both property setters share this routine. It passes Me as the sender and the given name
        ''' as the changed property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local means a handler removed on another thread between
            ' the check and the call cannot turn it into a null call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers, the field is Nothing and the routine does nothing.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invokes every attached handler through the copied delegate, with a fresh
                ' PropertyChangedEventArgs for this name.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
