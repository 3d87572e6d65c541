' Holds withdrawal processing records in a typed DataTable nested in the DsProCshFo dataset, with
' 33 non-null columns keyed by the string qTempTrnID. InitClass builds the schema, and InitVars
' caches each DataColumn in a field that the matching ...Column property returns. Rows are created
' through NewRow, which goes through NewRowFromBuilder to yield the typed row. They are then
' filled either field by field or in one call from the long Add overload, whose argument order
' must match the column order. FindByqTempTrnID depends on the primary key set by the unique
' constraint, and the four On... overrides re-raise each base row event as a typed event after the
' base handlers have run.
Namespace RS_GarleNo
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TmpCYDATRAWithdrawalProcessDataTable
        Inherits Global.System.Data.TypedTableBase(Of TmpCYDATRAWithdrawalProcessRow)
        
        ''' <summary>
        ''' Returns the cached column object for RequestApproveDate, which callers can pass to a
        ''' row's indexer or to IsNull instead of the column name. It returns whatever InitClass or
        ''' InitVars last stored in the field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RequestApproveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequestApproveDate
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other column properties, this reads a field and performs no lookup. After
        ''' Clone, it is InitVars that makes the field point at the copy's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RequestApprovedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequestApprovedBy
            End Get
        End Property
        
        ''' <summary>
        ''' GenFeeDate is a Date column that does not allow DBNull, so a row cannot be added while
        ''' this column still holds its initial DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GenFeeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenFeeDate
            End Get
        End Property
        
        ''' <summary>
        ''' ExpCustFee is the last column added in InitClass, so it is also the last value in the
        ''' array built by the long Add overload, at index 32 of 0 to 32.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExpCustFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpCustFee
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count counts every row in the collection, including rows marked Deleted that have
        ''' not been accepted yet. Browsable(false) keeps the property out of designer property
        ''' grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' An index below zero, or at or above Count, makes Rows(index) throw
        ''' IndexOutOfRangeException; for a table of 3 rows the valid indexes are 0, 1 and 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TmpCYDATRAWithdrawalProcessRow
            Get
                Return CType(Me.Rows(index),TmpCYDATRAWithdrawalProcessRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change is committed, so a handler that throws stops
        ''' the add or edit.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TmpCYDATRAWithdrawalProcessRowChanging As TmpCYDATRAWithdrawalProcessRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged once the change has been applied; the event's Action tells
        ''' whether the row was added, changed, committed or rolled back.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TmpCYDATRAWithdrawalProcessRowChanged As TmpCYDATRAWithdrawalProcessRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the row is marked deleted, while its current values can
        ''' still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TmpCYDATRAWithdrawalProcessRowDeleting As TmpCYDATRAWithdrawalProcessRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row is marked deleted; reading the row's Current
        ''' version then throws DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TmpCYDATRAWithdrawalProcessRowDeleted As TmpCYDATRAWithdrawalProcessRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTmpCYDATRAWithdrawalProcessRow(ByVal row As TmpCYDATRAWithdrawalProcessRow)
            ' The row must come from NewTmpCYDATRAWithdrawalProcessRow on this table. A row that
            ' already belongs to a table, or one created by another table, is rejected by
            ' Rows.Add.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call. The parameters are copied by position, not
        ''' by name, so they must follow the column order in InitClass. Value-type parameters can
        ''' never carry DBNull, so only a string passed as Nothing can leave a column empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTmpCYDATRAWithdrawalProcessRow( _
                    ByVal qTempTrnID As String,  _
                    ByVal qBatchID As String,  _
                    ByVal NotificationDate As Date,  _
                    ByVal ProcessDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal GrossProceed As Decimal,  _
                    ByVal NetProceed As Decimal,  _
                    ByVal ExpMngFee As Decimal,  _
                    ByVal ExpPerformanceFee As Decimal,  _
                    ByVal ExpBankCharges As Decimal,  _
                    ByVal Type As String,  _
                    ByVal Status As String,  _
                    ByVal ExchgRateToMYR As Double,  _
                    ByVal GrossAmountMYR As Decimal,  _
                    ByVal NetAmountMYR As Decimal,  _
                    ByVal ExpBankChargesMYR As Decimal,  _
                    ByVal ChequeNo As String,  _
                    ByVal Remarks As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal MiddleExchangeRate As Double,  _
                    ByVal ProcessedDate As Date,  _
                    ByVal ProcessedBy As String,  _
                    ByVal ChequeDate As Date,  _
                    ByVal ReportDateOne As Date,  _
                    ByVal ReportDateTwo As Date,  _
                    ByVal ApproveDate As Date,  _
                    ByVal ApprovedBy As String,  _
                    ByVal PaymentMode As String,  _
                    ByVal RequestApproveDate As Date,  _
                    ByVal RequestApprovedBy As String,  _
                    ByVal GenFeeDate As Date,  _
                    ByVal ExpCustFee As Decimal) As TmpCYDATRAWithdrawalProcessRow
            ' The row stays detached from Rows until the Add call below, so a failure before then
            ' leaves the table unchanged.
            Dim rowTmpCYDATRAWithdrawalProcessRow As TmpCYDATRAWithdrawalProcessRow = CType(Me.NewRow,TmpCYDATRAWithdrawalProcessRow)
            ' The 33 entries line up with the 33 columns: index 0 is qTempTrnID, index 12 is
            ' ExchgRateToMYR and index 32 is ExpCustFee. Swapping two arguments of the same type
            ' therefore stores each in the other's column without any error.
            Dim columnValuesArray() As Object = New Object() {qTempTrnID, qBatchID, NotificationDate, ProcessDate, qFundCode, GrossProceed, NetProceed, ExpMngFee, ExpPerformanceFee, ExpBankCharges, Type, Status, ExchgRateToMYR, GrossAmountMYR, NetAmountMYR, ExpBankChargesMYR, ChequeNo, Remarks, KeyInDate, KeyInBy, MiddleExchangeRate, ProcessedDate, ProcessedBy, ChequeDate, ReportDateOne, ReportDateTwo, ApproveDate, ApprovedBy, PaymentMode, RequestApproveDate, RequestApprovedBy, GenFeeDate, ExpCustFee}
            ' ItemArray converts each value to its column type. A string longer than its column's
            ' MaxLength is rejected with ArgumentException before the row joins the table, for
            ' example a 20-character qTempTrnID against the limit of 19. A Nothing entry leaves
            ' that column at DBNull, which Rows.Add then rejects.
            rowTmpCYDATRAWithdrawalProcessRow.ItemArray = columnValuesArray
            ' Rows.Add checks the non-null rules and the uniqueness of qTempTrnID, and a duplicate
            ' key throws ConstraintException so the row is not added. On success the row state is
            ' Added, and the Changing and Changed events fire with DataRowAction.Add.
            Me.Rows.Add(rowTmpCYDATRAWithdrawalProcessRow)
            ' The returned row is the one now held in Rows, so later edits to it change the table.
            Return rowTmpCYDATRAWithdrawalProcessRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by its primary key and returns Nothing when no row has that qTempTrnID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqTempTrnID(ByVal qTempTrnID As String) As TmpCYDATRAWithdrawalProcessRow
            ' Rows.Find needs a primary key, which Constraint1 in InitClass supplies with
            ' qTempTrnID as its only column. Whether "ab" finds "AB" follows the table's
            ' CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qTempTrnID}),TmpCYDATRAWithdrawalProcessRow)
        End Function
        
        ''' <summary>
        ''' Returns a new table with the same columns and constraints but none of the rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the copy through CreateInstance, which is why the cast to
            ' this typed table holds.
            Dim cln As TmpCYDATRAWithdrawalProcessDataTable = CType(MyBase.Clone,TmpCYDATRAWithdrawalProcessDataTable)
            ' Re-reads the copy's column fields by name, so the copy's column properties return
            ' the copy's own DataColumn objects.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a blank table of the same kind, as in
        ''' Clone. Returning the typed class keeps such copies typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TmpCYDATRAWithdrawalProcessDataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads every column field by name from the current Columns collection, for a table
        ''' whose columns already exist, as in Clone. A name that is not found leaves its field
        ''' Nothing, so these names must match the ones given in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqTempTrnID = MyBase.Columns("qTempTrnID")
            Me.columnqBatchID = MyBase.Columns("qBatchID")
            Me.columnNotificationDate = MyBase.Columns("NotificationDate")
            Me.columnProcessDate = MyBase.Columns("ProcessDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnGrossProceed = MyBase.Columns("GrossProceed")
            Me.columnNetProceed = MyBase.Columns("NetProceed")
            Me.columnExpMngFee = MyBase.Columns("ExpMngFee")
            Me.columnExpPerformanceFee = MyBase.Columns("ExpPerformanceFee")
            Me.columnExpBankCharges = MyBase.Columns("ExpBankCharges")
            Me.columnType = MyBase.Columns("Type")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnExchgRateToMYR = MyBase.Columns("ExchgRateToMYR")
            Me.columnGrossAmountMYR = MyBase.Columns("GrossAmountMYR")
            Me.columnNetAmountMYR = MyBase.Columns("NetAmountMYR")
            Me.columnExpBankChargesMYR = MyBase.Columns("ExpBankChargesMYR")
            Me.columnChequeNo = MyBase.Columns("ChequeNo")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnMiddleExchangeRate = MyBase.Columns("MiddleExchangeRate")
            Me.columnProcessedDate = MyBase.Columns("ProcessedDate")
            Me.columnProcessedBy = MyBase.Columns("ProcessedBy")
            Me.columnChequeDate = MyBase.Columns("ChequeDate")
            Me.columnReportDateOne = MyBase.Columns("ReportDateOne")
            Me.columnReportDateTwo = MyBase.Columns("ReportDateTwo")
            Me.columnApproveDate = MyBase.Columns("ApproveDate")
            Me.columnApprovedBy = MyBase.Columns("ApprovedBy")
            Me.columnPaymentMode = MyBase.Columns("PaymentMode")
            Me.columnRequestApproveDate = MyBase.Columns("RequestApproveDate")
            Me.columnRequestApprovedBy = MyBase.Columns("RequestApprovedBy")
            Me.columnGenFeeDate = MyBase.Columns("GenFeeDate")
            Me.columnExpCustFee = MyBase.Columns("ExpCustFee")
        End Sub
        
        ''' <summary>
        ''' Creates the 33 columns, the primary key and the per-column limits. Because it adds
        ''' columns, running it on a table that already has them fails with a duplicate column name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls below fixes each column's ordinal. That ordinal
            ' is the position used by ItemArray in the long AddTmpCYDATRAWithdrawalProcessRow
            ' overload.
            Me.columnqTempTrnID = New Global.System.Data.DataColumn("qTempTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTempTrnID)
            Me.columnqBatchID = New Global.System.Data.DataColumn("qBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBatchID)
            ' Date columns get no MaxLength; the length limits set further down apply only to
            ' string columns.
            Me.columnNotificationDate = New Global.System.Data.DataColumn("NotificationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotificationDate)
            Me.columnProcessDate = New Global.System.Data.DataColumn("ProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnGrossProceed = New Global.System.Data.DataColumn("GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossProceed)
            Me.columnNetProceed = New Global.System.Data.DataColumn("NetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetProceed)
            Me.columnExpMngFee = New Global.System.Data.DataColumn("ExpMngFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpMngFee)
            Me.columnExpPerformanceFee = New Global.System.Data.DataColumn("ExpPerformanceFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpPerformanceFee)
            Me.columnExpBankCharges = New Global.System.Data.DataColumn("ExpBankCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpBankCharges)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            ' The two exchange-rate columns, ExchgRateToMYR and MiddleExchangeRate, hold Double
            ' values, while every amount column holds Decimal.
            Me.columnExchgRateToMYR = New Global.System.Data.DataColumn("ExchgRateToMYR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateToMYR)
            Me.columnGrossAmountMYR = New Global.System.Data.DataColumn("GrossAmountMYR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossAmountMYR)
            Me.columnNetAmountMYR = New Global.System.Data.DataColumn("NetAmountMYR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetAmountMYR)
            Me.columnExpBankChargesMYR = New Global.System.Data.DataColumn("ExpBankChargesMYR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpBankChargesMYR)
            Me.columnChequeNo = New Global.System.Data.DataColumn("ChequeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeNo)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnMiddleExchangeRate = New Global.System.Data.DataColumn("MiddleExchangeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiddleExchangeRate)
            Me.columnProcessedDate = New Global.System.Data.DataColumn("ProcessedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessedDate)
            Me.columnProcessedBy = New Global.System.Data.DataColumn("ProcessedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessedBy)
            Me.columnChequeDate = New Global.System.Data.DataColumn("ChequeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeDate)
            Me.columnReportDateOne = New Global.System.Data.DataColumn("ReportDateOne", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportDateOne)
            Me.columnReportDateTwo = New Global.System.Data.DataColumn("ReportDateTwo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportDateTwo)
            Me.columnApproveDate = New Global.System.Data.DataColumn("ApproveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApproveDate)
            Me.columnApprovedBy = New Global.System.Data.DataColumn("ApprovedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedBy)
            Me.columnPaymentMode = New Global.System.Data.DataColumn("PaymentMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentMode)
            Me.columnRequestApproveDate = New Global.System.Data.DataColumn("RequestApproveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestApproveDate)
            Me.columnRequestApprovedBy = New Global.System.Data.DataColumn("RequestApprovedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestApprovedBy)
            Me.columnGenFeeDate = New Global.System.Data.DataColumn("GenFeeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenFeeDate)
            Me.columnExpCustFee = New Global.System.Data.DataColumn("ExpCustFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpCustFee)
            ' The final True makes Constraint1 the table's primary key, which is what
            ' FindByqTempTrnID searches, with qTempTrnID as its only key column.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTempTrnID}, true))
            ' These two settings match what the primary key already demands; with AllowDBNull
            ' false, a row without a qTempTrnID cannot be added.
            Me.columnqTempTrnID.AllowDBNull = false
            Me.columnqTempTrnID.Unique = true
            ' qTempTrnID and qBatchID take up to 19 characters, and qFundCode up to 15.
            Me.columnqTempTrnID.MaxLength = 19
            Me.columnqBatchID.AllowDBNull = false
            Me.columnqBatchID.MaxLength = 19
            Me.columnNotificationDate.AllowDBNull = false
            Me.columnProcessDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnGrossProceed.AllowDBNull = false
            Me.columnNetProceed.AllowDBNull = false
            Me.columnExpMngFee.AllowDBNull = false
            Me.columnExpPerformanceFee.AllowDBNull = false
            Me.columnExpBankCharges.AllowDBNull = false
            Me.columnType.AllowDBNull = false
            Me.columnType.MaxLength = 10
            Me.columnStatus.AllowDBNull = false
            ' Status takes at most 2 characters, so a 3-character value is rejected when it is
            ' set.
            Me.columnStatus.MaxLength = 2
            Me.columnExchgRateToMYR.AllowDBNull = false
            Me.columnGrossAmountMYR.AllowDBNull = false
            Me.columnNetAmountMYR.AllowDBNull = false
            Me.columnExpBankChargesMYR.AllowDBNull = false
            Me.columnChequeNo.AllowDBNull = false
            Me.columnChequeNo.MaxLength = 50
            Me.columnRemarks.AllowDBNull = false
            ' 2147483647 is Integer.MaxValue, so Remarks has no practical length limit, yet it
            ' still cannot be DBNull.
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            ' The four ...By columns, KeyInBy, ProcessedBy, ApprovedBy and RequestApprovedBy, each
            ' take at most 20 characters. ChequeNo is limited to 50 and PaymentMode to 200.
            Me.columnKeyInBy.MaxLength = 20
            Me.columnMiddleExchangeRate.AllowDBNull = false
            Me.columnProcessedDate.AllowDBNull = false
            Me.columnProcessedBy.AllowDBNull = false
            Me.columnProcessedBy.MaxLength = 20
            Me.columnChequeDate.AllowDBNull = false
            Me.columnReportDateOne.AllowDBNull = false
            Me.columnReportDateTwo.AllowDBNull = false
            Me.columnApproveDate.AllowDBNull = false
            Me.columnApprovedBy.AllowDBNull = false
            Me.columnApprovedBy.MaxLength = 20
            Me.columnPaymentMode.AllowDBNull = false
            Me.columnPaymentMode.MaxLength = 200
            Me.columnRequestApproveDate.AllowDBNull = false
            Me.columnRequestApprovedBy.AllowDBNull = false
            Me.columnRequestApprovedBy.MaxLength = 20
            Me.columnGenFeeDate.AllowDBNull = false
            Me.columnExpCustFee.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTmpCYDATRAWithdrawalProcessRow() As TmpCYDATRAWithdrawalProcessRow
            ' The new row is detached, and every column starts as DBNull. Because no column allows
            ' DBNull, every field must be set before the row is passed to
            ' AddTmpCYDATRAWithdrawalProcessRow.
            Return CType(Me.NewRow,TmpCYDATRAWithdrawalProcessRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow calls this method, so every row this table creates is the typed row class.
            ' The casts in Item, NewTmpCYDATRAWithdrawalProcessRow and the long Add overload rely
            ' on it.
            Return New TmpCYDATRAWithdrawalProcessRow(builder)
        End Function
        
        ''' <summary>
        ''' The base DataTable uses this whenever it needs the row type, such as when building
        ''' arrays that must hold the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TmpCYDATRAWithdrawalProcessRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first, which raises the untyped RowChanged event, so those handlers run
        ''' before the typed TmpCYDATRAWithdrawalProcessRowChanged handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The cast holds because every row of this table is the typed row class, and e.Action
            ' is passed on unchanged. RaiseEvent does nothing when no handler is attached.
            RaiseEvent TmpCYDATRAWithdrawalProcessRowChanged(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs in the same order as OnRowChanged: untyped RowChanging handlers run first, and if
        ''' one of them throws, the typed event is not raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TmpCYDATRAWithdrawalProcessRowChanging(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs after the row is marked deleted; the base call raises RowDeleted before the typed
        ''' event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TmpCYDATRAWithdrawalProcessRowDeleted(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before the row is marked deleted. An exception from a RowDeleting handler in the
        ''' base call leaves the typed event unraised and stops the delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TmpCYDATRAWithdrawalProcessRowDeleting(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so a
        ''' later DataAdapter update does not see it as a deletion. Calling the row's Delete method
        ''' keeps it as a pending delete instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTmpCYDATRAWithdrawalProcessRow(ByVal row As TmpCYDATRAWithdrawalProcessRow)
            ' A row that does not belong to this table's Rows collection makes Rows.Remove throw.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
