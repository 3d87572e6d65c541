' Defines the SOAP message shapes for adding bond transactions, fetching confirmation print data
' and reading impairment holdings, using WCF message contracts and XmlSerializer attributes. Each
' request class carries its operation's parameters as ordered body members inside a named wrapper
' element, and each response class wraps a single result member. DataTable results arrive as two
' raw XML pieces, an inline schema followed by a diffgram, and are held as XmlElement values
' rather than as a typed table. A request is filled and serialized in Order sequence, and the
' reply is read back into the matching response and result classes through their public fields and
' setters.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_Processing
    
    ''' <summary>
    ''' Reply message for the confirmation print data operation. IsWrapped is True, so the single
    ''' body member is read from inside a wrapper element with this name and namespace, and both
    ''' must match what the service sends. DebuggerStepThrough makes the debugger step over these
    ''' members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBndConfirmationPrintDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetBndConfirmationPrintDataResponse
        
        ''' <summary>
        ''' Order 0 with IsNullable True means a nil element in the reply becomes Nothing here, so
        ''' callers must test for Nothing before reading the payload.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBndConfirmationPrintDataResult As GetBndConfirmationPrintDataResponseGetBndConfirmationPrintDataResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a reply in one step. It stores the reference as given, so later changes to the
        ''' passed object show through this field.
        ''' </summary>
        Public Sub New(ByVal GetBndConfirmationPrintDataResult As GetBndConfirmationPrintDataResponseGetBndConfirmationPrintDataResult)
            MyBase.New
            Me.GetBndConfirmationPrintDataResult = GetBndConfirmationPrintDataResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the DataTable returned by the add transaction operation in its wire form: the inline
    ''' XML Schema element is captured in Any and the diffgram element in Any1, both as untyped XML.
    ''' Nothing here parses them, so a caller that needs rows has to load the schema and then the
    ''' diffgram into a DataSet or DataTable itself. AnonymousType True describes the type inline
    ''' within its parent element rather than as a named schema type.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class AddFoBndTransactionResponseAddFoBndTransactionResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for Any. It is an array because XmlAnyElement on an array property
        ''' collects every matching element in that namespace, in document order.
        ''' </summary>
        Private anyField() As System.Xml.XmlElement
        
        ''' <summary>
        ''' Single element, so only one diffgram-namespace element is held in Any1.
        ''' </summary>
        Private any1Field As System.Xml.XmlElement
        
        ''' <summary>
        ''' Default for the namespace attribute. The initializer runs when the object is
        ''' constructed, and deserialization replaces it only when the reply carries that attribute;
        ''' otherwise this value remains.
        ''' </summary>
        Private namespaceField As String = "http://tempuri.org/dsProBndFo.xsd"
        
        ''' <summary>
        ''' Default table type name, kept in the same way. The WS result class below starts with
        ''' identical defaults, so both results report the same table type unless the reply
        ''' overrides it.
        ''' </summary>
        Private tableTypeNameField As String = "FoBndPositionTrnDataTable"
        
        ''' <summary>
        ''' Order 0 puts the schema ahead of the diffgram when writing, so the column definitions
        ''' come before the rows that depend on them.
        ''' </summary>
        <System.Xml.Serialization.XmlAnyElementAttribute([Namespace]:="http://www.w3.org/2001/XMLSchema", Order:=0)>  _
        Public Property Any() As System.Xml.XmlElement()
            Get
                Return Me.anyField
            End Get
            Set
                Me.anyField = value
                ' Every assignment raises PropertyChanged, even when the new value equals the old
                ' one, because nothing compares the two values before the event.
                Me.RaisePropertyChanged("Any")
            End Set
        End Property
        
        ''' <summary>
        ''' Captures only an element in the diffgram namespace. An element in any other namespace
        ''' fills neither Any nor Any1.
        ''' </summary>
        <System.Xml.Serialization.XmlAnyElementAttribute([Namespace]:="urn:schemas-microsoft-com:xml-diffgram-v1", Order:=1)>  _
        Public Property Any1() As System.Xml.XmlElement
            Get
                Return Me.any1Field
            End Get
            Set
                Me.any1Field = value
                Me.RaisePropertyChanged("Any1")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an XML attribute rather than an element. The brackets escape the VB
        ''' keyword, so the property name, and with it the attribute name, stays namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [namespace]() As String
            Get
                Return Me.namespaceField
            End Get
            Set
                Me.namespaceField = value
                ' The string passed must equal the property name exactly, because bindings match
                ' on it. A rename has to update both the property and this literal.
                Me.RaisePropertyChanged("namespace")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property tableTypeName() As String
            Get
                Return Me.tableTypeNameField
            End Get
            Set
                Me.tableTypeNameField = value
                ' Same rule as the other setters: the literal has to track the property name.
                Me.RaisePropertyChanged("tableTypeName")
            End Set
        End Property
        
        ''' <summary>
        ''' Satisfies INotifyPropertyChanged so that bindings can observe changes made through the
        ''' setters. Within this class it is raised only through RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a subclass can raise the same event for its own properties. VB's
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed before
        ''' it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the add transaction operation: 27 body members written inside the wrapper
    ''' element as Order 0 to 26. The Order values decide the element sequence, not the field
    ''' positions, so adding a member means renumbering to match the service's parameter list.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddFoBndTransaction", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddFoBndTransactionRequest
        
        ''' <summary>
        ''' Sent as a DataTable. With IsNullable True, a Nothing table is written as a nil element
        ''' instead of being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DTdataGrid As System.Data.DataTable
        
        ''' <summary>
        ''' String members marked IsNullable act the same way: Nothing is written as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        ''' <summary>
        ''' Value-type members carry no IsNullable because they cannot be Nothing. An unset Integer
        ''' goes out as 0, which the service cannot tell apart from an explicit 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_iTranMethod As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTran As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_iFrequency As Integer
        
        ''' <summary>
        ''' An unset Date is Date.MinValue, and that value is what gets sent. Set every Date member
        ''' before calling.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_dtTradeDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_dtValueDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCurr As String
        
        ''' <summary>
        ''' An unset Double is sent as 0, the same as an explicit zero.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_dCoupon As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_dYield As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public v_dPrice As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public v_dMaxPrice As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public v_dtLCD As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public v_dtNCD As Date
        
        ''' <summary>
        ''' An unset Boolean is sent as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public v_bFrontOffice As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public v_dtMaturityDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sApprovalID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBreachID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public v_dtAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public v_dWSPrice As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public v_iCross As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPriceType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemark As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDealerName As String
        
        ''' <summary>
        ''' ov_bOrder and ov_sRepID come after every v_ member, at Order 25 and 26. In the WS
        ''' request the same names sit at 34 and 35, so the two requests are not interchangeable on
        ''' the wire even though these members share names.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public ov_bOrder As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_sRepID As String
        
        ''' <summary>
        ''' The empty constructor leaves every reference member Nothing and every value member at
        ''' its default. A request built this way and sent unchanged carries nil elements, zeros,
        ''' False and Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order sequence exactly. With 27 of them and runs of the same type,
        ''' a swapped pair of Strings or Doubles compiles without notice, and naming the arguments
        ''' at the call site prevents that. Under Option Strict Off, even a String passed where a
        ''' Date is expected compiles, and it is converted at run time, failing only then if it
        ''' cannot be parsed.
        ''' </summary>
        Public Sub New(ByVal v_DTdataGrid As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer, ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal ov_bOrder As Boolean, ByVal ov_sRepID As String)
            MyBase.New
            ' Assignments store references as given. The DataTable is not copied, so changing it
            ' after construction changes what is sent.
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
            Me.ov_bOrder = ov_bOrder
            Me.ov_sRepID = ov_sRepID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the add transaction operation. This contract returns only the result member in its
    ''' body; ov_bOrder and ov_sRepID from the request have no counterpart here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddFoBndTransactionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddFoBndTransactionResponse
        
        ''' <summary>
        ''' A nil element in the reply leaves this as Nothing. Check it before reading Any or Any1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AddFoBndTransactionResult As AddFoBndTransactionResponseAddFoBndTransactionResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddFoBndTransactionResult As AddFoBndTransactionResponseAddFoBndTransactionResult)
            MyBase.New
            Me.AddFoBndTransactionResult = AddFoBndTransactionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same layout and defaults as the add transaction result: schema elements in Any, the diffgram
    ''' in Any1, and the same two attribute defaults. The two are separate classes, so one cannot be
    ''' assigned where the other is expected, and shared handling has to work through the XmlElement
    ''' properties.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class AddFoBndTransactionWSResponseAddFoBndTransactionWSResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private anyField() As System.Xml.XmlElement
        
        Private any1Field As System.Xml.XmlElement
        
        ''' <summary>
        ''' Matches the defaults of the plain transaction result, so code that loads either result
        ''' into a typed table sees the same namespace and table type name unless the reply
        ''' overrides them.
        ''' </summary>
        Private namespaceField As String = "http://tempuri.org/dsProBndFo.xsd"
        
        Private tableTypeNameField As String = "FoBndPositionTrnDataTable"
        
        ''' <summary>
        ''' Order 0 again keeps the schema ahead of the diffgram in the serialized output.
        ''' </summary>
        <System.Xml.Serialization.XmlAnyElementAttribute([Namespace]:="http://www.w3.org/2001/XMLSchema", Order:=0)>  _
        Public Property Any() As System.Xml.XmlElement()
            Get
                Return Me.anyField
            End Get
            Set
                Me.anyField = value
                Me.RaisePropertyChanged("Any")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAnyElementAttribute([Namespace]:="urn:schemas-microsoft-com:xml-diffgram-v1", Order:=1)>  _
        Public Property Any1() As System.Xml.XmlElement
            Get
                Return Me.any1Field
            End Get
            Set
                Me.any1Field = value
                Me.RaisePropertyChanged("Any1")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [namespace]() As String
            Get
                Return Me.namespaceField
            End Get
            Set
                Me.namespaceField = value
                ' The literal must stay equal to the escaped property name, without the brackets.
                Me.RaisePropertyChanged("namespace")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property tableTypeName() As String
            Get
                Return Me.tableTypeNameField
            End Get
            Set
                Me.tableTypeNameField = value
                Me.RaisePropertyChanged("tableTypeName")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each result class declares its own event, so a handler attached to one instance hears
        ''' only that instance's setters.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the WS variant. Its first 25 members, Order 0 to 24, match the plain add request
    ''' in name, type and order. Nine more members follow at 25 to 33, then ov_bOrder and ov_sRepID
    ''' at 34 and 35, and ov_bSkip at 36, for 37 in all.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddFoBndTransactionWS", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddFoBndTransactionWSRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DTdataGrid As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sStockCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public v_iTranMethod As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sTran As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public v_iFrequency As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public v_dtTradeDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public v_dtValueDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sSettCurr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public v_dCoupon As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public v_dYield As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCPCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public v_dPrice As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public v_dMaxPrice As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public v_dtLCD As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public v_dtNCD As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public v_bFrontOffice As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public v_dtMaturityDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sApprovalID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sBreachID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public v_dtAccDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public v_dWSPrice As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public v_iCross As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPriceType As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sRemark As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sDealerName As String
        
        ''' <summary>
        ''' First member that the plain request does not have. From here on, the Order numbers of
        ''' the two contracts diverge.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public ws_dYield As Double
        
        ''' <summary>
        ''' Although it has no v_ prefix, it is still an ordinary body member at Order 26, and
        ''' IsNullable lets Nothing go out as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public sGlobalFundCode As String
        
        ''' <summary>
        ''' The Doubles from Order 27 to 33 have no IsNullable, so an amount that was never set is
        ''' sent as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public v_dAllocateUnit As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        Public v_dMarketValue As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public v_dAccruedInt As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public v_dWSProfit As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        Public v_dProceed As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=32)>  _
        Public v_dWSSettValue As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=33)>  _
        Public v_dOtherfee As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=34)>  _
        Public ov_bOrder As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=35),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public ov_sRepID As String
        
        ''' <summary>
        ''' Present only in this request. False is sent when it is not set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=36)>  _
        Public ov_bSkip As Boolean
        
        ''' <summary>
        ''' As with the plain request, the empty constructor leaves every member at its default.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes all 37 values in Order sequence. The extra arguments sit between v_sDealerName and
        ''' ov_bOrder, so ov_bOrder is the 35th argument here but the 26th in the plain request. A
        ''' call written for the 27-parameter constructor does not compile against this one, because
        ''' the counts differ.
        ''' </summary>
        Public Sub New(ByVal v_DTdataGrid As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_iTranMethod As Integer, ByVal v_sTran As String, ByVal v_iFrequency As Integer, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sSettCurr As String, ByVal v_dCoupon As Double, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_dMaxPrice As Double, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_bFrontOffice As Boolean, ByVal v_dtMaturityDate As Date, ByVal v_sApprovalID As String, ByVal v_sBreachID As String, ByVal v_dtAccDate As Date, ByVal v_dWSPrice As Double, ByVal v_iCross As Integer, ByVal v_sPriceType As String, ByVal v_sRemark As String, ByVal v_sDealerName As String, ByVal ws_dYield As Double, ByVal sGlobalFundCode As String, ByVal v_dAllocateUnit As Double, ByVal v_dMarketValue As Double, ByVal v_dAccruedInt As Double, ByVal v_dWSProfit As Double, ByVal v_dProceed As Double, ByVal v_dWSSettValue As Double, ByVal v_dOtherfee As Double, ByVal ov_bOrder As Boolean, ByVal ov_sRepID As String, ByVal ov_bSkip As Boolean)
            MyBase.New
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
            Me.ws_dYield = ws_dYield
            Me.sGlobalFundCode = sGlobalFundCode
            Me.v_dAllocateUnit = v_dAllocateUnit
            Me.v_dMarketValue = v_dMarketValue
            Me.v_dAccruedInt = v_dAccruedInt
            Me.v_dWSProfit = v_dWSProfit
            Me.v_dProceed = v_dProceed
            Me.v_dWSSettValue = v_dWSSettValue
            Me.v_dOtherfee = v_dOtherfee
            Me.ov_bOrder = ov_bOrder
            Me.ov_sRepID = ov_sRepID
            Me.ov_bSkip = ov_bSkip
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the WS variant, wrapped like the plain reply. Its result member has a different
    ''' type, although that type has the same shape.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AddFoBndTransactionWSResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class AddFoBndTransactionWSResponse
        
        ''' <summary>
        ''' A nil element in the reply leaves this as Nothing, just as in the plain reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public AddFoBndTransactionWSResult As AddFoBndTransactionWSResponseAddFoBndTransactionWSResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddFoBndTransactionWSResult As AddFoBndTransactionWSResponseAddFoBndTransactionWSResult)
            MyBase.New
            Me.AddFoBndTransactionWSResult = AddFoBndTransactionWSResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Holdings for bond impairment, returned as a DataTable in the same schema-plus-diffgram
    ''' shape. The defaults point at DsProGenBo.xsd and LorvoVexPositionMstHstDataTable, not at the
    ''' dataset used by the two transaction results. These rows are therefore read against a
    ''' different typed table.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://tempuri.org/")>  _
    Public Class GetHoldingForBndImpairmentResponseGetHoldingForBndImpairmentResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Captures the schema elements of the holdings table, in document order, in the same way
        ''' as the transaction results.
        ''' </summary>
        Private anyField() As System.Xml.XmlElement
        
        Private any1Field As System.Xml.XmlElement
        
        ''' <summary>
        ''' These are only defaults. A reply that carries its own namespace or tableTypeName
        ''' attribute replaces them, so code that checks these values should read them after
        ''' deserialization.
        ''' </summary>
        Private namespaceField As String = "http://tempuri.org/DsProGenBo.xsd"
        
        Private tableTypeNameField As String = "LorvoVexPositionMstHstDataTable"
        
        ''' <summary>
        ''' Same schema-then-diffgram ordering as the transaction results, so the same loading steps
        ''' apply.
        ''' </summary>
        <System.Xml.Serialization.XmlAnyElementAttribute([Namespace]:="http://www.w3.org/2001/XMLSchema", Order:=0)>  _
        Public Property Any() As System.Xml.XmlElement()
            Get
                Return Me.anyField
            End Get
            Set
                Me.anyField = value
                Me.RaisePropertyChanged("Any")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAnyElementAttribute([Namespace]:="urn:schemas-microsoft-com:xml-diffgram-v1", Order:=1)>  _
        Public Property Any1() As System.Xml.XmlElement
            Get
                Return Me.any1Field
            End Get
            Set
                Me.any1Field = value
                Me.RaisePropertyChanged("Any1")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [namespace]() As String
            Get
                Return Me.namespaceField
            End Get
            Set
                Me.namespaceField = value
                ' As with the other classes, the literal has to track the property name.
                Me.RaisePropertyChanged("namespace")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property tableTypeName() As String
            Get
                Return Me.tableTypeNameField
            End Get
            Set
                Me.tableTypeNameField = value
                Me.RaisePropertyChanged("tableTypeName")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised by each setter of this class with the literal property name, in the same pattern
        ''' as the other result classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
