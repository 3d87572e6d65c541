' Defines the typed table that holds withdrawal-process rows inside the DsProCshFo DataSet.
' InitClass builds 44 columns in a fixed order, marks every one as non-null, sets string length
' caps, and makes qTempTrnID the primary key. InitVars re-binds the column fields by name, and
' Clone relies on it. Rows enter through the two Add overloads and are looked up by key with
' FindByqTempTrnID. The four OnRow overrides run the base handling first and then raise a typed
' event. GetTypedTableSchema builds an XML schema type for the table and adds the DataSet's schema
' to the caller's set unless a copy that compares equal byte for byte is already there.
Option Strict Off
Option Explicit On

Namespace RS_CapitalService
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class TmpCYDATRAWithdrawalProcessDataTable
            Inherits Global.System.Data.TypedTableBase(Of TmpCYDATRAWithdrawalProcessRow)
            
            ''' <summary>
            ''' This is raised from OnRowDeleting, both for Delete and for
            ''' RemoveTmpCYDATRAWithdrawalProcessRow, before the row leaves the table.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TmpCYDATRAWithdrawalProcessRowDeleting As TmpCYDATRAWithdrawalProcessRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base handling, so the row is already marked
            ''' deleted. A handler that reads a column's current value from it gets an exception;
            ''' only the original version can still be read.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TmpCYDATRAWithdrawalProcessRowDeleted As TmpCYDATRAWithdrawalProcessRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow or NewTmpCYDATRAWithdrawalProcessRow and
            ''' must not already be in a table, or Rows.Add throws. Adding checks the non-null,
            ''' length and key rules, and raises the Changing and Changed events with the Add
            ''' action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddTmpCYDATRAWithdrawalProcessRow(ByVal row As TmpCYDATRAWithdrawalProcessRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, and returns the added row so the caller
            ''' can keep working with it. Each argument maps by position to the column at the same
            ''' ordinal. Value-type parameters such as Date, Decimal and Boolean can never carry
            ''' DBNull, so those columns always get a value, even if it is only the type's default.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddTmpCYDATRAWithdrawalProcessRow( _
                        ByVal qTempTrnID As String,  _
                        ByVal qBatchID As String,  _
                        ByVal NotificationDate As Date,  _
                        ByVal ProcessDate As Date,  _
                        ByVal GenFeeDate As Date,  _
                        ByVal qFundCode As String,  _
                        ByVal SettCurr As String,  _
                        ByVal GrossProceed As Decimal,  _
                        ByVal NetProceed As Decimal,  _
                        ByVal ExpMngFee As Decimal,  _
                        ByVal MngFeeTax As Decimal,  _
                        ByVal ExpCustFee As Decimal,  _
                        ByVal CustFeeTax As Decimal,  _
                        ByVal ExpPerformanceFee As Decimal,  _
                        ByVal PerfFeeTax As Decimal,  _
                        ByVal ExpBankCharges As Decimal,  _
                        ByVal ExpMaintenanceFee As Decimal,  _
                        ByVal ExpWrapFee As Decimal,  _
                        ByVal WrapFeeTax As Decimal,  _
                        ByVal Type As String,  _
                        ByVal Status As String,  _
                        ByVal PayCurr As String,  _
                        ByVal ExchgRateToMYR As Double,  _
                        ByVal MiddleExchangeRate As Double,  _
                        ByVal GrossAmountMYR As Decimal,  _
                        ByVal NetAmountMYR As Decimal,  _
                        ByVal ExpBankChargesMYR As Decimal,  _
                        ByVal PaymentMode As String,  _
                        ByVal ChequeNo As String,  _
                        ByVal ChequeDate As Date,  _
                        ByVal ReportDateOne As Date,  _
                        ByVal ReportDateTwo As Date,  _
                        ByVal Remarks As String,  _
                        ByVal Inactive As Boolean,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal ProcessedDate As Date,  _
                        ByVal ProcessedBy As String,  _
                        ByVal ApproveDate As Date,  _
                        ByVal ApprovedBy As String,  _
                        ByVal RequestApproveDate As Date,  _
                        ByVal RequestApprovedBy As String,  _
                        ByVal HandlingChargesMYR As Decimal,  _
                        ByVal SSTAmountMYR As Decimal) As TmpCYDATRAWithdrawalProcessRow
                ' NewRow goes through NewRowFromBuilder, so the returned object is already the
                ' typed row class and this CType cannot fail.
                Dim rowTmpCYDATRAWithdrawalProcessRow As TmpCYDATRAWithdrawalProcessRow = CType(Me.NewRow,TmpCYDATRAWithdrawalProcessRow)
                ' Index 0 is qTempTrnID, index 7 is GrossProceed and index 43 is SSTAmountMYR,
                ' matching the Columns.Add order in InitClass. A Nothing string leaves its column
                ' at DBNull, which the non-null rule then rejects when the row is added.
                Dim columnValuesArray() As Object = New Object() {qTempTrnID, qBatchID, NotificationDate, ProcessDate, GenFeeDate, qFundCode, SettCurr, GrossProceed, NetProceed, ExpMngFee, MngFeeTax, ExpCustFee, CustFeeTax, ExpPerformanceFee, PerfFeeTax, ExpBankCharges, ExpMaintenanceFee, ExpWrapFee, WrapFeeTax, Type, Status, PayCurr, ExchgRateToMYR, MiddleExchangeRate, GrossAmountMYR, NetAmountMYR, ExpBankChargesMYR, PaymentMode, ChequeNo, ChequeDate, ReportDateOne, ReportDateTwo, Remarks, Inactive, KeyInDate, KeyInBy, ProcessedDate, ProcessedBy, ApproveDate, ApprovedBy, RequestApproveDate, RequestApprovedBy, HandlingChargesMYR, SSTAmountMYR}
                ' Assigning ItemArray checks each value against its column as it is stored. For
                ' example, a SettCurr of four characters exceeds the cap of 3 and throws here,
                ' before the row ever reaches the table.
                rowTmpCYDATRAWithdrawalProcessRow.ItemArray = columnValuesArray
                ' This is where a duplicate qTempTrnID fails the primary-key constraint and
                ' throws. The row is then not returned and stays detached.
                Me.Rows.Add(rowTmpCYDATRAWithdrawalProcessRow)
                Return rowTmpCYDATRAWithdrawalProcessRow
            End Function
            
            ''' <summary>
            ''' Searches the primary-key index built from Constraint1, so the lookup does not scan
            ''' every row. It returns Nothing when no row has that key. String matching follows the
            ''' table's CaseSensitive setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTempTrnID(ByVal qTempTrnID As String) As TmpCYDATRAWithdrawalProcessRow
                ' Rows.Find takes an array of key values in key-column order; the key here has one
                ' column, so the array holds one element.
                Return CType(Me.Rows.Find(New Object() {qTempTrnID}),TmpCYDATRAWithdrawalProcessRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new table made by CreateInstance, without
            ''' copying rows. The typed column fields of that new table must then be pointed at its
            ''' own columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The cast holds only because CreateInstance returns this typed class rather than
                ' a plain DataTable.
                Dim cln As TmpCYDATRAWithdrawalProcessDataTable = CType(MyBase.Clone,TmpCYDATRAWithdrawalProcessDataTable)
                ' Without this call, the clone's column fields would not refer to the clone's own
                ' DataColumn objects, and typed access through them would not reach the clone's
                ' data.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs a fresh empty table of the same kind, as
            ''' in Clone, so that copies keep the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New TmpCYDATRAWithdrawalProcessDataTable()
            End Function
            
            ''' <summary>
            ''' Re-reads every column field from the Columns collection by name. A name that is not
            ''' present makes the indexer return Nothing and leaves that field Nothing. The names
            ''' here must therefore match those used in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqTempTrnID = MyBase.Columns("qTempTrnID")
                Me.columnqBatchID = MyBase.Columns("qBatchID")
                Me.columnNotificationDate = MyBase.Columns("NotificationDate")
                Me.columnProcessDate = MyBase.Columns("ProcessDate")
                Me.columnGenFeeDate = MyBase.Columns("GenFeeDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnSettCurr = MyBase.Columns("SettCurr")
                Me.columnGrossProceed = MyBase.Columns("GrossProceed")
                Me.columnNetProceed = MyBase.Columns("NetProceed")
                Me.columnExpMngFee = MyBase.Columns("ExpMngFee")
                Me.columnMngFeeTax = MyBase.Columns("MngFeeTax")
                Me.columnExpCustFee = MyBase.Columns("ExpCustFee")
                Me.columnCustFeeTax = MyBase.Columns("CustFeeTax")
                Me.columnExpPerformanceFee = MyBase.Columns("ExpPerformanceFee")
                Me.columnPerfFeeTax = MyBase.Columns("PerfFeeTax")
                Me.columnExpBankCharges = MyBase.Columns("ExpBankCharges")
                Me.columnExpMaintenanceFee = MyBase.Columns("ExpMaintenanceFee")
                Me.columnExpWrapFee = MyBase.Columns("ExpWrapFee")
                Me.columnWrapFeeTax = MyBase.Columns("WrapFeeTax")
                Me.columnType = MyBase.Columns("Type")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnPayCurr = MyBase.Columns("PayCurr")
                Me.columnExchgRateToMYR = MyBase.Columns("ExchgRateToMYR")
                Me.columnMiddleExchangeRate = MyBase.Columns("MiddleExchangeRate")
                Me.columnGrossAmountMYR = MyBase.Columns("GrossAmountMYR")
                Me.columnNetAmountMYR = MyBase.Columns("NetAmountMYR")
                Me.columnExpBankChargesMYR = MyBase.Columns("ExpBankChargesMYR")
                Me.columnPaymentMode = MyBase.Columns("PaymentMode")
                Me.columnChequeNo = MyBase.Columns("ChequeNo")
                Me.columnChequeDate = MyBase.Columns("ChequeDate")
                Me.columnReportDateOne = MyBase.Columns("ReportDateOne")
                Me.columnReportDateTwo = MyBase.Columns("ReportDateTwo")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnInactive = MyBase.Columns("Inactive")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnProcessedDate = MyBase.Columns("ProcessedDate")
                Me.columnProcessedBy = MyBase.Columns("ProcessedBy")
                Me.columnApproveDate = MyBase.Columns("ApproveDate")
                Me.columnApprovedBy = MyBase.Columns("ApprovedBy")
                Me.columnRequestApproveDate = MyBase.Columns("RequestApproveDate")
                Me.columnRequestApprovedBy = MyBase.Columns("RequestApprovedBy")
                Me.columnHandlingChargesMYR = MyBase.Columns("HandlingChargesMYR")
                Me.columnSSTAmountMYR = MyBase.Columns("SSTAmountMYR")
            End Sub
            
            ''' <summary>
            ''' Defines the whole table schema: creates each column with its .NET type, adds them in
            ''' order, adds the key constraint, then applies the null and length rules. All rules
            ''' are set after the columns are added, while the table is still empty, so no existing
            ''' row is checked against them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Columns.Add calls sets each column's ordinal. The positional
                ' array in the long AddTmpCYDATRAWithdrawalProcessRow overload depends on this
                ' order, so the two must be changed together.
                Me.columnqTempTrnID = New Global.System.Data.DataColumn("qTempTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTempTrnID)
                Me.columnqBatchID = New Global.System.Data.DataColumn("qBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBatchID)
                Me.columnNotificationDate = New Global.System.Data.DataColumn("NotificationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNotificationDate)
                Me.columnProcessDate = New Global.System.Data.DataColumn("ProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProcessDate)
                Me.columnGenFeeDate = New Global.System.Data.DataColumn("GenFeeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGenFeeDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnSettCurr = New Global.System.Data.DataColumn("SettCurr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurr)
                ' GrossProceed and every fee, tax and amount column from here on are Decimal,
                ' which keeps exact decimal digits in sums.
                Me.columnGrossProceed = New Global.System.Data.DataColumn("GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGrossProceed)
                Me.columnNetProceed = New Global.System.Data.DataColumn("NetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetProceed)
                Me.columnExpMngFee = New Global.System.Data.DataColumn("ExpMngFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpMngFee)
                Me.columnMngFeeTax = New Global.System.Data.DataColumn("MngFeeTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFeeTax)
                Me.columnExpCustFee = New Global.System.Data.DataColumn("ExpCustFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpCustFee)
                Me.columnCustFeeTax = New Global.System.Data.DataColumn("CustFeeTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustFeeTax)
                Me.columnExpPerformanceFee = New Global.System.Data.DataColumn("ExpPerformanceFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpPerformanceFee)
                Me.columnPerfFeeTax = New Global.System.Data.DataColumn("PerfFeeTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPerfFeeTax)
                Me.columnExpBankCharges = New Global.System.Data.DataColumn("ExpBankCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpBankCharges)
                Me.columnExpMaintenanceFee = New Global.System.Data.DataColumn("ExpMaintenanceFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpMaintenanceFee)
                Me.columnExpWrapFee = New Global.System.Data.DataColumn("ExpWrapFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpWrapFee)
                Me.columnWrapFeeTax = New Global.System.Data.DataColumn("WrapFeeTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWrapFeeTax)
                Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnType)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnPayCurr = New Global.System.Data.DataColumn("PayCurr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayCurr)
                ' ExchgRateToMYR and MiddleExchangeRate are the only Double columns. Code that
                ' multiplies a Decimal amount by one of them mixes the two types, and Option
                ' Strict Off lets that convert implicitly.
                Me.columnExchgRateToMYR = New Global.System.Data.DataColumn("ExchgRateToMYR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateToMYR)
                Me.columnMiddleExchangeRate = New Global.System.Data.DataColumn("MiddleExchangeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMiddleExchangeRate)
                Me.columnGrossAmountMYR = New Global.System.Data.DataColumn("GrossAmountMYR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGrossAmountMYR)
                Me.columnNetAmountMYR = New Global.System.Data.DataColumn("NetAmountMYR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetAmountMYR)
                Me.columnExpBankChargesMYR = New Global.System.Data.DataColumn("ExpBankChargesMYR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpBankChargesMYR)
                Me.columnPaymentMode = New Global.System.Data.DataColumn("PaymentMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentMode)
                Me.columnChequeNo = New Global.System.Data.DataColumn("ChequeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnChequeNo)
                Me.columnChequeDate = New Global.System.Data.DataColumn("ChequeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnChequeDate)
                Me.columnReportDateOne = New Global.System.Data.DataColumn("ReportDateOne", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReportDateOne)
                Me.columnReportDateTwo = New Global.System.Data.DataColumn("ReportDateTwo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReportDateTwo)
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                ' Inactive is the only Boolean column. Like every other column it is non-null, so
                ' each row must state true or false.
                Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInactive)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnProcessedDate = New Global.System.Data.DataColumn("ProcessedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProcessedDate)
                Me.columnProcessedBy = New Global.System.Data.DataColumn("ProcessedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProcessedBy)
                Me.columnApproveDate = New Global.System.Data.DataColumn("ApproveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnApproveDate)
                Me.columnApprovedBy = New Global.System.Data.DataColumn("ApprovedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnApprovedBy)
                Me.columnRequestApproveDate = New Global.System.Data.DataColumn("RequestApproveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRequestApproveDate)
                Me.columnRequestApprovedBy = New Global.System.Data.DataColumn("RequestApprovedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRequestApprovedBy)
                Me.columnHandlingChargesMYR = New Global.System.Data.DataColumn("HandlingChargesMYR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHandlingChargesMYR)
                Me.columnSSTAmountMYR = New Global.System.Data.DataColumn("SSTAmountMYR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSSTAmountMYR)
                ' The third argument, true, makes this constraint the table's primary key.
                ' FindByqTempTrnID depends on that, because Rows.Find needs a primary key to
                ' search.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTempTrnID}, true))
                ' From here on every column in the table gets AllowDBNull false. A row therefore
                ' cannot be added until all 44 values are set.
                Me.columnqTempTrnID.AllowDBNull = false
                Me.columnqTempTrnID.Unique = true
                ' Key values may be at most 19 characters long; a 20-character qTempTrnID is
                ' rejected when the value is set.
                Me.columnqTempTrnID.MaxLength = 19
                Me.columnqBatchID.AllowDBNull = false
                Me.columnqBatchID.MaxLength = 21
                Me.columnNotificationDate.AllowDBNull = false
                Me.columnProcessDate.AllowDBNull = false
                Me.columnGenFeeDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength caps apply only to String columns; the Date, Decimal, Double and
                ' Boolean columns have no length rule.
                Me.columnqFundCode.MaxLength = 15
                Me.columnSettCurr.AllowDBNull = false
                ' SettCurr and PayCurr hold at most 3 characters.
                Me.columnSettCurr.MaxLength = 3
                Me.columnGrossProceed.AllowDBNull = false
                Me.columnNetProceed.AllowDBNull = false
                Me.columnExpMngFee.AllowDBNull = false
                Me.columnMngFeeTax.AllowDBNull = false
                Me.columnExpCustFee.AllowDBNull = false
                Me.columnCustFeeTax.AllowDBNull = false
                Me.columnExpPerformanceFee.AllowDBNull = false
                Me.columnPerfFeeTax.AllowDBNull = false
                Me.columnExpBankCharges.AllowDBNull = false
                Me.columnExpMaintenanceFee.AllowDBNull = false
                Me.columnExpWrapFee.AllowDBNull = false
                Me.columnWrapFeeTax.AllowDBNull = false
                Me.columnType.AllowDBNull = false
                Me.columnType.MaxLength = 10
                Me.columnStatus.AllowDBNull = false
                ' Status holds at most 2 characters, and Type at most 10.
                Me.columnStatus.MaxLength = 2
                Me.columnPayCurr.AllowDBNull = false
                Me.columnPayCurr.MaxLength = 3
                Me.columnExchgRateToMYR.AllowDBNull = false
                Me.columnMiddleExchangeRate.AllowDBNull = false
                Me.columnGrossAmountMYR.AllowDBNull = false
                Me.columnNetAmountMYR.AllowDBNull = false
                Me.columnExpBankChargesMYR.AllowDBNull = false
                Me.columnPaymentMode.AllowDBNull = false
                ' PaymentMode allows up to 200 characters and ChequeNo up to 300, although both
                ' are still required.
                Me.columnPaymentMode.MaxLength = 200
                Me.columnChequeNo.AllowDBNull = false
                Me.columnChequeNo.MaxLength = 300
                Me.columnChequeDate.AllowDBNull = false
                Me.columnReportDateOne.AllowDBNull = false
                Me.columnReportDateTwo.AllowDBNull = false
                Me.columnRemarks.AllowDBNull = false
                ' This value equals Integer.MaxValue, so Remarks has no practical length cap. It
                ' may not be DBNull, but an empty string passes.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnInactive.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnProcessedDate.AllowDBNull = false
                Me.columnProcessedBy.AllowDBNull = false
                Me.columnProcessedBy.MaxLength = 20
                Me.columnApproveDate.AllowDBNull = false
                Me.columnApprovedBy.AllowDBNull = false
                Me.columnApprovedBy.MaxLength = 20
                Me.columnRequestApproveDate.AllowDBNull = false
                Me.columnRequestApprovedBy.AllowDBNull = false
                Me.columnRequestApprovedBy.MaxLength = 20
                Me.columnHandlingChargesMYR.AllowDBNull = false
                Me.columnSSTAmountMYR.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewTmpCYDATRAWithdrawalProcessRow() As TmpCYDATRAWithdrawalProcessRow
                ' The row comes back detached, with DBNull in every column. It must be filled
                ' completely before being passed to AddTmpCYDATRAWithdrawalProcessRow, or the add
                ' fails the null checks.
                Return CType(Me.NewRow,TmpCYDATRAWithdrawalProcessRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this to create each row object. It is the reason every row in
            ''' this table is a TmpCYDATRAWithdrawalProcessRow, and the CType casts elsewhere rely
            ''' on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New TmpCYDATRAWithdrawalProcessRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it creates arrays of rows for this
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(TmpCYDATRAWithdrawalProcessRow)
            End Function
            
            ''' <summary>
            ''' Fires after a row change is complete, with actions such as Add, Change or Commit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the plain RowChanged event run before
                ' handlers of the typed event.
                MyBase.OnRowChanged(e)
                RaiseEvent TmpCYDATRAWithdrawalProcessRowChanged(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires before the change takes effect. An exception thrown by a handler propagates
            ''' out of the operation that started the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent TmpCYDATRAWithdrawalProcessRowChanging(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Deletion notifications follow the same pattern: base handling first, then the typed
            ''' event with the same row and action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent TmpCYDATRAWithdrawalProcessRowDeleted(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The base handling runs before the typed event, so handlers of the plain RowDeleting
            ''' event see the row first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent TmpCYDATRAWithdrawalProcessRowDeleting(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once and leaves it detached. Unlike
            ''' marking it with Delete, this leaves no pending deletion behind to send to a
            ''' database.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveTmpCYDATRAWithdrawalProcessRow(ByVal row As TmpCYDATRAWithdrawalProcessRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes this table as an XML schema complex type and makes sure xs can resolve the
            ''' DataSet's schema. The returned type is the same whether the schema was added or
            ''' found already present.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProCshFo is created on each call, only so its Namespace and schema can
                ' be read.
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue allows any number of
                ' elements from this namespace, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard requires exactly one element from the diffgram namespace,
                ' since MaxOccurs keeps its default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Both attributes carry fixed values: the DataSet's namespace and the table's type
                ' name. These record which DataSet and which table class the XML describes.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "TmpCYDATRAWithdrawalProcessDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's own schema is the object that is either matched against xs or
                ' added to it.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas with the same target namespace are compared. If none exist, control
                ' goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the DataSet schema written out once, and each candidate schema
                        ' in the loop is compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each candidate is written, so bytes
                            ' from an earlier schema cannot remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A difference in length rules out a match without any byte
                            ' comparison. Both positions are reset so the comparison starts from
                            ' the first byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops either at the
                                ' end of s1 or at the first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the existing schema
                                ' is kept and dsSchema is not added a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs even on the early Return inside the loop, so both
                        ' streams are closed on every path out of the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema in that namespace, or when no candidate matched
                ' s1. In the second case, xs then holds more than one schema for the same target
                ' namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
