Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class TmpCYDATRAWithdrawalProcessDataTable
            Inherits Global.System.Data.TypedTableBase(Of TmpCYDATRAWithdrawalProcessRow)
            
            ''' <summary>
            ''' Returns the column object that InitClass creates and InitVars later re-reads by
            ''' name. Callers can use it to inspect the column's type and limits, or to index a row
            ''' by column object instead of by name string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RequestApproveDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRequestApproveDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RequestApprovedByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRequestApprovedBy
                End Get
            End Property
            
            ''' <summary>
            ''' GenFeeDate is a Date column, and InitClass marks it as required like every other
            ''' column in this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GenFeeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGenFeeDate
                End Get
            End Property
            
            ''' <summary>
            ''' ExpCustFee is the last of the 33 columns, so it is the final entry in the value
            ''' array built by the long AddTmpCYDATRAWithdrawalProcessRow overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpCustFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpCustFee
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from designer property grids. Count is simply
            ''' Rows.Count, so an empty table gives 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' DataRowCollection still holds rows that were deleted but not yet accepted,
                    ' so this count can include rows whose RowState is Deleted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The Default indexer lets callers write table(i) to get a typed row. For a table with
            ''' 3 rows, table(2) is the last row and table(3) throws an IndexOutOfRangeException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As TmpCYDATRAWithdrawalProcessRow
                Get
                    ' The cast cannot fail for rows created by this table, because
                    ' NewRowFromBuilder builds every row as TmpCYDATRAWithdrawalProcessRow.
                    Return CType(Me.Rows(index),TmpCYDATRAWithdrawalProcessRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the DataTable row events and pass the row already cast
            ''' to TmpCYDATRAWithdrawalProcessRow along with the action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TmpCYDATRAWithdrawalProcessRowChanging As TmpCYDATRAWithdrawalProcessRowChangeEventHandler
            
            ''' <summary>
            ''' Changed is raised after a row has been added, changed or committed, and carries the
            ''' same row and DataRowAction that the base RowChanged event reports.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TmpCYDATRAWithdrawalProcessRowChanged As TmpCYDATRAWithdrawalProcessRowChangeEventHandler
            
            ''' <summary>
            ''' Deleting is raised while the row's current values can still be read. Handlers that
            ''' need the row's data should use this event rather than Deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TmpCYDATRAWithdrawalProcessRowDeleting As TmpCYDATRAWithdrawalProcessRowChangeEventHandler
            
            ''' <summary>
            ''' By the time Deleted is raised, the row's current values can no longer be read.
            ''' Reading a field then throws DeletedRowInaccessibleException, and only the Original
            ''' version stays readable.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TmpCYDATRAWithdrawalProcessRowDeleted As TmpCYDATRAWithdrawalProcessRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from NewTmpCYDATRAWithdrawalProcessRow on this table and must not
            ''' already belong to a table. Rows.Add enforces the null and primary-key rules from
            ''' InitClass, so a row with any unset column is rejected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddTmpCYDATRAWithdrawalProcessRow(ByVal row As TmpCYDATRAWithdrawalProcessRow)
                ' DataColumn.DefaultValue is never set in InitClass, so a fresh row holds DBNull
                ' in all 33 columns. Every field therefore has to be assigned before this Add, or
                ' it fails with NoNullAllowedException.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills, adds and returns a row in one call. Each of the 33 parameters maps to
            ''' one column. The Date, Decimal and Double parameters are value types and cannot be
            ''' Nothing, so only string arguments can fail the required-column rule. A string longer
            ''' than its column's MaxLength is rejected with an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddTmpCYDATRAWithdrawalProcessRow(ByVal qTempTrnID As String, ByVal qBatchID As String, ByVal NotificationDate As Date, ByVal ProcessDate As Date, ByVal qFundCode As String, ByVal GrossProceed As Decimal, ByVal NetProceed As Decimal, ByVal ExpMngFee As Decimal, ByVal ExpPerformanceFee As Decimal, ByVal ExpBankCharges As Decimal, ByVal Type As String, ByVal Status As String, ByVal ExchgRateToMYR As Double, ByVal GrossAmountMYR As Decimal, ByVal NetAmountMYR As Decimal, ByVal ExpBankChargesMYR As Decimal, ByVal ChequeNo As String, ByVal Remarks As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal MiddleExchangeRate As Double, ByVal ProcessedDate As Date, ByVal ProcessedBy As String, ByVal ChequeDate As Date, ByVal ReportDateOne As Date, ByVal ReportDateTwo As Date, ByVal ApproveDate As Date, ByVal ApprovedBy As String, ByVal PaymentMode As String, ByVal RequestApproveDate As Date, ByVal RequestApprovedBy As String, ByVal GenFeeDate As Date, ByVal ExpCustFee As Decimal) As TmpCYDATRAWithdrawalProcessRow
                ' NewRow creates a detached row through NewRowFromBuilder with this table's
                ' schema. It is not yet counted in Rows.
                Dim rowTmpCYDATRAWithdrawalProcessRow As TmpCYDATRAWithdrawalProcessRow = CType(Me.NewRow,TmpCYDATRAWithdrawalProcessRow)
                ' The array order must match the column order created in InitClass, because
                ' ItemArray assigns values by position. Inserting, removing or reordering a column
                ' there without doing the same here puts values in the wrong columns or fails on
                ' type conversion.
                Dim columnValuesArray() As Object = New Object() {qTempTrnID, qBatchID, NotificationDate, ProcessDate, qFundCode, GrossProceed, NetProceed, ExpMngFee, ExpPerformanceFee, ExpBankCharges, Type, Status, ExchgRateToMYR, GrossAmountMYR, NetAmountMYR, ExpBankChargesMYR, ChequeNo, Remarks, KeyInDate, KeyInBy, MiddleExchangeRate, ProcessedDate, ProcessedBy, ChequeDate, ReportDateOne, ReportDateTwo, ApproveDate, ApprovedBy, PaymentMode, RequestApproveDate, RequestApprovedBy, GenFeeDate, ExpCustFee}
                ' The row is still detached at this point. The null and unique checks are applied
                ' by Rows.Add below, so a failure there leaves the row out of the table.
                rowTmpCYDATRAWithdrawalProcessRow.ItemArray = columnValuesArray
                ' Adding can fail in two ways: a qTempTrnID already present in the table raises
                ' ConstraintException, and a required string passed as Nothing raises
                ' NoNullAllowedException. In either case the table is left without the new row.
                Me.Rows.Add(rowTmpCYDATRAWithdrawalProcessRow)
                ' The returned instance is the same row now held by the table, so later edits
                ' through it change the table. Its RowState is Added until AcceptChanges is
                ' called.
                Return rowTmpCYDATRAWithdrawalProcessRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the primary key that Constraint1 sets up in InitClass. The lookup
            ''' uses the key index rather than scanning the rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTempTrnID(ByVal qTempTrnID As String) As TmpCYDATRAWithdrawalProcessRow
                ' Find returns Nothing when no row has this key, so callers must check for Nothing
                ' before using the result. The array holds exactly one value because the key has
                ' exactly one column.
                Return CType(Me.Rows.Find(New Object() {qTempTrnID}),TmpCYDATRAWithdrawalProcessRow)
            End Function
            
            ''' <summary>
            ''' Clone copies the schema, including columns, constraints and limits, but no rows. The
            ''' result is an empty table of the same typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The cast holds because the base Clone obtains its new table through
                ' CreateInstance, which returns this typed class.
                Dim cln As TmpCYDATRAWithdrawalProcessDataTable = CType(MyBase.Clone,TmpCYDATRAWithdrawalProcessDataTable)
                ' InitVars re-reads each column field by name from the clone's own Columns
                ' collection, so the clone's column properties return the clone's columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The DataTable base calls CreateInstance whenever it needs a new table of the
                ' same kind, as in Clone above. Returning the typed class here keeps the casts in
                ' Clone valid.
                Return New TmpCYDATRAWithdrawalProcessDataTable()
            End Function
            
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order that fixes their ItemArray positions: qTempTrnID
                ' is index 0 and ExpCustFee is index 32. No column has an expression, since each
                ' is built with Nothing as its expression argument, so every value is stored
                ' rather than computed. MappingType.Element writes each column as a child element
                ' when the table is serialized to XML.
                Me.columnqTempTrnID = New Global.System.Data.DataColumn("qTempTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTempTrnID)
                Me.columnqBatchID = New Global.System.Data.DataColumn("qBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBatchID)
                ' Date columns carry both date and time parts, so comparisons of NotificationDate
                ' and the other Date columns include the time of day.
                Me.columnNotificationDate = New Global.System.Data.DataColumn("NotificationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNotificationDate)
                Me.columnProcessDate = New Global.System.Data.DataColumn("ProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProcessDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' GrossProceed and the other money columns use Decimal, which keeps exact base-10
                ' amounts without the rounding of floating point.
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
                ' The two exchange-rate columns are Double, while every amount column is Decimal.
                ' Computing a MYR amount from a rate therefore needs an explicit conversion
                ' between the two types.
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
                ' MiddleExchangeRate is the second Double column. Its position is index 20,
                ' matching the 21st entry of the value array in AddTmpCYDATRAWithdrawalProcessRow.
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
                ' Passing true makes qTempTrnID the table's primary key as well as unique.
                ' FindByqTempTrnID depends on that key, and adding a second row with an existing
                ' qTempTrnID fails with a ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTempTrnID}, true))
                ' Required on the key column means a row with no qTempTrnID is rejected with
                ' NoNullAllowedException when it is added. This happens before the uniqueness
                ' check can apply.
                Me.columnqTempTrnID.AllowDBNull = false
                Me.columnqTempTrnID.Unique = true
                ' qTempTrnID and qBatchID allow at most 19 characters each.
                Me.columnqTempTrnID.MaxLength = 19
                ' qBatchID is required and limited to 19 characters but has no uniqueness rule, so
                ' any number of rows may share one batch value.
                Me.columnqBatchID.AllowDBNull = false
                Me.columnqBatchID.MaxLength = 19
                ' The two required Date columns here, like the other Date columns, accept any Date
                ' value. No range check is applied, so a default Date still passes the null rule.
                Me.columnNotificationDate.AllowDBNull = false
                Me.columnProcessDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' Fund codes allow at most 15 characters.
                Me.columnqFundCode.MaxLength = 15
                ' GrossProceed, NetProceed and the three expense columns are required, but no rule
                ' relates them to one another. For example, nothing checks that NetProceed is
                ' below GrossProceed.
                Me.columnGrossProceed.AllowDBNull = false
                Me.columnNetProceed.AllowDBNull = false
                Me.columnExpMngFee.AllowDBNull = false
                Me.columnExpPerformanceFee.AllowDBNull = false
                Me.columnExpBankCharges.AllowDBNull = false
                Me.columnType.AllowDBNull = false
                ' Type allows 10 characters, and Status below allows only 2.
                Me.columnType.MaxLength = 10
                Me.columnStatus.AllowDBNull = false
                ' Status is limited to 2 characters: "AP" is accepted, but a 3-character value
                ' such as "APP" fails when it is written to the row.
                Me.columnStatus.MaxLength = 2
                ' ExchgRateToMYR is required and has no range rule, so a zero or negative rate is
                ' accepted by the table.
                Me.columnExchgRateToMYR.AllowDBNull = false
                Me.columnGrossAmountMYR.AllowDBNull = false
                Me.columnNetAmountMYR.AllowDBNull = false
                Me.columnExpBankChargesMYR.AllowDBNull = false
                Me.columnChequeNo.AllowDBNull = false
                ' Every column is required, including ChequeNo, so a row with no cheque must still
                ' supply a non-null value here.
                Me.columnChequeNo.MaxLength = 50
                Me.columnRemarks.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Remarks has no practical length limit. It is
                ' still required, so it must be at least an empty string rather than DBNull.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy, ProcessedBy, ApprovedBy and RequestApprovedBy each allow at most 20
                ' characters.
                Me.columnKeyInBy.MaxLength = 20
                ' MiddleExchangeRate is required independently of ExchgRateToMYR. Supplying one
                ' rate does not fill in the other.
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
                ' PaymentMode allows up to 200 characters.
                Me.columnPaymentMode.MaxLength = 200
                Me.columnRequestApproveDate.AllowDBNull = false
                Me.columnRequestApprovedBy.AllowDBNull = false
                Me.columnRequestApprovedBy.MaxLength = 20
                Me.columnGenFeeDate.AllowDBNull = false
                Me.columnExpCustFee.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with this table's schema. Count does not change until
            ''' the row is passed to AddTmpCYDATRAWithdrawalProcessRow, and until then no constraint
            ''' from InitClass has been checked.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewTmpCYDATRAWithdrawalProcessRow() As TmpCYDATRAWithdrawalProcessRow
                Return CType(Me.NewRow,TmpCYDATRAWithdrawalProcessRow)
            End Function
            
            ''' <summary>
            ''' The DataTable base calls NewRowFromBuilder from NewRow. This is the single place
            ''' where rows of this table are created, and it is why the casts to
            ''' TmpCYDATRAWithdrawalProcessRow elsewhere succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New TmpCYDATRAWithdrawalProcessRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the DataTable base. It must stay in step with the
            ''' class that NewRowFromBuilder creates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(TmpCYDATRAWithdrawalProcessRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so handlers on the plain DataTable.RowChanged event
                ' see the change before typed subscribers do.
                MyBase.OnRowChanged(e)
                ' The Nothing check skips building the typed event arguments when no handler is
                ' attached. Only the allocation is skipped, since the base event has already
                ' fired.
                If (Not (Me.TmpCYDATRAWithdrawalProcessRowChangedEvent) Is Nothing) Then
                    RaiseEvent TmpCYDATRAWithdrawalProcessRowChanged(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowChanging fires before the change is applied. A handler that throws, whether
                ' on the base event or the typed one, stops the add or edit from completing.
                MyBase.OnRowChanging(e)
                If (Not (Me.TmpCYDATRAWithdrawalProcessRowChangingEvent) Is Nothing) Then
                    RaiseEvent TmpCYDATRAWithdrawalProcessRowChanging(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' When a row that was only Added, never accepted, is deleted, the DataTable drops
                ' it entirely instead of keeping it in the Deleted state. Its Original values are
                ' then not available either.
                MyBase.OnRowDeleted(e)
                If (Not (Me.TmpCYDATRAWithdrawalProcessRowDeletedEvent) Is Nothing) Then
                    RaiseEvent TmpCYDATRAWithdrawalProcessRowDeleted(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs before the typed Deleting event, mirroring the order used
                ' in the other three row-event overrides.
                MyBase.OnRowDeleting(e)
                If (Not (Me.TmpCYDATRAWithdrawalProcessRowDeletingEvent) Is Nothing) Then
                    RaiseEvent TmpCYDATRAWithdrawalProcessRowDeleting(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Remove takes the row out of the collection at once, with the same effect as Delete
            ''' followed by AcceptChanges. No Deleted row is left behind for change tracking to
            ''' report.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveTmpCYDATRAWithdrawalProcessRow(ByVal row As TmpCYDATRAWithdrawalProcessRow)
                ' Removing a row that is not in this table throws. Deleting and Deleted events are
                ' still raised for a row that is removed.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
