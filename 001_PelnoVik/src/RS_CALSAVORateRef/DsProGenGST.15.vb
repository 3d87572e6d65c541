' Holds rows for an e-invoice record, one table nested in the DsProGenGST data set, with supplier,
' buyer, tax, payment and bookkeeping columns. Addsp_GenerateEInvoiceRow builds a detached row,
' fills every column at once by position and appends it, so callers get a populated row back in a
' single call. Clone and CreateInstance together make copies come back as this typed table rather
' than a plain DataTable. InitVars binds the cached column fields to the columns by name and must
' run on any copy before its fields are used. Option Strict Off allows implicit narrowing
' conversions and late binding in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GenerateEInvoiceDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenerateEInvoiceRow)
            
            ''' <summary>
            ''' Builds a complete row from positional arguments and adds it to the table. It works
            ''' by assigning an object array to ItemArray, which maps element i to column i, so the
            ''' argument order must match the table's column order exactly. A mismatch puts values
            ''' in the wrong columns or throws if a value cannot be converted to the column type.
            ''' Date, Decimal, Integer and TimeSpan arguments are value types and cannot be Nothing,
            ''' so this overload cannot leave those columns as DBNull. A Date passed as Nothing
            ''' arrives as Date.MinValue, not as an empty value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GenerateEInvoiceRow( _
                        ByVal qEInvoiceID As String,  _
                        ByVal SupplierName As String,  _
                        ByVal BuyerName As String,  _
                        ByVal SupplierTIN As String,  _
                        ByVal SupplierIDType As String,  _
                        ByVal SupplierIC As String,  _
                        ByVal SupplierSSTNo As String,  _
                        ByVal SupplierTourismTaxNo As String,  _
                        ByVal SupplierEmail As String,  _
                        ByVal SupplierMSICCode As String,  _
                        ByVal SupplierActivity As String,  _
                        ByVal BuyerTIN As String,  _
                        ByVal BuyerIDType As String,  _
                        ByVal BuyerIC As String,  _
                        ByVal BuyerSSTNo As String,  _
                        ByVal BuyerEmail As String,  _
                        ByVal SupplierAddress As String,  _
                        ByVal SupplierAddress1 As String,  _
                        ByVal SupplierAddress2 As String,  _
                        ByVal SupplierPostalCode As String,  _
                        ByVal SupplierCity As String,  _
                        ByVal SupplierState As String,  _
                        ByVal SupplierCountry As String,  _
                        ByVal BuyerAddress As String,  _
                        ByVal BuyerAddress1 As String,  _
                        ByVal BuyerAddress2 As String,  _
                        ByVal BuyerPostalCode As String,  _
                        ByVal BuyerCity As String,  _
                        ByVal BuyerState As String,  _
                        ByVal BuyerCountry As String,  _
                        ByVal SupplierContactNo As String,  _
                        ByVal BuyerContactNo As String,  _
                        ByVal EInvoiceVersion As String,  _
                        ByVal EInvoiceType As String,  _
                        ByVal EInvoiceCode As String,  _
                        ByVal OriEInvoiceRefNo As String,  _
                        ByVal EInvoiceDate As Date,  _
                        ByVal EInvoiceTime As System.TimeSpan,  _
                        ByVal ValidationDate As Date,  _
                        ByVal SupplierDigitalSignature As String,  _
                        ByVal CurrencyCode As String,  _
                        ByVal ExchangeRate As Decimal,  _
                        ByVal FrequencyOfBilling As String,  _
                        ByVal BillingPeriod As String,  _
                        ByVal IRBMNo As String,  _
                        ByVal Classification As String,  _
                        ByVal DescriptionOfProduct As String,  _
                        ByVal UnitPrice As Decimal,  _
                        ByVal TaxType As String,  _
                        ByVal TaxRate As Decimal,  _
                        ByVal TaxAmount As Decimal,  _
                        ByVal TaxCurrenyCode As String,  _
                        ByVal DetailsOfTaxExemption As String,  _
                        ByVal AmountExemptedFromTax As Decimal,  _
                        ByVal SubTotal As Decimal,  _
                        ByVal TotalExcludeTax As Decimal,  _
                        ByVal TotalIncludeTax As Decimal,  _
                        ByVal TotalNetAmt As Decimal,  _
                        ByVal TotalPayableAmt As Decimal,  _
                        ByVal RoundingAmt As Decimal,  _
                        ByVal TotalTaxAmtPerTaxType As Decimal,  _
                        ByVal Quantity As Decimal,  _
                        ByVal Measurement As String,  _
                        ByVal DiscountRate As Decimal,  _
                        ByVal DiscountAmount As Decimal,  _
                        ByVal FeeChargeRate As Decimal,  _
                        ByVal FeeChargeAmt As Decimal,  _
                        ByVal PaymentMode As String,  _
                        ByVal SupplierBankAccountNo As String,  _
                        ByVal BuyerBankAccountNo As String,  _
                        ByVal PaymentTerms As String,  _
                        ByVal PaymentAmount As String,  _
                        ByVal TradeDate As Date,  _
                        ByVal PaymentDate As Date,  _
                        ByVal PaymentReferenceNo As String,  _
                        ByVal BillReferenceNumber As String,  _
                        ByVal MYRAmount As Decimal,  _
                        ByVal qCompanyID As String,  _
                        ByVal ClassCode As String,  _
                        ByVal GLCode As String,  _
                        ByVal qFundCode As String,  _
                        ByVal BillingStart As Date,  _
                        ByVal BillingEnd As Date,  _
                        ByVal Status As String,  _
                        ByVal ReturnMsg As String,  _
                        ByVal ErrorNo As Integer,  _
                        ByVal SourceSystem As String,  _
                        ByVal EntityCode As String,  _
                        ByVal BranchCode As String,  _
                        ByVal EInvoiceFlag As Integer,  _
                        ByVal ProductCode As String,  _
                        ByVal TrnCode As String,  _
                        ByVal UserID As String,  _
                        ByVal DefaultNo As String,  _
                        ByVal DefaultDt As Date,  _
                        ByVal DefaultAmt As Decimal,  _
                        ByVal DefaultNo2 As String,  _
                        ByVal DefaultDt2 As Date,  _
                        ByVal DefaultAmt2 As Decimal,  _
                        ByVal KeyInBy As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal DefaultNo1 As String,  _
                        ByVal DefaultNo3 As String,  _
                        ByVal DefaultNo4 As String,  _
                        ByVal DefaultNo5 As String,  _
                        ByVal DefaultNo6 As String,  _
                        ByVal EInvoiceType2 As String,  _
                        ByVal BuyerBankAccountNo2 As String,  _
                        ByVal SupplierBankAccountNo2 As String,  _
                        ByVal EInvoiceCode2 As String,  _
                        ByVal OriEInvoiceRefNo2 As String,  _
                        ByVal BuyerCity2 As String,  _
                        ByVal BuyerState2 As String,  _
                        ByVal BuyerCountry2 As String) As sp_GenerateEInvoiceRow
                ' NewRow gives a row that carries this table's schema and column defaults but is
                ' detached. It does not count in Rows until the Add call below.
                Dim rowsp_GenerateEInvoiceRow As sp_GenerateEInvoiceRow = CType(Me.NewRow,sp_GenerateEInvoiceRow)
                ' The array order is the column order. For example, qEInvoiceID is element 0 and
                ' lands in column 0, and BuyerCountry2 is the last element and lands in the last
                ' column. DefaultNo1 sits after KeyInDate here rather than next to DefaultNo, so
                ' any reordering must follow the column positions and not the names. PaymentAmount
                ' is passed as a String while the other amounts are Decimal, so its column
                ' receives text.
                Dim columnValuesArray() As Object = New Object() {qEInvoiceID, SupplierName, BuyerName, SupplierTIN, SupplierIDType, SupplierIC, SupplierSSTNo, SupplierTourismTaxNo, SupplierEmail, SupplierMSICCode, SupplierActivity, BuyerTIN, BuyerIDType, BuyerIC, BuyerSSTNo, BuyerEmail, SupplierAddress, SupplierAddress1, SupplierAddress2, SupplierPostalCode, SupplierCity, SupplierState, SupplierCountry, BuyerAddress, BuyerAddress1, BuyerAddress2, BuyerPostalCode, BuyerCity, BuyerState, BuyerCountry, SupplierContactNo, BuyerContactNo, EInvoiceVersion, EInvoiceType, EInvoiceCode, OriEInvoiceRefNo, EInvoiceDate, EInvoiceTime, ValidationDate, SupplierDigitalSignature, CurrencyCode, ExchangeRate, FrequencyOfBilling, BillingPeriod, IRBMNo, Classification, DescriptionOfProduct, UnitPrice, TaxType, TaxRate, TaxAmount, TaxCurrenyCode, DetailsOfTaxExemption, AmountExemptedFromTax, SubTotal, TotalExcludeTax, TotalIncludeTax, TotalNetAmt, TotalPayableAmt, RoundingAmt, TotalTaxAmtPerTaxType, Quantity, Measurement, DiscountRate, DiscountAmount, FeeChargeRate, FeeChargeAmt, PaymentMode, SupplierBankAccountNo, BuyerBankAccountNo, PaymentTerms, PaymentAmount, TradeDate, PaymentDate, PaymentReferenceNo, BillReferenceNumber, MYRAmount, qCompanyID, ClassCode, GLCode, qFundCode, BillingStart, BillingEnd, Status, ReturnMsg, ErrorNo, SourceSystem, EntityCode, BranchCode, EInvoiceFlag, ProductCode, TrnCode, UserID, DefaultNo, DefaultDt, DefaultAmt, DefaultNo2, DefaultDt2, DefaultAmt2, KeyInBy, KeyInDate, DefaultNo1, DefaultNo3, DefaultNo4, DefaultNo5, DefaultNo6, EInvoiceType2, BuyerBankAccountNo2, SupplierBankAccountNo2, EInvoiceCode2, OriEInvoiceRefNo2, BuyerCity2, BuyerState2, BuyerCountry2}
                ' Assigning ItemArray writes every field in one step and converts each value to
                ' its column's DataType. An array longer than the column count throws here, before
                ' the row is added.
                rowsp_GenerateEInvoiceRow.ItemArray = columnValuesArray
                ' Adding the row attaches it with RowState Added. Any constraints the columns
                ' carry are checked at this point, and a violation throws, leaving the row
                ' detached.
                Me.Rows.Add(rowsp_GenerateEInvoiceRow)
                ' Returns the attached row itself, so the caller's later edits change the table's
                ' data directly.
                Return rowsp_GenerateEInvoiceRow
            End Function
            
            ''' <summary>
            ''' Copies the table's structure, not its rows. The base Clone builds the new table
            ''' through CreateInstance, so the copy keeps this typed class, and InitVars then makes
            ''' its cached fields refer to the copy's own columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The cast holds only because CreateInstance returns this class. If that override
                ' returned a plain DataTable, this line would throw InvalidCastException.
                Dim cln As sp_GenerateEInvoiceDataTable = CType(MyBase.Clone,sp_GenerateEInvoiceDataTable)
                ' Without this step, the copy's column fields would not be bound to the columns
                ' the copy actually holds after cloning.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a fresh empty table of the same
            ''' kind, for example during Clone. Returning the typed class here is what lets copies
            ''' stay typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_GenerateEInvoiceDataTable()
            End Function
            
            ''' <summary>
            ''' Caches a reference to each column by looking it up by name in Columns. The order of
            ''' the lookups does not matter, unlike the argument order in Addsp_GenerateEInvoiceRow.
            ''' A name lookup that finds no column yields Nothing rather than throwing, so a renamed
            ''' column leaves its field unset without any error here. Call this after the columns
            ''' exist and again after cloning.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The key-like identifier column comes first in the table, matching element 0 of
                ' the array built in Addsp_GenerateEInvoiceRow.
                Me.columnqEInvoiceID = MyBase.Columns("qEInvoiceID")
                Me.columnSupplierName = MyBase.Columns("SupplierName")
                Me.columnBuyerName = MyBase.Columns("BuyerName")
                Me.columnSupplierTIN = MyBase.Columns("SupplierTIN")
                Me.columnSupplierIDType = MyBase.Columns("SupplierIDType")
                Me.columnSupplierIC = MyBase.Columns("SupplierIC")
                Me.columnSupplierSSTNo = MyBase.Columns("SupplierSSTNo")
                Me.columnSupplierTourismTaxNo = MyBase.Columns("SupplierTourismTaxNo")
                Me.columnSupplierEmail = MyBase.Columns("SupplierEmail")
                Me.columnSupplierMSICCode = MyBase.Columns("SupplierMSICCode")
                Me.columnSupplierActivity = MyBase.Columns("SupplierActivity")
                ' Buyer identity columns mirror the supplier ones above in the same sequence.
                ' Keeping the two groups parallel keeps the positional Add arguments easy to check
                ' against each other.
                Me.columnBuyerTIN = MyBase.Columns("BuyerTIN")
                Me.columnBuyerIDType = MyBase.Columns("BuyerIDType")
                Me.columnBuyerIC = MyBase.Columns("BuyerIC")
                Me.columnBuyerSSTNo = MyBase.Columns("BuyerSSTNo")
                Me.columnBuyerEmail = MyBase.Columns("BuyerEmail")
                ' The address blocks hold three address lines plus postal code, city, state and
                ' country for each party. The later BuyerCity2, BuyerState2 and BuyerCountry2
                ' columns are separate columns, not aliases of these.
                Me.columnSupplierAddress = MyBase.Columns("SupplierAddress")
                Me.columnSupplierAddress1 = MyBase.Columns("SupplierAddress1")
                Me.columnSupplierAddress2 = MyBase.Columns("SupplierAddress2")
                Me.columnSupplierPostalCode = MyBase.Columns("SupplierPostalCode")
                Me.columnSupplierCity = MyBase.Columns("SupplierCity")
                Me.columnSupplierState = MyBase.Columns("SupplierState")
                Me.columnSupplierCountry = MyBase.Columns("SupplierCountry")
                Me.columnBuyerAddress = MyBase.Columns("BuyerAddress")
                Me.columnBuyerAddress1 = MyBase.Columns("BuyerAddress1")
                Me.columnBuyerAddress2 = MyBase.Columns("BuyerAddress2")
                Me.columnBuyerPostalCode = MyBase.Columns("BuyerPostalCode")
                Me.columnBuyerCity = MyBase.Columns("BuyerCity")
                Me.columnBuyerState = MyBase.Columns("BuyerState")
                Me.columnBuyerCountry = MyBase.Columns("BuyerCountry")
                Me.columnSupplierContactNo = MyBase.Columns("SupplierContactNo")
                Me.columnBuyerContactNo = MyBase.Columns("BuyerContactNo")
                Me.columnEInvoiceVersion = MyBase.Columns("EInvoiceVersion")
                Me.columnEInvoiceType = MyBase.Columns("EInvoiceType")
                Me.columnEInvoiceCode = MyBase.Columns("EInvoiceCode")
                Me.columnOriEInvoiceRefNo = MyBase.Columns("OriEInvoiceRefNo")
                ' EInvoiceDate and EInvoiceTime are separate columns. The Add method fills the
                ' time column from a TimeSpan, so the date column's value carries no time-of-day
                ' meaning of its own here.
                Me.columnEInvoiceDate = MyBase.Columns("EInvoiceDate")
                Me.columnEInvoiceTime = MyBase.Columns("EInvoiceTime")
                Me.columnValidationDate = MyBase.Columns("ValidationDate")
                Me.columnSupplierDigitalSignature = MyBase.Columns("SupplierDigitalSignature")
                Me.columnCurrencyCode = MyBase.Columns("CurrencyCode")
                ' ExchangeRate is supplied as Decimal, like the amount columns that follow, so
                ' rates and money keep exact decimal values rather than binary floating point.
                Me.columnExchangeRate = MyBase.Columns("ExchangeRate")
                Me.columnFrequencyOfBilling = MyBase.Columns("FrequencyOfBilling")
                Me.columnBillingPeriod = MyBase.Columns("BillingPeriod")
                Me.columnIRBMNo = MyBase.Columns("IRBMNo")
                Me.columnClassification = MyBase.Columns("Classification")
                Me.columnDescriptionOfProduct = MyBase.Columns("DescriptionOfProduct")
                Me.columnUnitPrice = MyBase.Columns("UnitPrice")
                Me.columnTaxType = MyBase.Columns("TaxType")
                Me.columnTaxRate = MyBase.Columns("TaxRate")
                Me.columnTaxAmount = MyBase.Columns("TaxAmount")
                ' The column name is spelled TaxCurrenyCode. A lookup must use this exact
                ' spelling, or the field is left Nothing.
                Me.columnTaxCurrenyCode = MyBase.Columns("TaxCurrenyCode")
                Me.columnDetailsOfTaxExemption = MyBase.Columns("DetailsOfTaxExemption")
                Me.columnAmountExemptedFromTax = MyBase.Columns("AmountExemptedFromTax")
                ' The totals columns are filled only from the values the caller passes to the Add
                ' method. Nothing in this table computes them from the line amounts, so any
                ' consistency between them is the caller's responsibility.
                Me.columnSubTotal = MyBase.Columns("SubTotal")
                Me.columnTotalExcludeTax = MyBase.Columns("TotalExcludeTax")
                Me.columnTotalIncludeTax = MyBase.Columns("TotalIncludeTax")
                Me.columnTotalNetAmt = MyBase.Columns("TotalNetAmt")
                Me.columnTotalPayableAmt = MyBase.Columns("TotalPayableAmt")
                Me.columnRoundingAmt = MyBase.Columns("RoundingAmt")
                Me.columnTotalTaxAmtPerTaxType = MyBase.Columns("TotalTaxAmtPerTaxType")
                Me.columnQuantity = MyBase.Columns("Quantity")
                Me.columnMeasurement = MyBase.Columns("Measurement")
                Me.columnDiscountRate = MyBase.Columns("DiscountRate")
                Me.columnDiscountAmount = MyBase.Columns("DiscountAmount")
                Me.columnFeeChargeRate = MyBase.Columns("FeeChargeRate")
                Me.columnFeeChargeAmt = MyBase.Columns("FeeChargeAmt")
                Me.columnPaymentMode = MyBase.Columns("PaymentMode")
                Me.columnSupplierBankAccountNo = MyBase.Columns("SupplierBankAccountNo")
                Me.columnBuyerBankAccountNo = MyBase.Columns("BuyerBankAccountNo")
                Me.columnPaymentTerms = MyBase.Columns("PaymentTerms")
                ' PaymentAmount is looked up like the others, but it is the one amount filled from
                ' a String in the Add method, so code reading it should not assume a numeric
                ' value.
                Me.columnPaymentAmount = MyBase.Columns("PaymentAmount")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnPaymentDate = MyBase.Columns("PaymentDate")
                Me.columnPaymentReferenceNo = MyBase.Columns("PaymentReferenceNo")
                Me.columnBillReferenceNumber = MyBase.Columns("BillReferenceNumber")
                Me.columnMYRAmount = MyBase.Columns("MYRAmount")
                ' The company, class, GL and fund codes are plain string columns. Like every
                ' column here, they are bound by name, independent of where they sit among the Add
                ' arguments.
                Me.columnqCompanyID = MyBase.Columns("qCompanyID")
                Me.columnClassCode = MyBase.Columns("ClassCode")
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnBillingStart = MyBase.Columns("BillingStart")
                Me.columnBillingEnd = MyBase.Columns("BillingEnd")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnReturnMsg = MyBase.Columns("ReturnMsg")
                ' ErrorNo is filled from an Integer in the Add method, and Status and ReturnMsg
                ' from strings. All three arrive together with the invoice data in one row rather
                ' than in a separate result.
                Me.columnErrorNo = MyBase.Columns("ErrorNo")
                Me.columnSourceSystem = MyBase.Columns("SourceSystem")
                Me.columnEntityCode = MyBase.Columns("EntityCode")
                Me.columnBranchCode = MyBase.Columns("BranchCode")
                ' EInvoiceFlag is the other Integer-typed column besides ErrorNo. A caller must
                ' supply a number for it when using the Add method.
                Me.columnEInvoiceFlag = MyBase.Columns("EInvoiceFlag")
                Me.columnProductCode = MyBase.Columns("ProductCode")
                Me.columnTrnCode = MyBase.Columns("TrnCode")
                Me.columnUserID = MyBase.Columns("UserID")
                ' The DefaultNo, DefaultDt and DefaultAmt columns come in numbered sets. Their Add
                ' argument order runs DefaultNo, DefaultDt, DefaultAmt, then the 2 set, then
                ' KeyInBy and KeyInDate, and only then DefaultNo1 and DefaultNo3 to DefaultNo6.
                Me.columnDefaultNo = MyBase.Columns("DefaultNo")
                Me.columnDefaultDt = MyBase.Columns("DefaultDt")
                Me.columnDefaultAmt = MyBase.Columns("DefaultAmt")
                Me.columnDefaultNo2 = MyBase.Columns("DefaultNo2")
                Me.columnDefaultDt2 = MyBase.Columns("DefaultDt2")
                Me.columnDefaultAmt2 = MyBase.Columns("DefaultAmt2")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                ' KeyInDate, like the other Date columns, cannot be left empty through the Add
                ' method. A caller with no date gets Date.MinValue stored.
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnDefaultNo1 = MyBase.Columns("DefaultNo1")
                Me.columnDefaultNo3 = MyBase.Columns("DefaultNo3")
                Me.columnDefaultNo4 = MyBase.Columns("DefaultNo4")
                Me.columnDefaultNo5 = MyBase.Columns("DefaultNo5")
                Me.columnDefaultNo6 = MyBase.Columns("DefaultNo6")
                ' The columns suffixed 2 are distinct columns placed at the end of the table. They
                ' must stay last in the Add array for the positions to keep matching.
                Me.columnEInvoiceType2 = MyBase.Columns("EInvoiceType2")
                Me.columnBuyerBankAccountNo2 = MyBase.Columns("BuyerBankAccountNo2")
                Me.columnSupplierBankAccountNo2 = MyBase.Columns("SupplierBankAccountNo2")
                Me.columnEInvoiceCode2 = MyBase.Columns("EInvoiceCode2")
                Me.columnOriEInvoiceRefNo2 = MyBase.Columns("OriEInvoiceRefNo2")
                Me.columnBuyerCity2 = MyBase.Columns("BuyerCity2")
                Me.columnBuyerState2 = MyBase.Columns("BuyerState2")
                ' This is the final lookup. A column added to the table's schema without a
                ' matching line here has no cached field, even though the Add method could still
                ' fill it by position.
                Me.columnBuyerCountry2 = MyBase.Columns("BuyerCountry2")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
