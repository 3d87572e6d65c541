' Defines a strongly typed table of 44 fixed columns in which every column rejects nulls, several
' strings have length caps and qTempTrnID is the unique primary key. InitClass builds the columns
' once, and InitVars binds the column fields again by name after cloning. Rows come only from
' NewRowFromBuilder, which lets the add, find and event methods cast rows to the typed row class.
' Base row notifications run first and are then re-raised as typed events. A shared method
' describes the table as an XML schema type and adds the dataset's schema to a schema set.
Namespace RS_CashService
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class TmpCYDATRAWithdrawalProcessDataTable
            Inherits Global.System.Data.TypedTableBase(Of TmpCYDATRAWithdrawalProcessRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, after the base DataTable has raised its own RowDeleting
            ''' event and before the row is marked deleted. An exception thrown by a handler
            ''' propagates out of the delete call.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event TmpCYDATRAWithdrawalProcessRowDeleting As TmpCYDATRAWithdrawalProcessRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the deletion has taken effect, again after the untyped
            ''' RowDeleted event of the base class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event TmpCYDATRAWithdrawalProcessRowDeleted As TmpCYDATRAWithdrawalProcessRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddTmpCYDATRAWithdrawalProcessRow(ByVal row As TmpCYDATRAWithdrawalProcessRow)
                ' The row must come from this table's NewRow or NewTmpCYDATRAWithdrawalProcessRow.
                ' A row that already belongs to a table cannot be added.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Fills a new row in one step. The 44 arguments are packed into an object array in
            ''' exactly the column order InitClass creates, so the first argument lands in
            ''' qTempTrnID, the 23rd (ExchgRateToMYR) in the 23rd column, and so on. Reordering
            ''' either list shifts values between columns of compatible type, or raises a conversion
            ''' error for incompatible ones.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddTmpCYDATRAWithdrawalProcessRow(ByVal qTempTrnID As String, ByVal qBatchID As String, ByVal NotificationDate As Date, ByVal ProcessDate As Date, ByVal GenFeeDate As Date, ByVal qFundCode As String, ByVal SettCurr As String, ByVal GrossProceed As Decimal, ByVal NetProceed As Decimal, ByVal ExpMngFee As Decimal, ByVal MngFeeTax As Decimal, ByVal ExpCustFee As Decimal, ByVal CustFeeTax As Decimal, ByVal ExpPerformanceFee As Decimal, ByVal PerfFeeTax As Decimal, ByVal ExpBankCharges As Decimal, ByVal ExpMaintenanceFee As Decimal, ByVal ExpWrapFee As Decimal, ByVal WrapFeeTax As Decimal, ByVal Type As String, ByVal Status As String, ByVal PayCurr As String, ByVal ExchgRateToMYR As Double, ByVal MiddleExchangeRate As Double, ByVal GrossAmountMYR As Decimal, ByVal NetAmountMYR As Decimal, ByVal ExpBankChargesMYR As Decimal, ByVal PaymentMode As String, ByVal ChequeNo As String, ByVal ChequeDate As Date, ByVal ReportDateOne As Date, ByVal ReportDateTwo As Date, ByVal Remarks As String, ByVal Inactive As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal ProcessedDate As Date, ByVal ProcessedBy As String, ByVal ApproveDate As Date, ByVal ApprovedBy As String, ByVal RequestApproveDate As Date, ByVal RequestApprovedBy As String, ByVal HandlingChargesMYR As Decimal, ByVal SSTAmountMYR As Decimal) As TmpCYDATRAWithdrawalProcessRow
                ' NewRow goes through NewRowFromBuilder, so this is a detached typed row holding
                ' only column defaults until its values are set.
                Dim rowTmpCYDATRAWithdrawalProcessRow As TmpCYDATRAWithdrawalProcessRow = CType(Me.NewRow,TmpCYDATRAWithdrawalProcessRow)
                ' Array index equals column ordinal minus one: index 0 is qTempTrnID, index 21 is
                ' PayCurr and index 43 is SSTAmountMYR.
                Dim columnValuesArray() As Object = New Object() {qTempTrnID, qBatchID, NotificationDate, ProcessDate, GenFeeDate, qFundCode, SettCurr, GrossProceed, NetProceed, ExpMngFee, MngFeeTax, ExpCustFee, CustFeeTax, ExpPerformanceFee, PerfFeeTax, ExpBankCharges, ExpMaintenanceFee, ExpWrapFee, WrapFeeTax, Type, Status, PayCurr, ExchgRateToMYR, MiddleExchangeRate, GrossAmountMYR, NetAmountMYR, ExpBankChargesMYR, PaymentMode, ChequeNo, ChequeDate, ReportDateOne, ReportDateTwo, Remarks, Inactive, KeyInDate, KeyInBy, ProcessedDate, ProcessedBy, ApproveDate, ApprovedBy, RequestApproveDate, RequestApprovedBy, HandlingChargesMYR, SSTAmountMYR}
                ' Each value is converted to its column's type and checked against MaxLength as it
                ' is assigned. A four-character SettCurr fails here because that column is capped
                ' at 3 characters, and the row is then never added.
                rowTmpCYDATRAWithdrawalProcessRow.ItemArray = columnValuesArray
                ' Table-level rules apply here. While constraints are enforced, a qTempTrnID
                ' already in the table raises a constraint error, and a Nothing string argument is
                ' refused by the no-null rule at the latest when the row is added.
                Me.Rows.Add(rowTmpCYDATRAWithdrawalProcessRow)
                ' Returns the row that now sits in Rows, so the caller keeps a reference to the
                ' attached row rather than a copy of its values.
                Return rowTmpCYDATRAWithdrawalProcessRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the primary key that the unique constraint in InitClass sets on
            ''' qTempTrnID. Returns Nothing when no row has that key, and string matching follows
            ''' the table's CaseSensitive setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqTempTrnID(ByVal qTempTrnID As String) As TmpCYDATRAWithdrawalProcessRow
                ' Rows.Find needs a primary key on the table, and the one-element array matches
                ' its single key column.
                Return CType(Me.Rows.Find(New Object() {qTempTrnID}),TmpCYDATRAWithdrawalProcessRow)
            End Function
            
            ''' <summary>
            ''' Copies the table structure without any rows, then rebinds the copy's column fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone builds the copy through CreateInstance, which is why the cast to
                ' this class succeeds.
                Dim cln As TmpCYDATRAWithdrawalProcessDataTable = CType(MyBase.Clone,TmpCYDATRAWithdrawalProcessDataTable)
                ' Binds the copy's column fields to the columns that now exist in the copy, looked
                ' up by name; skipping it would leave those fields not pointing at the copy's own
                ' columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Gives DataTable operations that need a fresh table of the same kind, such as Clone
            ''' and Copy, an instance of this class rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New TmpCYDATRAWithdrawalProcessDataTable()
            End Function
            
            ''' <summary>
            ''' Re-reads every column field from the Columns collection by name, so it is useful
            ''' only after the columns exist. A name absent from the collection leaves its field as
            ''' Nothing rather than raising an error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Each name here must match the name given in InitClass exactly, or the field
                ' stays Nothing.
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
            ''' Builds the schema: 44 columns added in a fixed order, then the key constraint, the
            ''' no-null rules and the string length caps. Every column uses MappingType.Element, so
            ''' in XML each value is written as a child element rather than an attribute.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order of Columns.Add below sets each column's position. That position is
                ' what ItemArray in AddTmpCYDATRAWithdrawalProcessRow relies on.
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
                ' The two exchange rate columns are Double while all amount columns are Decimal,
                ' so rate values carry binary floating-point precision rather than exact decimal
                ' digits.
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
                ' The final argument True makes this unique constraint the table's primary key on
                ' the single column qTempTrnID, which is what lets Rows.Find in FindByqTempTrnID
                ' work.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTempTrnID}, true))
                ' As a key column, qTempTrnID may hold neither nulls nor duplicates, so each row
                ' needs its own distinct non-null value.
                Me.columnqTempTrnID.AllowDBNull = false
                Me.columnqTempTrnID.Unique = true
                ' Length caps are checked when a value is assigned: a 19-character qTempTrnID is
                ' accepted, while a 20-character one raises an error.
                Me.columnqTempTrnID.MaxLength = 19
                ' qBatchID is required but not unique, so many rows may share one value.
                Me.columnqBatchID.AllowDBNull = false
                Me.columnqBatchID.MaxLength = 21
                Me.columnNotificationDate.AllowDBNull = false
                Me.columnProcessDate.AllowDBNull = false
                Me.columnGenFeeDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnSettCurr.AllowDBNull = false
                Me.columnSettCurr.MaxLength = 3
                ' The numeric columns are non-nullable as well, so an amount with no value cannot
                ' be left empty and a value such as zero has to be supplied.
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
                ' Status holds at most two characters; a three-character value fails on
                ' assignment.
                Me.columnStatus.MaxLength = 2
                Me.columnPayCurr.AllowDBNull = false
                Me.columnPayCurr.MaxLength = 3
                Me.columnExchgRateToMYR.AllowDBNull = false
                Me.columnMiddleExchangeRate.AllowDBNull = false
                Me.columnGrossAmountMYR.AllowDBNull = false
                Me.columnNetAmountMYR.AllowDBNull = false
                Me.columnExpBankChargesMYR.AllowDBNull = false
                Me.columnPaymentMode.AllowDBNull = false
                Me.columnPaymentMode.MaxLength = 200
                Me.columnChequeNo.AllowDBNull = false
                Me.columnChequeNo.MaxLength = 300
                Me.columnChequeDate.AllowDBNull = false
                Me.columnReportDateOne.AllowDBNull = false
                Me.columnReportDateTwo.AllowDBNull = false
                Me.columnRemarks.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Remarks is in practice unlimited in length,
                ' though it still may not be null.
                Me.columnRemarks.MaxLength = 2147483647
                ' Inactive is the only Boolean column and, like the rest, cannot be null, so every
                ' row must state True or False.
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
            
            ''' <summary>
            ''' Suits code that sets values column by column instead of passing all 44 at once
            ''' through the add overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewTmpCYDATRAWithdrawalProcessRow() As TmpCYDATRAWithdrawalProcessRow
                ' The returned row is detached. It joins the table only through
                ' AddTmpCYDATRAWithdrawalProcessRow or Rows.Add, after all required columns are
                ' filled.
                Return CType(Me.NewRow,TmpCYDATRAWithdrawalProcessRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this itself, with a builder it supplies, whenever it needs a row,
            ''' including while loading data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Because every row is created here, NewRow always returns a
                ' TmpCYDATRAWithdrawalProcessRow. The casts in the add method, in
                ' NewTmpCYDATRAWithdrawalProcessRow and in the row event handlers depend on this.
                Return New TmpCYDATRAWithdrawalProcessRow(builder)
            End Function
            
            ''' <summary>
            ''' DataTable uses this type when it creates row arrays, so arrays it returns, for
            ''' example from Select, are arrays of TmpCYDATRAWithdrawalProcessRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(TmpCYDATRAWithdrawalProcessRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first, so the untyped RowChanged event and any dataset-level handling
            ''' happen before the typed event, and typed handlers see the change already applied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The action, such as Add, Change or Commit, is passed through unchanged together
                ' with the row.
                RaiseEvent TmpCYDATRAWithdrawalProcessRowChanged(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires before a change is applied; an exception from a handler of either event
            ''' propagates and stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent TmpCYDATRAWithdrawalProcessRowChanging(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent TmpCYDATRAWithdrawalProcessRowDeleted(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Same pattern before a deletion. The row's current values are still readable here,
            ''' unlike in the deleted handlers, where reading them from a deleted row raises an
            ''' error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent TmpCYDATRAWithdrawalProcessRowDeleting(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Uses Rows.Remove, which removes the row at once and accepts the deletion. Unlike
            ''' calling Delete on the row, this leaves no pending deletion among the table's
            ''' changes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveTmpCYDATRAWithdrawalProcessRow(ByVal row As TmpCYDATRAWithdrawalProcessRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table when it is serialized on its
            ''' own, and makes sure the dataset's schema is present in the schema set xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' This dataset instance only supplies its namespace and its serializable schema.
                Dim ds As DsProCshFo = New DsProCshFo()
                ' The first wildcard allows any number of elements from the XML Schema namespace,
                ' from none up to Decimal.MaxValue, which stands for an unbounded count. Lax means
                ' they are validated only when a matching schema is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires one element from the diffgram namespace, the format
                ' a DataSet uses to write rows together with their change state; MaxOccurs keeps
                ' its default of one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' These fixed attributes carry the dataset namespace and this table's type name,
                ' so a document giving other values for them does not match this type.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "TmpCYDATRAWithdrawalProcessDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already has schemas in the same target namespace, each is compared
                ' with the dataset schema before anything is added, so the same schema is not
                ' added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the serialized dataset schema, written once. Each candidate is
                        ' serialized into s2, which is emptied first so bytes from the previous
                        ' candidate do not remain.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates whose serialized length differs are skipped without
                            ' comparing any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first pair of
                                ' differing bytes or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A candidate for which the loop reached the end of s1 is treated
                                ' as the same schema, and the function returns at once without
                                ' adding dsSchema. The Finally block still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit from the Try, including the early Return.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in the set has this target namespace or no candidate
                ' passed the comparison, so the dataset schema joins the set before the type is
                ' returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
