' Holds part of a strongly typed table of e-invoice history rows nested inside the DsProGenGST
' data set: four typed row-change events, two ways to add a row, a lookup by qEInvoiceID, and
' cloning. A row enters either as a ready TmpEInvoiceHstRow or as one argument per column, packed
' by position into the row's ItemArray before the row joins the Rows collection. InitVars stores a
' reference to each DataColumn, found by name, in a field of the table. Clone has to call InitVars
' on its copy so that the copy's fields point at the copy's own columns. FindByqEInvoiceID works
' only when the table's primary key is the single qEInvoiceID column.
Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenGST
        Inherits Global.System.Data.DataSet
        
        Partial Public Class TmpEInvoiceHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of TmpEInvoiceHstRow)
            
            ''' <summary>
            ''' Each of the four events below is declared with TmpEInvoiceHstRowChangeEventHandler,
            ''' so a subscriber gets this table's own row type instead of a plain DataRow and needs
            ''' no cast before reading named columns.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event TmpEInvoiceHstRowChanging As TmpEInvoiceHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event TmpEInvoiceHstRowChanged As TmpEInvoiceHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event TmpEInvoiceHstRowDeleting As TmpEInvoiceHstRowChangeEventHandler
            
            ''' <summary>
            ''' Handlers attach with AddHandler or WithEvents in the usual Visual Basic way; an
            ''' event with no subscribers costs nothing to raise.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event TmpEInvoiceHstRowDeleted As TmpEInvoiceHstRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller has already filled in, which is the way to leave chosen
            ''' columns at DBNull or at their column defaults. The row should come from this table's
            ''' NewRow, because adding a row that belongs to another table, or one already in a
            ''' collection, throws ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddTmpEInvoiceHstRow(ByVal row As TmpEInvoiceHstRow)
                ' Adding runs the table's constraint checks, so a second row with a qEInvoiceID
                ' already in the table throws ConstraintException when that column is the primary
                ' key, and the row is then not added.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, with one argument per column. Date,
            ''' TimeSpan, Decimal and Integer arguments are value types, so passing Nothing gives
            ''' the type's default value (for example Date.MinValue or 0D) instead of DBNull; to
            ''' store a null in such a column, use the overload that takes a row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddTmpEInvoiceHstRow( _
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
                        ByVal PaymentAmount As Decimal,  _
                        ByVal TradeDate As Date,  _
                        ByVal PaymentDate As Date,  _
                        ByVal PaymentReferenceNo As String,  _
                        ByVal BillReferenceNumber As String,  _
                        ByVal MYRAmount As Decimal,  _
                        ByVal Status As String,  _
                        ByVal ReturnMsg As String,  _
                        ByVal ErrorNo As Integer,  _
                        ByVal qCompanyID As String,  _
                        ByVal ClassCode As String,  _
                        ByVal GLCode As String,  _
                        ByVal qFundCode As String,  _
                        ByVal BillingStart As Date,  _
                        ByVal BillingEnd As Date,  _
                        ByVal SourceSystem As String,  _
                        ByVal EntityCode As String,  _
                        ByVal BranchCode As String,  _
                        ByVal ProductCode As String,  _
                        ByVal TrnCode As String,  _
                        ByVal UserID As String,  _
                        ByVal EInvoiceFlag As Integer,  _
                        ByVal DefaultNo As String,  _
                        ByVal DefaultDt As Date,  _
                        ByVal DefaultAmt As Decimal,  _
                        ByVal DefaultNo2 As String,  _
                        ByVal DefaultDt2 As Date,  _
                        ByVal DefaultAmt2 As Decimal,  _
                        ByVal KeyInBy As String,  _
                        ByVal KeyInDate As Date) As TmpEInvoiceHstRow
                ' NewRow returns a detached row shaped by this table's columns and filled with
                ' their default values; the CType throws InvalidCastException if the table returns
                ' a row of a different class.
                Dim rowTmpEInvoiceHstRow As TmpEInvoiceHstRow = CType(Me.NewRow,TmpEInvoiceHstRow)
                ' The order of this array is the contract with the table's column order, because
                ' ItemArray assigns element i to the column at ordinal i. For example, the first
                ' element, qEInvoiceID, lands in column 0 and SupplierName in column 1, so
                ' reordering either the parameters or the columns silently puts values in the
                ' wrong fields.
                Dim columnValuesArray() As Object = New Object() {qEInvoiceID, SupplierName, BuyerName, SupplierTIN, SupplierIDType, SupplierIC, SupplierSSTNo, SupplierTourismTaxNo, SupplierEmail, SupplierMSICCode, SupplierActivity, BuyerTIN, BuyerIDType, BuyerIC, BuyerSSTNo, BuyerEmail, SupplierAddress, SupplierAddress1, SupplierAddress2, SupplierPostalCode, SupplierCity, SupplierState, SupplierCountry, BuyerAddress, BuyerAddress1, BuyerAddress2, BuyerPostalCode, BuyerCity, BuyerState, BuyerCountry, SupplierContactNo, BuyerContactNo, EInvoiceVersion, EInvoiceType, EInvoiceCode, OriEInvoiceRefNo, EInvoiceDate, EInvoiceTime, ValidationDate, SupplierDigitalSignature, CurrencyCode, ExchangeRate, FrequencyOfBilling, BillingPeriod, IRBMNo, Classification, DescriptionOfProduct, UnitPrice, TaxType, TaxRate, TaxAmount, TaxCurrenyCode, DetailsOfTaxExemption, AmountExemptedFromTax, SubTotal, TotalExcludeTax, TotalIncludeTax, TotalNetAmt, TotalPayableAmt, RoundingAmt, TotalTaxAmtPerTaxType, Quantity, Measurement, DiscountRate, DiscountAmount, FeeChargeRate, FeeChargeAmt, PaymentMode, SupplierBankAccountNo, BuyerBankAccountNo, PaymentTerms, PaymentAmount, TradeDate, PaymentDate, PaymentReferenceNo, BillReferenceNumber, MYRAmount, Status, ReturnMsg, ErrorNo, qCompanyID, ClassCode, GLCode, qFundCode, BillingStart, BillingEnd, SourceSystem, EntityCode, BranchCode, ProductCode, TrnCode, UserID, EInvoiceFlag, DefaultNo, DefaultDt, DefaultAmt, DefaultNo2, DefaultDt2, DefaultAmt2, KeyInBy, KeyInDate}
                ' Each element is converted to its column's DataType as it is assigned. A value
                ' that cannot be converted throws before the row reaches Rows, so the table is
                ' left unchanged, and a null (Nothing) element leaves that column at its default
                ' value.
                rowTmpEInvoiceHstRow.ItemArray = columnValuesArray
                ' This is the first point where constraints are checked against the rest of the
                ' table; a duplicate key or a null in a column that disallows it fails here, after
                ' all values have been assigned.
                Me.Rows.Add(rowTmpEInvoiceHstRow)
                ' Returns the same object that is now in Rows with RowState Added, so changes the
                ' caller makes to it through the typed row are changes to the table's data.
                Return rowTmpEInvoiceHstRow
            End Function
            
            ''' <summary>
            ''' Looks up one row by its key value. For example, FindByqEInvoiceID("X") returns the
            ''' row whose qEInvoiceID equals "X", or Nothing when there is none, so callers must
            ''' check for Nothing before using the result.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqEInvoiceID(ByVal qEInvoiceID As String) As TmpEInvoiceHstRow
                ' Rows.Find searches on the table's PrimaryKey and throws
                ' MissingPrimaryKeyException when no key is defined; the one-element array matches
                ' a key of exactly one column, and a key made of more columns would make this call
                ' fail.
                Return CType(Me.Rows.Find(New Object() {qEInvoiceID}),TmpEInvoiceHstRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's structure (columns, constraints and key) but not its rows, and
            ''' returns the copy typed as TmpEInvoiceHstDataTable so its column fields can be used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the new instance through the CreateInstance override
                ' below, which is why the CType to TmpEInvoiceHstDataTable succeeds rather than
                ' failing on a plain DataTable.
                Dim cln As TmpEInvoiceHstDataTable = CType(MyBase.Clone,TmpEInvoiceHstDataTable)
                ' The cloned columns are new DataColumn objects, so without this call the copy's
                ' column fields would stay Nothing and any accessor that reads them would fail.
                cln.InitVars
                ' The caller gets an empty table with the same schema, ready to be filled with
                ' rows or merged into a data set.
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls CreateInstance when it needs a fresh table of the same type, in
            ''' Clone and in the data set's own copying; overriding it keeps those copies of this
            ''' typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The parameterless constructor is used here, and Clone then rebinds the column
                ' fields through InitVars on the returned object.
                Return New TmpEInvoiceHstDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each column field to the column of the same name in this table's Columns
            ''' collection. It must run after the columns exist and again after any copy, and the
            ''' string indexer returns Nothing for a name it cannot find, so a renamed or missing
            ''' column shows up later as a Nothing field instead of failing here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' The qEInvoiceID column is the one that FindByqEInvoiceID relies on as the
                ' primary key.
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
                ' EInvoiceDate and EInvoiceTime are held as separate columns, with the time of day
                ' in a TimeSpan, so code that needs a single point in time has to combine the two
                ' values itself.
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
                ' MYRAmount is stored as its own Decimal value beside CurrencyCode and
                ' ExchangeRate; this table does not compute it from them.
                Me.columnMYRAmount = MyBase.Columns("MYRAmount")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnReturnMsg = MyBase.Columns("ReturnMsg")
                ' ErrorNo is an Integer column, so AddTmpEInvoiceHstRow stores 0 in it when the
                ' caller passes Nothing for that argument.
                Me.columnErrorNo = MyBase.Columns("ErrorNo")
                Me.columnqCompanyID = MyBase.Columns("qCompanyID")
                Me.columnClassCode = MyBase.Columns("ClassCode")
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnBillingStart = MyBase.Columns("BillingStart")
                Me.columnBillingEnd = MyBase.Columns("BillingEnd")
                Me.columnSourceSystem = MyBase.Columns("SourceSystem")
                Me.columnEntityCode = MyBase.Columns("EntityCode")
                Me.columnBranchCode = MyBase.Columns("BranchCode")
                Me.columnProductCode = MyBase.Columns("ProductCode")
                Me.columnTrnCode = MyBase.Columns("TrnCode")
                Me.columnUserID = MyBase.Columns("UserID")
                ' EInvoiceFlag is also an Integer, and it takes the same 0 default when the caller
                ' passes Nothing.
                Me.columnEInvoiceFlag = MyBase.Columns("EInvoiceFlag")
                Me.columnDefaultNo = MyBase.Columns("DefaultNo")
                Me.columnDefaultDt = MyBase.Columns("DefaultDt")
                Me.columnDefaultAmt = MyBase.Columns("DefaultAmt")
                Me.columnDefaultNo2 = MyBase.Columns("DefaultNo2")
                Me.columnDefaultDt2 = MyBase.Columns("DefaultDt2")
                Me.columnDefaultAmt2 = MyBase.Columns("DefaultAmt2")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                ' KeyInDate is the last field bound here and matches the last element of the array
                ' in AddTmpEInvoiceHstRow. The two lists have to be changed together, along with
                ' the table's columns, whenever a column is added or removed.
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
