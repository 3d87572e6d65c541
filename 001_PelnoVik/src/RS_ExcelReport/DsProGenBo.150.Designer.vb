Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet

    Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property DRDiminution() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRDiminutionColumn), String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRDiminutionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRDiminutionColumn), String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRDiminutionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qBankAccNoColumn), String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qBankAccNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property qIntSector() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qIntSectorColumn), Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qIntSectorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property qRank() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qRankColumn), Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qRankColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Board() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BoardColumn), String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BoardColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CloseCycle() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CloseCycleColumn), Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CloseCycleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.LCDColumn), Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.LCDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.NCDColumn), Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.NCDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property BndCalc_c() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BndCalc_cColumn), Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BndCalc_cColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ExFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExFaceValueColumn), Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExFaceValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ExPreAcq() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExPreAcqColumn), Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExPreAcqColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ExPreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExPreAcqSCColumn), Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExPreAcqSCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property PreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PreAcqSCColumn), Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PreAcqSCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property TestValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.TestValueColumn), Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.TestValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property vaHedgeTagKey() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.vaHedgeTagKeyColumn), String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.vaHedgeTagKeyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property iMultiEvtFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iMultiEvtFlagColumn), Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iMultiEvtFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.fPriceMultipleColumn), Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.fPriceMultipleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property fRefPrice() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.fRefPriceColumn), Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.fRefPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property iDelta() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iDeltaColumn), Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iDeltaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ValFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValFlagColumn), Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Duration() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DurationColumn), Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DurationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property MaturityProfit() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MaturityProfitColumn), Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MaturityProfitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property StockCurrency() As String
            Get
                Try
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StockCurrencyColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StockCurrencyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property qCPCode() As String
            Get
                Try
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCPCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMatur" &
                            "ity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCPCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property qCurrencyPair() As String
            Get
                Try
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCurrencyPairColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCurrencyPair' in table 'pvLorvoVexPositionMstHstGetFWDHoldingFo" &
                            "rMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCurrencyPairColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property qDerType() As String
            Get
                Try
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qDerTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qDerType' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMatu" &
                            "rity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qDerTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property FixingPrice() As Double
            Get
                Try
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.FixingPriceColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FixingPrice' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMa" &
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.FixingPriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property iCalcMethod() As Short
            Get
                Try
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iCalcMethodColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iCalcMethod' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForM" &
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iCalcMethodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ValCode() As String
            Get
                Try
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValCode' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMatur" &
                            "ity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ReferenceNo() As String
            Get
                Try
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ReferenceNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferenceNo' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMa" &
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ReferenceNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property qVoucherID() As String
            Get
                Try
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qVoucherIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qVoucherID' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMa" &
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qVoucherIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAccruedInterestNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AccruedInterestColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAccruedInterestNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AccruedInterestColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAmortAccreationNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AmortAccreationColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAmortAccreationNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AmortAccreationColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsStockCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StockCurrencyColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetStockCurrencyNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StockCurrencyColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsqCPCodeNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCPCodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetqCPCodeNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCPCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsqCurrencyPairNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCurrencyPairColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetqCurrencyPairNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCurrencyPairColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsqDerTypeNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qDerTypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetqDerTypeNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qDerTypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsFixingPriceNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.FixingPriceColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetFixingPriceNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.FixingPriceColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsiCalcMethodNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iCalcMethodColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetiCalcMethodNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iCalcMethodColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsValCodeNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValCodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetValCodeNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsReferenceNoNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ReferenceNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetReferenceNoNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ReferenceNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsqVoucherIDNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qVoucherIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetqVoucherIDNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qVoucherIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow
        Inherits Global.System.Data.DataRow

        Private tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFund As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundDataTable

    End Class

End Class
End Namespace
