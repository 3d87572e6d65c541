Option Strict On
Option Explicit On


Namespace RS_OmgeoAdapter
    
    ''' <summary>
    ''' Message record that XmlSerializer maps to and from XML for the service. No property names
    ''' its element, so each property name is the element name on the wire, and renaming a property
    ''' renames the element. The XmlType namespace is the one every element is read and written
    ''' under. XmlInclude registers OmgeoInboundStatus, so an instance of that type can be written
    ''' where an Omgeo is declared, tagged with xsi:type. DebuggerStepThrough makes the debugger
    ''' step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/OmgeoAdapter"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OmgeoInboundStatus))>  _
    Public Class Omgeo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Strings mark absence with Nothing, so they have no flag. Every value-type field (Double,
        ''' Integer, Date, Boolean, enum) has a matching ...FieldSpecified Boolean, because the
        ''' value type alone cannot say "not supplied".
        ''' </summary>
        Private accountIDField As String

        ''' <summary>
        ''' Starts at 0.0, like every numeric field. Without its flag, a real zero and "not
        ''' supplied" look the same.
        ''' </summary>
        Private accrIntField As Double

        ''' <summary>
        ''' Starts False, like every Specified field. So a new instance writes none of the
        ''' value-type elements until the caller sets each flag.
        ''' </summary>
        Private accrIntFieldSpecified As Boolean

        ''' <summary>
        ''' Of the 56 serialized properties, 22 are strings like this one and 34 are value types,
        ''' each with a flag. A fresh instance therefore serializes to exactly 22 nil string
        ''' elements and none of the value-type elements. Every string carries IsNullable, so no
        ''' string element is ever left out.
        ''' </summary>
        Private alertClearingMethodField As String

        ''' <summary>
        ''' The three Alert strings are independent. No member checks that they are set together, so
        ''' any one can be Nothing while the others hold text, and each is written and read on its
        ''' own.
        ''' </summary>
        Private alertCountryCodeField As String

        Private alertSecurityTypeField As String

        ''' <summary>
        ''' Gross and net allocation amounts are held apart, and nothing here derives one from the
        ''' other. Changing Charges, LocalTaxes or commissions leaves AllocationNetAmount at
        ''' whatever was last assigned or read.
        ''' </summary>
        Private allocationGrossAmountField As Double

        Private allocationGrossAmountFieldSpecified As Boolean

        Private allocationNetAmountField As Double

        Private allocationNetAmountFieldSpecified As Boolean

        ''' <summary>
        ''' AllocationQuantity and QuantityOfTheBlockTrade are separate Doubles and nothing compares
        ''' them. An allocation of 1500 against a block of 1000 is stored and sent unchanged.
        ''' Because the type is Double, fractional quantities such as 0.5 are accepted too.
        ''' </summary>
        Private allocationQuantityField As Double

        Private allocationQuantityFieldSpecified As Boolean

        ''' <summary>
        ''' Enum fields start at the underlying value 0. If YesNoIndicator has no member with that
        ''' value, setting only AveragePriceIndicatorSpecified to True makes serialization throw,
        ''' because the undefined start value would then be written.
        ''' </summary>
        Private averagePriceIndicatorField As YesNoIndicator

        Private averagePriceIndicatorFieldSpecified As Boolean

        ''' <summary>
        ''' Starts at 0. Setting BatchNumSpecified to True without assigning BatchNum therefore
        ''' writes an element holding 0.
        ''' </summary>
        Private batchNumField As Integer

        Private batchNumFieldSpecified As Boolean

        Private brokerOfCreditField As String

        Private buySellIndicatorField As BuySell

        Private buySellIndicatorFieldSpecified As Boolean

        ''' <summary>
        ''' Paired with cancellationIndicatorFieldSpecified, this holds three states: not sent, True
        ''' and False.
        ''' </summary>
        Private cancellationIndicatorField As Boolean

        ''' <summary>
        ''' This pair gives three wire forms. With the flag False nothing is written. With the flag
        ''' True and the value False the element holds false, and with both True it holds true.
        ''' Booleans go out as lowercase xs:boolean text, and on read 1 and 0 are accepted as well.
        ''' </summary>
        Private cancellationIndicatorFieldSpecified As Boolean

        ''' <summary>
        ''' This is named like chargeTaxType2Field, but only the amount has a flag. The type string
        ''' can go out while the amount is absent, or the amount without a type. Nothing links the
        ''' two.
        ''' </summary>
        Private chargeTaxAmount2Field As Double

        Private chargeTaxAmount2FieldSpecified As Boolean

        Private chargeTaxType2Field As String

        ''' <summary>
        ''' Charges, LocalTaxes, TransactionTaxes, OtherAmount and ChargeTaxAmount2 are separate
        ''' Doubles. Nothing sums them or checks them against TotalTradeAmount or the allocation
        ''' amounts. Each holds only what was assigned or read.
        ''' </summary>
        Private chargesField As Double

        Private chargesFieldSpecified As Boolean

        Private clientAllocationReferenceField As String

        Private clientBICField As String

        Private commissionSharingTypeIndicatorField As CommissionSharingTypes

        Private commissionSharingTypeIndicatorFieldSpecified As Boolean

        Private companyIdField As String

        ''' <summary>
        ''' ContSettCurr, TradeCurrencyCode and FixAccruedInterestCurrencyCode are three unrelated
        ''' strings. No member checks that they agree or that any of them holds a particular code
        ''' format.
        ''' </summary>
        Private contSettCurrField As String

        ''' <summary>
        ''' No scaling is applied, so the number assigned is the number written. CouponRate = 5.25
        ''' with CouponRateSpecified True goes out as 5.25, and a received 0.0525 stays 0.0525.
        ''' </summary>
        Private couponRateField As Double

        Private couponRateFieldSpecified As Boolean

        Private dealPriceField As Double

        Private dealPriceFieldSpecified As Boolean

        ''' <summary>
        ''' The rate starts at 0.0. ExchRateSpecified = True with no assignment writes 0 as the
        ''' rate, and the receiver cannot tell it from a rate that really is zero.
        ''' </summary>
        Private exchRateField As Double

        Private exchRateFieldSpecified As Boolean

        Private executingBrokerField As String

        Private fixAccrIntField As Integer

        Private fixAccrIntFieldSpecified As Boolean

        Private fixAccruedInterestCurrencyCodeField As String

        ''' <summary>
        ''' As with every enum here, the element text is the member name. Renaming a member of the
        ''' FunctionOfMessage enum changes what is sent, and text carrying the old name then fails
        ''' to read.
        ''' </summary>
        Private functionOfMessageField As FunctionOfMessage

        Private functionOfMessageFieldSpecified As Boolean

        Private l2MatchingProfileNameField As String

        Private localTaxesField As Double

        Private localTaxesFieldSpecified As Boolean

        Private lotSizeField As TradeType

        Private lotSizeFieldSpecified As Boolean

        Private masterReferenceField As String

        ''' <summary>
        ''' Starts at Date.MinValue, 0001-01-01. That date is only written if the flag is set True.
        ''' </summary>
        Private maturityDateField As Date

        ''' <summary>
        ''' Until this flag is True, the start value of maturityDateField is never written. A
        ''' received message with no MaturityDate element leaves the date at its start value and
        ''' this flag False.
        ''' </summary>
        Private maturityDateFieldSpecified As Boolean

        Private netPriceIndicatorField As YesNoIndicator

        Private netPriceIndicatorFieldSpecified As Boolean

        ''' <summary>
        ''' The type is Double, so fractional day counts such as 30.5 are kept. BatchNum and
        ''' FixAccrInt are Integers and would not hold them.
        ''' </summary>
        Private numberOfDaysAccruedField As Double

        Private numberOfDaysAccruedFieldSpecified As Boolean

        Private otherAmountField As Double

        Private otherAmountFieldSpecified As Boolean

        Private partyCapacityIndicatorField As PartyCapacity

        Private partyCapacityIndicatorFieldSpecified As Boolean

        Private partyFundNameField As String

        Private placeOfSafekeepingPlaceField As String

        ''' <summary>
        ''' PlaceOfSafekeepingValue is a Double with its own flag, while PlaceOfSafekeepingPlace is
        ''' a string with no flag. Either can be sent without the other, and nothing checks that
        ''' they belong together.
        ''' </summary>
        Private placeOfSafekeepingValueField As Double

        Private placeOfSafekeepingValueFieldSpecified As Boolean

        Private quantityOfTheBlockTradeField As Double

        Private quantityOfTheBlockTradeFieldSpecified As Boolean

        Private securityDescriptionField As String

        Private securityIdentifierField As String

        Private securityTypeIndicatorField As TradeType

        Private securityTypeIndicatorFieldSpecified As Boolean

        ''' <summary>
        ''' This has the same start value and flag rule as maturityDateField. Without
        ''' settlementDateFieldSpecified set True, the start date is never sent.
        ''' </summary>
        Private settlementDateField As Date

        Private settlementDateFieldSpecified As Boolean

        Private settlementInstructionsProcessingNarrativeField As String

        Private settlementInstructionsSourceIndicatorField As SettlementInstructionsSourceTypes

        Private settlementInstructionsSourceIndicatorFieldSpecified As Boolean

        ''' <summary>
        ''' TotalAllocationCommission and TotalBlockCommission are not computed from each other or
        ''' from any allocation amount. Both hold only what was assigned or read, so they can
        ''' disagree freely.
        ''' </summary>
        Private totalAllocationCommissionField As Double

        Private totalAllocationCommissionFieldSpecified As Boolean

        Private totalBlockCommissionField As Double

        Private totalBlockCommissionFieldSpecified As Boolean

        Private totalTradeAmountField As Double

        Private totalTradeAmountFieldSpecified As Boolean

        Private tradeCurrencyCodeField As String

        ''' <summary>
        ''' On read, the Kind of the stored value follows the text. A trailing Z gives Utc, an
        ''' explicit offset gives a value converted to Local, and no offset gives Unspecified.
        ''' Writing that value back can therefore produce a different offset than the one received.
        ''' </summary>
        Private tradeDateAndTimeField As Date

        Private tradeDateAndTimeFieldSpecified As Boolean

        Private tradeTransactionConditionIndicatorField As String

        Private transactionTaxesField As Double

        Private transactionTaxesFieldSpecified As Boolean

        Private userDefinedAdditionalTextForSecurityIDField As String

        ''' <summary>
        ''' Version is a Double, so 2.1 is held as the nearest binary fraction. It is written in
        ''' round-trip form, so reading the text back gives the same Double.
        ''' </summary>
        Private versionField As Double

        Private versionFieldSpecified As Boolean

        ''' <summary>
        ''' IsNullable:=True means a Nothing string is still written, as an element with
        ''' xsi:nil="true", not left out. The Order values run 0 to 55 in alphabetical order of the
        ''' property names and set the element sequence in the XML. XmlSerializer throws if one
        ''' element member has Order and another does not, so any new element needs an Order that
        ''' keeps the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)>
        Public Property AccountID() As String
            Get
                ' This returns Nothing until the property is assigned or read. After a read, an
                ' empty element gives an empty string and an xsi:nil element gives Nothing, so the
                ' two cases stay distinct.
                Return Me.accountIDField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads
                ' AccountID sees the new value. There is no check for an unchanged value, so
                ' assigning the same string still raises PropertyChanged.
                Me.accountIDField = value
                Me.RaisePropertyChanged("AccountID")
            End Set
        End Property

        ''' <summary>
        ''' This element is written only while AccrIntSpecified is True, and setting AccrInt does
        ''' not set that flag. For example, AccrInt = 125.5 with AccrIntSpecified left False sends
        ''' no AccrInt element, and the receiver sees it as not supplied. Every Double, Integer,
        ''' Date, Boolean and enum property below follows the same rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property AccrInt() As Double
            Get
                ' The getter returns the stored value whatever the flag says. A result of 0
                ' therefore does not show whether the element was absent or held zero;
                ' AccrIntSpecified tells which.
                Return Me.accrIntField
            End Get
            Set
                ' Setting the value before the flag means a handler reacting to "AccrInt" still
                ' sees the old AccrIntSpecified. For example, with the flag False, AccrInt = 125.5
                ' raises its event while the flag still reads False, and only the second
                ' assignment makes it True.
                Me.accrIntField = value
                Me.RaisePropertyChanged("AccrInt")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer links it to AccrInt only
        ''' by the name pattern "&lt;property&gt;Specified", so renaming either property breaks the
        ''' link. When reading, the serializer sets this to True if the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property AccrIntSpecified() As Boolean
            Get
                Return Me.accrIntFieldSpecified
            End Get
            Set
                ' Clearing this to False after a value was set keeps the stored AccrInt; only the
                ' element is left out. Setting the flag True again later sends that same old
                ' value.
                Me.accrIntFieldSpecified = value
                Me.RaisePropertyChanged("AccrIntSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 2 puts this element directly after AccrInt. Strings have no flag, so this slot is
        ''' filled on every write, either with the text or with an xsi:nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=2)>
        Public Property AlertClearingMethod() As String
            Get
                ' Only an element named AlertClearingMethod in the type's namespace fills this. An
                ' element with that name in another namespace is not matched, and the property
                ' stays Nothing.
                Return Me.alertClearingMethodField
            End Get
            Set
                Me.alertClearingMethodField = value
                Me.RaisePropertyChanged("AlertClearingMethod")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=3)>
        Public Property AlertCountryCode() As String
            Get
                Return Me.alertCountryCodeField
            End Get
            Set
                Me.alertCountryCodeField = value
                Me.RaisePropertyChanged("AlertCountryCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=4)>
        Public Property AlertSecurityType() As String
            Get
                Return Me.alertSecurityTypeField
            End Get
            Set
                Me.alertSecurityTypeField = value
                Me.RaisePropertyChanged("AlertSecurityType")
            End Set
        End Property

        ''' <summary>
        ''' Amounts are plain Doubles. The setters do no range or sign checks, so negative values,
        ''' zero and NaN are stored and sent as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>
        Public Property AllocationGrossAmount() As Double
            Get
                Return Me.allocationGrossAmountField
            End Get
            Set
                ' No rounding to cents happens on store. AllocationGrossAmount = 1234.5678 is kept
                ' and written as 1234.5678, and NaN goes out as the text NaN.
                Me.allocationGrossAmountField = value
                Me.RaisePropertyChanged("AllocationGrossAmount")
            End Set
        End Property

        ''' <summary>
        ''' Flag properties take no place in the element sequence, because XmlIgnore removes them
        ''' from it. Only the 56 element members carry Order values, so a flag needs no Order when
        ''' it is added.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property AllocationGrossAmountSpecified() As Boolean
            Get
                Return Me.allocationGrossAmountFieldSpecified
            End Get
            Set
                Me.allocationGrossAmountFieldSpecified = value
                Me.RaisePropertyChanged("AllocationGrossAmountSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>
        Public Property AllocationNetAmount() As Double
            Get
                Return Me.allocationNetAmountField
            End Get
            Set
                Me.allocationNetAmountField = value
                Me.RaisePropertyChanged("AllocationNetAmount")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property AllocationNetAmountSpecified() As Boolean
            Get
                Return Me.allocationNetAmountFieldSpecified
            End Get
            Set
                Me.allocationNetAmountFieldSpecified = value
                Me.RaisePropertyChanged("AllocationNetAmountSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>
        Public Property AllocationQuantity() As Double
            Get
                Return Me.allocationQuantityField
            End Get
            Set
                Me.allocationQuantityField = value
                Me.RaisePropertyChanged("AllocationQuantity")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property AllocationQuantitySpecified() As Boolean
            Get
                Return Me.allocationQuantityFieldSpecified
            End Get
            Set
                Me.allocationQuantityFieldSpecified = value
                Me.RaisePropertyChanged("AllocationQuantitySpecified")
            End Set
        End Property

        ''' <summary>
        ''' An enum is written as its member name. When the flag is True, a value not defined in
        ''' YesNoIndicator makes serialization throw. The same applies to every enum-typed property
        ''' here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>
        Public Property AveragePriceIndicator() As YesNoIndicator
            Get
                Return Me.averagePriceIndicatorField
            End Get
            Set
                ' The setter accepts any YesNoIndicator value, including an integer cast to the
                ' enum that names no member. The failure shows only later, when serialization runs
                ' with the flag True.
                Me.averagePriceIndicatorField = value
                Me.RaisePropertyChanged("AveragePriceIndicator")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property AveragePriceIndicatorSpecified() As Boolean
            Get
                Return Me.averagePriceIndicatorFieldSpecified
            End Get
            Set
                Me.averagePriceIndicatorFieldSpecified = value
                Me.RaisePropertyChanged("AveragePriceIndicatorSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Int32, unlike the Double amounts. When reading, text outside the Int32 range or with a
        ''' fraction makes deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>
        Public Property BatchNum() As Integer
            Get
                Return Me.batchNumField
            End Get
            Set
                ' Negative numbers are stored as given. The only bound is the Int32 range, and the
                ' type itself enforces that.
                Me.batchNumField = value
                Me.RaisePropertyChanged("BatchNum")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property BatchNumSpecified() As Boolean
            Get
                Return Me.batchNumFieldSpecified
            End Get
            Set
                Me.batchNumFieldSpecified = value
                Me.RaisePropertyChanged("BatchNumSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 10 sits between BatchNum at 9 and BuySellIndicator at 11. Inserting a new element
        ''' here means renumbering every later Order so the sequence stays unique.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=10)>
        Public Property BrokerOfCredit() As String
            Get
                Return Me.brokerOfCreditField
            End Get
            Set
                ' An empty string and Nothing are written differently. An empty string gives an
                ' empty BrokerOfCredit element, and Nothing gives one marked xsi:nil.
                Me.brokerOfCreditField = value
                Me.RaisePropertyChanged("BrokerOfCredit")
            End Set
        End Property

        ''' <summary>
        ''' Written only when BuySellIndicatorSpecified is True. Otherwise the default enum value
        ''' held here is never sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>
        Public Property BuySellIndicator() As BuySell
            Get
                Return Me.buySellIndicatorField
            End Get
            Set
                Me.buySellIndicatorField = value
                Me.RaisePropertyChanged("BuySellIndicator")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property BuySellIndicatorSpecified() As Boolean
            Get
                Return Me.buySellIndicatorFieldSpecified
            End Get
            Set
                Me.buySellIndicatorFieldSpecified = value
                Me.RaisePropertyChanged("BuySellIndicatorSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Leave CancellationIndicatorSpecified False to send nothing. Setting it True sends this
        ''' value, even when the value is False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>
        Public Property CancellationIndicator() As Boolean
            Get
                Return Me.cancellationIndicatorField
            End Get
            Set
                ' Assigning False here leaves the flag as it is, so False is then sent if the flag
                ' is True. To stop sending the element, CancellationIndicatorSpecified must be set
                ' False instead.
                Me.cancellationIndicatorField = value
                Me.RaisePropertyChanged("CancellationIndicator")
            End Set
        End Property

        ''' <summary>
        ''' Setting the flag and then the value, or the reverse, both raise one PropertyChanged
        ''' each. A listener gets two notifications for one logical change.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property CancellationIndicatorSpecified() As Boolean
            Get
                Return Me.cancellationIndicatorFieldSpecified
            End Get
            Set
                Me.cancellationIndicatorFieldSpecified = value
                Me.RaisePropertyChanged("CancellationIndicatorSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 13 puts the amount before ChargeTaxType2 at 14. On the wire the amount, when
        ''' present, always comes first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>
        Public Property ChargeTaxAmount2() As Double
            Get
                Return Me.chargeTaxAmount2Field
            End Get
            Set
                Me.chargeTaxAmount2Field = value
                Me.RaisePropertyChanged("ChargeTaxAmount2")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ChargeTaxAmount2Specified() As Boolean
            Get
                Return Me.chargeTaxAmount2FieldSpecified
            End Get
            Set
                Me.chargeTaxAmount2FieldSpecified = value
                Me.RaisePropertyChanged("ChargeTaxAmount2Specified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=14)>
        Public Property ChargeTaxType2() As String
            Get
                Return Me.chargeTaxType2Field
            End Get
            Set
                ' The value is stored as given, with no trimming or case change. Characters such
                ' as < and & are escaped by the serializer, so they reach the receiver as text.
                Me.chargeTaxType2Field = value
                Me.RaisePropertyChanged("ChargeTaxType2")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>
        Public Property Charges() As Double
            Get
                Return Me.chargesField
            End Get
            Set
                ' Charges has its own flag. Setting Charges without ChargesSpecified leaves it out
                ' of the message even when the other amounts are sent.
                Me.chargesField = value
                Me.RaisePropertyChanged("Charges")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ChargesSpecified() As Boolean
            Get
                Return Me.chargesFieldSpecified
            End Get
            Set
                Me.chargesFieldSpecified = value
                Me.RaisePropertyChanged("ChargesSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Setters accept any string, of any length or content. Nothing here limits it to the
        ''' format the receiver expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=16)>
        Public Property ClientAllocationReference() As String
            Get
                Return Me.clientAllocationReferenceField
            End Get
            Set
                Me.clientAllocationReferenceField = value
                Me.RaisePropertyChanged("ClientAllocationReference")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=17)>
        Public Property ClientBIC() As String
            Get
                Return Me.clientBICField
            End Get
            Set
                Me.clientBICField = value
                Me.RaisePropertyChanged("ClientBIC")
            End Set
        End Property

        ''' <summary>
        ''' Order 18 follows ClientBIC at 17 and precedes CompanyId at 19. The enum value written
        ''' here is the member name, not the number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18)>
        Public Property CommissionSharingTypeIndicator() As CommissionSharingTypes
            Get
                Return Me.commissionSharingTypeIndicatorField
            End Get
            Set
                Me.commissionSharingTypeIndicatorField = value
                Me.RaisePropertyChanged("CommissionSharingTypeIndicator")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property CommissionSharingTypeIndicatorSpecified() As Boolean
            Get
                Return Me.commissionSharingTypeIndicatorFieldSpecified
            End Get
            Set
                Me.commissionSharingTypeIndicatorFieldSpecified = value
                Me.RaisePropertyChanged("CommissionSharingTypeIndicatorSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=19)>
        Public Property CompanyId() As String
            Get
                Return Me.companyIdField
            End Get
            Set
                Me.companyIdField = value
                Me.RaisePropertyChanged("CompanyId")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=20)>
        Public Property ContSettCurr() As String
            Get
                Return Me.contSettCurrField
            End Get
            Set
                Me.contSettCurrField = value
                Me.RaisePropertyChanged("ContSettCurr")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=21)>
        Public Property CouponRate() As Double
            Get
                Return Me.couponRateField
            End Get
            Set
                Me.couponRateField = value
                Me.RaisePropertyChanged("CouponRate")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property CouponRateSpecified() As Boolean
            Get
                Return Me.couponRateFieldSpecified
            End Get
            Set
                Me.couponRateFieldSpecified = value
                Me.RaisePropertyChanged("CouponRateSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=22)>
        Public Property DealPrice() As Double
            Get
                Return Me.dealPriceField
            End Get
            Set
                ' The value is stored as is. No price is derived from TotalTradeAmount divided by
                ' a quantity, so DealPrice, the quantities and TotalTradeAmount can disagree.
                Me.dealPriceField = value
                Me.RaisePropertyChanged("DealPrice")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property DealPriceSpecified() As Boolean
            Get
                Return Me.dealPriceFieldSpecified
            End Get
            Set
                Me.dealPriceFieldSpecified = value
                Me.RaisePropertyChanged("DealPriceSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=23)>
        Public Property ExchRate() As Double
            Get
                Return Me.exchRateField
            End Get
            Set
                Me.exchRateField = value
                Me.RaisePropertyChanged("ExchRate")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ExchRateSpecified() As Boolean
            Get
                Return Me.exchRateFieldSpecified
            End Get
            Set
                Me.exchRateFieldSpecified = value
                Me.RaisePropertyChanged("ExchRateSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=24)>
        Public Property ExecutingBroker() As String
            Get
                Return Me.executingBrokerField
            End Get
            Set
                ' ExecutingBroker and BrokerOfCredit are separate strings. Nothing copies one into
                ' the other when either is Nothing.
                Me.executingBrokerField = value
                Me.RaisePropertyChanged("ExecutingBroker")
            End Set
        End Property

        ''' <summary>
        ''' Integer, while AccrInt is Double. Both have their own Specified flag and are sent
        ''' independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=25)>
        Public Property FixAccrInt() As Integer
            Get
                Return Me.fixAccrIntField
            End Get
            Set
                ' Under Option Strict On, a Double cannot be assigned here without an explicit
                ' conversion. CInt(12.5) gives 12 and CInt(13.5) gives 14, because CInt rounds
                ' halves to even.
                Me.fixAccrIntField = value
                Me.RaisePropertyChanged("FixAccrInt")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property FixAccrIntSpecified() As Boolean
            Get
                Return Me.fixAccrIntFieldSpecified
            End Get
            Set
                Me.fixAccrIntFieldSpecified = value
                Me.RaisePropertyChanged("FixAccrIntSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=26)>
        Public Property FixAccruedInterestCurrencyCode() As String
            Get
                Return Me.fixAccruedInterestCurrencyCodeField
            End Get
            Set
                Me.fixAccruedInterestCurrencyCodeField = value
                Me.RaisePropertyChanged("FixAccruedInterestCurrencyCode")
            End Set
        End Property

        ''' <summary>
        ''' Order 27 puts FunctionOfMessage between FixAccruedInterestCurrencyCode at 26 and
        ''' L2MatchingProfileName at 28. The element is named after the property, not after its enum
        ''' type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=27)>
        Public Property FunctionOfMessage() As FunctionOfMessage
            Get
                Return Me.functionOfMessageField
            End Get
            Set
                ' The setter does not compare against the previous member. Assigning the same
                ' member twice raises two PropertyChanged events.
                Me.functionOfMessageField = value
                Me.RaisePropertyChanged("FunctionOfMessage")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property FunctionOfMessageSpecified() As Boolean
            Get
                Return Me.functionOfMessageFieldSpecified
            End Get
            Set
                Me.functionOfMessageFieldSpecified = value
                Me.RaisePropertyChanged("FunctionOfMessageSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=28)>
        Public Property L2MatchingProfileName() As String
            Get
                Return Me.l2MatchingProfileNameField
            End Get
            Set
                Me.l2MatchingProfileNameField = value
                Me.RaisePropertyChanged("L2MatchingProfileName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=29)>
        Public Property LocalTaxes() As Double
            Get
                Return Me.localTaxesField
            End Get
            Set
                Me.localTaxesField = value
                Me.RaisePropertyChanged("LocalTaxes")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property LocalTaxesSpecified() As Boolean
            Get
                Return Me.localTaxesFieldSpecified
            End Get
            Set
                Me.localTaxesFieldSpecified = value
                Me.RaisePropertyChanged("LocalTaxesSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Shares the TradeType enum with SecurityTypeIndicator, so both accept the same set of
        ''' values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=30)>
        Public Property LotSize() As TradeType
            Get
                Return Me.lotSizeField
            End Get
            Set
                ' LotSize and SecurityTypeIndicator are stored separately, although they share a
                ' type. Setting one never changes the other.
                Me.lotSizeField = value
                Me.RaisePropertyChanged("LotSize")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property LotSizeSpecified() As Boolean
            Get
                Return Me.lotSizeFieldSpecified
            End Get
            Set
                Me.lotSizeFieldSpecified = value
                Me.RaisePropertyChanged("LotSizeSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=31)>
        Public Property MasterReference() As String
            Get
                Return Me.masterReferenceField
            End Get
            Set
                Me.masterReferenceField = value
                Me.RaisePropertyChanged("MasterReference")
            End Set
        End Property

        ''' <summary>
        ''' Written as xs:dateTime. The DateTimeKind of the assigned value decides the offset: Utc
        ''' gives "Z", Local gives the machine's offset, and Unspecified gives none. A receiver may
        ''' read the same instant differently depending on the Kind.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=32)>
        Public Property MaturityDate() As Date
            Get
                ' This returns the start value until the property is assigned or read.
                ' MaturityDateSpecified, not the date itself, shows whether a maturity date
                ' arrived.
                Return Me.maturityDateField
            End Get
            Set
                Me.maturityDateField = value
                Me.RaisePropertyChanged("MaturityDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property MaturityDateSpecified() As Boolean
            Get
                Return Me.maturityDateFieldSpecified
            End Get
            Set
                Me.maturityDateFieldSpecified = value
                Me.RaisePropertyChanged("MaturityDateSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=33)>
        Public Property NetPriceIndicator() As YesNoIndicator
            Get
                Return Me.netPriceIndicatorField
            End Get
            Set
                ' This shares YesNoIndicator with AveragePriceIndicator. The two are set, flagged
                ' and written separately, and nothing keeps them consistent.
                Me.netPriceIndicatorField = value
                Me.RaisePropertyChanged("NetPriceIndicator")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property NetPriceIndicatorSpecified() As Boolean
            Get
                Return Me.netPriceIndicatorFieldSpecified
            End Get
            Set
                Me.netPriceIndicatorFieldSpecified = value
                Me.RaisePropertyChanged("NetPriceIndicatorSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=34)>
        Public Property NumberOfDaysAccrued() As Double
            Get
                Return Me.numberOfDaysAccruedField
            End Get
            Set
                Me.numberOfDaysAccruedField = value
                Me.RaisePropertyChanged("NumberOfDaysAccrued")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property NumberOfDaysAccruedSpecified() As Boolean
            Get
                Return Me.numberOfDaysAccruedFieldSpecified
            End Get
            Set
                Me.numberOfDaysAccruedFieldSpecified = value
                Me.RaisePropertyChanged("NumberOfDaysAccruedSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=35)>
        Public Property OtherAmount() As Double
            Get
                Return Me.otherAmountField
            End Get
            Set
                Me.otherAmountField = value
                Me.RaisePropertyChanged("OtherAmount")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property OtherAmountSpecified() As Boolean
            Get
                Return Me.otherAmountFieldSpecified
            End Get
            Set
                Me.otherAmountFieldSpecified = value
                Me.RaisePropertyChanged("OtherAmountSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=36)>
        Public Property PartyCapacityIndicator() As PartyCapacity
            Get
                Return Me.partyCapacityIndicatorField
            End Get
            Set
                ' Like every enum setter, this stores the value without validating it. An
                ' undefined value is caught only when serialization writes the element with the
                ' flag True.
                Me.partyCapacityIndicatorField = value
                Me.RaisePropertyChanged("PartyCapacityIndicator")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PartyCapacityIndicatorSpecified() As Boolean
            Get
                Return Me.partyCapacityIndicatorFieldSpecified
            End Get
            Set
                Me.partyCapacityIndicatorFieldSpecified = value
                Me.RaisePropertyChanged("PartyCapacityIndicatorSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=37)>
        Public Property PartyFundName() As String
            Get
                Return Me.partyFundNameField
            End Get
            Set
                Me.partyFundNameField = value
                Me.RaisePropertyChanged("PartyFundName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=38)>
        Public Property PlaceOfSafekeepingPlace() As String
            Get
                Return Me.placeOfSafekeepingPlaceField
            End Get
            Set
                Me.placeOfSafekeepingPlaceField = value
                Me.RaisePropertyChanged("PlaceOfSafekeepingPlace")
            End Set
        End Property

        ''' <summary>
        ''' Order 39 places this value right after PlaceOfSafekeepingPlace at 38. The pair stays
        ''' adjacent on the wire whenever both are present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=39)>
        Public Property PlaceOfSafekeepingValue() As Double
            Get
                Return Me.placeOfSafekeepingValueField
            End Get
            Set
                Me.placeOfSafekeepingValueField = value
                Me.RaisePropertyChanged("PlaceOfSafekeepingValue")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PlaceOfSafekeepingValueSpecified() As Boolean
            Get
                Return Me.placeOfSafekeepingValueFieldSpecified
            End Get
            Set
                Me.placeOfSafekeepingValueFieldSpecified = value
                Me.RaisePropertyChanged("PlaceOfSafekeepingValueSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=40)>
        Public Property QuantityOfTheBlockTrade() As Double
            Get
                Return Me.quantityOfTheBlockTradeField
            End Get
            Set
                ' For example, QuantityOfTheBlockTrade = 1000 and AllocationQuantity = 400 are
                ' both stored and sent as given. No remainder or ratio is computed here.
                Me.quantityOfTheBlockTradeField = value
                Me.RaisePropertyChanged("QuantityOfTheBlockTrade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property QuantityOfTheBlockTradeSpecified() As Boolean
            Get
                Return Me.quantityOfTheBlockTradeFieldSpecified
            End Get
            Set
                Me.quantityOfTheBlockTradeFieldSpecified = value
                Me.RaisePropertyChanged("QuantityOfTheBlockTradeSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=41)>
        Public Property SecurityDescription() As String
            Get
                Return Me.securityDescriptionField
            End Get
            Set
                ' The description is stored whole, with no length limit or truncation. Line breaks
                ' inside it are kept in the written text.
                Me.securityDescriptionField = value
                Me.RaisePropertyChanged("SecurityDescription")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=42)>
        Public Property SecurityIdentifier() As String
            Get
                Return Me.securityIdentifierField
            End Get
            Set
                ' SecurityIdentifier and UserDefinedAdditionalTextForSecurityID are independent
                ' strings. Either may be Nothing while the other holds text, and nothing checks a
                ' format on either.
                Me.securityIdentifierField = value
                Me.RaisePropertyChanged("SecurityIdentifier")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=43)>
        Public Property SecurityTypeIndicator() As TradeType
            Get
                Return Me.securityTypeIndicatorField
            End Get
            Set
                ' The setter changes only this property's field and event. LotSize, which shares
                ' the TradeType enum, is not touched.
                Me.securityTypeIndicatorField = value
                Me.RaisePropertyChanged("SecurityTypeIndicator")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SecurityTypeIndicatorSpecified() As Boolean
            Get
                Return Me.securityTypeIndicatorFieldSpecified
            End Get
            Set
                Me.securityTypeIndicatorFieldSpecified = value
                Me.RaisePropertyChanged("SecurityTypeIndicatorSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The same DateTimeKind rules as MaturityDate apply. A date-only value still goes out with
        ''' a time part.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=44)>
        Public Property SettlementDate() As Date
            Get
                Return Me.settlementDateField
            End Get
            Set
                ' Nothing checks SettlementDate against TradeDateAndTime. A settlement earlier
                ' than the trade is stored and sent as given.
                Me.settlementDateField = value
                Me.RaisePropertyChanged("SettlementDate")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SettlementDateSpecified() As Boolean
            Get
                Return Me.settlementDateFieldSpecified
            End Get
            Set
                Me.settlementDateFieldSpecified = value
                Me.RaisePropertyChanged("SettlementDateSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=45)>
        Public Property SettlementInstructionsProcessingNarrative() As String
            Get
                Return Me.settlementInstructionsProcessingNarrativeField
            End Get
            Set
                Me.settlementInstructionsProcessingNarrativeField = value
                Me.RaisePropertyChanged("SettlementInstructionsProcessingNarrative")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=46)>
        Public Property SettlementInstructionsSourceIndicator() As SettlementInstructionsSourceTypes
            Get
                Return Me.settlementInstructionsSourceIndicatorField
            End Get
            Set
                ' The value becomes part of the message only with
                ' SettlementInstructionsSourceIndicatorSpecified True, and then as its member
                ' name. The narrative string beside it is written on every serialization, whatever
                ' this flag holds.
                Me.settlementInstructionsSourceIndicatorField = value
                Me.RaisePropertyChanged("SettlementInstructionsSourceIndicator")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SettlementInstructionsSourceIndicatorSpecified() As Boolean
            Get
                Return Me.settlementInstructionsSourceIndicatorFieldSpecified
            End Get
            Set
                Me.settlementInstructionsSourceIndicatorFieldSpecified = value
                Me.RaisePropertyChanged("SettlementInstructionsSourceIndicatorSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=47)>
        Public Property TotalAllocationCommission() As Double
            Get
                Return Me.totalAllocationCommissionField
            End Get
            Set
                Me.totalAllocationCommissionField = value
                ' Assigning this raises one event named "TotalAllocationCommission".
                ' TotalBlockCommission and TotalTradeAmount keep their values and raise nothing.
                Me.RaisePropertyChanged("TotalAllocationCommission")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property TotalAllocationCommissionSpecified() As Boolean
            Get
                Return Me.totalAllocationCommissionFieldSpecified
            End Get
            Set
                Me.totalAllocationCommissionFieldSpecified = value
                Me.RaisePropertyChanged("TotalAllocationCommissionSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=48)>
        Public Property TotalBlockCommission() As Double
            Get
                Return Me.totalBlockCommissionField
            End Get
            Set
                Me.totalBlockCommissionField = value
                Me.RaisePropertyChanged("TotalBlockCommission")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property TotalBlockCommissionSpecified() As Boolean
            Get
                Return Me.totalBlockCommissionFieldSpecified
            End Get
            Set
                Me.totalBlockCommissionFieldSpecified = value
                Me.RaisePropertyChanged("TotalBlockCommissionSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 49 puts TotalTradeAmount after both commission totals at 47 and 48. The element is
        ''' still written only with its flag True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=49)>
        Public Property TotalTradeAmount() As Double
            Get
                Return Me.totalTradeAmountField
            End Get
            Set
                Me.totalTradeAmountField = value
                Me.RaisePropertyChanged("TotalTradeAmount")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property TotalTradeAmountSpecified() As Boolean
            Get
                Return Me.totalTradeAmountFieldSpecified
            End Get
            Set
                Me.totalTradeAmountFieldSpecified = value
                Me.RaisePropertyChanged("TotalTradeAmountSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=50)>
        Public Property TradeCurrencyCode() As String
            Get
                Return Me.tradeCurrencyCodeField
            End Get
            Set
                ' The currency code is stored as given, with no upper-casing or length check.
                ' "usd" and "USD" go out differently.
                Me.tradeCurrencyCodeField = value
                Me.RaisePropertyChanged("TradeCurrencyCode")
            End Set
        End Property

        ''' <summary>
        ''' Carries both date and time. The time part and its offset, taken from DateTimeKind, are
        ''' sent as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=51)>
        Public Property TradeDateAndTime() As Date
            Get
                Return Me.tradeDateAndTimeField
            End Get
            Set
                ' Fractional seconds are kept. The written text carries up to seven fractional
                ' digits, with trailing zeros dropped, so a value with 0.5 seconds ends in ".5"
                ' before any offset.
                Me.tradeDateAndTimeField = value
                Me.RaisePropertyChanged("TradeDateAndTime")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property TradeDateAndTimeSpecified() As Boolean
            Get
                Return Me.tradeDateAndTimeFieldSpecified
            End Get
            Set
                Me.tradeDateAndTimeFieldSpecified = value
                Me.RaisePropertyChanged("TradeDateAndTimeSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=52)>
        Public Property TradeTransactionConditionIndicator() As String
            Get
                Return Me.tradeTransactionConditionIndicatorField
            End Get
            Set
                ' Unlike the enum-typed indicators, this one is a plain string. Any text is
                ' accepted and sent without a member-name check, and a Nothing value is written as
                ' xsi:nil.
                Me.tradeTransactionConditionIndicatorField = value
                Me.RaisePropertyChanged("TradeTransactionConditionIndicator")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=53)>
        Public Property TransactionTaxes() As Double
            Get
                Return Me.transactionTaxesField
            End Get
            Set
                ' TransactionTaxes is independent of LocalTaxes and ChargeTaxAmount2. Setting it
                ' does not change any total held elsewhere in the message.
                Me.transactionTaxesField = value
                Me.RaisePropertyChanged("TransactionTaxes")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property TransactionTaxesSpecified() As Boolean
            Get
                Return Me.transactionTaxesFieldSpecified
            End Get
            Set
                Me.transactionTaxesFieldSpecified = value
                Me.RaisePropertyChanged("TransactionTaxesSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 54 is the last string element. After it only Version, at Order 55, can be written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=54)>
        Public Property UserDefinedAdditionalTextForSecurityID() As String
            Get
                Return Me.userDefinedAdditionalTextForSecurityIDField
            End Get
            Set
                Me.userDefinedAdditionalTextForSecurityIDField = value
                Me.RaisePropertyChanged("UserDefinedAdditionalTextForSecurityID")
            End Set
        End Property

        ''' <summary>
        ''' The last element in the sequence (Order 55). A new element whose name sorts after
        ''' "Version" would go after it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=55)>
        Public Property Version() As Double
            Get
                Return Me.versionField
            End Get
            Set
                ' Assigning Version does not change the layout. The element list and Order values
                ' are fixed by the attributes, whatever number is held here.
                Me.versionField = value
                Me.RaisePropertyChanged("Version")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property VersionSpecified() As Boolean
            Get
                Return Me.versionFieldSpecified
            End Get
            Set
                ' As with the other flags, clearing this drops the Version element while keeping
                ' the stored number. Setting the flag True again sends that same number.
                Me.versionFieldSpecified = value
                Me.RaisePropertyChanged("VersionSpecified")
            End Set
        End Property

        ''' <summary>
        ''' With no handlers attached, RaiseEvent does nothing, so setters never fail for lack of a
        ''' listener. The deserializer creates new instances that have no handlers yet, so values
        ''' set while reading raise events that nobody receives.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called after every store, in both value and flag setters, and runs synchronously on the
        ''' setter's thread. If a handler throws, the exception leaves the setter with the field
        ''' already changed. Protected, so a derived type can raise the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new args object is built on every call. The name passed must match the property
            ' name exactly, because listeners match on that string.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
