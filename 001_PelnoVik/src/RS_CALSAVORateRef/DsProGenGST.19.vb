Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GenerateCreditNoteDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenerateCreditNoteRow)
            
            ''' <summary>
            ''' Builds the table schema. It creates each result column with its name and type, adds
            ''' it to the table, and then applies read-only flags and length limits. Row values and
            ''' XML data are matched by the column name strings, not by the field names, so those
            ''' strings must stay exactly as written for data from the service to land in the right
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, which fixes each column's ordinal. Code that
                ' reads by index rather than by name depends on that order, so new columns belong
                ' at the end. Every name must be unique within the table, because adding a second
                ' column with an existing name raises a DuplicateNameException.
                ' MappingType.Element makes each value serialize as its own child element of the
                ' row. The Nothing argument means there is no expression, so every column holds
                ' stored values, not computed ones.
                Me.columnqEInvoiceID = New Global.System.Data.DataColumn("qEInvoiceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Ordinals follow the Add calls, so qEInvoiceID is ordinal 0 and BuyerCountry2,
                ' the last of the 114 columns added here, is ordinal 113. A DataColumn object can
                ' belong to only one table, so adding this same instance to a second table's
                ' Columns raises an ArgumentException.
                MyBase.Columns.Add(Me.columnqEInvoiceID)
                ' This method sets no AllowDBNull, DefaultValue or Unique on any column. Each
                ' column therefore keeps the DataColumn defaults: it accepts DBNull, a new row
                ' starts with DBNull in it, and duplicate values across rows are allowed.
                Me.columnSupplierName = New Global.System.Data.DataColumn("SupplierName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierName)
                ' Most supplier columns have a buyer twin of the same type. The block below gives
                ' both twins the same limit, e.g. 300 for SupplierName and BuyerName. Nothing
                ' links the twins, so changing one limit leaves the other as it was.
                Me.columnBuyerName = New Global.System.Data.DataColumn("BuyerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerName)
                ' Identifiers are stored as strings, so leading zeros, letters and separators stay
                ' exactly as entered. A numeric column would drop a leading zero, e.g. "0123"
                ' would become 123.
                Me.columnSupplierTIN = New Global.System.Data.DataColumn("SupplierTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierTIN)
                ' SupplierIDType and BuyerIDType are capped at 20 characters below, the tightest
                ' limit among the identity columns apart from the single-character ones.
                Me.columnSupplierIDType = New Global.System.Data.DataColumn("SupplierIDType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierIDType)
                ' MaxLength limits only the upper length. An empty string is accepted and is a
                ' different value from DBNull, so code that tests for a missing IC has to check
                ' for both.
                Me.columnSupplierIC = New Global.System.Data.DataColumn("SupplierIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierIC)
                ' SupplierSSTNo has a buyer twin, BuyerSSTNo, and both are capped at 50.
                Me.columnSupplierSSTNo = New Global.System.Data.DataColumn("SupplierSSTNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierSSTNo)
                ' SupplierTourismTaxNo, SupplierMSICCode, SupplierActivity and
                ' SupplierDigitalSignature have no buyer counterpart in this table.
                Me.columnSupplierTourismTaxNo = New Global.System.Data.DataColumn("SupplierTourismTaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierTourismTaxNo)
                ' The table applies no format check to email values. Any string of up to 300
                ' characters is accepted, including one without an at sign.
                Me.columnSupplierEmail = New Global.System.Data.DataColumn("SupplierEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierEmail)
                ' SupplierMSICCode is kept as text with a 50-character cap, so it is compared and
                ' sorted as a string, not as a number.
                Me.columnSupplierMSICCode = New Global.System.Data.DataColumn("SupplierMSICCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierMSICCode)
                ' SupplierActivity is the last supplier-only identity column. The buyer block that
                ' follows starts at ordinal 11.
                Me.columnSupplierActivity = New Global.System.Data.DataColumn("SupplierActivity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierActivity)
                ' The buyer identity columns take ordinals 11 to 15: BuyerTIN, BuyerIDType,
                ' BuyerIC, BuyerSSTNo and BuyerEmail. The matching supplier columns sit at
                ' ordinals 3, 4, 5, 6 and 8, so an index offset that works for one field does not
                ' work for all of them.
                Me.columnBuyerTIN = New Global.System.Data.DataColumn("BuyerTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerTIN)
                Me.columnBuyerIDType = New Global.System.Data.DataColumn("BuyerIDType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerIDType)
                Me.columnBuyerIC = New Global.System.Data.DataColumn("BuyerIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerIC)
                Me.columnBuyerSSTNo = New Global.System.Data.DataColumn("BuyerSSTNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerSSTNo)
                Me.columnBuyerEmail = New Global.System.Data.DataColumn("BuyerEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerEmail)
                ' SupplierAddress, SupplierAddress1 and SupplierAddress2 are separate columns,
                ' each capped at 300 characters below. An address split across them can hold up to
                ' 900 characters in total, but any one part over 300 is rejected.
                Me.columnSupplierAddress = New Global.System.Data.DataColumn("SupplierAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierAddress)
                Me.columnSupplierAddress1 = New Global.System.Data.DataColumn("SupplierAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierAddress1)
                Me.columnSupplierAddress2 = New Global.System.Data.DataColumn("SupplierAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierAddress2)
                ' Postal codes are text, so a value such as "01000" keeps its leading zero. It is
                ' capped at 50 characters like the city, state and country columns.
                Me.columnSupplierPostalCode = New Global.System.Data.DataColumn("SupplierPostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierPostalCode)
                ' SupplierCity has no second-version column. BuyerCity does: BuyerCity2 is added
                ' at the end of the list as a separate, writable column.
                Me.columnSupplierCity = New Global.System.Data.DataColumn("SupplierCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierCity)
                Me.columnSupplierState = New Global.System.Data.DataColumn("SupplierState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierState)
                Me.columnSupplierCountry = New Global.System.Data.DataColumn("SupplierCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierCountry)
                ' The buyer address block, ordinals 23 to 29, mirrors the supplier address block
                ' at ordinals 16 to 22 in both order and limits.
                Me.columnBuyerAddress = New Global.System.Data.DataColumn("BuyerAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerAddress)
                Me.columnBuyerAddress1 = New Global.System.Data.DataColumn("BuyerAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerAddress1)
                Me.columnBuyerAddress2 = New Global.System.Data.DataColumn("BuyerAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerAddress2)
                Me.columnBuyerPostalCode = New Global.System.Data.DataColumn("BuyerPostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerPostalCode)
                Me.columnBuyerCity = New Global.System.Data.DataColumn("BuyerCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerCity)
                Me.columnBuyerState = New Global.System.Data.DataColumn("BuyerState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerState)
                ' BuyerCountry is read-only below, while BuyerCountry2 stays writable. Code that
                ' needs to adjust a buyer's country on a row already in the table can change only
                ' the second column.
                Me.columnBuyerCountry = New Global.System.Data.DataColumn("BuyerCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerCountry)
                ' Contact numbers are strings capped at 50, so characters such as a plus sign,
                ' spaces or dashes are kept as entered.
                Me.columnSupplierContactNo = New Global.System.Data.DataColumn("SupplierContactNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierContactNo)
                Me.columnBuyerContactNo = New Global.System.Data.DataColumn("BuyerContactNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerContactNo)
                ' EInvoiceVersion is compared as text, so "1.0" and "1.00" are different values in
                ' filters and sorts on this column.
                Me.columnEInvoiceVersion = New Global.System.Data.DataColumn("EInvoiceVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceVersion)
                ' EInvoiceType is a 50-character string. The later EInvoiceType2 column is
                ' separate and much shorter.
                Me.columnEInvoiceType = New Global.System.Data.DataColumn("EInvoiceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceType)
                ' EInvoiceCode and EInvoiceCode2 are both capped at 50. Only EInvoiceCode2 stays
                ' writable once a row is in the table.
                Me.columnEInvoiceCode = New Global.System.Data.DataColumn("EInvoiceCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceCode)
                ' OriEInvoiceRefNo is ordinal 35, the last string column before the date and time
                ' group that starts at ordinal 36.
                Me.columnOriEInvoiceRefNo = New Global.System.Data.DataColumn("OriEInvoiceRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOriEInvoiceRefNo)
                ' Date columns hold System.DateTime values. No MaxLength is set for them below,
                ' because that limit only applies to string columns.
                Me.columnEInvoiceDate = New Global.System.Data.DataColumn("EInvoiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                ' DateTimeMode is not set on any date column, so each keeps the DataColumn default
                ' of UnspecifiedLocal. The table therefore does not fix the Kind of a stored Date
                ' value.
                MyBase.Columns.Add(Me.columnEInvoiceDate)
                ' The time of day is held as a TimeSpan, separate from EInvoiceDate. A full
                ' timestamp needs both, e.g. the EInvoiceDate day plus an EInvoiceTime of 14:30:00
                ' gives that day at 14:30.
                Me.columnEInvoiceTime = New Global.System.Data.DataColumn("EInvoiceTime", GetType(System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
                ' In DataSet XML a TimeSpan is written as a duration, e.g. 14 hours 30 minutes
                ' becomes PT14H30M, not "14:30:00". Code that reads this element as text has to
                ' expect that form.
                MyBase.Columns.Add(Me.columnEInvoiceTime)
                ' ValidationDate is a separate Date column. The table enforces no ordering between
                ' it and EInvoiceDate.
                Me.columnValidationDate = New Global.System.Data.DataColumn("ValidationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValidationDate)
                ' SupplierDigitalSignature is a string capped at 100 characters below, so a value
                ' of 101 characters or more cannot be stored.
                Me.columnSupplierDigitalSignature = New Global.System.Data.DataColumn("SupplierDigitalSignature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierDigitalSignature)
                ' CurrencyCode and TaxCurrenyCode are separate 50-character columns. Nothing here
                ' keeps them equal.
                Me.columnCurrencyCode = New Global.System.Data.DataColumn("CurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrencyCode)
                ' Decimal keeps exact base-ten values for amounts and rates, e.g. 0.1 + 0.2 gives
                ' exactly 0.3, which Double would not.
                Me.columnExchangeRate = New Global.System.Data.DataColumn("ExchangeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                ' ExchangeRate is stored on its own. No column multiplies it into MYRAmount or any
                ' other amount, so any conversion is done by whatever code fills the row.
                MyBase.Columns.Add(Me.columnExchangeRate)
                Me.columnFrequencyOfBilling = New Global.System.Data.DataColumn("FrequencyOfBilling", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFrequencyOfBilling)
                ' BillingPeriod is free text capped at 150 characters. It is separate from the
                ' BillingStart and BillingEnd dates, which are added later, and the table does not
                ' derive one from the other.
                Me.columnBillingPeriod = New Global.System.Data.DataColumn("BillingPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBillingPeriod)
                ' IRBMNo is a 50-character string, read-only once the row is in the table.
                Me.columnIRBMNo = New Global.System.Data.DataColumn("IRBMNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIRBMNo)
                Me.columnClassification = New Global.System.Data.DataColumn("Classification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClassification)
                ' DescriptionOfProduct allows up to 300 characters, the largest cap used in this
                ' table.
                Me.columnDescriptionOfProduct = New Global.System.Data.DataColumn("DescriptionOfProduct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescriptionOfProduct)
                ' UnitPrice and Quantity are both Decimal, but no expression ties them to any
                ' total. UnitPrice 12.50 times Quantity 3 would be 37.50, but only if the filling
                ' code stores that result.
                Me.columnUnitPrice = New Global.System.Data.DataColumn("UnitPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitPrice)
                Me.columnTaxType = New Global.System.Data.DataColumn("TaxType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxType)
                ' TaxRate has no range check, so both 6 and 0.06 are accepted. The scale used
                ' depends entirely on the data put in.
                Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxRate)
                ' TaxAmount is stored, not computed from TaxRate and an amount. A row can hold
                ' values that do not agree with each other.
                Me.columnTaxAmount = New Global.System.Data.DataColumn("TaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxAmount)
                ' The column name is matched exactly as written here, so code looking this column
                ' up by name must use this same spelling.
                Me.columnTaxCurrenyCode = New Global.System.Data.DataColumn("TaxCurrenyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' TaxCurrenyCode sits at ordinal 51, right after TaxAmount, and is a string like
                ' CurrencyCode.
                MyBase.Columns.Add(Me.columnTaxCurrenyCode)
                Me.columnDetailsOfTaxExemption = New Global.System.Data.DataColumn("DetailsOfTaxExemption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDetailsOfTaxExemption)
                ' AmountExemptedFromTax is a Decimal that pairs with the DetailsOfTaxExemption
                ' text column just before it.
                Me.columnAmountExemptedFromTax = New Global.System.Data.DataColumn("AmountExemptedFromTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmountExemptedFromTax)
                ' SubTotal starts a run of Decimal total columns, ordinals 54 to 60. Each holds
                ' whatever value it is given, so consistency between them is not checked here.
                Me.columnSubTotal = New Global.System.Data.DataColumn("SubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubTotal)
                Me.columnTotalExcludeTax = New Global.System.Data.DataColumn("TotalExcludeTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalExcludeTax)
                ' TotalIncludeTax and TotalExcludeTax are independent stored values. Their
                ' difference is not required to equal TaxAmount.
                Me.columnTotalIncludeTax = New Global.System.Data.DataColumn("TotalIncludeTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalIncludeTax)
                Me.columnTotalNetAmt = New Global.System.Data.DataColumn("TotalNetAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalNetAmt)
                Me.columnTotalPayableAmt = New Global.System.Data.DataColumn("TotalPayableAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalPayableAmt)
                ' Decimal is signed, so RoundingAmt can hold negative adjustments such as -0.02 as
                ' well as positive ones.
                Me.columnRoundingAmt = New Global.System.Data.DataColumn("RoundingAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRoundingAmt)
                Me.columnTotalTaxAmtPerTaxType = New Global.System.Data.DataColumn("TotalTaxAmtPerTaxType", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalTaxAmtPerTaxType)
                ' Quantity is Decimal rather than Integer, so fractional amounts such as 2.5 can
                ' be stored.
                Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnQuantity)
                Me.columnMeasurement = New Global.System.Data.DataColumn("Measurement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMeasurement)
                ' DiscountRate and DiscountAmount, like FeeChargeRate and FeeChargeAmt, are
                ' separate stored Decimals. A rate is not applied to produce its amount.
                Me.columnDiscountRate = New Global.System.Data.DataColumn("DiscountRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiscountRate)
                Me.columnDiscountAmount = New Global.System.Data.DataColumn("DiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiscountAmount)
                Me.columnFeeChargeRate = New Global.System.Data.DataColumn("FeeChargeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFeeChargeRate)
                Me.columnFeeChargeAmt = New Global.System.Data.DataColumn("FeeChargeAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFeeChargeAmt)
                Me.columnPaymentMode = New Global.System.Data.DataColumn("PaymentMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentMode)
                ' Bank account numbers are strings capped at 150, so leading zeros and separators
                ' are kept.
                Me.columnSupplierBankAccountNo = New Global.System.Data.DataColumn("SupplierBankAccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierBankAccountNo)
                Me.columnBuyerBankAccountNo = New Global.System.Data.DataColumn("BuyerBankAccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerBankAccountNo)
                ' PaymentTerms is free text capped at 300 characters.
                Me.columnPaymentTerms = New Global.System.Data.DataColumn("PaymentTerms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentTerms)
                ' PaymentAmount is a string of up to 30 characters, unlike the Decimal amount
                ' columns. It must be parsed before any arithmetic, and it sorts as text, so "100"
                ' comes before "20".
                Me.columnPaymentAmount = New Global.System.Data.DataColumn("PaymentAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' PaymentAmount takes ordinal 71, between PaymentTerms and TradeDate.
                MyBase.Columns.Add(Me.columnPaymentAmount)
                ' TradeDate and PaymentDate are separate Date columns. The table does not check
                ' their order.
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnPaymentDate = New Global.System.Data.DataColumn("PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentDate)
                Me.columnPaymentReferenceNo = New Global.System.Data.DataColumn("PaymentReferenceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentReferenceNo)
                Me.columnBillReferenceNumber = New Global.System.Data.DataColumn("BillReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBillReferenceNumber)
                ' MYRAmount is a Decimal, unlike the string PaymentAmount, so the two cannot be
                ' compared directly without parsing PaymentAmount first.
                Me.columnMYRAmount = New Global.System.Data.DataColumn("MYRAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMYRAmount)
                ' qCompanyID, ClassCode, GLCode and qFundCode are short code columns, capped below
                ' at 10, 10, 30 and 15 characters.
                Me.columnqCompanyID = New Global.System.Data.DataColumn("qCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCompanyID)
                Me.columnClassCode = New Global.System.Data.DataColumn("ClassCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClassCode)
                Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' BillingStart and BillingEnd get no settings in the block below, so they stay
                ' writable on rows already in the table.
                Me.columnBillingStart = New Global.System.Data.DataColumn("BillingStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                ' BillingStart takes ordinal 81. No check makes BillingEnd fall on or after
                ' BillingStart, so a row can hold an end date earlier than its start date.
                MyBase.Columns.Add(Me.columnBillingStart)
                Me.columnBillingEnd = New Global.System.Data.DataColumn("BillingEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBillingEnd)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Status is ordinal 83 and is the only column in the main run with a length limit
                ' but no read-only flag.
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnReturnMsg = New Global.System.Data.DataColumn("ReturnMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturnMsg)
                ' ErrorNo and EInvoiceFlag are Integer columns, so a value outside the Int32 range
                ' cannot be stored in them.
                Me.columnErrorNo = New Global.System.Data.DataColumn("ErrorNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                ' ErrorNo is an Integer, so a numeric text value assigned to it is converted to
                ' Int32 when stored, and text that is not a number is rejected.
                MyBase.Columns.Add(Me.columnErrorNo)
                Me.columnSourceSystem = New Global.System.Data.DataColumn("SourceSystem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' SourceSystem, EntityCode and BranchCode are each capped at 30 characters below.
                MyBase.Columns.Add(Me.columnSourceSystem)
                Me.columnEntityCode = New Global.System.Data.DataColumn("EntityCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEntityCode)
                Me.columnBranchCode = New Global.System.Data.DataColumn("BranchCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBranchCode)
                ' EInvoiceFlag accepts any Int32, not just 0 and 1, because no constraint narrows
                ' its range.
                Me.columnEInvoiceFlag = New Global.System.Data.DataColumn("EInvoiceFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceFlag)
                Me.columnProductCode = New Global.System.Data.DataColumn("ProductCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProductCode)
                ' TrnCode and ProductCode both take up to 30 characters.
                Me.columnTrnCode = New Global.System.Data.DataColumn("TrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnCode)
                Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUserID)
                ' DefaultNo, DefaultDt and DefaultAmt form a string, Date and Decimal trio,
                ' repeated as DefaultNo2, DefaultDt2 and DefaultAmt2.
                Me.columnDefaultNo = New Global.System.Data.DataColumn("DefaultNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultNo)
                Me.columnDefaultDt = New Global.System.Data.DataColumn("DefaultDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultDt)
                Me.columnDefaultAmt = New Global.System.Data.DataColumn("DefaultAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultAmt)
                Me.columnDefaultNo2 = New Global.System.Data.DataColumn("DefaultNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultNo2)
                Me.columnDefaultDt2 = New Global.System.Data.DataColumn("DefaultDt2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultDt2)
                Me.columnDefaultAmt2 = New Global.System.Data.DataColumn("DefaultAmt2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultAmt2)
                ' KeyInBy is a 30-character string and KeyInDate a Date. Both become read-only
                ' once the row is in the table.
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' DefaultNo1 is added after KeyInDate, so its ordinal is 101, not next to
                ' DefaultNo at 93. The numbers in these names do not follow column order.
                Me.columnDefaultNo1 = New Global.System.Data.DataColumn("DefaultNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultNo1)
                Me.columnDefaultNo3 = New Global.System.Data.DataColumn("DefaultNo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultNo3)
                Me.columnDefaultNo4 = New Global.System.Data.DataColumn("DefaultNo4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultNo4)
                Me.columnDefaultNo5 = New Global.System.Data.DataColumn("DefaultNo5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultNo5)
                Me.columnDefaultNo6 = New Global.System.Data.DataColumn("DefaultNo6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultNo6)
                ' EInvoiceType2 is ordinal 106, the last column that gets a read-only flag.
                Me.columnEInvoiceType2 = New Global.System.Data.DataColumn("EInvoiceType2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceType2)
                ' From here to the end of the list, columns get a length limit below but no
                ' read-only flag.
                Me.columnBuyerBankAccountNo2 = New Global.System.Data.DataColumn("BuyerBankAccountNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' BuyerBankAccountNo2 and SupplierBankAccountNo2 get the same 150 cap as their
                ' first versions, but they stay writable.
                MyBase.Columns.Add(Me.columnBuyerBankAccountNo2)
                Me.columnSupplierBankAccountNo2 = New Global.System.Data.DataColumn("SupplierBankAccountNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierBankAccountNo2)
                Me.columnEInvoiceCode2 = New Global.System.Data.DataColumn("EInvoiceCode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceCode2)
                Me.columnOriEInvoiceRefNo2 = New Global.System.Data.DataColumn("OriEInvoiceRefNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOriEInvoiceRefNo2)
                ' BuyerCity2, BuyerState2 and BuyerCountry2 have no supplier counterparts.
                Me.columnBuyerCity2 = New Global.System.Data.DataColumn("BuyerCity2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerCity2)
                Me.columnBuyerState2 = New Global.System.Data.DataColumn("BuyerState2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerState2)
                Me.columnBuyerCountry2 = New Global.System.Data.DataColumn("BuyerCountry2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerCountry2)
                ' This block must run after every column above exists, because each line
                ' dereferences a field assigned above and would throw a NullReferenceException if
                ' moved ahead of it. With ReadOnly set to True, changing that column on a row
                ' already in the table raises a ReadOnlyException, but values can still be set on
                ' a row before it is added. MaxLength caps a string column's length, and assigning
                ' a longer string raises an exception. A string column with no MaxLength line
                ' keeps the default of -1, which means no limit.
                Me.columnqEInvoiceID.ReadOnly = True
                ' qEInvoiceID holds at most one character, so a longer value cannot be stored in
                ' this column.
                Me.columnqEInvoiceID.MaxLength = 1
                Me.columnSupplierName.ReadOnly = True
                ' A SupplierName of 301 characters is rejected when assigned.
                Me.columnSupplierName.MaxLength = 300
                Me.columnBuyerName.ReadOnly = True
                Me.columnBuyerName.MaxLength = 300
                Me.columnSupplierTIN.ReadOnly = True
                ' SupplierTIN and BuyerTIN both cap at 50. A value of exactly 50 characters is
                ' accepted, and 51 is rejected.
                Me.columnSupplierTIN.MaxLength = 50
                Me.columnSupplierIDType.ReadOnly = True
                ' The limit of 20 applies to both IDType columns.
                Me.columnSupplierIDType.MaxLength = 20
                Me.columnSupplierIC.ReadOnly = True
                ' SupplierIC and BuyerIC allow up to 71 characters, while the TIN columns allow
                ' 50; each limit is checked separately on assignment.
                Me.columnSupplierIC.MaxLength = 71
                Me.columnSupplierSSTNo.ReadOnly = True
                Me.columnSupplierSSTNo.MaxLength = 50
                Me.columnSupplierTourismTaxNo.ReadOnly = True
                Me.columnSupplierTourismTaxNo.MaxLength = 50
                Me.columnSupplierEmail.ReadOnly = True
                Me.columnSupplierEmail.MaxLength = 300
                Me.columnSupplierMSICCode.ReadOnly = True
                Me.columnSupplierMSICCode.MaxLength = 50
                Me.columnSupplierActivity.ReadOnly = True
                Me.columnSupplierActivity.MaxLength = 300
                Me.columnBuyerTIN.ReadOnly = True
                Me.columnBuyerTIN.MaxLength = 50
                Me.columnBuyerIDType.ReadOnly = True
                Me.columnBuyerIDType.MaxLength = 20
                Me.columnBuyerIC.ReadOnly = True
                Me.columnBuyerIC.MaxLength = 71
                Me.columnBuyerSSTNo.ReadOnly = True
                Me.columnBuyerSSTNo.MaxLength = 50
                Me.columnBuyerEmail.ReadOnly = True
                Me.columnBuyerEmail.MaxLength = 300
                Me.columnSupplierAddress.ReadOnly = True
                ' SupplierAddress allows 300 characters, matching the other address parts.
                Me.columnSupplierAddress.MaxLength = 300
                Me.columnSupplierAddress1.ReadOnly = True
                Me.columnSupplierAddress1.MaxLength = 300
                Me.columnSupplierAddress2.ReadOnly = True
                Me.columnSupplierAddress2.MaxLength = 300
                Me.columnSupplierPostalCode.ReadOnly = True
                ' Postal codes share the same 50-character limit as the city, state and country
                ' columns.
                Me.columnSupplierPostalCode.MaxLength = 50
                Me.columnSupplierCity.ReadOnly = True
                Me.columnSupplierCity.MaxLength = 50
                Me.columnSupplierState.ReadOnly = True
                Me.columnSupplierState.MaxLength = 50
                Me.columnSupplierCountry.ReadOnly = True
                Me.columnSupplierCountry.MaxLength = 50
                Me.columnBuyerAddress.ReadOnly = True
                Me.columnBuyerAddress.MaxLength = 300
                Me.columnBuyerAddress1.ReadOnly = True
                Me.columnBuyerAddress1.MaxLength = 300
                Me.columnBuyerAddress2.ReadOnly = True
                Me.columnBuyerAddress2.MaxLength = 300
                Me.columnBuyerPostalCode.ReadOnly = True
                Me.columnBuyerPostalCode.MaxLength = 50
                Me.columnBuyerCity.ReadOnly = True
                Me.columnBuyerCity.MaxLength = 50
                Me.columnBuyerState.ReadOnly = True
                Me.columnBuyerState.MaxLength = 50
                Me.columnBuyerCountry.ReadOnly = True
                Me.columnBuyerCountry.MaxLength = 50
                Me.columnSupplierContactNo.ReadOnly = True
                Me.columnSupplierContactNo.MaxLength = 50
                Me.columnBuyerContactNo.ReadOnly = True
                Me.columnBuyerContactNo.MaxLength = 50
                Me.columnEInvoiceVersion.ReadOnly = True
                ' EInvoiceVersion is capped at 50 characters.
                Me.columnEInvoiceVersion.MaxLength = 50
                Me.columnEInvoiceType.ReadOnly = True
                Me.columnEInvoiceType.MaxLength = 50
                Me.columnEInvoiceCode.ReadOnly = True
                Me.columnEInvoiceCode.MaxLength = 50
                Me.columnOriEInvoiceRefNo.ReadOnly = True
                Me.columnOriEInvoiceRefNo.MaxLength = 50
                ' Date, time and numeric columns get only the read-only flag, since a length limit
                ' would not apply to them.
                Me.columnEInvoiceDate.ReadOnly = True
                ' EInvoiceTime is read-only but has no length limit, because it is a TimeSpan.
                Me.columnEInvoiceTime.ReadOnly = True
                Me.columnValidationDate.ReadOnly = True
                Me.columnSupplierDigitalSignature.ReadOnly = True
                ' SupplierDigitalSignature's cap of 100 is its own limit, separate from every
                ' other column.
                Me.columnSupplierDigitalSignature.MaxLength = 100
                Me.columnCurrencyCode.ReadOnly = True
                Me.columnCurrencyCode.MaxLength = 50
                Me.columnExchangeRate.ReadOnly = True
                Me.columnFrequencyOfBilling.ReadOnly = True
                Me.columnFrequencyOfBilling.MaxLength = 50
                Me.columnBillingPeriod.ReadOnly = True
                ' BillingPeriod allows up to 150 characters.
                Me.columnBillingPeriod.MaxLength = 150
                Me.columnIRBMNo.ReadOnly = True
                Me.columnIRBMNo.MaxLength = 50
                Me.columnClassification.ReadOnly = True
                Me.columnClassification.MaxLength = 50
                Me.columnDescriptionOfProduct.ReadOnly = True
                ' MaxLength is compared against the string's length in .NET characters. For
                ' example, a character outside the Basic Multilingual Plane counts as two toward
                ' the 300.
                Me.columnDescriptionOfProduct.MaxLength = 300
                Me.columnUnitPrice.ReadOnly = True
                Me.columnTaxType.ReadOnly = True
                Me.columnTaxType.MaxLength = 50
                Me.columnTaxRate.ReadOnly = True
                Me.columnTaxAmount.ReadOnly = True
                Me.columnTaxCurrenyCode.ReadOnly = True
                ' TaxCurrenyCode gets the same 50-character limit as CurrencyCode.
                Me.columnTaxCurrenyCode.MaxLength = 50
                Me.columnDetailsOfTaxExemption.ReadOnly = True
                Me.columnDetailsOfTaxExemption.MaxLength = 300
                Me.columnAmountExemptedFromTax.ReadOnly = True
                ' SubTotal and the other total columns that follow are read-only once the row is
                ' in the table.
                Me.columnSubTotal.ReadOnly = True
                Me.columnTotalExcludeTax.ReadOnly = True
                Me.columnTotalIncludeTax.ReadOnly = True
                Me.columnTotalNetAmt.ReadOnly = True
                Me.columnTotalPayableAmt.ReadOnly = True
                Me.columnRoundingAmt.ReadOnly = True
                Me.columnTotalTaxAmtPerTaxType.ReadOnly = True
                Me.columnQuantity.ReadOnly = True
                Me.columnMeasurement.ReadOnly = True
                ' Measurement is a string with the 300-character cap.
                Me.columnMeasurement.MaxLength = 300
                Me.columnDiscountRate.ReadOnly = True
                Me.columnDiscountAmount.ReadOnly = True
                Me.columnFeeChargeRate.ReadOnly = True
                Me.columnFeeChargeAmt.ReadOnly = True
                Me.columnPaymentMode.ReadOnly = True
                Me.columnPaymentMode.MaxLength = 50
                Me.columnSupplierBankAccountNo.ReadOnly = True
                ' SupplierBankAccountNo is read-only with a cap of 150, while
                ' SupplierBankAccountNo2 keeps the same cap and stays writable.
                Me.columnSupplierBankAccountNo.MaxLength = 150
                Me.columnBuyerBankAccountNo.ReadOnly = True
                Me.columnBuyerBankAccountNo.MaxLength = 150
                Me.columnPaymentTerms.ReadOnly = True
                Me.columnPaymentTerms.MaxLength = 300
                Me.columnPaymentAmount.ReadOnly = True
                ' The 30-character limit counts the text as written, including separators and
                ' sign, e.g. "1,234.50" uses 8 characters.
                Me.columnPaymentAmount.MaxLength = 30
                Me.columnTradeDate.ReadOnly = True
                Me.columnPaymentDate.ReadOnly = True
                Me.columnPaymentReferenceNo.ReadOnly = True
                Me.columnPaymentReferenceNo.MaxLength = 150
                Me.columnBillReferenceNumber.ReadOnly = True
                Me.columnBillReferenceNumber.MaxLength = 150
                Me.columnMYRAmount.ReadOnly = True
                Me.columnqCompanyID.ReadOnly = True
                ' A qCompanyID of 11 characters is rejected.
                Me.columnqCompanyID.MaxLength = 10
                Me.columnClassCode.ReadOnly = True
                Me.columnClassCode.MaxLength = 10
                Me.columnGLCode.ReadOnly = True
                ' GLCode takes up to 30 characters.
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.ReadOnly = True
                ' qFundCode takes up to 15 characters.
                Me.columnqFundCode.MaxLength = 15
                ' Status gets only a length limit and no read-only flag, so it can be changed on
                ' rows already in the table. A value of 51 characters or more raises an exception.
                Me.columnStatus.MaxLength = 50
                Me.columnReturnMsg.ReadOnly = True
                ' ReturnMsg holds at most one character. ErrorNo, set next, is an Integer and has
                ' no length limit.
                Me.columnReturnMsg.MaxLength = 1
                ' ErrorNo is read-only and, as an Integer column, gets no length limit.
                Me.columnErrorNo.ReadOnly = True
                Me.columnSourceSystem.ReadOnly = True
                Me.columnSourceSystem.MaxLength = 30
                Me.columnEntityCode.ReadOnly = True
                Me.columnEntityCode.MaxLength = 30
                Me.columnBranchCode.ReadOnly = True
                Me.columnBranchCode.MaxLength = 30
                ' EInvoiceFlag is read-only like ErrorNo, the other Integer column.
                Me.columnEInvoiceFlag.ReadOnly = True
                Me.columnProductCode.ReadOnly = True
                Me.columnProductCode.MaxLength = 30
                Me.columnTrnCode.ReadOnly = True
                Me.columnTrnCode.MaxLength = 30
                Me.columnUserID.ReadOnly = True
                Me.columnUserID.MaxLength = 30
                Me.columnDefaultNo.ReadOnly = True
                ' DefaultNo and DefaultNo2 each allow up to 50 characters.
                Me.columnDefaultNo.MaxLength = 50
                Me.columnDefaultDt.ReadOnly = True
                ' DefaultAmt and DefaultAmt2 are Decimals, so they get only the read-only flag.
                Me.columnDefaultAmt.ReadOnly = True
                Me.columnDefaultNo2.ReadOnly = True
                Me.columnDefaultNo2.MaxLength = 50
                Me.columnDefaultDt2.ReadOnly = True
                Me.columnDefaultAmt2.ReadOnly = True
                Me.columnKeyInBy.ReadOnly = True
                Me.columnKeyInBy.MaxLength = 30
                Me.columnKeyInDate.ReadOnly = True
                ' DefaultNo1 is read-only.
                Me.columnDefaultNo1.ReadOnly = True
                ' DefaultNo1 and DefaultNo3 through DefaultNo6 each take at most one character,
                ' while DefaultNo and DefaultNo2 take up to 50.
                Me.columnDefaultNo1.MaxLength = 1
                Me.columnDefaultNo3.ReadOnly = True
                Me.columnDefaultNo3.MaxLength = 1
                Me.columnDefaultNo4.ReadOnly = True
                Me.columnDefaultNo4.MaxLength = 1
                Me.columnDefaultNo5.ReadOnly = True
                Me.columnDefaultNo5.MaxLength = 1
                Me.columnDefaultNo6.ReadOnly = True
                Me.columnDefaultNo6.MaxLength = 1
                Me.columnEInvoiceType2.ReadOnly = True
                ' EInvoiceType2 takes at most two characters, against 50 for EInvoiceType. The two
                ' are separate columns, and this table does not keep them in step.
                Me.columnEInvoiceType2.MaxLength = 2
                ' These last seven columns get length limits only. Together with Status,
                ' BillingStart and BillingEnd, they are the only columns that stay writable on
                ' rows already in the table.
                Me.columnBuyerBankAccountNo2.MaxLength = 150
                ' SupplierBankAccountNo2 shares the 150 cap of SupplierBankAccountNo.
                Me.columnSupplierBankAccountNo2.MaxLength = 150
                Me.columnEInvoiceCode2.MaxLength = 50
                ' OriEInvoiceRefNo2 keeps the 50 cap of OriEInvoiceRefNo.
                Me.columnOriEInvoiceRefNo2.MaxLength = 50
                Me.columnBuyerCity2.MaxLength = 50
                Me.columnBuyerState2.MaxLength = 50
                ' After this final setting all 114 columns exist with their flags and limits. Of
                ' these, 104 are read-only on rows already in the table, and 10 stay writable.
                Me.columnBuyerCountry2.MaxLength = 50
            End Sub
            
        End Class
        
    End Class
    
End Namespace
