' Holds one inbound status record as a flat set of 32 values that XmlSerializer reads and writes,
' in addition to whatever the base class carries. Each private field is reached only through one
' public property. That property's setter stores the value and then passes the property's own name
' to the inherited RaisePropertyChanged. The XmlElement attributes fix each element's exact name
' and its position in the document, so the Order numbers, not the declaration order, decide the
' layout. String values may travel as nil elements, while the numeric, date, flag and enum values
' have no nil marking.
Namespace RS_OmgeoAdapter
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter")>  _
    Partial Public Class OmgeoInboundStatus
        Inherits Omgeo
        
        ''' <summary>
        ''' Private fields are never serialized directly; values move only through the public
        ''' properties. After deserialization, any element missing from the input leaves its field
        ''' at the type default: Nothing for strings, 0 for numbers, False for flags and
        ''' Date.MinValue for dates.
        ''' </summary>
        Private additionalTextk__BackingFieldField As String
        
        Private alertSettlementModelNamek__BackingFieldField As String
        
        Private bALClearMethk__BackingFieldField As String
        
        Private bALCountryk__BackingFieldField As String
        
        Private bALDelivTextk__BackingFieldField As String
        
        Private bALSecurityk__BackingFieldField As String
        
        Private bAcctTypek__BackingFieldField As String
        
        Private brkCommk__BackingFieldField As String
        
        Private brkNarrk__BackingFieldField As String
        
        Private brokerReferenceNumberk__BackingFieldField As String
        
        Private connectedk__BackingFieldField As String
        
        ''' <summary>
        ''' Double fields cannot hold "no value", so after a read a zero here looks the same as an
        ''' element that was sent as 0.
        ''' </summary>
        Private currentFaceValuek__BackingFieldField As Double
        
        Private currentFactork__BackingFieldField As Double
        
        Private exchNamek__BackingFieldField As String
        
        Private fSAk__BackingFieldField As String
        
        ''' <summary>
        ''' Date fields are written and read as xs:dateTime text; an unset one stays at
        ''' Date.MinValue rather than being absent.
        ''' </summary>
        Private fixCallDatek__BackingFieldField As Date
        
        Private fixCallPricek__BackingFieldField As Double
        
        Private fixCurrentYldk__BackingFieldField As Double
        
        Private fixDatedDatek__BackingFieldField As Date
        
        Private fixRepYldk__BackingFieldField As Double
        
        Private fixTypeOfCallk__BackingFieldField As String
        
        Private fixYldToCallk__BackingFieldField As Double
        
        Private fixYldToMatk__BackingFieldField As Double
        
        Private lSERulesk__BackingFieldField As String
        
        Private listedk__BackingFieldField As String
        
        ''' <summary>
        ''' Starts at the enum's zero value until a setter or deserialization assigns another
        ''' member.
        ''' </summary>
        Private matchAgreedStatusk__BackingFieldField As TradeDetailStatusIndicator
        
        Private placeOfSafekeepingTypek__BackingFieldField As String
        
        ''' <summary>
        ''' Unlike the amount fields typed as Double, this one is an Integer, so the element text
        ''' must be a whole number within Int32 range.
        ''' </summary>
        Private totalAccruedInterestAmountk__BackingFieldField As Integer
        
        Private totalAccruedInterestCurrencyCodek__BackingFieldField As String
        
        Private totalOriginalFaceAmountk__BackingFieldField As Double
        
        ''' <summary>
        ''' Both force-match flags default to False, so a record read without these elements reports
        ''' no forced match.
        ''' </summary>
        Private tradeDetailForceMatchFlagk__BackingFieldField As Boolean
        
        Private tradeLevelForceMatchFlagk__BackingFieldField As Boolean
        
        ''' <summary>
        ''' The element name literal, angle brackets and suffix included, is what is matched on the
        ''' wire, so it must stay as written even if the property is renamed. Once any member uses
        ''' Order, XmlSerializer requires every serialized member of the class to have one, so a new
        ''' property needs its own number. IsNullable True makes Nothing go out as an element marked
        ''' xsi:nil instead of being dropped, and such an element reads back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("<AdditionalText>k__BackingField", IsNullable:=true, Order:=0)>  _
        Public Property AdditionalTextk__BackingField() As String
            Get
                ' Returns the stored field as is, with no default substitution or lazy creation.
                Return Me.additionalTextk__BackingFieldField
            End Get
            Set
                ' The field is assigned before the notification so any handler that reads the
                ' property back already sees the new value.
                Me.additionalTextk__BackingFieldField = value
                ' No old-versus-new comparison is made, so assigning the same value again still
                ' raises a notification. XmlSerializer also fills objects through these setters,
                ' so reading a document raises one notification per element present. The literal
                ' is the property name, not the element name, and has to be kept in step with it.
                Me.RaisePropertyChanged("AdditionalTextk__BackingField")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places this element directly after the Order 0 element in output, and
        ''' XmlSerializer expects the same sequence when reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("<AlertSettlementModelName>k__BackingField", IsNullable:=true, Order:=1)>  _
        Public Property AlertSettlementModelNamek__BackingField() As String
            Get
                Return Me.alertSettlementModelNamek__BackingFieldField
            End Get
            Set
                Me.alertSettlementModelNamek__BackingFieldField = value
                Me.RaisePropertyChanged("AlertSettlementModelNamek__BackingField")
            End Set
        End Property
        
        ''' <summary>
        ''' The four BAL-prefixed strings at Orders 2 to 5 are independent values; nothing in this
        ''' class checks them against each other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("<BALClearMeth>k__BackingField", IsNullable:=true, Order:=2)>  _
        Public Property BALClearMethk__BackingField() As String
            Get
                Return Me.bALClearMethk__BackingFieldField
            End Get
            Set
                Me.bALClearMethk__BackingFieldField = value
                Me.RaisePropertyChanged("BALClearMethk__BackingField")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("<BALCountry>k__BackingField", IsNullable:=true, Order:=3)>  _
        Public Property BALCountryk__BackingField() As String
            Get
                Return Me.bALCountryk__BackingFieldField
            End Get
            Set
                Me.bALCountryk__BackingFieldField = value
                Me.RaisePropertyChanged("BALCountryk__BackingField")
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing value is emitted as a nil element at position 4, so the element count in the
        ''' output does not shrink when text is unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("<BALDelivText>k__BackingField", IsNullable:=true, Order:=4)>  _
        Public Property BALDelivTextk__BackingField() As String
            Get
                Return Me.bALDelivTextk__BackingFieldField
            End Get
            Set
                Me.bALDelivTextk__BackingFieldField = value
                Me.RaisePropertyChanged("BALDelivTextk__BackingField")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("<BALSecurity>k__BackingField", IsNullable:=true, Order:=5)>  _
        Public Property BALSecurityk__BackingField() As String
            Get
                Return Me.bALSecurityk__BackingFieldField
            End Get
            Set
                Me.bALSecurityk__BackingFieldField = value
                Me.RaisePropertyChanged("BALSecurityk__BackingField")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("<BAcctType>k__BackingField", IsNullable:=true, Order:=6)>  _
        Public Property BAcctTypek__BackingField() As String
            Get
                Return Me.bAcctTypek__BackingFieldField
            End Get
            Set
                Me.bAcctTypek__BackingFieldField = value
                Me.RaisePropertyChanged("BAcctTypek__BackingField")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as free text, so any numeric meaning is left to callers; no parsing happens on set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("<BrkComm>k__BackingField", IsNullable:=true, Order:=7)>  _
        Public Property BrkCommk__BackingField() As String
            Get
                Return Me.brkCommk__BackingFieldField
            End Get
            Set
                Me.brkCommk__BackingFieldField = value
                Me.RaisePropertyChanged("BrkCommk__BackingField")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("<BrkNarr>k__BackingField", IsNullable:=true, Order:=8)>  _
        Public Property BrkNarrk__BackingField() As String
            Get
                Return Me.brkNarrk__BackingFieldField
            End Get
            Set
                Me.brkNarrk__BackingFieldField = value
                Me.RaisePropertyChanged("BrkNarrk__BackingField")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored verbatim with no trimming or validation; an empty string and Nothing serialize
        ''' differently, as an empty element versus a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("<BrokerReferenceNumber>k__BackingField", IsNullable:=true, Order:=9)>  _
        Public Property BrokerReferenceNumberk__BackingField() As String
            Get
                Return Me.brokerReferenceNumberk__BackingFieldField
            End Get
            Set
                Me.brokerReferenceNumberk__BackingFieldField = value
                Me.RaisePropertyChanged("BrokerReferenceNumberk__BackingField")
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as String rather than Boolean, so the serializer accepts any text here and no true
        ''' or false conversion takes place.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("<Connected>k__BackingField", IsNullable:=true, Order:=10)>  _
        Public Property Connectedk__BackingField() As String
            Get
                Return Me.connectedk__BackingFieldField
            End Get
            Set
                Me.connectedk__BackingFieldField = value
                Me.RaisePropertyChanged("Connectedk__BackingField")
            End Set
        End Property
        
        ''' <summary>
        ''' With no IsNullable, this element is always written. An instance whose value was never
        ''' set sends 0 at position 11.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("<CurrentFaceValue>k__BackingField", Order:=11)>  _
        Public Property CurrentFaceValuek__BackingField() As Double
            Get
                Return Me.currentFaceValuek__BackingFieldField
            End Get
            Set
                Me.currentFaceValuek__BackingFieldField = value
                Me.RaisePropertyChanged("CurrentFaceValuek__BackingField")
            End Set
        End Property
        
        ''' <summary>
        ''' A factor of 0 is indistinguishable from "not supplied" once read, because Double carries
        ''' no unset state.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("<CurrentFactor>k__BackingField", Order:=12)>  _
        Public Property CurrentFactork__BackingField() As Double
            Get
                Return Me.currentFactork__BackingFieldField
            End Get
            Set
                Me.currentFactork__BackingFieldField = value
                Me.RaisePropertyChanged("CurrentFactork__BackingField")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("<ExchName>k__BackingField", IsNullable:=true, Order:=13)>  _
        Public Property ExchNamek__BackingField() As String
            Get
                Return Me.exchNamek__BackingFieldField
            End Get
            Set
                Me.exchNamek__BackingFieldField = value
                Me.RaisePropertyChanged("ExchNamek__BackingField")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("<FSA>k__BackingField", IsNullable:=true, Order:=14)>  _
        Public Property FSAk__BackingField() As String
            Get
                Return Me.fSAk__BackingFieldField
            End Get
            Set
                Me.fSAk__BackingFieldField = value
                Me.RaisePropertyChanged("FSAk__BackingField")
            End Set
        End Property
        
        ''' <summary>
        ''' An unset call date is written as the minimum date, 0001-01-01T00:00:00, rather than
        ''' being omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("<FixCallDate>k__BackingField", Order:=15)>  _
        Public Property FixCallDatek__BackingField() As Date
            Get
                Return Me.fixCallDatek__BackingFieldField
            End Get
            Set
                Me.fixCallDatek__BackingFieldField = value
                Me.RaisePropertyChanged("FixCallDatek__BackingField")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("<FixCallPrice>k__BackingField", Order:=16)>  _
        Public Property FixCallPricek__BackingField() As Double
            Get
                Return Me.fixCallPricek__BackingFieldField
            End Get
            Set
                Me.fixCallPricek__BackingFieldField = value
                Me.RaisePropertyChanged("FixCallPricek__BackingField")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("<FixCurrentYld>k__BackingField", Order:=17)>  _
        Public Property FixCurrentYldk__BackingField() As Double
            Get
                Return Me.fixCurrentYldk__BackingFieldField
            End Get
            Set
                Me.fixCurrentYldk__BackingFieldField = value
                Me.RaisePropertyChanged("FixCurrentYldk__BackingField")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the call date, this carries Date.MinValue when the element is absent on input.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("<FixDatedDate>k__BackingField", Order:=18)>  _
        Public Property FixDatedDatek__BackingField() As Date
            Get
                Return Me.fixDatedDatek__BackingFieldField
            End Get
            Set
                Me.fixDatedDatek__BackingFieldField = value
                Me.RaisePropertyChanged("FixDatedDatek__BackingField")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("<FixRepYld>k__BackingField", Order:=19)>  _
        Public Property FixRepYldk__BackingField() As Double
            Get
                Return Me.fixRepYldk__BackingFieldField
            End Get
            Set
                Me.fixRepYldk__BackingFieldField = value
                Me.RaisePropertyChanged("FixRepYldk__BackingField")
            End Set
        End Property
        
        ''' <summary>
        ''' The only string among the Fix-prefixed values, so it is the only one of them that can
        ''' round-trip as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("<FixTypeOfCall>k__BackingField", IsNullable:=true, Order:=20)>  _
        Public Property FixTypeOfCallk__BackingField() As String
            Get
                Return Me.fixTypeOfCallk__BackingFieldField
            End Get
            Set
                Me.fixTypeOfCallk__BackingFieldField = value
                Me.RaisePropertyChanged("FixTypeOfCallk__BackingField")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("<FixYldToCall>k__BackingField", Order:=21)>  _
        Public Property FixYldToCallk__BackingField() As Double
            Get
                Return Me.fixYldToCallk__BackingFieldField
            End Get
            Set
                Me.fixYldToCallk__BackingFieldField = value
                Me.RaisePropertyChanged("FixYldToCallk__BackingField")
            End Set
        End Property
        
        ''' <summary>
        ''' Each yield Double at Orders 17, 19, 21 and 22 is stored exactly as parsed, with no
        ''' rounding or range check in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("<FixYldToMat>k__BackingField", Order:=22)>  _
        Public Property FixYldToMatk__BackingField() As Double
            Get
                Return Me.fixYldToMatk__BackingFieldField
            End Get
            Set
                Me.fixYldToMatk__BackingFieldField = value
                Me.RaisePropertyChanged("FixYldToMatk__BackingField")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("<LSERules>k__BackingField", IsNullable:=true, Order:=23)>  _
        Public Property LSERulesk__BackingField() As String
            Get
                Return Me.lSERulesk__BackingFieldField
            End Get
            Set
                Me.lSERulesk__BackingFieldField = value
                Me.RaisePropertyChanged("LSERulesk__BackingField")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("<Listed>k__BackingField", IsNullable:=true, Order:=24)>  _
        Public Property Listedk__BackingField() As String
            Get
                Return Me.listedk__BackingFieldField
            End Get
            Set
                Me.listedk__BackingFieldField = value
                Me.RaisePropertyChanged("Listedk__BackingField")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as the enum member's name text. On read, a name that matches no member makes
        ''' XmlSerializer fail the whole deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("<MatchAgreedStatus>k__BackingField", Order:=25)>  _
        Public Property MatchAgreedStatusk__BackingField() As TradeDetailStatusIndicator
            Get
                Return Me.matchAgreedStatusk__BackingFieldField
            End Get
            Set
                Me.matchAgreedStatusk__BackingFieldField = value
                Me.RaisePropertyChanged("MatchAgreedStatusk__BackingField")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("<PlaceOfSafekeepingType>k__BackingField", IsNullable:=true, Order:=26)>  _
        Public Property PlaceOfSafekeepingTypek__BackingField() As String
            Get
                Return Me.placeOfSafekeepingTypek__BackingFieldField
            End Get
            Set
                Me.placeOfSafekeepingTypek__BackingFieldField = value
                Me.RaisePropertyChanged("PlaceOfSafekeepingTypek__BackingField")
            End Set
        End Property
        
        ''' <summary>
        ''' Worked case: element text 1250 reads as 1250, while 1250.50 cannot be parsed as xs:int
        ''' and deserialization fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("<TotalAccruedInterestAmount>k__BackingField", Order:=27)>  _
        Public Property TotalAccruedInterestAmountk__BackingField() As Integer
            Get
                Return Me.totalAccruedInterestAmountk__BackingFieldField
            End Get
            Set
                Me.totalAccruedInterestAmountk__BackingFieldField = value
                Me.RaisePropertyChanged("TotalAccruedInterestAmountk__BackingField")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored independently of the Integer amount at Order 27; no pairing between the two is
        ''' enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("<TotalAccruedInterestCurrencyCode>k__BackingField", IsNullable:=true, Order:=28)>  _
        Public Property TotalAccruedInterestCurrencyCodek__BackingField() As String
            Get
                Return Me.totalAccruedInterestCurrencyCodek__BackingFieldField
            End Get
            Set
                Me.totalAccruedInterestCurrencyCodek__BackingFieldField = value
                Me.RaisePropertyChanged("TotalAccruedInterestCurrencyCodek__BackingField")
            End Set
        End Property
        
        ''' <summary>
        ''' Sits at Order 29, after the currency code, even though it is declared next to the other
        ''' totals; position follows the Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("<TotalOriginalFaceAmount>k__BackingField", Order:=29)>  _
        Public Property TotalOriginalFaceAmountk__BackingField() As Double
            Get
                Return Me.totalOriginalFaceAmountk__BackingFieldField
            End Get
            Set
                Me.totalOriginalFaceAmountk__BackingFieldField = value
                Me.RaisePropertyChanged("TotalOriginalFaceAmountk__BackingField")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as true or false. On read, xs:boolean also accepts 1 and 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("<TradeDetailForceMatchFlag>k__BackingField", Order:=30)>  _
        Public Property TradeDetailForceMatchFlagk__BackingField() As Boolean
            Get
                Return Me.tradeDetailForceMatchFlagk__BackingFieldField
            End Get
            Set
                Me.tradeDetailForceMatchFlagk__BackingFieldField = value
                Me.RaisePropertyChanged("TradeDetailForceMatchFlagk__BackingField")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 31 is the highest number in this class, so the next added property would take 32
        ''' to keep the sequence consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("<TradeLevelForceMatchFlag>k__BackingField", Order:=31)>  _
        Public Property TradeLevelForceMatchFlagk__BackingField() As Boolean
            Get
                Return Me.tradeLevelForceMatchFlagk__BackingFieldField
            End Get
            Set
                Me.tradeLevelForceMatchFlagk__BackingFieldField = value
                ' As with every setter here, the notification follows the store unconditionally,
                ' including during deserialization.
                Me.RaisePropertyChanged("TradeLevelForceMatchFlagk__BackingField")
            End Set
        End Property
    End Class
    
End Namespace
