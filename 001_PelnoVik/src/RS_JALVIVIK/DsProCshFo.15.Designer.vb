Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TmpCYDATRAWithdrawalProcessDataTable
        Inherits Global.System.Data.TypedTableBase(Of TmpCYDATRAWithdrawalProcessRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TmpCYDATRAWithdrawalProcessRowDeleting As TmpCYDATRAWithdrawalProcessRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TmpCYDATRAWithdrawalProcessRowDeleted As TmpCYDATRAWithdrawalProcessRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTmpCYDATRAWithdrawalProcessRow(ByVal row As TmpCYDATRAWithdrawalProcessRow)
            Me.Rows.Add(row)
        End Sub
        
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
            Dim rowTmpCYDATRAWithdrawalProcessRow As TmpCYDATRAWithdrawalProcessRow = CType(Me.NewRow,TmpCYDATRAWithdrawalProcessRow)
            Dim columnValuesArray() As Object = New Object() {qTempTrnID, qBatchID, NotificationDate, ProcessDate, GenFeeDate, qFundCode, SettCurr, GrossProceed, NetProceed, ExpMngFee, MngFeeTax, ExpCustFee, CustFeeTax, ExpPerformanceFee, PerfFeeTax, ExpBankCharges, ExpMaintenanceFee, ExpWrapFee, WrapFeeTax, Type, Status, PayCurr, ExchgRateToMYR, MiddleExchangeRate, GrossAmountMYR, NetAmountMYR, ExpBankChargesMYR, PaymentMode, ChequeNo, ChequeDate, ReportDateOne, ReportDateTwo, Remarks, Inactive, KeyInDate, KeyInBy, ProcessedDate, ProcessedBy, ApproveDate, ApprovedBy, RequestApproveDate, RequestApprovedBy, HandlingChargesMYR, SSTAmountMYR}
            rowTmpCYDATRAWithdrawalProcessRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTmpCYDATRAWithdrawalProcessRow)
            Return rowTmpCYDATRAWithdrawalProcessRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqTempTrnID(ByVal qTempTrnID As String) As TmpCYDATRAWithdrawalProcessRow
            Return CType(Me.Rows.Find(New Object() {qTempTrnID}),TmpCYDATRAWithdrawalProcessRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TmpCYDATRAWithdrawalProcessDataTable = CType(MyBase.Clone,TmpCYDATRAWithdrawalProcessDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TmpCYDATRAWithdrawalProcessDataTable()
        End Function
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTempTrnID}, true))
            Me.columnqTempTrnID.AllowDBNull = false
            Me.columnqTempTrnID.Unique = true
            Me.columnqTempTrnID.MaxLength = 19
            Me.columnqBatchID.AllowDBNull = false
            Me.columnqBatchID.MaxLength = 21
            Me.columnNotificationDate.AllowDBNull = false
            Me.columnProcessDate.AllowDBNull = false
            Me.columnGenFeeDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnSettCurr.AllowDBNull = false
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
            Return CType(Me.NewRow,TmpCYDATRAWithdrawalProcessRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TmpCYDATRAWithdrawalProcessRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TmpCYDATRAWithdrawalProcessRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TmpCYDATRAWithdrawalProcessRowChangedEvent) Is Nothing) Then
                RaiseEvent TmpCYDATRAWithdrawalProcessRowChanged(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TmpCYDATRAWithdrawalProcessRowChangingEvent) Is Nothing) Then
                RaiseEvent TmpCYDATRAWithdrawalProcessRowChanging(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TmpCYDATRAWithdrawalProcessRowDeletedEvent) Is Nothing) Then
                RaiseEvent TmpCYDATRAWithdrawalProcessRowDeleted(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TmpCYDATRAWithdrawalProcessRowDeletingEvent) Is Nothing) Then
                RaiseEvent TmpCYDATRAWithdrawalProcessRowDeleting(Me, New TmpCYDATRAWithdrawalProcessRowChangeEvent(CType(e.Row,TmpCYDATRAWithdrawalProcessRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTmpCYDATRAWithdrawalProcessRow(ByVal row As TmpCYDATRAWithdrawalProcessRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProCshFo = New DsProCshFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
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
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
