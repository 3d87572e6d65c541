Option Strict Off
Option Explicit On

Namespace RS_ExcelReport
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rptCshPlacementSlipToTrusteeDataTable
        Inherits Global.System.Data.TypedTableBase(Of rptCshPlacementSlipToTrusteeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceBankAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceBankAccNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateSFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchgRateSF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustodianCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustodianFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UploadedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUploaded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ErrDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qOrderBreachIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqOrderBreachID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RolloverFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRolloverFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TenorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIDealerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIDealer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InterestRMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInterestRM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDealerKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDealerKeyInBy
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
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrintPageFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintPageFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPAccNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPContactPerson
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPPostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPStateNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPStateName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPCityNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPCityName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeContactCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeContactCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteePostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteePostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeCityNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeCityName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeStateNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeStateName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceBankCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceBankCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CshTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCshTypeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PlaceFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlaceFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AdjustmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdjustment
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As rptCshPlacementSlipToTrusteeRow
            Get
                Return CType(Me.Rows(index),rptCshPlacementSlipToTrusteeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rptCshPlacementSlipToTrusteeRowChanging As rptCshPlacementSlipToTrusteeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rptCshPlacementSlipToTrusteeRowChanged As rptCshPlacementSlipToTrusteeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rptCshPlacementSlipToTrusteeRowDeleting As rptCshPlacementSlipToTrusteeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event rptCshPlacementSlipToTrusteeRowDeleted As rptCshPlacementSlipToTrusteeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddrptCshPlacementSlipToTrusteeRow(ByVal row As rptCshPlacementSlipToTrusteeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddrptCshPlacementSlipToTrusteeRow( _
                    ByVal qCshTrnID As String,  _
                    ByVal SettleGroup As String,  _
                    ByVal qStockCode As String,  _
                    ByVal qTrnCode As String,  _
                    ByVal qTranMethod As Short,  _
                    ByVal qFundCode As String,  _
                    ByVal Rate As Double,  _
                    ByVal MaturityPrinciple As Decimal,  _
                    ByVal FaceValue As Decimal,  _
                    ByVal Cost As Decimal,  _
                    ByVal SettCurrency As String,  _
                    ByVal LiquidityProceed As Decimal,  _
                    ByVal Proceed As Decimal,  _
                    ByVal TradeDate As Date,  _
                    ByVal ValueDate As Date,  _
                    ByVal PayDate As Date,  _
                    ByVal MaturityDate As Date,  _
                    ByVal qCshType As String,  _
                    ByVal qCPCode As String,  _
                    ByVal SourceBankAccNo As String,  _
                    ByVal ExchgRateSF As Double,  _
                    ByVal CustodianCode As String,  _
                    ByVal CustodianFee As Decimal,  _
                    ByVal Uploaded As String,  _
                    ByVal ErrDesc As String,  _
                    ByVal qOrderBreachID As String,  _
                    ByVal RolloverFlag As Integer,  _
                    ByVal Tenor As Integer,  _
                    ByVal FIDealer As String,  _
                    ByVal InterestRM As Decimal,  _
                    ByVal DealerKeyInDate As Date,  _
                    ByVal DealerKeyInBy As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal FundName As String,  _
                    ByVal PrintPageFlag As Short,  _
                    ByVal CPAccNo As String,  _
                    ByVal CPName As String,  _
                    ByVal CPContactPerson As String,  _
                    ByVal CPAddress As String,  _
                    ByVal CPPostCode As String,  _
                    ByVal CPStateName As String,  _
                    ByVal CPCityName As String,  _
                    ByVal TrusteeCode As String,  _
                    ByVal TrusteeName As String,  _
                    ByVal TrusteeContactCP As String,  _
                    ByVal TrusteeAddress As String,  _
                    ByVal TrusteePostCode As String,  _
                    ByVal TrusteeCityName As String,  _
                    ByVal TrusteeStateName As String,  _
                    ByVal SourceBankCode As String,  _
                    ByVal CshTypeDesc As String,  _
                    ByVal PlaceFlag As Short,  _
                    ByVal Adjustment As Decimal) As rptCshPlacementSlipToTrusteeRow
            Dim rowrptCshPlacementSlipToTrusteeRow As rptCshPlacementSlipToTrusteeRow = CType(Me.NewRow,rptCshPlacementSlipToTrusteeRow)
            Dim columnValuesArray() As Object = New Object() {qCshTrnID, SettleGroup, qStockCode, qTrnCode, qTranMethod, qFundCode, Rate, MaturityPrinciple, FaceValue, Cost, SettCurrency, LiquidityProceed, Proceed, TradeDate, ValueDate, PayDate, MaturityDate, qCshType, qCPCode, SourceBankAccNo, ExchgRateSF, CustodianCode, CustodianFee, Uploaded, ErrDesc, qOrderBreachID, RolloverFlag, Tenor, FIDealer, InterestRM, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, FundName, PrintPageFlag, CPAccNo, CPName, CPContactPerson, CPAddress, CPPostCode, CPStateName, CPCityName, TrusteeCode, TrusteeName, TrusteeContactCP, TrusteeAddress, TrusteePostCode, TrusteeCityName, TrusteeStateName, SourceBankCode, CshTypeDesc, PlaceFlag, Adjustment}
            rowrptCshPlacementSlipToTrusteeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrptCshPlacementSlipToTrusteeRow)
            Return rowrptCshPlacementSlipToTrusteeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqCshTrnID(ByVal qCshTrnID As String) As rptCshPlacementSlipToTrusteeRow
            Return CType(Me.Rows.Find(New Object() {qCshTrnID}),rptCshPlacementSlipToTrusteeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rptCshPlacementSlipToTrusteeDataTable = CType(MyBase.Clone,rptCshPlacementSlipToTrusteeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rptCshPlacementSlipToTrusteeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqCshTrnID = MyBase.Columns("qCshTrnID")
            Me.columnSettleGroup = MyBase.Columns("SettleGroup")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqTranMethod = MyBase.Columns("qTranMethod")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnMaturityPrinciple = MyBase.Columns("MaturityPrinciple")
            Me.columnFaceValue = MyBase.Columns("FaceValue")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnSettCurrency = MyBase.Columns("SettCurrency")
            Me.columnLiquidityProceed = MyBase.Columns("LiquidityProceed")
            Me.columnProceed = MyBase.Columns("Proceed")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnPayDate = MyBase.Columns("PayDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnqCshType = MyBase.Columns("qCshType")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnSourceBankAccNo = MyBase.Columns("SourceBankAccNo")
            Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
            Me.columnCustodianCode = MyBase.Columns("CustodianCode")
            Me.columnCustodianFee = MyBase.Columns("CustodianFee")
            Me.columnUploaded = MyBase.Columns("Uploaded")
            Me.columnErrDesc = MyBase.Columns("ErrDesc")
            Me.columnqOrderBreachID = MyBase.Columns("qOrderBreachID")
            Me.columnRolloverFlag = MyBase.Columns("RolloverFlag")
            Me.columnTenor = MyBase.Columns("Tenor")
            Me.columnFIDealer = MyBase.Columns("FIDealer")
            Me.columnInterestRM = MyBase.Columns("InterestRM")
            Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
            Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnPrintPageFlag = MyBase.Columns("PrintPageFlag")
            Me.columnCPAccNo = MyBase.Columns("CPAccNo")
            Me.columnCPName = MyBase.Columns("CPName")
            Me.columnCPContactPerson = MyBase.Columns("CPContactPerson")
            Me.columnCPAddress = MyBase.Columns("CPAddress")
            Me.columnCPPostCode = MyBase.Columns("CPPostCode")
            Me.columnCPStateName = MyBase.Columns("CPStateName")
            Me.columnCPCityName = MyBase.Columns("CPCityName")
            Me.columnTrusteeCode = MyBase.Columns("TrusteeCode")
            Me.columnTrusteeName = MyBase.Columns("TrusteeName")
            Me.columnTrusteeContactCP = MyBase.Columns("TrusteeContactCP")
            Me.columnTrusteeAddress = MyBase.Columns("TrusteeAddress")
            Me.columnTrusteePostCode = MyBase.Columns("TrusteePostCode")
            Me.columnTrusteeCityName = MyBase.Columns("TrusteeCityName")
            Me.columnTrusteeStateName = MyBase.Columns("TrusteeStateName")
            Me.columnSourceBankCode = MyBase.Columns("SourceBankCode")
            Me.columnCshTypeDesc = MyBase.Columns("CshTypeDesc")
            Me.columnPlaceFlag = MyBase.Columns("PlaceFlag")
            Me.columnAdjustment = MyBase.Columns("Adjustment")
        End Sub
        
    End Class
    
End Class
End Namespace
