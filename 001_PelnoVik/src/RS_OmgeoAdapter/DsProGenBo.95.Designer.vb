Option Strict Off
Option Explicit On

Namespace RS_OmgeoAdapter
  Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet

    Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectRow
      Inherits Global.System.Data.DataRow

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetfIntRateNull()
        Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fIntRateColumn) = Global.System.Convert.DBNull
      End Sub

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Function IsdtLCDNull() As Boolean
        Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.dtLCDColumn)
      End Function

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetdtLCDNull()
        Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.dtLCDColumn) = Global.System.Convert.DBNull
      End Sub

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Function IsdtNCDNull() As Boolean
        Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.dtNCDColumn)
      End Function

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetdtNCDNull()
        Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.dtNCDColumn) = Global.System.Convert.DBNull
      End Sub

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Function IsqCurrencyCodeNull() As Boolean
        Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCurrencyCodeColumn)
      End Function

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetqCurrencyCodeNull()
        Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCurrencyCodeColumn) = Global.System.Convert.DBNull
      End Sub

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Function IsvaFloatIndexNull() As Boolean
        Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaFloatIndexColumn)
      End Function

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetvaFloatIndexNull()
        Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaFloatIndexColumn) = Global.System.Convert.DBNull
      End Sub

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Function IsiFrecuencyNull() As Boolean
        Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iFrecuencyColumn)
      End Function

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetiFrecuencyNull()
        Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iFrecuencyColumn) = Global.System.Convert.DBNull
      End Sub

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Function IsBasisNull() As Boolean
        Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.BasisColumn)
      End Function

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetBasisNull()
        Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.BasisColumn) = Global.System.Convert.DBNull
      End Sub

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Function IsqFloatCurrencyNull() As Boolean
        Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qFloatCurrencyColumn)
      End Function

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetqFloatCurrencyNull()
        Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qFloatCurrencyColumn) = Global.System.Convert.DBNull
      End Sub

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Function IsiCalcMethodNull() As Boolean
        Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iCalcMethodColumn)
      End Function

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetiCalcMethodNull()
        Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iCalcMethodColumn) = Global.System.Convert.DBNull
      End Sub

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Function IsqCurrencyPairNull() As Boolean
        Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCurrencyPairColumn)
      End Function

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetqCurrencyPairNull()
        Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCurrencyPairColumn) = Global.System.Convert.DBNull
      End Sub

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Function IsqUTFLinkNull() As Boolean
        Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qUTFLinkColumn)
      End Function

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetqUTFLinkNull()
        Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qUTFLinkColumn) = Global.System.Convert.DBNull
      End Sub

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Function IsValMethod1Null() As Boolean
        Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ValMethod1Column)
      End Function

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetValMethod1Null()
        Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ValMethod1Column) = Global.System.Convert.DBNull
      End Sub
    End Class

    Partial Public Class pPriceChangeCheckRow
      Inherits Global.System.Data.DataRow

      Private tablepPriceChangeCheck As pPriceChangeCheckDataTable

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
        MyBase.New(rb)
        Me.tablepPriceChangeCheck = CType(Me.Table, pPriceChangeCheckDataTable)
      End Sub

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Property qStockCode() As String
        Get
          Try
            Return CType(Me(Me.tablepPriceChangeCheck.qStockCodeColumn), String)
          Catch e As Global.System.InvalidCastException
            Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'pPriceChangeCheck' is DBNull.", e)
          End Try
        End Get
        Set(value As String)
          Me(Me.tablepPriceChangeCheck.qStockCodeColumn) = value
        End Set
      End Property

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Property qAssetClass() As String
        Get
          Try
            Return CType(Me(Me.tablepPriceChangeCheck.qAssetClassColumn), String)
          Catch e As Global.System.InvalidCastException
            Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'pPriceChangeCheck' is DBNull.", e)
          End Try
        End Get
        Set(value As String)
          Me(Me.tablepPriceChangeCheck.qAssetClassColumn) = value
        End Set
      End Property

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Property Description() As String
        Get
          Try
            Return CType(Me(Me.tablepPriceChangeCheck.DescriptionColumn), String)
          Catch e As Global.System.InvalidCastException
            Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'pPriceChangeCheck' is DBNull.", e)
          End Try
        End Get
        Set(value As String)
          Me(Me.tablepPriceChangeCheck.DescriptionColumn) = value
        End Set
      End Property

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Property ABFCorpEvent() As String
        Get
          Try
            Return CType(Me(Me.tablepPriceChangeCheck.ABFCorpEventColumn), String)
          Catch e As Global.System.InvalidCastException
            Throw New Global.System.Data.StrongTypingException("The value for column 'ABFCorpEvent' in table 'pPriceChangeCheck' is DBNull.", e)
          End Try
        End Get
        Set(value As String)
          Me(Me.tablepPriceChangeCheck.ABFCorpEventColumn) = value
        End Set
      End Property

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Property MV_1() As Decimal
        Get
          Try
            Return CType(Me(Me.tablepPriceChangeCheck.MV_1Column), Decimal)
          Catch e As Global.System.InvalidCastException
            Throw New Global.System.Data.StrongTypingException("The value for column 'MV_1' in table 'pPriceChangeCheck' is DBNull.", e)
          End Try
        End Get
        Set(value As Decimal)
          Me(Me.tablepPriceChangeCheck.MV_1Column) = value
        End Set
      End Property

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Property PriceFC_1() As Decimal
        Get
          Try
            Return CType(Me(Me.tablepPriceChangeCheck.PriceFC_1Column), Decimal)
          Catch e As Global.System.InvalidCastException
            Throw New Global.System.Data.StrongTypingException("The value for column 'PriceFC_1' in table 'pPriceChangeCheck' is DBNull.", e)
          End Try
        End Get
        Set(value As Decimal)
          Me(Me.tablepPriceChangeCheck.PriceFC_1Column) = value
        End Set
      End Property

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Property PriceSC_1() As Decimal
        Get
          Try
            Return CType(Me(Me.tablepPriceChangeCheck.PriceSC_1Column), Decimal)
          Catch e As Global.System.InvalidCastException
            Throw New Global.System.Data.StrongTypingException("The value for column 'PriceSC_1' in table 'pPriceChangeCheck' is DBNull.", e)
          End Try
        End Get
        Set(value As Decimal)
          Me(Me.tablepPriceChangeCheck.PriceSC_1Column) = value
        End Set
      End Property

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Property UFV_1() As Decimal
        Get
          Try
            Return CType(Me(Me.tablepPriceChangeCheck.UFV_1Column), Decimal)
          Catch e As Global.System.InvalidCastException
            Throw New Global.System.Data.StrongTypingException("The value for column 'UFV_1' in table 'pPriceChangeCheck' is DBNull.", e)
          End Try
        End Get
        Set(value As Decimal)
          Me(Me.tablepPriceChangeCheck.UFV_1Column) = value
        End Set
      End Property

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Property ValGain_1() As Decimal
        Get
          Try
            Return CType(Me(Me.tablepPriceChangeCheck.ValGain_1Column), Decimal)
          Catch e As Global.System.InvalidCastException
            Throw New Global.System.Data.StrongTypingException("The value for column 'ValGain_1' in table 'pPriceChangeCheck' is DBNull.", e)
          End Try
        End Get
        Set(value As Decimal)
          Me(Me.tablepPriceChangeCheck.ValGain_1Column) = value
        End Set
      End Property

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Property MV_2() As Decimal
        Get
          Try
            Return CType(Me(Me.tablepPriceChangeCheck.MV_2Column), Decimal)
          Catch e As Global.System.InvalidCastException
            Throw New Global.System.Data.StrongTypingException("The value for column 'MV_2' in table 'pPriceChangeCheck' is DBNull.", e)
          End Try
        End Get
        Set(value As Decimal)
          Me(Me.tablepPriceChangeCheck.MV_2Column) = value
        End Set
      End Property

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Property PriceFC_2() As Decimal
        Get
          Try
            Return CType(Me(Me.tablepPriceChangeCheck.PriceFC_2Column), Decimal)
          Catch e As Global.System.InvalidCastException
            Throw New Global.System.Data.StrongTypingException("The value for column 'PriceFC_2' in table 'pPriceChangeCheck' is DBNull.", e)
          End Try
        End Get
        Set(value As Decimal)
          Me(Me.tablepPriceChangeCheck.PriceFC_2Column) = value
        End Set
      End Property

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Property PriceSC_2() As Decimal
        Get
          Try
            Return CType(Me(Me.tablepPriceChangeCheck.PriceSC_2Column), Decimal)
          Catch e As Global.System.InvalidCastException
            Throw New Global.System.Data.StrongTypingException("The value for column 'PriceSC_2' in table 'pPriceChangeCheck' is DBNull.", e)
          End Try
        End Get
        Set(value As Decimal)
          Me(Me.tablepPriceChangeCheck.PriceSC_2Column) = value
        End Set
      End Property

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Property UFV_2() As Decimal
        Get
          Try
            Return CType(Me(Me.tablepPriceChangeCheck.UFV_2Column), Decimal)
          Catch e As Global.System.InvalidCastException
            Throw New Global.System.Data.StrongTypingException("The value for column 'UFV_2' in table 'pPriceChangeCheck' is DBNull.", e)
          End Try
        End Get
        Set(value As Decimal)
          Me(Me.tablepPriceChangeCheck.UFV_2Column) = value
        End Set
      End Property

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Property ValGain_2() As Decimal
        Get
          Try
            Return CType(Me(Me.tablepPriceChangeCheck.ValGain_2Column), Decimal)
          Catch e As Global.System.InvalidCastException
            Throw New Global.System.Data.StrongTypingException("The value for column 'ValGain_2' in table 'pPriceChangeCheck' is DBNull.", e)
          End Try
        End Get
        Set(value As Decimal)
          Me(Me.tablepPriceChangeCheck.ValGain_2Column) = value
        End Set
      End Property

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Property ABFChange() As Double
        Get
          Try
            Return CType(Me(Me.tablepPriceChangeCheck.ABFChangeColumn), Double)
          Catch e As Global.System.InvalidCastException
            Throw New Global.System.Data.StrongTypingException("The value for column 'ABFChange' in table 'pPriceChangeCheck' is DBNull.", e)
          End Try
        End Get
        Set(value As Double)
          Me(Me.tablepPriceChangeCheck.ABFChangeColumn) = value
        End Set
      End Property

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Property PriceChangeFC() As Double
        Get
          Try
            Return CType(Me(Me.tablepPriceChangeCheck.PriceChangeFCColumn), Double)
          Catch e As Global.System.InvalidCastException
            Throw New Global.System.Data.StrongTypingException("The value for column 'PriceChangeFC' in table 'pPriceChangeCheck' is DBNull.", e)
          End Try
        End Get
        Set(value As Double)
          Me(Me.tablepPriceChangeCheck.PriceChangeFCColumn) = value
        End Set
      End Property

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Property PriceChangeSC() As Double
        Get
          Try
            Return CType(Me(Me.tablepPriceChangeCheck.PriceChangeSCColumn), Double)
          Catch e As Global.System.InvalidCastException
            Throw New Global.System.Data.StrongTypingException("The value for column 'PriceChangeSC' in table 'pPriceChangeCheck' is DBNull.", e)
          End Try
        End Get
        Set(value As Double)
          Me(Me.tablepPriceChangeCheck.PriceChangeSCColumn) = value
        End Set
      End Property

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Property Alert() As Integer
        Get
          Try
            Return CType(Me(Me.tablepPriceChangeCheck.AlertColumn), Integer)
          Catch e As Global.System.InvalidCastException
            Throw New Global.System.Data.StrongTypingException("The value for column 'Alert' in table 'pPriceChangeCheck' is DBNull.", e)
          End Try
        End Get
        Set(value As Integer)
          Me(Me.tablepPriceChangeCheck.AlertColumn) = value
        End Set
      End Property

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Function IsqStockCodeNull() As Boolean
        Return Me.IsNull(Me.tablepPriceChangeCheck.qStockCodeColumn)
      End Function

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetqStockCodeNull()
        Me(Me.tablepPriceChangeCheck.qStockCodeColumn) = Global.System.Convert.DBNull
      End Sub

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Function IsqAssetClassNull() As Boolean
        Return Me.IsNull(Me.tablepPriceChangeCheck.qAssetClassColumn)
      End Function

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetqAssetClassNull()
        Me(Me.tablepPriceChangeCheck.qAssetClassColumn) = Global.System.Convert.DBNull
      End Sub

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Function IsDescriptionNull() As Boolean
        Return Me.IsNull(Me.tablepPriceChangeCheck.DescriptionColumn)
      End Function

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetDescriptionNull()
        Me(Me.tablepPriceChangeCheck.DescriptionColumn) = Global.System.Convert.DBNull
      End Sub

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Function IsABFCorpEventNull() As Boolean
        Return Me.IsNull(Me.tablepPriceChangeCheck.ABFCorpEventColumn)
      End Function

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetABFCorpEventNull()
        Me(Me.tablepPriceChangeCheck.ABFCorpEventColumn) = Global.System.Convert.DBNull
      End Sub

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Function IsMV_1Null() As Boolean
        Return Me.IsNull(Me.tablepPriceChangeCheck.MV_1Column)
      End Function

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetMV_1Null()
        Me(Me.tablepPriceChangeCheck.MV_1Column) = Global.System.Convert.DBNull
      End Sub

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Function IsPriceFC_1Null() As Boolean
        Return Me.IsNull(Me.tablepPriceChangeCheck.PriceFC_1Column)
      End Function

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetPriceFC_1Null()
        Me(Me.tablepPriceChangeCheck.PriceFC_1Column) = Global.System.Convert.DBNull
      End Sub

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Function IsPriceSC_1Null() As Boolean
        Return Me.IsNull(Me.tablepPriceChangeCheck.PriceSC_1Column)
      End Function

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetPriceSC_1Null()
        Me(Me.tablepPriceChangeCheck.PriceSC_1Column) = Global.System.Convert.DBNull
      End Sub

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Function IsUFV_1Null() As Boolean
        Return Me.IsNull(Me.tablepPriceChangeCheck.UFV_1Column)
      End Function

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetUFV_1Null()
        Me(Me.tablepPriceChangeCheck.UFV_1Column) = Global.System.Convert.DBNull
      End Sub

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Function IsValGain_1Null() As Boolean
        Return Me.IsNull(Me.tablepPriceChangeCheck.ValGain_1Column)
      End Function

      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
      Public Sub SetValGain_1Null()
        Me(Me.tablepPriceChangeCheck.ValGain_1Column) = Global.System.Convert.DBNull
      End Sub

    End Class
  End Class
End Namespace
