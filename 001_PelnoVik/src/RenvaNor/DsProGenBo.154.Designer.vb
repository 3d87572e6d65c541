Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class v_LorvoVexPositionTrnRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCountryNull()
            Me(Me.tablev_LorvoVexPositionTrn.qCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetClassNull() As Boolean
            Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.qAssetClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetClassNull()
            Me(Me.tablev_LorvoVexPositionTrn.qAssetClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqManagerCodeNull() As Boolean
            Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.qManagerCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqManagerCodeNull()
            Me(Me.tablev_LorvoVexPositionTrn.qManagerCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqKLSESectorNull() As Boolean
            Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.qKLSESectorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqKLSESectorNull()
            Me(Me.tablev_LorvoVexPositionTrn.qKLSESectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCshTypeDescNull() As Boolean
            Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.CshTypeDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCshTypeDescNull()
            Me(Me.tablev_LorvoVexPositionTrn.CshTypeDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqIssuerCodeNull() As Boolean
            Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.qIssuerCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqIssuerCodeNull()
            Me(Me.tablev_LorvoVexPositionTrn.qIssuerCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsListedFlagNull() As Boolean
            Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.ListedFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetListedFlagNull()
            Me(Me.tablev_LorvoVexPositionTrn.ListedFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCycleNull() As Boolean
            Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.StockCycleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCycleNull()
            Me(Me.tablev_LorvoVexPositionTrn.StockCycleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKLSESectorNameNull() As Boolean
            Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.KLSESectorNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKLSESectorNameNull()
            Me(Me.tablev_LorvoVexPositionTrn.KLSESectorNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInternalSectorNameNull() As Boolean
            Return Me.IsNull(Me.tablev_LorvoVexPositionTrn.InternalSectorNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInternalSectorNameNull()
            Me(Me.tablev_LorvoVexPositionTrn.InternalSectorNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionTrnGetTrnMstExtRow
        Inherits Global.System.Data.DataRow
        
        Private tablepvLorvoVexPositionTrnGetTrnMstExt As pvLorvoVexPositionTrnGetTrnMstExtDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepvLorvoVexPositionTrnGetTrnMstExt = CType(Me.Table,pvLorvoVexPositionTrnGetTrnMstExtDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.RemarksColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettleIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettleGroupColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettleGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qVoucherID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qVoucherIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qVoucherIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MasterBuyID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MasterBuyIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MasterBuyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTranMethod() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qTranMethodColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qTranMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCDSAcc() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qCDSAccColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qCDSAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PayDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RevDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.RevDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.RevDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fTranRefPrice() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.fTranRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.fTranRefPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSPrice() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSProfit() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSSettledValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSSettledValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.WSSettledValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentEntity() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PaymentEntityColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PaymentEntityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContractNote() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ContractNoteColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ContractNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ExchgRateSFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummFV() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CummFVColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CummFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummCost() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CummCostColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CummCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCGrossProceed() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCGrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCGrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranSCControl() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranSCControlColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranSCControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccSCControl() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccSCControlColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccSCControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCNetProceed() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCNetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccSCNetProceed() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccSCNetProceedColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AccSCNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranProceed() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TranProceedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
