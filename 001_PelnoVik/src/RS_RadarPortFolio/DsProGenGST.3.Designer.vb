Option Strict Off
Option Explicit On

Namespace RS_RadarPortFolio
Partial Public Class DsProGenGST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GenerateCreditNoteDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GenerateCreditNoteRow)
        
        Private columnqEInvoiceID As Global.System.Data.DataColumn
        
        Private columnSupplierName As Global.System.Data.DataColumn
        
        Private columnBuyerName As Global.System.Data.DataColumn
        
        Private columnSupplierTIN As Global.System.Data.DataColumn
        
        Private columnSupplierIDType As Global.System.Data.DataColumn
        
        Private columnSupplierIC As Global.System.Data.DataColumn
        
        Private columnSupplierSSTNo As Global.System.Data.DataColumn
        
        Private columnSupplierTourismTaxNo As Global.System.Data.DataColumn
        
        Private columnSupplierEmail As Global.System.Data.DataColumn
        
        Private columnSupplierMSICCode As Global.System.Data.DataColumn
        
        Private columnSupplierActivity As Global.System.Data.DataColumn
        
        Private columnBuyerTIN As Global.System.Data.DataColumn
        
        Private columnBuyerIDType As Global.System.Data.DataColumn
        
        Private columnBuyerIC As Global.System.Data.DataColumn
        
        Private columnBuyerSSTNo As Global.System.Data.DataColumn
        
        Private columnBuyerEmail As Global.System.Data.DataColumn
        
        Private columnSupplierAddress As Global.System.Data.DataColumn
        
        Private columnSupplierAddress1 As Global.System.Data.DataColumn
        
        Private columnSupplierAddress2 As Global.System.Data.DataColumn
        
        Private columnSupplierPostalCode As Global.System.Data.DataColumn
        
        Private columnSupplierCity As Global.System.Data.DataColumn
        
        Private columnSupplierState As Global.System.Data.DataColumn
        
        Private columnSupplierCountry As Global.System.Data.DataColumn
        
        Private columnBuyerAddress As Global.System.Data.DataColumn
        
        Private columnBuyerAddress1 As Global.System.Data.DataColumn
        
        Private columnBuyerAddress2 As Global.System.Data.DataColumn
        
        Private columnBuyerPostalCode As Global.System.Data.DataColumn
        
        Private columnBuyerCity As Global.System.Data.DataColumn
        
        Private columnBuyerState As Global.System.Data.DataColumn
        
        Private columnBuyerCountry As Global.System.Data.DataColumn
        
        Private columnSupplierContactNo As Global.System.Data.DataColumn
        
        Private columnBuyerContactNo As Global.System.Data.DataColumn
        
        Private columnEInvoiceVersion As Global.System.Data.DataColumn
        
        Private columnEInvoiceType As Global.System.Data.DataColumn
        
        Private columnEInvoiceCode As Global.System.Data.DataColumn
        
        Private columnOriEInvoiceRefNo As Global.System.Data.DataColumn
        
        Private columnEInvoiceDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceTime As Global.System.Data.DataColumn
        
        Private columnValidationDate As Global.System.Data.DataColumn
        
        Private columnSupplierDigitalSignature As Global.System.Data.DataColumn
        
        Private columnCurrencyCode As Global.System.Data.DataColumn
        
        Private columnExchangeRate As Global.System.Data.DataColumn
        
        Private columnFrequencyOfBilling As Global.System.Data.DataColumn
        
        Private columnBillingPeriod As Global.System.Data.DataColumn
        
        Private columnIRBMNo As Global.System.Data.DataColumn
        
        Private columnClassification As Global.System.Data.DataColumn
        
        Private columnDescriptionOfProduct As Global.System.Data.DataColumn
        
        Private columnUnitPrice As Global.System.Data.DataColumn
        
        Private columnTaxType As Global.System.Data.DataColumn
        
        Private columnTaxRate As Global.System.Data.DataColumn
        
        Private columnTaxAmount As Global.System.Data.DataColumn
        
        Private columnTaxCurrenyCode As Global.System.Data.DataColumn
        
        Private columnDetailsOfTaxExemption As Global.System.Data.DataColumn
        
        Private columnAmountExemptedFromTax As Global.System.Data.DataColumn
        
        Private columnSubTotal As Global.System.Data.DataColumn
        
        Private columnTotalExcludeTax As Global.System.Data.DataColumn
        
        Private columnTotalIncludeTax As Global.System.Data.DataColumn
        
        Private columnTotalNetAmt As Global.System.Data.DataColumn
        
        Private columnTotalPayableAmt As Global.System.Data.DataColumn
        
        Private columnRoundingAmt As Global.System.Data.DataColumn
        
        Private columnTotalTaxAmtPerTaxType As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnMeasurement As Global.System.Data.DataColumn
        
        Private columnDiscountRate As Global.System.Data.DataColumn
        
        Private columnDiscountAmount As Global.System.Data.DataColumn
        
        Private columnFeeChargeRate As Global.System.Data.DataColumn
        
        Private columnFeeChargeAmt As Global.System.Data.DataColumn
        
        Private columnPaymentMode As Global.System.Data.DataColumn
        
        Private columnSupplierBankAccountNo As Global.System.Data.DataColumn
        
        Private columnBuyerBankAccountNo As Global.System.Data.DataColumn
        
        Private columnPaymentTerms As Global.System.Data.DataColumn
        
        Private columnPaymentAmount As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnPaymentDate As Global.System.Data.DataColumn
        
        Private columnPaymentReferenceNo As Global.System.Data.DataColumn
        
        Private columnBillReferenceNumber As Global.System.Data.DataColumn
        
        Private columnMYRAmount As Global.System.Data.DataColumn
        
        Private columnqCompanyID As Global.System.Data.DataColumn
        
        Private columnClassCode As Global.System.Data.DataColumn
        
        Private columnGLCode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnBillingStart As Global.System.Data.DataColumn
        
        Private columnBillingEnd As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnReturnMsg As Global.System.Data.DataColumn
        
        Private columnErrorNo As Global.System.Data.DataColumn
        
        Private columnSourceSystem As Global.System.Data.DataColumn
        
        Private columnEntityCode As Global.System.Data.DataColumn
        
        Private columnBranchCode As Global.System.Data.DataColumn
        
        Private columnEInvoiceFlag As Global.System.Data.DataColumn
        
        Private columnProductCode As Global.System.Data.DataColumn
        
        Private columnTrnCode As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnDefaultNo As Global.System.Data.DataColumn
        
        Private columnDefaultDt As Global.System.Data.DataColumn
        
        Private columnDefaultAmt As Global.System.Data.DataColumn
        
        Private columnDefaultNo2 As Global.System.Data.DataColumn
        
        Private columnDefaultDt2 As Global.System.Data.DataColumn
        
        Private columnDefaultAmt2 As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnDefaultNo1 As Global.System.Data.DataColumn
        
        Private columnDefaultNo3 As Global.System.Data.DataColumn
        
        Private columnDefaultNo4 As Global.System.Data.DataColumn
        
        Private columnDefaultNo5 As Global.System.Data.DataColumn
        
        Private columnDefaultNo6 As Global.System.Data.DataColumn
        
        Private columnEInvoiceType2 As Global.System.Data.DataColumn
        
        Private columnBuyerBankAccountNo2 As Global.System.Data.DataColumn
        
        Private columnSupplierBankAccountNo2 As Global.System.Data.DataColumn
        
        Private columnEInvoiceCode2 As Global.System.Data.DataColumn
        
        Private columnOriEInvoiceRefNo2 As Global.System.Data.DataColumn
        
        Private columnBuyerCity2 As Global.System.Data.DataColumn
        
        Private columnBuyerState2 As Global.System.Data.DataColumn
        
        Private columnBuyerCountry2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Addsp_GenerateCreditNoteRow( _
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
                    ByVal EInvoiceDate As Global.System.DateTime,  _
                    ByVal EInvoiceTime As Global.System.TimeSpan,  _
                    ByVal ValidationDate As Global.System.DateTime,  _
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
                    ByVal TradeDate As Global.System.DateTime,  _
                    ByVal PaymentDate As Global.System.DateTime,  _
                    ByVal PaymentReferenceNo As String,  _
                    ByVal BillReferenceNumber As String,  _
                    ByVal MYRAmount As Decimal,  _
                    ByVal qCompanyID As String,  _
                    ByVal ClassCode As String,  _
                    ByVal GLCode As String,  _
                    ByVal qFundCode As String,  _
                    ByVal BillingStart As Global.System.DateTime,  _
                    ByVal BillingEnd As Global.System.DateTime,  _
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
                    ByVal DefaultDt As Global.System.DateTime,  _
                    ByVal DefaultAmt As Decimal,  _
                    ByVal DefaultNo2 As String,  _
                    ByVal DefaultDt2 As Global.System.DateTime,  _
                    ByVal DefaultAmt2 As Decimal,  _
                    ByVal KeyInBy As String,  _
                    ByVal KeyInDate As Global.System.DateTime,  _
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
            Dim rowsp_GenerateCreditNoteRow As sp_GenerateCreditNoteRow = CType(Me.NewRow,sp_GenerateCreditNoteRow)
            Dim columnValuesArray() As Object = New Object() {qEInvoiceID, SupplierName, BuyerName, SupplierTIN, SupplierIDType, SupplierIC, SupplierSSTNo, SupplierTourismTaxNo, SupplierEmail, SupplierMSICCode, SupplierActivity, BuyerTIN, BuyerIDType, BuyerIC, BuyerSSTNo, BuyerEmail, SupplierAddress, SupplierAddress1, SupplierAddress2, SupplierPostalCode, SupplierCity, SupplierState, SupplierCountry, BuyerAddress, BuyerAddress1, BuyerAddress2, BuyerPostalCode, BuyerCity, BuyerState, BuyerCountry, SupplierContactNo, BuyerContactNo, EInvoiceVersion, EInvoiceType, EInvoiceCode, OriEInvoiceRefNo, EInvoiceDate, EInvoiceTime, ValidationDate, SupplierDigitalSignature, CurrencyCode, ExchangeRate, FrequencyOfBilling, BillingPeriod, IRBMNo, Classification, DescriptionOfProduct, UnitPrice, TaxType, TaxRate, TaxAmount, TaxCurrenyCode, DetailsOfTaxExemption, AmountExemptedFromTax, SubTotal, TotalExcludeTax, TotalIncludeTax, TotalNetAmt, TotalPayableAmt, RoundingAmt, TotalTaxAmtPerTaxType, Quantity, Measurement, DiscountRate, DiscountAmount, FeeChargeRate, FeeChargeAmt, PaymentMode, SupplierBankAccountNo, BuyerBankAccountNo, PaymentTerms, PaymentAmount, TradeDate, PaymentDate, PaymentReferenceNo, BillReferenceNumber, MYRAmount, qCompanyID, ClassCode, GLCode, qFundCode, BillingStart, BillingEnd, Status, ReturnMsg, ErrorNo, SourceSystem, EntityCode, BranchCode, EInvoiceFlag, ProductCode, TrnCode, UserID, DefaultNo, DefaultDt, DefaultAmt, DefaultNo2, DefaultDt2, DefaultAmt2, KeyInBy, KeyInDate, DefaultNo1, DefaultNo3, DefaultNo4, DefaultNo5, DefaultNo6, EInvoiceType2, BuyerBankAccountNo2, SupplierBankAccountNo2, EInvoiceCode2, OriEInvoiceRefNo2, BuyerCity2, BuyerState2, BuyerCountry2}
            rowsp_GenerateCreditNoteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_GenerateCreditNoteRow)
            Return rowsp_GenerateCreditNoteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_GenerateCreditNoteDataTable = CType(MyBase.Clone,sp_GenerateCreditNoteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_GenerateCreditNoteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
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
            Me.columnPaymentAmount = MyBase.Columns("PaymentAmount")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnPaymentDate = MyBase.Columns("PaymentDate")
            Me.columnPaymentReferenceNo = MyBase.Columns("PaymentReferenceNo")
            Me.columnBillReferenceNumber = MyBase.Columns("BillReferenceNumber")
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
            Me.columnEInvoiceType2 = MyBase.Columns("EInvoiceType2")
            Me.columnBuyerBankAccountNo2 = MyBase.Columns("BuyerBankAccountNo2")
            Me.columnSupplierBankAccountNo2 = MyBase.Columns("SupplierBankAccountNo2")
            Me.columnEInvoiceCode2 = MyBase.Columns("EInvoiceCode2")
            Me.columnOriEInvoiceRefNo2 = MyBase.Columns("OriEInvoiceRefNo2")
            Me.columnBuyerCity2 = MyBase.Columns("BuyerCity2")
            Me.columnBuyerState2 = MyBase.Columns("BuyerState2")
            Me.columnBuyerCountry2 = MyBase.Columns("BuyerCountry2")
        End Sub
        
    End Class
    
End Class
End Namespace
