Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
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
        Public Sub New()
            MyBase.New
            Me.TableName = "tmpUTFDailyIncomeWithFundName"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDistTrnIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqDistTrnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFIDEventIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFIDEventID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalDistributionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDistribution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DividendEqualizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDividendEqualization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxableIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxableIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalTaxationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalTaxation
            End Get
        End Property
        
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
        Public Overloads Function AddtmpUTFDailyIncomeWithFundNameRow( _
                    ByVal qDistTrnID As String,  _
                    ByVal qFIDEventID As String,  _
                    ByVal qMasterID As String,  _
                    ByVal ExDate As Date,  _
                    ByVal qStockCode As String,  _
                    ByVal qFundCode As String,  _
                    ByVal Units As Decimal,  _
                    ByVal TotalDistribution As Decimal,  _
                    ByVal DividendEqualization As Decimal,  _
                    ByVal TaxableIncome As Decimal,  _
                    ByVal LocalTaxation As Decimal,  _
                    ByVal ForeignTaxation As Decimal,  _
                    ByVal NonAllowableExp As Decimal,  _
                    ByVal NonTaxableInc As Decimal,  _
                    ByVal WTHTaxAmt As Decimal,  _
                    ByVal NetDistAmount As Decimal,  _
                    ByVal DistMethod As String,  _
                    ByVal qTrnEventTrxID As String,  _
                    ByVal qUTFEventID As String,  _
                    ByVal Status As String,  _
                    ByVal Remarks As String,  _
                    ByVal KeyInBy As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal FundName As String) As tmpUTFDailyIncomeWithFundNameRow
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
        
    End Class
    
End Class
End Namespace
