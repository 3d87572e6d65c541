Option Strict Off
Option Explicit On

Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBookValueNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BookValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBookValue1IntNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BookValue1IntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBookValue1IntNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BookValue1IntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketValueSCNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueSCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketValueSCNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketValueFCNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueFCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketValueFCNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRefMarketValueFCNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.RefMarketValueFCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRefMarketValueFCNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.RefMarketValueFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLastMarketValueNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LastMarketValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLastMarketValueNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LastMarketValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExchgRateNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExchgRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExchgRateNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExchgRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnrealisedGainsStockNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnrealisedGainsStockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnrealisedGainsStockNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnrealisedGainsStockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDRGainsStockNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRGainsStockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDRGainsStockNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRGainsStockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCRGainsStockNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRGainsStockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCRGainsStockNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRGainsStockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnrealisedGainsExchgNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnrealisedGainsExchgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnrealisedGainsExchgNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnrealisedGainsExchgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDRGainsExchgNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRGainsExchgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDRGainsExchgNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRGainsExchgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCRGainsExchgNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRGainsExchgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCRGainsExchgNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRGainsExchgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValGainsNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ValGainsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValGainsNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ValGainsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCheckValReturnNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CheckValReturnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCheckValReturnNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CheckValReturnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRatioNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.RatioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRatioNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.RatioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPriceCurrNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PriceCurrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPriceCurrNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PriceCurrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPurchaseYTMNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PurchaseYTMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPurchaseYTMNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PurchaseYTMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValueYTMNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ValueYTMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValueYTMNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ValueYTMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccruedInterestNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.AccruedInterestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccruedInterestNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.AccruedInterestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDRAccruedIntNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRAccruedIntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDRAccruedIntNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRAccruedIntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCRAccruedIntNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRAccruedIntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCRAccruedIntNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRAccruedIntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmortAccreationNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.AmortAccreationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmortAccreationNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.AmortAccreationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDRAmortAccreNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRAmortAccreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDRAmortAccreNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRAmortAccreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCRAmortAccreNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRAmortAccreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCRAmortAccreNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRAmortAccreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDiminutionNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DiminutionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDiminutionNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DiminutionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDRDiminutionNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRDiminutionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDRDiminutionNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRDiminutionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCRDiminutionNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRDiminutionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCRDiminutionNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRDiminutionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqBankAccNoNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qBankAccNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqBankAccNoNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qBankAccNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqIntSectorNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qIntSectorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqIntSectorNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qIntSectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqRankNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qRankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqRankNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qRankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBoardNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BoardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBoardNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BoardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCloseCycleNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CloseCycleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCloseCycleNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CloseCycleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLCDNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLCDNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNCDNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.NCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNCDNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.NCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBndCalc_cNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BndCalc_cColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBndCalc_cNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BndCalc_cColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExFaceValueNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExFaceValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExFaceValueNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExFaceValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExPreAcqNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExPreAcqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExPreAcqNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExPreAcqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExPreAcqSCNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExPreAcqSCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExPreAcqSCNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExPreAcqSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPreAcqSCNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PreAcqSCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPreAcqSCNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PreAcqSCColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
End Namespace
