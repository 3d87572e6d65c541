' Defines the messages the program exchanges with a remote service. There is a fault object
' carrying message and stack-trace text, and there are wrapped request and response pairs for four
' operations: CurrencyTransactionDriver, CapitalInjectionDriver, CapitalInjectionToUOT and
' RSPToUOT. Each request class holds the operation's inputs as public fields, and each field's
' MessageBodyMember Order fixes its position inside the wrapper element. Each response class puts
' a Boolean result first; the three capital-related responses also carry a dtCapital table and a
' doneNum count back, so callers read those from the response rather than from the request they
' sent. No class here calls another, so wire names and orders are the only contract and must match
' what the service expects.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.ServiceModel


Namespace RS_JALVIVIK
    
    ''' <summary>
    ''' Marked serializable and mapped to a fixed XML type namespace so a fault sent by the service
    ''' can be read into this shape. Both properties carry an XmlElement Order, and XmlSerializer
    ''' rejects a type where some elements have Order and others do not, so any property added here
    ''' needs an Order too, the next free one being 2.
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
        ''' Backing store for MessageText; writing it directly instead of through the property skips
        ''' the PropertyChanged notification that listeners rely on.
        ''' </summary>
        Private messageTextField As String
        
        ''' <summary>
        ''' Backing store for StackTraceText, with the same rule as messageTextField: assign through
        ''' the property so the change is announced.
        ''' </summary>
        Private stackTraceTextField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
        Public Property MessageText() As String
            Get
                ' Returns the stored string unchanged, which is Nothing until set and stays
                ' Nothing when the element arrives marked nil, since IsNullable allows that on the
                ' wire.
                Return Me.messageTextField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads
                ' MessageText inside its callback already sees the new value.
                Me.messageTextField = value
                ' Raised on every assignment, even when the value is unchanged: setting
                ' MessageText to "x" twice produces two notifications. The literal must match the
                ' property name exactly, because listeners compare it against property names.
                Me.RaisePropertyChanged("MessageText")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property StackTraceText() As String
            Get
                ' Same behaviour as MessageText: Nothing until set or when received as nil.
                Return Me.stackTraceTextField
            End Get
            Set
                ' Stored before notifying, for the same reason as in MessageText.
                Me.stackTraceTextField = value
                ' The literal must be kept in step with the property name if the property is ever
                ' renamed, or listeners stop recognising the change.
                Me.RaisePropertyChanged("StackTraceText")
            End Set
        End Property
        
        ''' <summary>
        ''' The single INotifyPropertyChanged event for both properties; handlers run synchronously
        ''' on whichever thread performs the assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can announce its own properties through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so assigning properties on a
            ' fresh instance is harmless; the sender passed is always this instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyTransactionDriver", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CurrencyTransactionDriverRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFundCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrencyCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFI As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBankAccNo As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_dbAmount As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemarks As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTrnCode As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCurrencyCodeFor As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFIFor As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBankAccNoFor As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public v_dbAmountFor As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public v_dbExchangeRate As Double
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
        
        '''<remarks/>
        Public Sub New()
            ' Leaves every field at its default: the strings Nothing, the Doubles 0, both Booleans
            ' False, v_iCycle 0 and both Dates at Date.MinValue. Value-type members have no nil
            ' form, so an unset amount or date is sent as that default and cannot be told apart
            ' from a deliberate zero.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String, ByVal v_sFI As String, ByVal v_sBankAccNo As String, ByVal v_dbAmount As Double, ByVal v_sRemarks As String, ByVal v_sTrnCode As String, ByVal v_sCurrencyCodeFor As String, ByVal v_sFIFor As String, ByVal v_sBankAccNoFor As String, ByVal v_dbAmountFor As Double, ByVal v_dbExchangeRate As Double, ByVal v_sTrnCodeFor As String, ByVal v_bAutoSettle As Boolean, ByVal v_bAutoSettleFor As Boolean, ByVal v_iCycle As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dbWSSettleValueCommodity As Double, ByVal v_dbWSSettleValue As Double, ByVal v_dbWsExchangeRate As Double, ByVal v_dbWsExchangeRateRetailPrice As Double, ByVal v_dbWSProfit As Double)
            ' Copies all twenty-three arguments into the same-named fields, in the same sequence
            ' as body Order 0 to 22. Positional callers must keep that sequence: the eighth
            ' argument lands in v_sCurrencyCodeFor, which is Order 7.
            MyBase.New
            ' Me. is required because each parameter shadows the field of the same name; without
            ' it the line would assign the parameter to itself and leave the field empty.
            Me.v_sFundCode = v_sFundCode
            Me.v_sCurrencyCode = v_sCurrencyCode
            Me.v_sFI = v_sFI
            Me.v_sBankAccNo = v_sBankAccNo
            ' Amounts are Doubles, so binary floating-point rounding applies: a value such as 0.1
            ' is carried as the nearest representable Double, not as an exact decimal.
            Me.v_dbAmount = v_dbAmount
            Me.v_sRemarks = v_sRemarks
            Me.v_sTrnCode = v_sTrnCode
            ' Each For-suffixed field mirrors a field without the suffix: CurrencyCode, FI,
            ' BankAccNo, Amount and TrnCode at Order 1 to 4 and 6, against their For versions at
            ' Order 7 to 10 and 12. The same pairing holds for AutoSettle at 13 and 14; v_sRemarks
            ' has no counterpart.
            Me.v_sCurrencyCodeFor = v_sCurrencyCodeFor
            Me.v_sFIFor = v_sFIFor
            Me.v_sBankAccNoFor = v_sBankAccNoFor
            Me.v_dbAmountFor = v_dbAmountFor
            ' v_dbExchangeRate sits at Order 11 between the two sets. Nothing here ties it to
            ' v_dbAmount and v_dbAmountFor, so any consistency among the three is up to the caller
            ' and the service.
            Me.v_dbExchangeRate = v_dbExchangeRate
            Me.v_sTrnCodeFor = v_sTrnCodeFor
            Me.v_bAutoSettle = v_bAutoSettle
            Me.v_bAutoSettleFor = v_bAutoSettleFor
            ' v_iCycle is copied as given with no range check, so zero or negative values pass
            ' straight into the message.
            Me.v_iCycle = v_iCycle
            ' The two dates are not compared here; a settle date earlier than the trade date is
            ' sent without complaint.
            Me.v_dtTradeDate = v_dtTradeDate
            Me.v_dtSettleDate = v_dtSettleDate
            ' The five WS-prefixed values at Order 18 to 22 are plain copies; no value among them
            ' is computed from another in this class.
            Me.v_dbWSSettleValueCommodity = v_dbWSSettleValueCommodity
            Me.v_dbWSSettleValue = v_dbWSSettleValue
            Me.v_dbWsExchangeRate = v_dbWsExchangeRate
            Me.v_dbWsExchangeRateRetailPrice = v_dbWsExchangeRateRetailPrice
            Me.v_dbWSProfit = v_dbWSProfit
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyTransactionDriverResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CurrencyTransactionDriverResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CurrencyTransactionDriverResult As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' An empty response reads CurrencyTransactionDriverResult as False, the same as a
            ' returned False, so an unfilled instance cannot be told apart from a negative answer.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal CurrencyTransactionDriverResult As Boolean)
            ' Lets a response be built directly with a known result, for example in tests, without
            ' going through the service.
            MyBase.New
            ' Me. again separates the field from the parameter that shares its name.
            Me.CurrencyTransactionDriverResult = CurrencyTransactionDriverResult
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CapitalInjectionDriver", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CapitalInjectionDriverRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public doneNum As Integer
        
        '''<remarks/>
        Public Sub New()
            ' Starts with dtCapital as Nothing and doneNum as 0; the table element may be sent as
            ' nil because the field allows it.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal dtCapital As System.Data.DataTable, ByVal doneNum As Integer)
            ' The table reference is stored, not cloned, so rows the caller changes after
            ' construction but before the call is made are the rows that get sent.
            MyBase.New
            Me.dtCapital = dtCapital
            ' doneNum is an Integer with no nil form, so 0 is sent when the caller gives nothing
            ' else.
            Me.doneNum = doneNum
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CapitalInjectionDriverResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CapitalInjectionDriverResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CapitalInjectionDriverResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public doneNum As Integer
        
        '''<remarks/>
        Public Sub New()
            ' Result False, table Nothing and count 0 until the response is filled.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal CapitalInjectionDriverResult As Boolean, ByVal dtCapital As System.Data.DataTable, ByVal doneNum As Integer)
            ' The result takes Order 0, which pushes dtCapital and doneNum to 1 and 2, one slot
            ' later than in the request; the two classes cannot share member orders.
            MyBase.New
            Me.CapitalInjectionDriverResult = CapitalInjectionDriverResult
            ' The caller should take the returned table from here, because the response carries
            ' its own dtCapital separate from the one placed in the request.
            Me.dtCapital = dtCapital
            Me.doneNum = doneNum
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CapitalInjectionToUOT", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CapitalInjectionToUOTRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public doneNum As Integer
        
        '''<remarks/>
        Public Sub New()
            ' Same field shape as CapitalInjectionDriverRequest; only the wrapper name
            ' CapitalInjectionToUOT tells the two operations apart on the wire.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal dtCapital As System.Data.DataTable, ByVal doneNum As Integer)
            ' Arguments go in table-then-count order, matching Order 0 and 1.
            MyBase.New
            ' Stored by reference, as in the other capital requests, so later edits to the table
            ' before sending are included.
            Me.dtCapital = dtCapital
            Me.doneNum = doneNum
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CapitalInjectionToUOTResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CapitalInjectionToUOTResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CapitalInjectionToUOTResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public doneNum As Integer
        
        '''<remarks/>
        Public Sub New()
            ' Defaults match the other capital responses: False, Nothing and 0.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal CapitalInjectionToUOTResult As Boolean, ByVal dtCapital As System.Data.DataTable, ByVal doneNum As Integer)
            ' Result first, then table and count, matching Order 0 to 2 on this wrapper.
            MyBase.New
            Me.CapitalInjectionToUOTResult = CapitalInjectionToUOTResult
            ' The returned table arrives in this field independently of the one passed in
            ' CapitalInjectionToUOTRequest.
            Me.dtCapital = dtCapital
            Me.doneNum = doneNum
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RSPToUOT", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RSPToUOTRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public doneNum As Integer
        
        '''<remarks/>
        Public Sub New()
            ' Empty RSPToUOT request: no table and a count of 0.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal dtCapital As System.Data.DataTable, ByVal doneNum As Integer)
            ' Same argument order as the other two capital requests; only the wrapper name
            ' RSPToUOT differs.
            MyBase.New
            ' Stored by reference, so the caller and this request share one DataTable until the
            ' call is made.
            Me.dtCapital = dtCapital
            Me.doneNum = doneNum
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RSPToUOTResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RSPToUOTResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public RSPToUOTResult As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public dtCapital As System.Data.DataTable
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public doneNum As Integer
        
        '''<remarks/>
        Public Sub New()
            ' Result starts False and the returned table and count start empty.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal RSPToUOTResult As Boolean, ByVal dtCapital As System.Data.DataTable, ByVal doneNum As Integer)
            ' Mirrors the other capital responses: Boolean result first, then the table and count
            ' the service sends back.
            MyBase.New
            Me.RSPToUOTResult = RSPToUOTResult
            Me.dtCapital = dtCapital
            ' The count returned here is a separate value from the doneNum placed in
            ' RSPToUOTRequest; callers needing the service's figure must read it from this field.
            Me.doneNum = doneNum
        End Sub
    End Class
    
End Namespace
