' Defines part of a typed DataTable for credit-note rows, holding supplier, buyer, tax, amount,
' payment and bookkeeping fields. A row is built by passing every field to the add method, which
' packs them into one positional array, assigns it to a fresh row and attaches the row to the
' table. Cloning copies the schema through the base DataTable, which calls CreateInstance to get
' an object of this type, and then InitVars rebinds the cached column fields to the copy's own
' columns. InitVars must run whenever the column collection is replaced, or the cached fields keep
' pointing at another table's columns or stay Nothing. Option Strict Off permits implicit
' narrowing conversions and late binding, while Option Explicit On still requires every variable
' to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits DataSet
        
        Partial Public Class sp_GenerateCreditNoteDataTable
            Inherits TypedTableBase(Of sp_GenerateCreditNoteRow)
            
            ''' <summary>
            ''' Creates, fills and attaches one row in a single call. Every field is a required,
            ''' non-optional parameter of a value type or String, so the Date, Decimal, Integer and
            ''' TimeSpan arguments can never carry DBNull. A caller who needs empty cells must use
            ''' NewRow, set the cells itself and then add the row. DebuggerNonUserCode makes the
            ''' debugger step over this body by default, so breakpoints or exceptions inside it may
            ''' appear at the call site instead.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GenerateCreditNoteRow( _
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
                        ByVal BuyerCountry2 As String) As sp_GenerateCreditNoteRow
                ' NewRow builds a detached row that already has this table's schema, and the CType
                ' cast succeeds only because this table produces rows of its own row type. A
                ' detached row is not checked against unique or other constraints, so nothing is
                ' validated until it is added below.
                Dim rowsp_GenerateCreditNoteRow As sp_GenerateCreditNoteRow = CType(Me.NewRow,sp_GenerateCreditNoteRow)
                ' The order of this array, not the parameter names, decides where each value
                ' lands. ItemArray fills columns by position, so element N goes into column N. For
                ' example, ExchangeRate is the 42nd element (index 41), so it is stored in
                ' whatever column sits at index 41. If the table's column order ever changes, this
                ' list must be reordered to match, or values go into the wrong columns or fail
                ' conversion.
                Dim columnValuesArray() As Object = New Object() {qEInvoiceID, SupplierName, BuyerName, SupplierTIN, SupplierIDType, SupplierIC, SupplierSSTNo, SupplierTourismTaxNo, SupplierEmail, SupplierMSICCode, SupplierActivity, BuyerTIN, BuyerIDType, BuyerIC, BuyerSSTNo, BuyerEmail, SupplierAddress, SupplierAddress1, SupplierAddress2, SupplierPostalCode, SupplierCity, SupplierState, SupplierCountry, BuyerAddress, BuyerAddress1, BuyerAddress2, BuyerPostalCode, BuyerCity, BuyerState, BuyerCountry, SupplierContactNo, BuyerContactNo, EInvoiceVersion, EInvoiceType, EInvoiceCode, OriEInvoiceRefNo, EInvoiceDate, EInvoiceTime, ValidationDate, SupplierDigitalSignature, CurrencyCode, ExchangeRate, FrequencyOfBilling, BillingPeriod, IRBMNo, Classification, DescriptionOfProduct, UnitPrice, TaxType, TaxRate, TaxAmount, TaxCurrenyCode, DetailsOfTaxExemption, AmountExemptedFromTax, SubTotal, TotalExcludeTax, TotalIncludeTax, TotalNetAmt, TotalPayableAmt, RoundingAmt, TotalTaxAmtPerTaxType, Quantity, Measurement, DiscountRate, DiscountAmount, FeeChargeRate, FeeChargeAmt, PaymentMode, SupplierBankAccountNo, BuyerBankAccountNo, PaymentTerms, PaymentAmount, TradeDate, PaymentDate, PaymentReferenceNo, BillReferenceNumber, MYRAmount, qCompanyID, ClassCode, GLCode, qFundCode, BillingStart, BillingEnd, Status, ReturnMsg, ErrorNo, SourceSystem, EntityCode, BranchCode, EInvoiceFlag, ProductCode, TrnCode, UserID, DefaultNo, DefaultDt, DefaultAmt, DefaultNo2, DefaultDt2, DefaultAmt2, KeyInBy, KeyInDate, DefaultNo1, DefaultNo3, DefaultNo4, DefaultNo5, DefaultNo6, EInvoiceType2, BuyerBankAccountNo2, SupplierBankAccountNo2, EInvoiceCode2, OriEInvoiceRefNo2, BuyerCity2, BuyerState2, BuyerCountry2}
                ' Assigning ItemArray converts each element to its column's DataType and throws if
                ' a value cannot be converted or if the array is longer than the column
                ' collection. An array shorter than the collection would leave the remaining
                ' columns at their defaults. The row is still detached here, so a failure at this
                ' step leaves the table unchanged.
                rowsp_GenerateCreditNoteRow.ItemArray = columnValuesArray
                ' Attaching the row is the point where constraints such as unique keys and
                ' non-null rules are enforced. A violation throws at this step and the row is not
                ' added. On success the row's state becomes Added, so a later update through an
                ' adapter would treat it as an insert.
                Me.Rows.Add(rowsp_GenerateCreditNoteRow)
                ' The same row object that now sits in Rows is returned, so later edits through
                ' this reference change the table's data directly.
                Return rowsp_GenerateCreditNoteRow
            End Function
            
            ''' <summary>
            ''' Produces an empty copy with the same schema but none of the rows. Without the
            ''' follow-up InitVars call, the copy's cached column fields would never be bound to its
            ''' own columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies columns, constraints and settings, and obtains the new
                ' object by calling CreateInstance. The cast to this type therefore relies on
                ' CreateInstance returning this class.
                Dim cln As sp_GenerateCreditNoteDataTable = CType(MyBase.Clone,sp_GenerateCreditNoteDataTable)
                ' The copied table has its own DataColumn objects, so the cached fields must be
                ' looked up again by name. If this step were skipped, code on the clone that reads
                ' the cached fields would see Nothing instead of the clone's columns.
                cln.InitVars
                ' The result is declared as DataTable to match the base signature, so callers must
                ' cast it back to this type to use the typed members.
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this during Clone and similar copy operations to create the
            ''' new, empty table. Returning this class, instead of a plain DataTable, keeps copies
            ''' typed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The parameterless constructor is used here, so whatever column setup it performs
                ' runs before the base class copies the schema into the new instance.
                Return New sp_GenerateCreditNoteDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each cached column field to the column of the same name in the current
            ''' collection. The indexer by name returns Nothing when no such column exists, so a
            ''' renamed or missing column leaves its field as Nothing without raising an error here.
            ''' That failure shows up only later, when the field is used. Friend scope lets other
            ''' types in the same assembly refresh these fields after they replace or reload the
            ''' schema.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name, not position, so the fields stay correct even if
                ' columns are reordered. The add method above still depends on position, though,
                ' so reordering would break it.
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
                Me.columnBuyerTIN = MyBase.Columns("BuyerTIN")
                Me.columnBuyerIDType = MyBase.Columns("BuyerIDType")
                Me.columnBuyerIC = MyBase.Columns("BuyerIC")
                Me.columnBuyerSSTNo = MyBase.Columns("BuyerSSTNo")
                Me.columnBuyerEmail = MyBase.Columns("BuyerEmail")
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
                ' EInvoiceDate and EInvoiceTime are held in separate columns, matching the Date
                ' and TimeSpan parameters of the add method, so the date and the time of day are
                ' stored apart.
                Me.columnEInvoiceDate = MyBase.Columns("EInvoiceDate")
                Me.columnEInvoiceTime = MyBase.Columns("EInvoiceTime")
                Me.columnValidationDate = MyBase.Columns("ValidationDate")
                Me.columnSupplierDigitalSignature = MyBase.Columns("SupplierDigitalSignature")
                Me.columnCurrencyCode = MyBase.Columns("CurrencyCode")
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
                Me.columnTaxCurrenyCode = MyBase.Columns("TaxCurrenyCode")
                Me.columnDetailsOfTaxExemption = MyBase.Columns("DetailsOfTaxExemption")
                Me.columnAmountExemptedFromTax = MyBase.Columns("AmountExemptedFromTax")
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
                ' PaymentAmount is bound here like the other amounts, but the add method takes it
                ' as a String. The value therefore goes through the column's own type conversion
                ' when the row is filled.
                Me.columnPaymentAmount = MyBase.Columns("PaymentAmount")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnPaymentDate = MyBase.Columns("PaymentDate")
                Me.columnPaymentReferenceNo = MyBase.Columns("PaymentReferenceNo")
                Me.columnBillReferenceNumber = MyBase.Columns("BillReferenceNumber")
                ' MYRAmount is passed to the add method as a Decimal, separate from the amount
                ' fields in the document's currency and from ExchangeRate, so each row stores it
                ' as its own value.
                Me.columnMYRAmount = MyBase.Columns("MYRAmount")
                Me.columnqCompanyID = MyBase.Columns("qCompanyID")
                Me.columnClassCode = MyBase.Columns("ClassCode")
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnBillingStart = MyBase.Columns("BillingStart")
                Me.columnBillingEnd = MyBase.Columns("BillingEnd")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnReturnMsg = MyBase.Columns("ReturnMsg")
                Me.columnErrorNo = MyBase.Columns("ErrorNo")
                Me.columnSourceSystem = MyBase.Columns("SourceSystem")
                Me.columnEntityCode = MyBase.Columns("EntityCode")
                Me.columnBranchCode = MyBase.Columns("BranchCode")
                Me.columnEInvoiceFlag = MyBase.Columns("EInvoiceFlag")
                Me.columnProductCode = MyBase.Columns("ProductCode")
                Me.columnTrnCode = MyBase.Columns("TrnCode")
                Me.columnUserID = MyBase.Columns("UserID")
                ' The DefaultNo, DefaultDt and DefaultAmt groups are bound by name like every
                ' other column. Their numbered suffixes do not follow the order of the add
                ' method's array, where DefaultNo1 and DefaultNo3 to DefaultNo6 come after
                ' KeyInDate.
                Me.columnDefaultNo = MyBase.Columns("DefaultNo")
                Me.columnDefaultDt = MyBase.Columns("DefaultDt")
                Me.columnDefaultAmt = MyBase.Columns("DefaultAmt")
                Me.columnDefaultNo2 = MyBase.Columns("DefaultNo2")
                Me.columnDefaultDt2 = MyBase.Columns("DefaultDt2")
                Me.columnDefaultAmt2 = MyBase.Columns("DefaultAmt2")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnDefaultNo1 = MyBase.Columns("DefaultNo1")
                Me.columnDefaultNo3 = MyBase.Columns("DefaultNo3")
                Me.columnDefaultNo4 = MyBase.Columns("DefaultNo4")
                Me.columnDefaultNo5 = MyBase.Columns("DefaultNo5")
                Me.columnDefaultNo6 = MyBase.Columns("DefaultNo6")
                ' The columns with a trailing 2 are separate columns from their unsuffixed
                ' counterparts, each with its own cached field and its own position at the end of
                ' the add method's array.
                Me.columnEInvoiceType2 = MyBase.Columns("EInvoiceType2")
                Me.columnBuyerBankAccountNo2 = MyBase.Columns("BuyerBankAccountNo2")
                Me.columnSupplierBankAccountNo2 = MyBase.Columns("SupplierBankAccountNo2")
                Me.columnEInvoiceCode2 = MyBase.Columns("EInvoiceCode2")
                Me.columnOriEInvoiceRefNo2 = MyBase.Columns("OriEInvoiceRefNo2")
                Me.columnBuyerCity2 = MyBase.Columns("BuyerCity2")
                Me.columnBuyerState2 = MyBase.Columns("BuyerState2")
                ' This is the last field bound. Any column added to the table later also needs a
                ' field and a line here, plus a value at the matching position in the add method's
                ' array.
                Me.columnBuyerCountry2 = MyBase.Columns("BuyerCountry2")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
