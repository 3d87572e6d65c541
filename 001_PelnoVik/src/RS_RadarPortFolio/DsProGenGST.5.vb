Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenGST
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GenerateCreditNoteDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenerateCreditNoteRow)
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this method when Just My Code is
            ''' enabled.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are appended in this order, so their ordinals run from 0 for qEInvoiceID
                ' to 113 for BuyerCountry2, 114 columns in all; Status, for example, sits at
                ' ordinal 83. Anything that reads by index, or that depends on the order of XML
                ' child elements, relies on this sequence. Inserting a column in the middle shifts
                ' every ordinal after it.
                Me.columnqEInvoiceID = New Global.System.Data.DataColumn("qEInvoiceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Columns.Add attaches the column to this table and gives it the next ordinal. The
                ' field keeps the same DataColumn reference, so the ReadOnly and MaxLength
                ' settings made through the field further down act on the column the table
                ' actually uses. A column can belong to only one table at a time. Adding a second
                ' column under a name already in the table throws DuplicateNameException, so every
                ' name in this list has to stay distinct.
                MyBase.Columns.Add(Me.columnqEInvoiceID)
                ' Each column name is also the key that Fill and XML reading use to match incoming
                ' data. If a name is changed here but not at the source, that value no longer
                ' lands in this column. This includes TaxCurrenyCode as it is spelled. The Nothing
                ' argument means no expression is set, so every value is stored as given and
                ' nothing is computed from other columns. TotalIncludeTax, for example, is not
                ' derived from TotalExcludeTax and TaxAmount by this table.
                Me.columnSupplierName = New Global.System.Data.DataColumn("SupplierName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' MappingType.Element makes WriteXml emit each value as a child element named
                ' after its column, so a SupplierName of ABC is written as a SupplierName element
                ' holding ABC inside the row element. A column holding DBNull is left out of the
                ' row element altogether. When the XML is read back, an absent element becomes
                ' DBNull rather than an empty string.
                MyBase.Columns.Add(Me.columnSupplierName)
                Me.columnBuyerName = New Global.System.Data.DataColumn("BuyerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerName)
                ' The type passed here becomes the column's DataType before any row exists.
                ' Changing DataType later, once the table holds data, throws. A change of type
                ' therefore belongs in this constructor call and not in code that runs after the
                ' table is filled.
                Me.columnSupplierTIN = New Global.System.Data.DataColumn("SupplierTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierTIN)
                Me.columnSupplierIDType = New Global.System.Data.DataColumn("SupplierIDType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierIDType)
                Me.columnSupplierIC = New Global.System.Data.DataColumn("SupplierIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierIC)
                Me.columnSupplierSSTNo = New Global.System.Data.DataColumn("SupplierSSTNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierSSTNo)
                Me.columnSupplierTourismTaxNo = New Global.System.Data.DataColumn("SupplierTourismTaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierTourismTaxNo)
                Me.columnSupplierEmail = New Global.System.Data.DataColumn("SupplierEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierEmail)
                Me.columnSupplierMSICCode = New Global.System.Data.DataColumn("SupplierMSICCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierMSICCode)
                Me.columnSupplierActivity = New Global.System.Data.DataColumn("SupplierActivity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierActivity)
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
                Me.columnSupplierContactNo = New Global.System.Data.DataColumn("SupplierContactNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierContactNo)
                Me.columnBuyerContactNo = New Global.System.Data.DataColumn("BuyerContactNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerContactNo)
                Me.columnEInvoiceVersion = New Global.System.Data.DataColumn("EInvoiceVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceVersion)
                Me.columnEInvoiceType = New Global.System.Data.DataColumn("EInvoiceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceType)
                Me.columnEInvoiceCode = New Global.System.Data.DataColumn("EInvoiceCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceCode)
                Me.columnOriEInvoiceRefNo = New Global.System.Data.DataColumn("OriEInvoiceRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOriEInvoiceRefNo)
                ' EInvoiceDate holds a full DateTime, and nothing here strips a time part from it.
                ' If a loaded EInvoiceDate already carries 09:00 and an EInvoiceTime of 14:30:00
                ' is added without taking .Date first, the result is 23:30 on that day instead of
                ' 14:30. DateTimeMode is not set, so it stays at its default of UnspecifiedLocal.
                Me.columnEInvoiceDate = New Global.System.Data.DataColumn("EInvoiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceDate)
                ' EInvoiceTime is a TimeSpan kept apart from the Date in EInvoiceDate. The full
                ' issue moment is EInvoiceDate.Date plus EInvoiceTime: a time of 14:30:00 added to
                ' the date gives 14:30 on that day.
                Me.columnEInvoiceTime = New Global.System.Data.DataColumn("EInvoiceTime", GetType(TimeSpan), Nothing, Global.System.Data.MappingType.Element)
                ' A TimeSpan is not limited to a time of day. A loaded value of 1.02:00:00 is
                ' accepted and, added to EInvoiceDate.Date, lands at 02:00 on the following day. A
                ' negative value moves the moment back before that midnight. In XML the value is
                ' written as an ISO 8601 duration, so 14:30:00 appears as PT14H30M.
                MyBase.Columns.Add(Me.columnEInvoiceTime)
                Me.columnValidationDate = New Global.System.Data.DataColumn("ValidationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                ' ValidationDate is independent of EInvoiceDate. InitClass sets no constraint that
                ' compares them, so a row whose ValidationDate falls before its EInvoiceDate still
                ' loads.
                MyBase.Columns.Add(Me.columnValidationDate)
                Me.columnSupplierDigitalSignature = New Global.System.Data.DataColumn("SupplierDigitalSignature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierDigitalSignature)
                Me.columnCurrencyCode = New Global.System.Data.DataColumn("CurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' CurrencyCode and TaxCurrenyCode are separate free-text columns, each capped at
                ' 50 characters. Nothing here requires them to match each other or to come from
                ' any list of codes.
                MyBase.Columns.Add(Me.columnCurrencyCode)
                ' ExchangeRate, the amount columns and MYRAmount are Decimal, so values are held
                ' without binary floating-point rounding. Any rounding applied to totals shows up
                ' in the values stored, for example in RoundingAmt, not in this table.
                Me.columnExchangeRate = New Global.System.Data.DataColumn("ExchangeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                ' Decimal values are written to XML with invariant formatting. An ExchangeRate of
                ' 4.4725 is written as 4.4725 on every machine, whatever its regional decimal
                ' separator, and reads back as the same exact Decimal.
                MyBase.Columns.Add(Me.columnExchangeRate)
                Me.columnFrequencyOfBilling = New Global.System.Data.DataColumn("FrequencyOfBilling", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFrequencyOfBilling)
                Me.columnBillingPeriod = New Global.System.Data.DataColumn("BillingPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBillingPeriod)
                Me.columnIRBMNo = New Global.System.Data.DataColumn("IRBMNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIRBMNo)
                Me.columnClassification = New Global.System.Data.DataColumn("Classification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClassification)
                Me.columnDescriptionOfProduct = New Global.System.Data.DataColumn("DescriptionOfProduct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescriptionOfProduct)
                Me.columnUnitPrice = New Global.System.Data.DataColumn("UnitPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitPrice)
                Me.columnTaxType = New Global.System.Data.DataColumn("TaxType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxType)
                Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                ' TaxRate, DiscountRate and FeeChargeRate are plain Decimal columns with no range
                ' set. Zero, negative and very large rates all load unchanged.
                MyBase.Columns.Add(Me.columnTaxRate)
                Me.columnTaxAmount = New Global.System.Data.DataColumn("TaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxAmount)
                Me.columnTaxCurrenyCode = New Global.System.Data.DataColumn("TaxCurrenyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxCurrenyCode)
                Me.columnDetailsOfTaxExemption = New Global.System.Data.DataColumn("DetailsOfTaxExemption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDetailsOfTaxExemption)
                Me.columnAmountExemptedFromTax = New Global.System.Data.DataColumn("AmountExemptedFromTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmountExemptedFromTax)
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
                Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                ' Quantity is Decimal, not Integer, so a fractional amount such as 2.5 is kept as
                ' given. Zero and negative quantities are accepted as well.
                MyBase.Columns.Add(Me.columnQuantity)
                Me.columnMeasurement = New Global.System.Data.DataColumn("Measurement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMeasurement)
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
                Me.columnSupplierBankAccountNo = New Global.System.Data.DataColumn("SupplierBankAccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierBankAccountNo)
                Me.columnBuyerBankAccountNo = New Global.System.Data.DataColumn("BuyerBankAccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerBankAccountNo)
                Me.columnPaymentTerms = New Global.System.Data.DataColumn("PaymentTerms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentTerms)
                Me.columnPaymentAmount = New Global.System.Data.DataColumn("PaymentAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentAmount)
                ' TradeDate, PaymentDate, DefaultDt, DefaultDt2 and KeyInDate are further Date
                ' columns. InitClass sets no ordering among them, so a PaymentDate earlier than
                ' TradeDate is stored as it is.
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnPaymentDate = New Global.System.Data.DataColumn("PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentDate)
                Me.columnPaymentReferenceNo = New Global.System.Data.DataColumn("PaymentReferenceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentReferenceNo)
                Me.columnBillReferenceNumber = New Global.System.Data.DataColumn("BillReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBillReferenceNumber)
                Me.columnMYRAmount = New Global.System.Data.DataColumn("MYRAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                ' MYRAmount is a Decimal column of its own. It is loaded beside ExchangeRate and
                ' CurrencyCode, and none of the three is checked against the others here.
                MyBase.Columns.Add(Me.columnMYRAmount)
                Me.columnqCompanyID = New Global.System.Data.DataColumn("qCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCompanyID)
                Me.columnClassCode = New Global.System.Data.DataColumn("ClassCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClassCode)
                Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' BillingStart and BillingEnd are the only Date columns never marked ReadOnly.
                ' They can be changed on a loaded row, whereas TradeDate, PaymentDate and
                ' ValidationDate cannot.
                Me.columnBillingStart = New Global.System.Data.DataColumn("BillingStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBillingStart)
                Me.columnBillingEnd = New Global.System.Data.DataColumn("BillingEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                ' No rule ties BillingEnd to BillingStart, so a row whose end comes before its
                ' start is accepted. Both columns stay writable on loaded rows, so code that
                ' changes one of them can leave the pair in either order.
                MyBase.Columns.Add(Me.columnBillingEnd)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Status has no ReadOnly flag. On a row loaded with AcceptChanges applied, as Fill
                ' does by default, assigning Status moves the row's RowState from Unchanged to
                ' Modified. It stays Modified until AcceptChanges or RejectChanges is called.
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnReturnMsg = New Global.System.Data.DataColumn("ReturnMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' ReturnMsg is String, while ErrorNo beside it is Integer. They are separate
                ' columns, and neither value is derived from the other by this table.
                MyBase.Columns.Add(Me.columnReturnMsg)
                ' ErrorNo and EInvoiceFlag are Integer columns. Values must fit Int32, from
                ' -2147483648 to 2147483647, or conversion fails when the value is set.
                Me.columnErrorNo = New Global.System.Data.DataColumn("ErrorNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                ' An assigned value is converted to Int32 when it is stored. A string "12" is
                ' stored as 12, while "12a" cannot be converted, and the assignment throws an
                ' ArgumentException that names the column and the expected type.
                MyBase.Columns.Add(Me.columnErrorNo)
                Me.columnSourceSystem = New Global.System.Data.DataColumn("SourceSystem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSourceSystem)
                Me.columnEntityCode = New Global.System.Data.DataColumn("EntityCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEntityCode)
                Me.columnBranchCode = New Global.System.Data.DataColumn("BranchCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBranchCode)
                Me.columnEInvoiceFlag = New Global.System.Data.DataColumn("EInvoiceFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                ' EInvoiceFlag is Integer, not Boolean, so any Int32 is stored. The column does
                ' not reject values other than 0 and 1.
                MyBase.Columns.Add(Me.columnEInvoiceFlag)
                Me.columnProductCode = New Global.System.Data.DataColumn("ProductCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProductCode)
                Me.columnTrnCode = New Global.System.Data.DataColumn("TrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnCode)
                Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUserID)
                Me.columnDefaultNo = New Global.System.Data.DataColumn("DefaultNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultNo)
                Me.columnDefaultDt = New Global.System.Data.DataColumn("DefaultDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                ' DefaultNo, DefaultDt and DefaultAmt form a String, Date and Decimal trio at
                ' ordinals 93 to 95. The same trio is repeated as DefaultNo2, DefaultDt2 and
                ' DefaultAmt2 at ordinals 96 to 98.
                MyBase.Columns.Add(Me.columnDefaultDt)
                Me.columnDefaultAmt = New Global.System.Data.DataColumn("DefaultAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultAmt)
                Me.columnDefaultNo2 = New Global.System.Data.DataColumn("DefaultNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultNo2)
                Me.columnDefaultDt2 = New Global.System.Data.DataColumn("DefaultDt2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultDt2)
                Me.columnDefaultAmt2 = New Global.System.Data.DataColumn("DefaultAmt2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultAmt2)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnDefaultNo1 = New Global.System.Data.DataColumn("DefaultNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' DefaultNo1 and DefaultNo3 through DefaultNo6 are appended after KeyInDate, at
                ' ordinals 101 to 105. Ordinal order therefore does not follow the name suffixes:
                ' DefaultNo2 sits at 96, ahead of DefaultNo1 at 101. A loop that reads these
                ' columns by ordinal in suffix order would mix them up.
                MyBase.Columns.Add(Me.columnDefaultNo1)
                Me.columnDefaultNo3 = New Global.System.Data.DataColumn("DefaultNo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultNo3)
                Me.columnDefaultNo4 = New Global.System.Data.DataColumn("DefaultNo4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultNo4)
                Me.columnDefaultNo5 = New Global.System.Data.DataColumn("DefaultNo5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultNo5)
                Me.columnDefaultNo6 = New Global.System.Data.DataColumn("DefaultNo6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDefaultNo6)
                Me.columnEInvoiceType2 = New Global.System.Data.DataColumn("EInvoiceType2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' EInvoiceType2 is at ordinal 106, and the remaining columns ending in 2 follow at
                ' 107 to 113. Each sits far from its counterpart; BuyerCity, for example, is at 27
                ' and BuyerCity2 at 111.
                MyBase.Columns.Add(Me.columnEInvoiceType2)
                Me.columnBuyerBankAccountNo2 = New Global.System.Data.DataColumn("BuyerBankAccountNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerBankAccountNo2)
                Me.columnSupplierBankAccountNo2 = New Global.System.Data.DataColumn("SupplierBankAccountNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSupplierBankAccountNo2)
                Me.columnEInvoiceCode2 = New Global.System.Data.DataColumn("EInvoiceCode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvoiceCode2)
                Me.columnOriEInvoiceRefNo2 = New Global.System.Data.DataColumn("OriEInvoiceRefNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOriEInvoiceRefNo2)
                Me.columnBuyerCity2 = New Global.System.Data.DataColumn("BuyerCity2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerCity2)
                Me.columnBuyerState2 = New Global.System.Data.DataColumn("BuyerState2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyerState2)
                Me.columnBuyerCountry2 = New Global.System.Data.DataColumn("BuyerCountry2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' BuyerCountry2 is the last column appended. The property settings that follow
                ' depend on every field above having been constructed first. Touching a field
                ' before its New DataColumn line has run would raise a NullReferenceException.
                MyBase.Columns.Add(Me.columnBuyerCountry2)
                ' No column sets AllowDBNull, so all 114 keep the default of True and may hold
                ' DBNull. A source row with missing values still loads, and code reading a field
                ' has to allow for DBNull in any column.
                Me.columnqEInvoiceID.ReadOnly = true
                ' qEInvoiceID accepts at most one character. Assigning or loading a longer string
                ' raises an ArgumentException instead of truncating it, so a two-character value
                ' fails the whole row.
                Me.columnqEInvoiceID.MaxLength = 1
                ' ReadOnly is checked only when a value is changed on a row that already belongs
                ' to the table. A row from NewRow can still have every column set before Rows.Add,
                ' and Fill loads values into ReadOnly columns without raising. The flag therefore
                ' guards loaded data, not the loading itself.
                Me.columnSupplierName.ReadOnly = true
                ' MaxLength counts characters of the string. A 300-character SupplierName is
                ' accepted, and a 301-character one raises an ArgumentException on assignment or
                ' load.
                Me.columnSupplierName.MaxLength = 300
                Me.columnBuyerName.ReadOnly = true
                Me.columnBuyerName.MaxLength = 300
                Me.columnSupplierTIN.ReadOnly = true
                Me.columnSupplierTIN.MaxLength = 50
                Me.columnSupplierIDType.ReadOnly = true
                ' SupplierIDType and BuyerIDType have the smallest cap among the party columns, 20
                ' characters. A 21-character ID type is rejected here, even though it would fit in
                ' the 50-character TIN columns.
                Me.columnSupplierIDType.MaxLength = 20
                Me.columnSupplierIC.ReadOnly = true
                ' SupplierIC and BuyerIC allow 71 characters. A 71-character value loads, and a
                ' 72-character one raises an ArgumentException.
                Me.columnSupplierIC.MaxLength = 71
                Me.columnSupplierSSTNo.ReadOnly = true
                Me.columnSupplierSSTNo.MaxLength = 50
                Me.columnSupplierTourismTaxNo.ReadOnly = true
                Me.columnSupplierTourismTaxNo.MaxLength = 50
                Me.columnSupplierEmail.ReadOnly = true
                Me.columnSupplierEmail.MaxLength = 300
                Me.columnSupplierMSICCode.ReadOnly = true
                Me.columnSupplierMSICCode.MaxLength = 50
                Me.columnSupplierActivity.ReadOnly = true
                ' SupplierActivity, SupplierMSICCode and SupplierTourismTaxNo have no buyer
                ' counterpart. Their caps are 300, 50 and 50.
                Me.columnSupplierActivity.MaxLength = 300
                Me.columnBuyerTIN.ReadOnly = true
                Me.columnBuyerTIN.MaxLength = 50
                Me.columnBuyerIDType.ReadOnly = true
                Me.columnBuyerIDType.MaxLength = 20
                Me.columnBuyerIC.ReadOnly = true
                Me.columnBuyerIC.MaxLength = 71
                Me.columnBuyerSSTNo.ReadOnly = true
                Me.columnBuyerSSTNo.MaxLength = 50
                Me.columnBuyerEmail.ReadOnly = true
                Me.columnBuyerEmail.MaxLength = 300
                Me.columnSupplierAddress.ReadOnly = true
                ' Each address column is checked on its own. SupplierAddress, SupplierAddress1 and
                ' SupplierAddress2 can therefore hold 900 characters between them, as long as no
                ' single column goes over 300.
                Me.columnSupplierAddress.MaxLength = 300
                Me.columnSupplierAddress1.ReadOnly = true
                Me.columnSupplierAddress1.MaxLength = 300
                Me.columnSupplierAddress2.ReadOnly = true
                Me.columnSupplierAddress2.MaxLength = 300
                Me.columnSupplierPostalCode.ReadOnly = true
                ' Postal code, city, state and country are capped at 50 characters each, for both
                ' the supplier and the buyer.
                Me.columnSupplierPostalCode.MaxLength = 50
                Me.columnSupplierCity.ReadOnly = true
                Me.columnSupplierCity.MaxLength = 50
                Me.columnSupplierState.ReadOnly = true
                Me.columnSupplierState.MaxLength = 50
                Me.columnSupplierCountry.ReadOnly = true
                Me.columnSupplierCountry.MaxLength = 50
                Me.columnBuyerAddress.ReadOnly = true
                Me.columnBuyerAddress.MaxLength = 300
                Me.columnBuyerAddress1.ReadOnly = true
                Me.columnBuyerAddress1.MaxLength = 300
                Me.columnBuyerAddress2.ReadOnly = true
                Me.columnBuyerAddress2.MaxLength = 300
                Me.columnBuyerPostalCode.ReadOnly = true
                Me.columnBuyerPostalCode.MaxLength = 50
                Me.columnBuyerCity.ReadOnly = true
                Me.columnBuyerCity.MaxLength = 50
                Me.columnBuyerState.ReadOnly = true
                Me.columnBuyerState.MaxLength = 50
                Me.columnBuyerCountry.ReadOnly = true
                Me.columnBuyerCountry.MaxLength = 50
                Me.columnSupplierContactNo.ReadOnly = true
                Me.columnSupplierContactNo.MaxLength = 50
                Me.columnBuyerContactNo.ReadOnly = true
                Me.columnBuyerContactNo.MaxLength = 50
                Me.columnEInvoiceVersion.ReadOnly = true
                ' EInvoiceVersion, EInvoiceType, EInvoiceCode and OriEInvoiceRefNo share the
                ' 50-character cap. EInvoiceCode2 and OriEInvoiceRefNo2 further down match it.
                Me.columnEInvoiceVersion.MaxLength = 50
                Me.columnEInvoiceType.ReadOnly = true
                Me.columnEInvoiceType.MaxLength = 50
                Me.columnEInvoiceCode.ReadOnly = true
                Me.columnEInvoiceCode.MaxLength = 50
                Me.columnOriEInvoiceRefNo.ReadOnly = true
                Me.columnOriEInvoiceRefNo.MaxLength = 50
                ' Date, TimeSpan, Decimal and Integer columns get ReadOnly but no MaxLength.
                ' MaxLength applies only to string columns and stays at -1, meaning no limit, for
                ' the rest. Decimal precision and scale are therefore not checked by this table.
                Me.columnEInvoiceDate.ReadOnly = true
                Me.columnEInvoiceTime.ReadOnly = true
                Me.columnValidationDate.ReadOnly = true
                Me.columnSupplierDigitalSignature.ReadOnly = true
                ' SupplierDigitalSignature stops at 100 characters, a third of the 300 allowed for
                ' names and emails. A 101-character signature string is rejected when it is set or
                ' loaded.
                Me.columnSupplierDigitalSignature.MaxLength = 100
                Me.columnCurrencyCode.ReadOnly = true
                Me.columnCurrencyCode.MaxLength = 50
                Me.columnExchangeRate.ReadOnly = true
                ' ExchangeRate gets ReadOnly but no MaxLength. Its only check on assignment is
                ' conversion to Decimal: a text value such as 4.47 converts, while abc fails with
                ' an ArgumentException.
                Me.columnFrequencyOfBilling.ReadOnly = true
                Me.columnFrequencyOfBilling.MaxLength = 50
                Me.columnBillingPeriod.ReadOnly = true
                ' BillingPeriod allows 150 characters, while FrequencyOfBilling allows 50. A
                ' period written as free text must stay within 150.
                Me.columnBillingPeriod.MaxLength = 150
                Me.columnIRBMNo.ReadOnly = true
                Me.columnIRBMNo.MaxLength = 50
                Me.columnClassification.ReadOnly = true
                Me.columnClassification.MaxLength = 50
                Me.columnDescriptionOfProduct.ReadOnly = true
                ' DescriptionOfProduct is capped at 300 characters, the same as Measurement,
                ' DetailsOfTaxExemption and PaymentTerms.
                Me.columnDescriptionOfProduct.MaxLength = 300
                Me.columnUnitPrice.ReadOnly = true
                Me.columnTaxType.ReadOnly = true
                Me.columnTaxType.MaxLength = 50
                Me.columnTaxRate.ReadOnly = true
                Me.columnTaxAmount.ReadOnly = true
                Me.columnTaxCurrenyCode.ReadOnly = true
                Me.columnTaxCurrenyCode.MaxLength = 50
                Me.columnDetailsOfTaxExemption.ReadOnly = true
                Me.columnDetailsOfTaxExemption.MaxLength = 300
                Me.columnAmountExemptedFromTax.ReadOnly = true
                Me.columnSubTotal.ReadOnly = true
                Me.columnTotalExcludeTax.ReadOnly = true
                Me.columnTotalIncludeTax.ReadOnly = true
                Me.columnTotalNetAmt.ReadOnly = true
                Me.columnTotalPayableAmt.ReadOnly = true
                Me.columnRoundingAmt.ReadOnly = true
                Me.columnTotalTaxAmtPerTaxType.ReadOnly = true
                Me.columnQuantity.ReadOnly = true
                Me.columnMeasurement.ReadOnly = true
                Me.columnMeasurement.MaxLength = 300
                Me.columnDiscountRate.ReadOnly = true
                Me.columnDiscountAmount.ReadOnly = true
                Me.columnFeeChargeRate.ReadOnly = true
                Me.columnFeeChargeAmt.ReadOnly = true
                Me.columnPaymentMode.ReadOnly = true
                Me.columnPaymentMode.MaxLength = 50
                Me.columnSupplierBankAccountNo.ReadOnly = true
                ' Bank account numbers for both parties allow 150 characters, three times the 50
                ' of most code fields. PaymentReferenceNo and BillReferenceNumber have the same
                ' 150 limit.
                Me.columnSupplierBankAccountNo.MaxLength = 150
                Me.columnBuyerBankAccountNo.ReadOnly = true
                Me.columnBuyerBankAccountNo.MaxLength = 150
                Me.columnPaymentTerms.ReadOnly = true
                Me.columnPaymentTerms.MaxLength = 300
                Me.columnPaymentAmount.ReadOnly = true
                ' PaymentAmount is text of up to 30 characters, while the other money columns are
                ' Decimal. It has to be parsed before it is compared with or added to SubTotal,
                ' TotalPayableAmt or MYRAmount.
                Me.columnPaymentAmount.MaxLength = 30
                Me.columnTradeDate.ReadOnly = true
                Me.columnPaymentDate.ReadOnly = true
                Me.columnPaymentReferenceNo.ReadOnly = true
                Me.columnPaymentReferenceNo.MaxLength = 150
                Me.columnBillReferenceNumber.ReadOnly = true
                Me.columnBillReferenceNumber.MaxLength = 150
                Me.columnMYRAmount.ReadOnly = true
                Me.columnqCompanyID.ReadOnly = true
                ' The code columns have tight caps: qCompanyID and ClassCode 10, qFundCode 15,
                ' GLCode 30. An 11-character company ID, for instance, is rejected with an
                ' ArgumentException.
                Me.columnqCompanyID.MaxLength = 10
                Me.columnClassCode.ReadOnly = true
                Me.columnClassCode.MaxLength = 10
                Me.columnGLCode.ReadOnly = true
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.ReadOnly = true
                Me.columnqFundCode.MaxLength = 15
                ' Status is the only column from qEInvoiceID through EInvoiceType2 left without
                ' ReadOnly, apart from BillingStart and BillingEnd. Every other column in that
                ' range throws ReadOnlyException when changed on a row that is already in the
                ' table, so Status is where a loaded row can still be updated in place. Strings
                ' longer than 50 characters are still rejected here.
                Me.columnStatus.MaxLength = 50
                Me.columnReturnMsg.ReadOnly = true
                ' ReturnMsg has the same one-character cap. Any message text longer than that is
                ' rejected with an ArgumentException when it is set or loaded, not cut short.
                Me.columnReturnMsg.MaxLength = 1
                Me.columnErrorNo.ReadOnly = true
                Me.columnSourceSystem.ReadOnly = true
                ' SourceSystem, EntityCode, BranchCode, ProductCode, TrnCode, UserID and KeyInBy
                ' all share a 30-character limit.
                Me.columnSourceSystem.MaxLength = 30
                Me.columnEntityCode.ReadOnly = true
                Me.columnEntityCode.MaxLength = 30
                Me.columnBranchCode.ReadOnly = true
                Me.columnBranchCode.MaxLength = 30
                Me.columnEInvoiceFlag.ReadOnly = true
                Me.columnProductCode.ReadOnly = true
                Me.columnProductCode.MaxLength = 30
                Me.columnTrnCode.ReadOnly = true
                Me.columnTrnCode.MaxLength = 30
                Me.columnUserID.ReadOnly = true
                Me.columnUserID.MaxLength = 30
                Me.columnDefaultNo.ReadOnly = true
                Me.columnDefaultNo.MaxLength = 50
                Me.columnDefaultDt.ReadOnly = true
                ' DefaultAmt and DefaultAmt2 are Decimal like the other amounts. Like DefaultDt,
                ' DefaultDt2 and KeyInDate, they get ReadOnly and nothing else.
                Me.columnDefaultAmt.ReadOnly = true
                Me.columnDefaultNo2.ReadOnly = true
                Me.columnDefaultNo2.MaxLength = 50
                Me.columnDefaultDt2.ReadOnly = true
                Me.columnDefaultAmt2.ReadOnly = true
                Me.columnKeyInBy.ReadOnly = true
                Me.columnKeyInBy.MaxLength = 30
                Me.columnKeyInDate.ReadOnly = true
                Me.columnDefaultNo1.ReadOnly = true
                ' DefaultNo1 and DefaultNo3 through DefaultNo6 each take one character, while
                ' DefaultNo and DefaultNo2 take 50. For example, "AB" fits DefaultNo2 but raises
                ' an ArgumentException in DefaultNo1.
                Me.columnDefaultNo1.MaxLength = 1
                Me.columnDefaultNo3.ReadOnly = true
                Me.columnDefaultNo3.MaxLength = 1
                Me.columnDefaultNo4.ReadOnly = true
                Me.columnDefaultNo4.MaxLength = 1
                Me.columnDefaultNo5.ReadOnly = true
                Me.columnDefaultNo5.MaxLength = 1
                Me.columnDefaultNo6.ReadOnly = true
                Me.columnDefaultNo6.MaxLength = 1
                ' EInvoiceType2 is the last column marked ReadOnly. Counting Status, BillingStart,
                ' BillingEnd and the seven columns after this one, exactly ten of the 114 columns
                ' can still be written on a loaded row.
                Me.columnEInvoiceType2.ReadOnly = true
                ' EInvoiceType2 is capped at 2 characters against 50 for EInvoiceType. A value
                ' copied from EInvoiceType into EInvoiceType2 therefore only fits if it is at most
                ' 2 characters long.
                Me.columnEInvoiceType2.MaxLength = 2
                ' From here on, the columns ending in 2 get a length limit but no ReadOnly flag.
                ' Unlike BuyerBankAccountNo, SupplierBankAccountNo, EInvoiceCode,
                ' OriEInvoiceRefNo, BuyerCity, BuyerState and BuyerCountry above, they can still
                ' be changed on rows already in the table. Their limits match those counterparts,
                ' 150 and 50, so a value copied across always fits.
                Me.columnBuyerBankAccountNo2.MaxLength = 150
                Me.columnSupplierBankAccountNo2.MaxLength = 150
                ' MaxLength is set here while the table is still empty, so no stored value can
                ' conflict with it. Changing MaxLength later on a filled table throws if a stored
                ' value is already longer than the new cap, for example lowering EInvoiceCode2 to
                ' 10 while a 12-character code is present.
                Me.columnEInvoiceCode2.MaxLength = 50
                Me.columnOriEInvoiceRefNo2.MaxLength = 50
                ' A MaxLength also appears in the schema written by WriteXmlSchema, as a maxLength
                ' restriction on that element. Anything that validates against that schema sees
                ' the same 50-character limit for BuyerCity2.
                Me.columnBuyerCity2.MaxLength = 50
                Me.columnBuyerState2.MaxLength = 50
                ' InitClass sets no DefaultValue on any column, so a row from NewRow starts with
                ' DBNull in all 114 columns until values are assigned. It also creates no primary
                ' key or unique constraint, so two rows with the same qEInvoiceID both load into
                ' the table.
                Me.columnBuyerCountry2.MaxLength = 50
            End Sub
            
        End Class
        
    End Class
    
End Namespace
