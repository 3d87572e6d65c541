' Defines the schema of one in-memory table of e-invoice history records inside a typed DataSet.
' InitClass lays out the columns with their types, makes qEInvoiceID the primary key, and sets a
' not-null rule and, on text columns, a length cap. New rows come from NewTmpEInvoiceHstRow, which
' calls the base NewRow; the base asks the overridden NewRowFromBuilder for the object, so every
' row the table creates is a TmpEInvoiceHstRow. Row edits pass through OnRowChanging and
' OnRowChanged, which let the base table raise its untyped events first and then raise the typed
' events with the same row and action. Row creation and validation depend on the columns and rules
' InitClass puts in place, so it has to run before rows are built or checked.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits DataSet
        
        Partial Public Class TmpEInvoiceHstDataTable
            Inherits TypedTableBase(Of TmpEInvoiceHstRow)
            
            ''' <summary>
            ''' Builds the schema in two passes: first every column is created and added to Columns,
            ''' then the key constraint and the per-column rules are applied. The order matters
            ''' because the UniqueConstraint is added to this table's Constraints and its column
            ''' must already be in this table's Columns, or adding the constraint fails. Debuggers
            ''' using Just My Code step over this method and the other members carrying the same
            ''' attribute.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this exact sequence, and the sequence fixes each column's
                ' ordinal: qEInvoiceID is 0, SupplierName 1, BuyerName 2, and so on down to
                ' KeyInDate last. Anything that reads or fills a row by position, such as
                ' ItemArray or LoadDataRow with an object array, depends on this order, so
                ' inserting a column in the middle shifts every later position.
                ' MappingType.Element makes each value an XML child element when the DataSet is
                ' written or read as XML.
                Me.columnqEInvoiceID = New DataColumn("qEInvoiceID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqEInvoiceID)
                Me.columnSupplierName = New DataColumn("SupplierName", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierName)
                Me.columnBuyerName = New DataColumn("BuyerName", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerName)
                Me.columnSupplierTIN = New DataColumn("SupplierTIN", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierTIN)
                Me.columnSupplierIDType = New DataColumn("SupplierIDType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierIDType)
                Me.columnSupplierIC = New DataColumn("SupplierIC", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierIC)
                Me.columnSupplierSSTNo = New DataColumn("SupplierSSTNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierSSTNo)
                Me.columnSupplierTourismTaxNo = New DataColumn("SupplierTourismTaxNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierTourismTaxNo)
                Me.columnSupplierEmail = New DataColumn("SupplierEmail", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierEmail)
                Me.columnSupplierMSICCode = New DataColumn("SupplierMSICCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierMSICCode)
                Me.columnSupplierActivity = New DataColumn("SupplierActivity", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierActivity)
                Me.columnBuyerTIN = New DataColumn("BuyerTIN", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerTIN)
                Me.columnBuyerIDType = New DataColumn("BuyerIDType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerIDType)
                Me.columnBuyerIC = New DataColumn("BuyerIC", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerIC)
                Me.columnBuyerSSTNo = New DataColumn("BuyerSSTNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerSSTNo)
                Me.columnBuyerEmail = New DataColumn("BuyerEmail", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerEmail)
                Me.columnSupplierAddress = New DataColumn("SupplierAddress", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierAddress)
                Me.columnSupplierAddress1 = New DataColumn("SupplierAddress1", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierAddress1)
                Me.columnSupplierAddress2 = New DataColumn("SupplierAddress2", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierAddress2)
                Me.columnSupplierPostalCode = New DataColumn("SupplierPostalCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierPostalCode)
                Me.columnSupplierCity = New DataColumn("SupplierCity", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierCity)
                Me.columnSupplierState = New DataColumn("SupplierState", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierState)
                Me.columnSupplierCountry = New DataColumn("SupplierCountry", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierCountry)
                Me.columnBuyerAddress = New DataColumn("BuyerAddress", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerAddress)
                Me.columnBuyerAddress1 = New DataColumn("BuyerAddress1", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerAddress1)
                Me.columnBuyerAddress2 = New DataColumn("BuyerAddress2", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerAddress2)
                Me.columnBuyerPostalCode = New DataColumn("BuyerPostalCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerPostalCode)
                Me.columnBuyerCity = New DataColumn("BuyerCity", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerCity)
                Me.columnBuyerState = New DataColumn("BuyerState", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerState)
                Me.columnBuyerCountry = New DataColumn("BuyerCountry", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerCountry)
                Me.columnSupplierContactNo = New DataColumn("SupplierContactNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierContactNo)
                Me.columnBuyerContactNo = New DataColumn("BuyerContactNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerContactNo)
                Me.columnEInvoiceVersion = New DataColumn("EInvoiceVersion", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceVersion)
                Me.columnEInvoiceType = New DataColumn("EInvoiceType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceType)
                Me.columnEInvoiceCode = New DataColumn("EInvoiceCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceCode)
                Me.columnOriEInvoiceRefNo = New DataColumn("OriEInvoiceRefNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOriEInvoiceRefNo)
                ' EInvoiceDate holds a DateTime while EInvoiceTime holds a TimeSpan, so the date
                ' and the time of day live in separate columns; combining them means adding the
                ' TimeSpan to the date, e.g. a date at midnight plus a TimeSpan of 14:30:00 gives
                ' 14:30 on that day.
                Me.columnEInvoiceDate = New DataColumn("EInvoiceDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceDate)
                Me.columnEInvoiceTime = New DataColumn("EInvoiceTime", GetType(TimeSpan), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceTime)
                Me.columnValidationDate = New DataColumn("ValidationDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnValidationDate)
                Me.columnSupplierDigitalSignature = New DataColumn("SupplierDigitalSignature", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierDigitalSignature)
                Me.columnCurrencyCode = New DataColumn("CurrencyCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrencyCode)
                ' Money, rate and quantity columns use Decimal rather than floating point, so
                ' base-10 amounts stay exact: 0.10 plus 0.20 read from these columns sums to
                ' exactly 0.30, which keeps totals such as SubTotal or TotalPayableAmt from
                ' drifting by fractions when rows are added together.
                Me.columnExchangeRate = New DataColumn("ExchangeRate", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExchangeRate)
                Me.columnFrequencyOfBilling = New DataColumn("FrequencyOfBilling", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFrequencyOfBilling)
                Me.columnBillingPeriod = New DataColumn("BillingPeriod", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBillingPeriod)
                Me.columnIRBMNo = New DataColumn("IRBMNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnIRBMNo)
                Me.columnClassification = New DataColumn("Classification", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnClassification)
                Me.columnDescriptionOfProduct = New DataColumn("DescriptionOfProduct", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDescriptionOfProduct)
                Me.columnUnitPrice = New DataColumn("UnitPrice", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitPrice)
                Me.columnTaxType = New DataColumn("TaxType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxType)
                Me.columnTaxRate = New DataColumn("TaxRate", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxRate)
                Me.columnTaxAmount = New DataColumn("TaxAmount", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxAmount)
                Me.columnTaxCurrenyCode = New DataColumn("TaxCurrenyCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxCurrenyCode)
                Me.columnDetailsOfTaxExemption = New DataColumn("DetailsOfTaxExemption", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDetailsOfTaxExemption)
                Me.columnAmountExemptedFromTax = New DataColumn("AmountExemptedFromTax", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAmountExemptedFromTax)
                Me.columnSubTotal = New DataColumn("SubTotal", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSubTotal)
                Me.columnTotalExcludeTax = New DataColumn("TotalExcludeTax", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalExcludeTax)
                Me.columnTotalIncludeTax = New DataColumn("TotalIncludeTax", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalIncludeTax)
                Me.columnTotalNetAmt = New DataColumn("TotalNetAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalNetAmt)
                Me.columnTotalPayableAmt = New DataColumn("TotalPayableAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalPayableAmt)
                Me.columnRoundingAmt = New DataColumn("RoundingAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRoundingAmt)
                Me.columnTotalTaxAmtPerTaxType = New DataColumn("TotalTaxAmtPerTaxType", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalTaxAmtPerTaxType)
                Me.columnQuantity = New DataColumn("Quantity", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnQuantity)
                Me.columnMeasurement = New DataColumn("Measurement", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMeasurement)
                Me.columnDiscountRate = New DataColumn("DiscountRate", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDiscountRate)
                Me.columnDiscountAmount = New DataColumn("DiscountAmount", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDiscountAmount)
                Me.columnFeeChargeRate = New DataColumn("FeeChargeRate", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFeeChargeRate)
                Me.columnFeeChargeAmt = New DataColumn("FeeChargeAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFeeChargeAmt)
                Me.columnPaymentMode = New DataColumn("PaymentMode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentMode)
                Me.columnSupplierBankAccountNo = New DataColumn("SupplierBankAccountNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierBankAccountNo)
                Me.columnBuyerBankAccountNo = New DataColumn("BuyerBankAccountNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerBankAccountNo)
                Me.columnPaymentTerms = New DataColumn("PaymentTerms", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentTerms)
                Me.columnPaymentAmount = New DataColumn("PaymentAmount", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentAmount)
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnPaymentDate = New DataColumn("PaymentDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentDate)
                Me.columnPaymentReferenceNo = New DataColumn("PaymentReferenceNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentReferenceNo)
                Me.columnBillReferenceNumber = New DataColumn("BillReferenceNumber", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBillReferenceNumber)
                ' MYRAmount is its own required Decimal beside CurrencyCode and ExchangeRate; the
                ' table stores whatever value is assigned and derives nothing from the other two
                ' columns.
                Me.columnMYRAmount = New DataColumn("MYRAmount", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMYRAmount)
                Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnReturnMsg = New DataColumn("ReturnMsg", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnReturnMsg)
                ' ErrorNo is an Integer column, so a value assigned to it is converted to Int32 on
                ' the way in: a string such as "5" is stored as 5, while text that cannot be
                ' parsed, such as "abc", raises an ArgumentException.
                Me.columnErrorNo = New DataColumn("ErrorNo", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnErrorNo)
                Me.columnqCompanyID = New DataColumn("qCompanyID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCompanyID)
                Me.columnClassCode = New DataColumn("ClassCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnClassCode)
                Me.columnGLCode = New DataColumn("GLCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnBillingStart = New DataColumn("BillingStart", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBillingStart)
                Me.columnBillingEnd = New DataColumn("BillingEnd", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBillingEnd)
                Me.columnSourceSystem = New DataColumn("SourceSystem", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSourceSystem)
                Me.columnEntityCode = New DataColumn("EntityCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEntityCode)
                Me.columnBranchCode = New DataColumn("BranchCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBranchCode)
                Me.columnProductCode = New DataColumn("ProductCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnProductCode)
                Me.columnTrnCode = New DataColumn("TrnCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnCode)
                Me.columnUserID = New DataColumn("UserID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUserID)
                ' EInvoiceFlag is the other Integer column and follows the same conversion rules
                ' on assignment as ErrorNo.
                Me.columnEInvoiceFlag = New DataColumn("EInvoiceFlag", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceFlag)
                Me.columnDefaultNo = New DataColumn("DefaultNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultNo)
                Me.columnDefaultDt = New DataColumn("DefaultDt", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultDt)
                Me.columnDefaultAmt = New DataColumn("DefaultAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultAmt)
                Me.columnDefaultNo2 = New DataColumn("DefaultNo2", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultNo2)
                Me.columnDefaultDt2 = New DataColumn("DefaultDt2", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultDt2)
                Me.columnDefaultAmt2 = New DataColumn("DefaultAmt2", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultAmt2)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' Passing True as the last argument makes this constraint the table's primary key,
                ' so qEInvoiceID identifies a row and Rows.Find can look a row up by it. While
                ' EnforceConstraints is on, adding a second row whose qEInvoiceID equals an
                ' existing one throws a ConstraintException; because the table's CaseSensitive
                ' setting defaults to False, values that differ only in letter case, like "inv1"
                ' and "INV1", also count as duplicates.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEInvoiceID}, true))
                ' Every column in this table, key and non-key alike, is set to reject DBNull
                ' below, and none is given a DefaultValue, so a row from NewTmpEInvoiceHstRow
                ' starts with DBNull in each column; each one must be assigned before Rows.Add, or
                ' the add throws a NoNullAllowedException.
                Me.columnqEInvoiceID.AllowDBNull = false
                Me.columnqEInvoiceID.Unique = true
                ' MaxLength only has effect on string columns; assigning a longer string throws an
                ' ArgumentException instead of truncating it. For the key the cap is 50, so a
                ' 50-character ID is accepted and a 51-character one is refused.
                Me.columnqEInvoiceID.MaxLength = 50
                ' Name, e-mail, address and description columns allow up to 300 characters, while
                ' identifier-style columns such as the TIN, IC, SSTNo and TourismTaxNo columns are
                ' capped at 50, and the two IDType columns at 20; text loaded into this table must
                ' already fit these widths.
                Me.columnSupplierName.AllowDBNull = false
                Me.columnSupplierName.MaxLength = 300
                Me.columnBuyerName.AllowDBNull = false
                Me.columnBuyerName.MaxLength = 300
                Me.columnSupplierTIN.AllowDBNull = false
                Me.columnSupplierTIN.MaxLength = 50
                Me.columnSupplierIDType.AllowDBNull = false
                Me.columnSupplierIDType.MaxLength = 20
                Me.columnSupplierIC.AllowDBNull = false
                Me.columnSupplierIC.MaxLength = 50
                Me.columnSupplierSSTNo.AllowDBNull = false
                Me.columnSupplierSSTNo.MaxLength = 50
                Me.columnSupplierTourismTaxNo.AllowDBNull = false
                Me.columnSupplierTourismTaxNo.MaxLength = 50
                Me.columnSupplierEmail.AllowDBNull = false
                Me.columnSupplierEmail.MaxLength = 300
                Me.columnSupplierMSICCode.AllowDBNull = false
                Me.columnSupplierMSICCode.MaxLength = 50
                Me.columnSupplierActivity.AllowDBNull = false
                Me.columnSupplierActivity.MaxLength = 300
                Me.columnBuyerTIN.AllowDBNull = false
                Me.columnBuyerTIN.MaxLength = 50
                Me.columnBuyerIDType.AllowDBNull = false
                Me.columnBuyerIDType.MaxLength = 20
                Me.columnBuyerIC.AllowDBNull = false
                Me.columnBuyerIC.MaxLength = 50
                Me.columnBuyerSSTNo.AllowDBNull = false
                Me.columnBuyerSSTNo.MaxLength = 50
                Me.columnBuyerEmail.AllowDBNull = false
                Me.columnBuyerEmail.MaxLength = 300
                Me.columnSupplierAddress.AllowDBNull = false
                Me.columnSupplierAddress.MaxLength = 300
                Me.columnSupplierAddress1.AllowDBNull = false
                Me.columnSupplierAddress1.MaxLength = 300
                Me.columnSupplierAddress2.AllowDBNull = false
                Me.columnSupplierAddress2.MaxLength = 300
                Me.columnSupplierPostalCode.AllowDBNull = false
                Me.columnSupplierPostalCode.MaxLength = 50
                Me.columnSupplierCity.AllowDBNull = false
                Me.columnSupplierCity.MaxLength = 50
                Me.columnSupplierState.AllowDBNull = false
                Me.columnSupplierState.MaxLength = 50
                Me.columnSupplierCountry.AllowDBNull = false
                Me.columnSupplierCountry.MaxLength = 50
                Me.columnBuyerAddress.AllowDBNull = false
                Me.columnBuyerAddress.MaxLength = 300
                Me.columnBuyerAddress1.AllowDBNull = false
                Me.columnBuyerAddress1.MaxLength = 300
                Me.columnBuyerAddress2.AllowDBNull = false
                Me.columnBuyerAddress2.MaxLength = 300
                Me.columnBuyerPostalCode.AllowDBNull = false
                Me.columnBuyerPostalCode.MaxLength = 50
                Me.columnBuyerCity.AllowDBNull = false
                Me.columnBuyerCity.MaxLength = 50
                Me.columnBuyerState.AllowDBNull = false
                Me.columnBuyerState.MaxLength = 50
                Me.columnBuyerCountry.AllowDBNull = false
                Me.columnBuyerCountry.MaxLength = 50
                Me.columnSupplierContactNo.AllowDBNull = false
                Me.columnSupplierContactNo.MaxLength = 50
                Me.columnBuyerContactNo.AllowDBNull = false
                Me.columnBuyerContactNo.MaxLength = 50
                Me.columnEInvoiceVersion.AllowDBNull = false
                Me.columnEInvoiceVersion.MaxLength = 50
                Me.columnEInvoiceType.AllowDBNull = false
                Me.columnEInvoiceType.MaxLength = 50
                Me.columnEInvoiceCode.AllowDBNull = false
                Me.columnEInvoiceCode.MaxLength = 50
                Me.columnOriEInvoiceRefNo.AllowDBNull = false
                Me.columnOriEInvoiceRefNo.MaxLength = 50
                ' Date, time and numeric columns carry only the not-null rule and no MaxLength,
                ' since a length cap applies only to strings; the column's type bounds what these
                ' can hold.
                Me.columnEInvoiceDate.AllowDBNull = false
                Me.columnEInvoiceTime.AllowDBNull = false
                Me.columnValidationDate.AllowDBNull = false
                Me.columnSupplierDigitalSignature.AllowDBNull = false
                ' The signature column is limited to 100 characters, a third of the 300 allowed
                ' for the descriptive fields, so a longer signature string is rejected on
                ' assignment rather than shortened.
                Me.columnSupplierDigitalSignature.MaxLength = 100
                Me.columnCurrencyCode.AllowDBNull = false
                Me.columnCurrencyCode.MaxLength = 50
                ' ExchangeRate must be supplied on every row because every column rejects DBNull;
                ' a row with no conversion to record still needs an explicit value here.
                Me.columnExchangeRate.AllowDBNull = false
                Me.columnFrequencyOfBilling.AllowDBNull = false
                Me.columnFrequencyOfBilling.MaxLength = 50
                Me.columnBillingPeriod.AllowDBNull = false
                ' BillingPeriod, the bank account columns and the payment and bill reference
                ' columns share a middle width of 150 characters.
                Me.columnBillingPeriod.MaxLength = 150
                Me.columnIRBMNo.AllowDBNull = false
                Me.columnIRBMNo.MaxLength = 50
                Me.columnClassification.AllowDBNull = false
                Me.columnClassification.MaxLength = 50
                Me.columnDescriptionOfProduct.AllowDBNull = false
                Me.columnDescriptionOfProduct.MaxLength = 300
                Me.columnUnitPrice.AllowDBNull = false
                Me.columnTaxType.AllowDBNull = false
                Me.columnTaxType.MaxLength = 50
                Me.columnTaxRate.AllowDBNull = false
                Me.columnTaxAmount.AllowDBNull = false
                Me.columnTaxCurrenyCode.AllowDBNull = false
                Me.columnTaxCurrenyCode.MaxLength = 50
                Me.columnDetailsOfTaxExemption.AllowDBNull = false
                Me.columnDetailsOfTaxExemption.MaxLength = 300
                Me.columnAmountExemptedFromTax.AllowDBNull = false
                Me.columnSubTotal.AllowDBNull = false
                Me.columnTotalExcludeTax.AllowDBNull = false
                Me.columnTotalIncludeTax.AllowDBNull = false
                Me.columnTotalNetAmt.AllowDBNull = false
                Me.columnTotalPayableAmt.AllowDBNull = false
                Me.columnRoundingAmt.AllowDBNull = false
                Me.columnTotalTaxAmtPerTaxType.AllowDBNull = false
                Me.columnQuantity.AllowDBNull = false
                Me.columnMeasurement.AllowDBNull = false
                Me.columnMeasurement.MaxLength = 300
                Me.columnDiscountRate.AllowDBNull = false
                Me.columnDiscountAmount.AllowDBNull = false
                Me.columnFeeChargeRate.AllowDBNull = false
                Me.columnFeeChargeAmt.AllowDBNull = false
                Me.columnPaymentMode.AllowDBNull = false
                Me.columnPaymentMode.MaxLength = 50
                Me.columnSupplierBankAccountNo.AllowDBNull = false
                Me.columnSupplierBankAccountNo.MaxLength = 150
                Me.columnBuyerBankAccountNo.AllowDBNull = false
                Me.columnBuyerBankAccountNo.MaxLength = 150
                Me.columnPaymentTerms.AllowDBNull = false
                Me.columnPaymentTerms.MaxLength = 300
                Me.columnPaymentAmount.AllowDBNull = false
                Me.columnTradeDate.AllowDBNull = false
                Me.columnPaymentDate.AllowDBNull = false
                Me.columnPaymentReferenceNo.AllowDBNull = false
                Me.columnPaymentReferenceNo.MaxLength = 150
                Me.columnBillReferenceNumber.AllowDBNull = false
                Me.columnBillReferenceNumber.MaxLength = 150
                Me.columnMYRAmount.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Status allows at most 10 characters and ReturnMsg up to 1000, the widest column
                ' in the table; an 11-character status throws on assignment, whereas any message
                ' up to 1000 characters fits.
                Me.columnStatus.MaxLength = 10
                Me.columnReturnMsg.AllowDBNull = false
                Me.columnReturnMsg.MaxLength = 1000
                ' ErrorNo and EInvoiceFlag reject DBNull like every other column, so a row must
                ' carry a number in each even when there is nothing to report; a caller cannot
                ' leave them empty to mean "none".
                Me.columnErrorNo.AllowDBNull = false
                Me.columnqCompanyID.AllowDBNull = false
                ' qCompanyID and ClassCode share the 10-character limit with Status, the smallest
                ' in the table, and qFundCode follows at 15; these limits are checked per value
                ' when it is assigned.
                Me.columnqCompanyID.MaxLength = 10
                Me.columnClassCode.AllowDBNull = false
                Me.columnClassCode.MaxLength = 10
                Me.columnGLCode.AllowDBNull = false
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                ' BillingStart and BillingEnd are separate required DateTime columns; the table
                ' holds no rule relating the two, so it accepts any pair of dates assigned to
                ' them.
                Me.columnBillingStart.AllowDBNull = false
                Me.columnBillingEnd.AllowDBNull = false
                Me.columnSourceSystem.AllowDBNull = false
                Me.columnSourceSystem.MaxLength = 30
                Me.columnEntityCode.AllowDBNull = false
                Me.columnEntityCode.MaxLength = 30
                Me.columnBranchCode.AllowDBNull = false
                Me.columnBranchCode.MaxLength = 30
                Me.columnProductCode.AllowDBNull = false
                Me.columnProductCode.MaxLength = 30
                Me.columnTrnCode.AllowDBNull = false
                Me.columnTrnCode.MaxLength = 30
                Me.columnUserID.AllowDBNull = false
                Me.columnUserID.MaxLength = 30
                Me.columnEInvoiceFlag.AllowDBNull = false
                ' The DefaultNo, DefaultDt and DefaultAmt columns and their 2 variants are
                ' ordinary required columns of string, date and decimal type; they set no
                ' DataColumn.DefaultValue, so they too start as DBNull and must be filled
                ' explicitly.
                Me.columnDefaultNo.AllowDBNull = false
                Me.columnDefaultNo.MaxLength = 50
                Me.columnDefaultDt.AllowDBNull = false
                Me.columnDefaultAmt.AllowDBNull = false
                Me.columnDefaultNo2.AllowDBNull = false
                Me.columnDefaultNo2.MaxLength = 50
                Me.columnDefaultDt2.AllowDBNull = false
                Me.columnDefaultAmt2.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                ' KeyInDate is the last rule set, closing the pass over every column added above;
                ' a new column needs both its creation lines and a rule line here, or it will
                ' accept DBNull unlike all the others.
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a fresh row that already has this table's columns but is detached: it is not
            ''' in Rows until passed to Rows.Add, and the not-null and key rules are checked at that
            ''' point, while length caps are checked as each value is assigned. The cast succeeds
            ''' because NewRow builds its row through NewRowFromBuilder below.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewTmpEInvoiceHstRow() As TmpEInvoiceHstRow
                Return CType(Me.NewRow,TmpEInvoiceHstRow)
            End Function
            
            ''' <summary>
            ''' Called by the base table whenever it needs a row object, both through NewRow and
            ''' when rows are created while loading data, so returning the typed class here is what
            ''' makes every row in this table a TmpEInvoiceHstRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New TmpEInvoiceHstRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which class its rows are; the base uses this type when it
            ''' creates arrays of rows, such as the array Select returns, so such arrays hold the
            ''' typed row class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(TmpEInvoiceHstRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row change has been applied. The base call comes first, so handlers of
            ''' the untyped RowChanged event see the change before handlers of the typed event.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event gets the same row, cast to the typed class, and the same action
                ' the base reported, e.g. Add after Rows.Add or Change after a committed edit, so
                ' a typed handler can tell the cases apart.
                RaiseEvent TmpEInvoiceHstRowChanged(Me, New TmpEInvoiceHstRowChangeEvent(CType(e.Row,TmpEInvoiceHstRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied, in the same base-then-typed order as OnRowChanged;
            ''' an exception thrown by a handler of either event propagates out of the operation
            ''' that triggered it, which is how a listener can stop an add or edit before it takes
            ''' effect.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' e.Row is a TmpEInvoiceHstRow because NewRowFromBuilder is the only way this
                ' table creates rows, so the cast succeeds for every row the change events report.
                RaiseEvent TmpEInvoiceHstRowChanging(Me, New TmpEInvoiceHstRowChangeEvent(CType(e.Row,TmpEInvoiceHstRow), e.Action))
            End Sub
            
        End Class
        
    End Class
    
End Namespace
