' Holds one typed DataTable of the DsProGenGST DataSet, whose rows each carry a full e-invoice
' history record: supplier and buyer details, invoice header data, line and total amounts, payment
' data and processing status. InitClass builds every column once and keeps each DataColumn in a
' field of the table, so later code can use the same column object instead of looking it up by
' name. Rows come from NewTmpEInvoiceHstRow, which goes through the base NewRow into
' NewRowFromBuilder, so each row in the table is a TmpEInvoiceHstRow. The base DataTable's change
' notifications are forwarded as typed events: the changing event before a change and the changed
' event after it.
Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenGST
        Inherits Global.System.Data.DataSet
        
        Partial Public Class TmpEInvoiceHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of TmpEInvoiceHstRow)
            
            ''' <summary>
            ''' InitClass adds the table's columns in a fixed order and then applies key, null and
            ''' length rules. Add order decides each column's ordinal, so positional access such as
            ''' ItemArray or a LoadDataRow value array expects qEInvoiceID at index 0, SupplierName
            ''' at 1, and so on through KeyInDate last at index 100. Inserting or moving a column
            ''' here shifts every later index. The column fields are Nothing until this runs. A
            ''' second call on the same table fails, because Columns.Add raises
            ''' DuplicateNameException for a name the table already holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is built with a Nothing expression, so its value is stored rather
                ' than computed, and with MappingType.Element, so the DataSet's XML output writes
                ' it as a child element of the row element rather than as an attribute.
                ' qEInvoiceID is the key column set up after all columns exist.
                Me.columnqEInvoiceID = New Global.System.Data.DataColumn("qEInvoiceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Columns.Add attaches the column to this table, and a DataColumn can belong to
                ' only one table. Each column must be attached before the constraint and property
                ' settings below reference it.
                MyBase.Columns.Add(Me.columnqEInvoiceID)
                ' Supplier and buyer names are plain strings, each later limited to 300 characters
                ' and made non-nullable.
                Me.columnSupplierName = New Global.System.Data.DataColumn("SupplierName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierName)
                Me.columnBuyerName = New Global.System.Data.DataColumn("BuyerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerName)
                ' Identity numbers such as TIN, IC and SST numbers are String columns rather than
                ' numeric ones, so leading zeros and any separators are kept exactly as assigned.
                Me.columnSupplierTIN = New Global.System.Data.DataColumn("SupplierTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierTIN)
                ' SupplierIDType and BuyerIDType get the tightest limit in the identity group, 20
                ' characters, while the matching number columns allow 50.
                Me.columnSupplierIDType = New Global.System.Data.DataColumn("SupplierIDType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierIDType)
                Me.columnSupplierIC = New Global.System.Data.DataColumn("SupplierIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierIC)
                Me.columnSupplierSSTNo = New Global.System.Data.DataColumn("SupplierSSTNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierSSTNo)
                Me.columnSupplierTourismTaxNo = New Global.System.Data.DataColumn("SupplierTourismTaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierTourismTaxNo)
                ' Email columns allow 300 characters each; this table checks only length, not
                ' format.
                Me.columnSupplierEmail = New Global.System.Data.DataColumn("SupplierEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierEmail)
                ' SupplierMSICCode and SupplierActivity are stored as free strings (50 and 300
                ' characters), with no lookup or foreign key in this table.
                Me.columnSupplierMSICCode = New Global.System.Data.DataColumn("SupplierMSICCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierMSICCode)
                Me.columnSupplierActivity = New Global.System.Data.DataColumn("SupplierActivity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierActivity)
                ' Buyer identity columns mirror the supplier ones with the same types and the same
                ' limits below (50 for TIN, IC and SST number, 20 for ID type). Buyer has no
                ' tourism tax, MSIC code or activity columns.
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
                ' Each party's address is split into three string parts (Address, Address1,
                ' Address2), each limited to 300 characters, followed by postal code, city, state
                ' and country at 50 each.
                Me.columnSupplierAddress = New Global.System.Data.DataColumn("SupplierAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierAddress)
                Me.columnSupplierAddress1 = New Global.System.Data.DataColumn("SupplierAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierAddress1)
                Me.columnSupplierAddress2 = New Global.System.Data.DataColumn("SupplierAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierAddress2)
                Me.columnSupplierPostalCode = New Global.System.Data.DataColumn("SupplierPostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierPostalCode)
                Me.columnSupplierCity = New Global.System.Data.DataColumn("SupplierCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierCity)
                Me.columnSupplierState = New Global.System.Data.DataColumn("SupplierState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierState)
                Me.columnSupplierCountry = New Global.System.Data.DataColumn("SupplierCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierCountry)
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
                Me.columnBuyerCountry = New Global.System.Data.DataColumn("BuyerCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerCountry)
                ' Contact numbers are strings limited to 50 characters, so formatting characters
                ' such as spaces or a leading plus sign are kept.
                Me.columnSupplierContactNo = New Global.System.Data.DataColumn("SupplierContactNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierContactNo)
                Me.columnBuyerContactNo = New Global.System.Data.DataColumn("BuyerContactNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerContactNo)
                ' Invoice header columns begin here. Version, type, code and the OriEInvoiceRefNo
                ' reference are all strings of up to 50 characters.
                Me.columnEInvoiceVersion = New Global.System.Data.DataColumn("EInvoiceVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceVersion)
                Me.columnEInvoiceType = New Global.System.Data.DataColumn("EInvoiceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceType)
                Me.columnEInvoiceCode = New Global.System.Data.DataColumn("EInvoiceCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceCode)
                Me.columnOriEInvoiceRefNo = New Global.System.Data.DataColumn("OriEInvoiceRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOriEInvoiceRefNo)
                ' EInvoiceDate is a Date column and EInvoiceTime a separate TimeSpan column, so a
                ' single moment must be rebuilt by adding the span to the date. For example, a
                ' span of 14:30:00 added to midnight of the invoice day gives 2:30 PM that day.
                Me.columnEInvoiceDate = New Global.System.Data.DataColumn("EInvoiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceDate)
                ' TimeSpan is not limited to one day, so a span of 25 hours is accepted here;
                ' nothing in this table restricts it to a time of day.
                Me.columnEInvoiceTime = New Global.System.Data.DataColumn("EInvoiceTime", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceTime)
                ' ValidationDate is also non-nullable, so a row must carry a date here even when
                ' it is added to the table.
                Me.columnValidationDate = New Global.System.Data.DataColumn("ValidationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValidationDate)
                ' SupplierDigitalSignature is stored as text of at most 100 characters.
                Me.columnSupplierDigitalSignature = New Global.System.Data.DataColumn("SupplierDigitalSignature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierDigitalSignature)
                Me.columnCurrencyCode = New Global.System.Data.DataColumn("CurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrencyCode)
                ' ExchangeRate and every amount, rate and quantity column below use Decimal, which
                ' stores base-10 fractions exactly: 0.1 stays 0.1, and sums of such values carry
                ' no binary rounding error as they would with Double.
                Me.columnExchangeRate = New Global.System.Data.DataColumn("ExchangeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchangeRate)
                ' FrequencyOfBilling (50 characters) and BillingPeriod (150 characters) are free
                ' text; the typed BillingStart and BillingEnd columns further down are separate
                ' Date values.
                Me.columnFrequencyOfBilling = New Global.System.Data.DataColumn("FrequencyOfBilling", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFrequencyOfBilling)
                Me.columnBillingPeriod = New Global.System.Data.DataColumn("BillingPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBillingPeriod)
                ' IRBMNo, Classification and DescriptionOfProduct are strings with limits of 50,
                ' 50 and 300 characters.
                Me.columnIRBMNo = New Global.System.Data.DataColumn("IRBMNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIRBMNo)
                Me.columnClassification = New Global.System.Data.DataColumn("Classification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClassification)
                Me.columnDescriptionOfProduct = New Global.System.Data.DataColumn("DescriptionOfProduct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescriptionOfProduct)
                ' Line values begin here: UnitPrice, then tax type, rate and amount. TaxRate and
                ' TaxAmount are held as independent columns, and this table does not compute one
                ' from the other.
                Me.columnUnitPrice = New Global.System.Data.DataColumn("UnitPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitPrice)
                Me.columnTaxType = New Global.System.Data.DataColumn("TaxType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxType)
                Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxRate)
                Me.columnTaxAmount = New Global.System.Data.DataColumn("TaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxAmount)
                ' The column name TaxCurrenyCode is spelled this way in the schema, and code that
                ' reads the column by name must use that exact spelling.
                Me.columnTaxCurrenyCode = New Global.System.Data.DataColumn("TaxCurrenyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxCurrenyCode)
                Me.columnDetailsOfTaxExemption = New Global.System.Data.DataColumn("DetailsOfTaxExemption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDetailsOfTaxExemption)
                ' Exemption details are text of up to 300 characters, while the exempted amount is
                ' a Decimal.
                Me.columnAmountExemptedFromTax = New Global.System.Data.DataColumn("AmountExemptedFromTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmountExemptedFromTax)
                ' Totals (SubTotal, exclude and include tax, net, payable, rounding and tax per
                ' tax type) are each stored as separate Decimal columns. No column expression ties
                ' them together, so the table keeps whatever values callers assign, consistent or
                ' not.
                Me.columnSubTotal = New Global.System.Data.DataColumn("SubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubTotal)
                Me.columnTotalExcludeTax = New Global.System.Data.DataColumn("TotalExcludeTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalExcludeTax)
                Me.columnTotalIncludeTax = New Global.System.Data.DataColumn("TotalIncludeTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalIncludeTax)
                Me.columnTotalNetAmt = New Global.System.Data.DataColumn("TotalNetAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalNetAmt)
                Me.columnTotalPayableAmt = New Global.System.Data.DataColumn("TotalPayableAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalPayableAmt)
                Me.columnRoundingAmt = New Global.System.Data.DataColumn("RoundingAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRoundingAmt)
                Me.columnTotalTaxAmtPerTaxType = New Global.System.Data.DataColumn("TotalTaxAmtPerTaxType", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalTaxAmtPerTaxType)
                ' Quantity is a Decimal, so fractional quantities such as 2.5 are held exactly;
                ' Measurement is text of up to 300 characters.
                Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnQuantity)
                Me.columnMeasurement = New Global.System.Data.DataColumn("Measurement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMeasurement)
                ' Discount and fee charge each come as a rate column and an amount column, stored
                ' independently like the totals above.
                Me.columnDiscountRate = New Global.System.Data.DataColumn("DiscountRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiscountRate)
                Me.columnDiscountAmount = New Global.System.Data.DataColumn("DiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiscountAmount)
                Me.columnFeeChargeRate = New Global.System.Data.DataColumn("FeeChargeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFeeChargeRate)
                Me.columnFeeChargeAmt = New Global.System.Data.DataColumn("FeeChargeAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFeeChargeAmt)
                ' Payment columns follow: mode, both bank account numbers (150 characters each),
                ' terms (300) and the Decimal PaymentAmount.
                Me.columnPaymentMode = New Global.System.Data.DataColumn("PaymentMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentMode)
                Me.columnSupplierBankAccountNo = New Global.System.Data.DataColumn("SupplierBankAccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierBankAccountNo)
                Me.columnBuyerBankAccountNo = New Global.System.Data.DataColumn("BuyerBankAccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerBankAccountNo)
                Me.columnPaymentTerms = New Global.System.Data.DataColumn("PaymentTerms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentTerms)
                Me.columnPaymentAmount = New Global.System.Data.DataColumn("PaymentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentAmount)
                ' TradeDate and PaymentDate are Date columns, so text dates must be converted
                ' before assignment, or the column rejects a value it cannot convert to Date.
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnPaymentDate = New Global.System.Data.DataColumn("PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentDate)
                Me.columnPaymentReferenceNo = New Global.System.Data.DataColumn("PaymentReferenceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentReferenceNo)
                ' Payment and bill reference numbers allow 150 characters each.
                Me.columnBillReferenceNumber = New Global.System.Data.DataColumn("BillReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBillReferenceNumber)
                ' MYRAmount is one more non-nullable Decimal, filled like the other amounts.
                Me.columnMYRAmount = New Global.System.Data.DataColumn("MYRAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMYRAmount)
                ' Status (10 characters), ReturnMsg (1000 characters) and the Integer ErrorNo
                ' together hold the processing result of the record.
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnReturnMsg = New Global.System.Data.DataColumn("ReturnMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReturnMsg)
                ' ErrorNo is an Integer column, so values are limited to the Int32 range of
                ' -2,147,483,648 to 2,147,483,647.
                Me.columnErrorNo = New Global.System.Data.DataColumn("ErrorNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrorNo)
                ' qCompanyID (10 characters), ClassCode (10), GLCode (30) and qFundCode (15) are
                ' short code columns.
                Me.columnqCompanyID = New Global.System.Data.DataColumn("qCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCompanyID)
                Me.columnClassCode = New Global.System.Data.DataColumn("ClassCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClassCode)
                Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' BillingStart and BillingEnd are separate Date columns; no constraint here checks
                ' that the start falls before the end.
                Me.columnBillingStart = New Global.System.Data.DataColumn("BillingStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBillingStart)
                Me.columnBillingEnd = New Global.System.Data.DataColumn("BillingEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBillingEnd)
                ' Source system, entity, branch, product, transaction code and user columns are
                ' all strings of up to 30 characters.
                Me.columnSourceSystem = New Global.System.Data.DataColumn("SourceSystem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSourceSystem)
                Me.columnEntityCode = New Global.System.Data.DataColumn("EntityCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEntityCode)
                Me.columnBranchCode = New Global.System.Data.DataColumn("BranchCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBranchCode)
                Me.columnProductCode = New Global.System.Data.DataColumn("ProductCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProductCode)
                Me.columnTrnCode = New Global.System.Data.DataColumn("TrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnCode)
                Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUserID)
                ' EInvoiceFlag is an Integer, so it holds any Int32 value rather than only true or
                ' false.
                Me.columnEInvoiceFlag = New Global.System.Data.DataColumn("EInvoiceFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceFlag)
                ' Two parallel groups of DefaultNo, DefaultDt and DefaultAmt columns follow, with
                ' matching types: a 50-character string, a Date and a Decimal in each group.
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
                ' KeyInBy and KeyInDate are the last two columns, so KeyInDate takes ordinal 100
                ' in positional value arrays.
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' A UniqueConstraint created with isPrimaryKey True also makes qEInvoiceID the
                ' table's PrimaryKey, so Rows.Find with an ID value works. Adding a second row
                ' with the same qEInvoiceID raises ConstraintException while constraints are
                ' enforced. Matching follows the table's CaseSensitive setting; with the default
                ' of False, "ab" and "AB" count as the same key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEInvoiceID}, true))
                ' The key column must always hold a value, and at 50 characters an ID of length 50
                ' is accepted while one of length 51 is rejected.
                Me.columnqEInvoiceID.AllowDBNull = false
                ' Unique is set on the column to match the constraint just added for it.
                Me.columnqEInvoiceID.Unique = true
                ' MaxLength applies only to string columns. Assigning a longer string raises
                ' ArgumentException at the moment of assignment, before the row is added.
                Me.columnqEInvoiceID.MaxLength = 50
                ' From here every one of the 101 columns is made non-nullable. No DefaultValue is
                ' set, so a new row holds DBNull everywhere, and Rows.Add raises
                ' NoNullAllowedException unless each column, including numeric and date ones, has
                ' been given a value. An empty string or 0 meets the rule where no real value
                ' exists.
                Me.columnSupplierName.AllowDBNull = false
                Me.columnSupplierName.MaxLength = 300
                Me.columnBuyerName.AllowDBNull = false
                Me.columnBuyerName.MaxLength = 300
                Me.columnSupplierTIN.AllowDBNull = false
                Me.columnSupplierTIN.MaxLength = 50
                Me.columnSupplierIDType.AllowDBNull = false
                Me.columnSupplierIDType.MaxLength = 20
                ' SupplierIC, SupplierSSTNo and SupplierTourismTaxNo are required as well, so a
                ' supplier without such a number still needs some string, such as an empty one,
                ' before the row can be added.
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
                ' BuyerSSTNo is non-nullable just like the supplier's identity numbers.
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
                ' Date, TimeSpan and Decimal columns get only the null rule and no MaxLength,
                ' because a length limit has no meaning for them.
                Me.columnEInvoiceDate.AllowDBNull = false
                Me.columnEInvoiceTime.AllowDBNull = false
                Me.columnValidationDate.AllowDBNull = false
                Me.columnSupplierDigitalSignature.AllowDBNull = false
                ' SupplierDigitalSignature is capped at 100 characters; a longer value is rejected
                ' on assignment rather than cut down.
                Me.columnSupplierDigitalSignature.MaxLength = 100
                Me.columnCurrencyCode.AllowDBNull = false
                Me.columnCurrencyCode.MaxLength = 50
                Me.columnExchangeRate.AllowDBNull = false
                Me.columnFrequencyOfBilling.AllowDBNull = false
                Me.columnFrequencyOfBilling.MaxLength = 50
                Me.columnBillingPeriod.AllowDBNull = false
                ' BillingPeriod allows 150 characters, three times the 50 of FrequencyOfBilling.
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
                ' Every Decimal amount column from here to MYRAmount must be assigned, with 0
                ' where there is nothing to record.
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
                ' Status holds at most 10 characters, so an 11-character status is rejected on
                ' assignment. ReturnMsg below allows up to 1000.
                Me.columnStatus.MaxLength = 10
                Me.columnReturnMsg.AllowDBNull = false
                Me.columnReturnMsg.MaxLength = 1000
                Me.columnErrorNo.AllowDBNull = false
                Me.columnqCompanyID.AllowDBNull = false
                ' qCompanyID and ClassCode allow 10 characters, GLCode 30 and qFundCode 15.
                Me.columnqCompanyID.MaxLength = 10
                Me.columnClassCode.AllowDBNull = false
                Me.columnClassCode.MaxLength = 10
                Me.columnGLCode.AllowDBNull = false
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnBillingStart.AllowDBNull = false
                Me.columnBillingEnd.AllowDBNull = false
                Me.columnSourceSystem.AllowDBNull = false
                ' SourceSystem through UserID share the 30-character limit.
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
                ' EInvoiceFlag is non-nullable but, as an Integer, has no length limit.
                Me.columnEInvoiceFlag.AllowDBNull = false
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
                ' KeyInDate closes the null rules; like every other column it must hold a value
                ' before the row joins the table.
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' NewTmpEInvoiceHstRow returns a new row already typed as TmpEInvoiceHstRow, with this
            ''' table's schema. The row is detached: it is not in Rows until the caller passes it to
            ''' Rows.Add, and until then its values are checked only for type and length.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewTmpEInvoiceHstRow() As TmpEInvoiceHstRow
                ' NewRow creates the row through NewRowFromBuilder below, so the runtime object is
                ' already a TmpEInvoiceHstRow and this CType conversion does not fail. Each column
                ' starts as DBNull, so all of them must be filled before the row is added.
                Return CType(Me.NewRow,TmpEInvoiceHstRow)
            End Function
            
            ''' <summary>
            ''' NewRowFromBuilder is the hook the base DataTable calls whenever it creates a row,
            ''' including through NewRow, so every row in this table has the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The builder comes from the base DataTable and ties the new row to this table;
                ' the typed row's constructor passes it on to DataRow.
                Return New TmpEInvoiceHstRow(builder)
            End Function
            
            ''' <summary>
            ''' GetRowType reports the typed row class to the base DataTable, which uses it when it
            ''' allocates row arrays, so arrays it builds for this table hold TmpEInvoiceHstRow
            ''' elements that callers can cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' This must name the same class that NewRowFromBuilder creates, or arrays of the
                ' reported type could not hold the rows the table actually contains.
                Return GetType(TmpEInvoiceHstRow)
            End Function
            
            ''' <summary>
            ''' OnRowChanged runs after a row has been added, changed, deleted or committed, and
            ''' passes the change on as the typed TmpEInvoiceHstRowChanged event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call goes first, so handlers of the plain RowChanged event run before
                ' the typed event is raised.
                MyBase.OnRowChanged(e)
                ' The CType conversion holds because this table creates only TmpEInvoiceHstRow
                ' rows; e.Action tells handlers which kind of change occurred.
                RaiseEvent TmpEInvoiceHstRowChanged(Me, New TmpEInvoiceHstRowChangeEvent(CType(e.Row,TmpEInvoiceHstRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' OnRowChanging runs before a change is applied and raises the typed
            ''' TmpEInvoiceHstRowChanging event. An exception thrown by a handler at this stage
            ''' stops the change, so the row keeps its earlier state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base RowChanging handlers run first; if one of them throws, the typed event
                ' below is never raised.
                MyBase.OnRowChanging(e)
                ' Typed handlers get the row cast to TmpEInvoiceHstRow together with the pending
                ' action, and at this stage the change has not yet been applied to the row.
                RaiseEvent TmpEInvoiceHstRowChanging(Me, New TmpEInvoiceHstRowChangeEvent(CType(e.Row,TmpEInvoiceHstRow), e.Action))
            End Sub
            
        End Class
        
    End Class
    
End Namespace
