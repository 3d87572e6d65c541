Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tmpUTFDailyIncomeWithFundNameDataTable
        Inherits Global.System.Data.TypedTableBase(Of tmpUTFDailyIncomeWithFundNameRow)
        
        Private columnqDistTrnID As Global.System.Data.DataColumn
        
        Private columnqFIDEventID As Global.System.Data.DataColumn
        
        Private columnqMasterID As Global.System.Data.DataColumn
        
        Private columnExDate As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnUnits As Global.System.Data.DataColumn
        
        Private columnTotalDistribution As Global.System.Data.DataColumn
        
        Private columnDividendEqualization As Global.System.Data.DataColumn
        
        Private columnTaxableIncome As Global.System.Data.DataColumn
        
        Private columnLocalTaxation As Global.System.Data.DataColumn
        
        Private columnForeignTaxation As Global.System.Data.DataColumn
        
        Private columnNonAllowableExp As Global.System.Data.DataColumn
        
        Private columnNonTaxableInc As Global.System.Data.DataColumn
        
        Private columnWTHTaxAmt As Global.System.Data.DataColumn
        
        Private columnNetDistAmount As Global.System.Data.DataColumn
        
        Private columnDistMethod As Global.System.Data.DataColumn
        
        Private columnqTrnEventTrxID As Global.System.Data.DataColumn
        
        Private columnqUTFEventID As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnFundName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ForeignTaxationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignTaxation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NonAllowableExpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNonAllowableExp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NonTaxableIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNonTaxableInc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WTHTaxAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWTHTaxAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetDistAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetDistAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DistMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnEventTrxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrnEventTrxID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFEventIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUTFEventID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tmpUTFDailyIncomeWithFundNameRow
            Get
                Return CType(Me.Rows(index),tmpUTFDailyIncomeWithFundNameRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tmpUTFDailyIncomeWithFundNameRowChanging As tmpUTFDailyIncomeWithFundNameRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tmpUTFDailyIncomeWithFundNameRowChanged As tmpUTFDailyIncomeWithFundNameRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tmpUTFDailyIncomeWithFundNameRowDeleting As tmpUTFDailyIncomeWithFundNameRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tmpUTFDailyIncomeWithFundNameRowDeleted As tmpUTFDailyIncomeWithFundNameRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddtmpUTFDailyIncomeWithFundNameRow(ByVal row As tmpUTFDailyIncomeWithFundNameRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddtmpUTFDailyIncomeWithFundNameRow(ByVal qDistTrnID As String, ByVal qFIDEventID As String, ByVal qMasterID As String, ByVal ExDate As Date, ByVal qStockCode As String, ByVal qFundCode As String, ByVal Units As Decimal, ByVal TotalDistribution As Decimal, ByVal DividendEqualization As Decimal, ByVal TaxableIncome As Decimal, ByVal LocalTaxation As Decimal, ByVal ForeignTaxation As Decimal, ByVal NonAllowableExp As Decimal, ByVal NonTaxableInc As Decimal, ByVal WTHTaxAmt As Decimal, ByVal NetDistAmount As Decimal, ByVal DistMethod As String, ByVal qTrnEventTrxID As String, ByVal qUTFEventID As String, ByVal Status As String, ByVal Remarks As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal FundName As String) As tmpUTFDailyIncomeWithFundNameRow
            Dim rowtmpUTFDailyIncomeWithFundNameRow As tmpUTFDailyIncomeWithFundNameRow = CType(Me.NewRow,tmpUTFDailyIncomeWithFundNameRow)
            Dim columnValuesArray() As Object = New Object() {qDistTrnID, qFIDEventID, qMasterID, ExDate, qStockCode, qFundCode, Units, TotalDistribution, DividendEqualization, TaxableIncome, LocalTaxation, ForeignTaxation, NonAllowableExp, NonTaxableInc, WTHTaxAmt, NetDistAmount, DistMethod, qTrnEventTrxID, qUTFEventID, Status, Remarks, KeyInBy, KeyInDate, FundName}
            rowtmpUTFDailyIncomeWithFundNameRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtmpUTFDailyIncomeWithFundNameRow)
            Return rowtmpUTFDailyIncomeWithFundNameRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqDistTrnID(ByVal qDistTrnID As String) As tmpUTFDailyIncomeWithFundNameRow
            Return CType(Me.Rows.Find(New Object() {qDistTrnID}),tmpUTFDailyIncomeWithFundNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tmpUTFDailyIncomeWithFundNameDataTable = CType(MyBase.Clone,tmpUTFDailyIncomeWithFundNameDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tmpUTFDailyIncomeWithFundNameDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqDistTrnID = MyBase.Columns("qDistTrnID")
            Me.columnqFIDEventID = MyBase.Columns("qFIDEventID")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnExDate = MyBase.Columns("ExDate")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnUnits = MyBase.Columns("Units")
            Me.columnTotalDistribution = MyBase.Columns("TotalDistribution")
            Me.columnDividendEqualization = MyBase.Columns("DividendEqualization")
            Me.columnTaxableIncome = MyBase.Columns("TaxableIncome")
            Me.columnLocalTaxation = MyBase.Columns("LocalTaxation")
            Me.columnForeignTaxation = MyBase.Columns("ForeignTaxation")
            Me.columnNonAllowableExp = MyBase.Columns("NonAllowableExp")
            Me.columnNonTaxableInc = MyBase.Columns("NonTaxableInc")
            Me.columnWTHTaxAmt = MyBase.Columns("WTHTaxAmt")
            Me.columnNetDistAmount = MyBase.Columns("NetDistAmount")
            Me.columnDistMethod = MyBase.Columns("DistMethod")
            Me.columnqTrnEventTrxID = MyBase.Columns("qTrnEventTrxID")
            Me.columnqUTFEventID = MyBase.Columns("qUTFEventID")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnFundName = MyBase.Columns("FundName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqDistTrnID = New Global.System.Data.DataColumn("qDistTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqDistTrnID)
            Me.columnqFIDEventID = New Global.System.Data.DataColumn("qFIDEventID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFIDEventID)
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnExDate = New Global.System.Data.DataColumn("ExDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExDate)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnUnits = New Global.System.Data.DataColumn("Units", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnits)
            Me.columnTotalDistribution = New Global.System.Data.DataColumn("TotalDistribution", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDistribution)
            Me.columnDividendEqualization = New Global.System.Data.DataColumn("DividendEqualization", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDividendEqualization)
            Me.columnTaxableIncome = New Global.System.Data.DataColumn("TaxableIncome", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxableIncome)
            Me.columnLocalTaxation = New Global.System.Data.DataColumn("LocalTaxation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalTaxation)
            Me.columnForeignTaxation = New Global.System.Data.DataColumn("ForeignTaxation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignTaxation)
            Me.columnNonAllowableExp = New Global.System.Data.DataColumn("NonAllowableExp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonAllowableExp)
            Me.columnNonTaxableInc = New Global.System.Data.DataColumn("NonTaxableInc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonTaxableInc)
            Me.columnWTHTaxAmt = New Global.System.Data.DataColumn("WTHTaxAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWTHTaxAmt)
            Me.columnNetDistAmount = New Global.System.Data.DataColumn("NetDistAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetDistAmount)
            Me.columnDistMethod = New Global.System.Data.DataColumn("DistMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistMethod)
            Me.columnqTrnEventTrxID = New Global.System.Data.DataColumn("qTrnEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnEventTrxID)
            Me.columnqUTFEventID = New Global.System.Data.DataColumn("qUTFEventID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFEventID)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqDistTrnID}, true))
            Me.columnqDistTrnID.AllowDBNull = false
            Me.columnqDistTrnID.Unique = true
            Me.columnqDistTrnID.MaxLength = 20
            Me.columnqFIDEventID.AllowDBNull = false
            Me.columnqFIDEventID.MaxLength = 20
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 100
            Me.columnExDate.AllowDBNull = false
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnUnits.AllowDBNull = false
            Me.columnTotalDistribution.AllowDBNull = false
            Me.columnDividendEqualization.AllowDBNull = false
            Me.columnTaxableIncome.AllowDBNull = false
            Me.columnLocalTaxation.AllowDBNull = false
            Me.columnForeignTaxation.AllowDBNull = false
            Me.columnNonAllowableExp.AllowDBNull = false
            Me.columnNonTaxableInc.AllowDBNull = false
            Me.columnWTHTaxAmt.AllowDBNull = false
            Me.columnNetDistAmount.AllowDBNull = false
            Me.columnDistMethod.AllowDBNull = false
            Me.columnDistMethod.MaxLength = 1
            Me.columnqTrnEventTrxID.AllowDBNull = false
            Me.columnqTrnEventTrxID.MaxLength = 20
            Me.columnqUTFEventID.AllowDBNull = false
            Me.columnqUTFEventID.MaxLength = 20
            Me.columnStatus.AllowDBNull = false
            Me.columnStatus.MaxLength = 2
            Me.columnRemarks.AllowDBNull = false
            Me.columnRemarks.MaxLength = 1000
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnFundName.MaxLength = 350
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewtmpUTFDailyIncomeWithFundNameRow() As tmpUTFDailyIncomeWithFundNameRow
            Return CType(Me.NewRow,tmpUTFDailyIncomeWithFundNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tmpUTFDailyIncomeWithFundNameRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tmpUTFDailyIncomeWithFundNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tmpUTFDailyIncomeWithFundNameRowChangedEvent) Is Nothing) Then
                RaiseEvent tmpUTFDailyIncomeWithFundNameRowChanged(Me, New tmpUTFDailyIncomeWithFundNameRowChangeEvent(CType(e.Row,tmpUTFDailyIncomeWithFundNameRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tmpUTFDailyIncomeWithFundNameRowChangingEvent) Is Nothing) Then
                RaiseEvent tmpUTFDailyIncomeWithFundNameRowChanging(Me, New tmpUTFDailyIncomeWithFundNameRowChangeEvent(CType(e.Row,tmpUTFDailyIncomeWithFundNameRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tmpUTFDailyIncomeWithFundNameRowDeletedEvent) Is Nothing) Then
                RaiseEvent tmpUTFDailyIncomeWithFundNameRowDeleted(Me, New tmpUTFDailyIncomeWithFundNameRowChangeEvent(CType(e.Row,tmpUTFDailyIncomeWithFundNameRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tmpUTFDailyIncomeWithFundNameRowDeletingEvent) Is Nothing) Then
                RaiseEvent tmpUTFDailyIncomeWithFundNameRowDeleting(Me, New tmpUTFDailyIncomeWithFundNameRowChangeEvent(CType(e.Row,tmpUTFDailyIncomeWithFundNameRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovetmpUTFDailyIncomeWithFundNameRow(ByVal row As tmpUTFDailyIncomeWithFundNameRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
