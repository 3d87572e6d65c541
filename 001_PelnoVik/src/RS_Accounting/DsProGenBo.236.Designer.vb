Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_GetCNDNJournalEntries_BankInterestRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsunitNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.unitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetunitNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.unitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscurrency_rateNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.currency_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcurrency_rateNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.currency_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ism_currency_rateNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.m_currency_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setm_currency_rateNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.m_currency_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettypeNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isworkflow_codeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.workflow_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setworkflow_codeNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.workflow_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isip_addressNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.ip_addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setip_addressNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.ip_addressColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FENNODEX_AIMS_CAVCRow
        Inherits Global.System.Data.DataRow
        
        Private tableFENNODEX_AIMS_CAVC As FENNODEX_AIMS_CAVCDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFENNODEX_AIMS_CAVC = CType(Me.Table,FENNODEX_AIMS_CAVCDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableFENNODEX_AIMS_CAVC.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'FENNODEX_AIMS_CAVC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CAVC.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISIN() As String
            Get
                Return CType(Me(Me.tableFENNODEX_AIMS_CAVC.ISINColumn),String)
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CAVC.ISINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AvgCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFENNODEX_AIMS_CAVC.AvgCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgCost' in table 'FENNODEX_AIMS_CAVC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CAVC.AvgCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Account() As String
            Get
                Return CType(Me(Me.tableFENNODEX_AIMS_CAVC.AccountColumn),String)
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CAVC.AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Exchange() As String
            Get
                Try 
                    Return CType(Me(Me.tableFENNODEX_AIMS_CAVC.ExchangeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Exchange' in table 'FENNODEX_AIMS_CAVC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CAVC.ExchangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixedValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableFENNODEX_AIMS_CAVC.FixedValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FixedValue' in table 'FENNODEX_AIMS_CAVC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CAVC.FixedValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableFENNODEX_AIMS_CAVC.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIDNull()
            Me(Me.tableFENNODEX_AIMS_CAVC.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAvgCostNull() As Boolean
            Return Me.IsNull(Me.tableFENNODEX_AIMS_CAVC.AvgCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAvgCostNull()
            Me(Me.tableFENNODEX_AIMS_CAVC.AvgCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExchangeNull() As Boolean
            Return Me.IsNull(Me.tableFENNODEX_AIMS_CAVC.ExchangeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExchangeNull()
            Me(Me.tableFENNODEX_AIMS_CAVC.ExchangeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFixedValueNull() As Boolean
            Return Me.IsNull(Me.tableFENNODEX_AIMS_CAVC.FixedValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFixedValueNull()
            Me(Me.tableFENNODEX_AIMS_CAVC.FixedValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spRollPendingListRow
        Inherits Global.System.Data.DataRow
        
        Private tablespRollPendingList As spRollPendingListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespRollPendingList = CType(Me.Table,spRollPendingListDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexMasterExtRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexMasterExt As LorvoVexMasterExtDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexMasterExt = CType(Me.Table,LorvoVexMasterExtDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixedRate() As Double
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.FixedRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.FixedRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecFixedRate() As Double
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.SecFixedRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.SecFixedRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FloatRate() As Double
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.FloatRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.FloatRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FloatIndex() As String
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.FloatIndexColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.FloatIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecFloatIndex() As String
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.SecFloatIndexColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.SecFloatIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Frequency() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.FrequencyColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DayCountBasis() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.DayCountBasisColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.DayCountBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecondPrincipal() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.SecondPrincipalColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.SecondPrincipalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecondCurrency() As String
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.SecondCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.SecondCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.ValCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.ValCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSPrice() As Double
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.WSPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.WSPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CallPut() As String
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.CallPutColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.CallPutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DerType() As String
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.DerTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.DerTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnderlyingAsset() As String
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.UnderlyingAssetColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.UnderlyingAssetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapValue() As Double
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.CapValueColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.CapValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FloorValue() As Double
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.FloorValueColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.FloorValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DigitalBarrierInOut() As String
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.DigitalBarrierInOutColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.DigitalBarrierInOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwapExRate() As Double
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.SwapExRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.SwapExRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.fPriceMultipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MstRefPrice() As Double
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.MstRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.MstRefPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoIncomeWithdrawal() As Short
            Get
                Return CType(Me(Me.tableLorvoVexMasterExt.AutoIncomeWithdrawalColumn),Short)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExt.AutoIncomeWithdrawalColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spFOAAATrnBatchProcessCSHRow
        Inherits Global.System.Data.DataRow
        
        Private tablespFOAAATrnBatchProcessCSH As spFOAAATrnBatchProcessCSHDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespFOAAATrnBatchProcessCSH = CType(Me.Table,spFOAAATrnBatchProcessCSHDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTempTrnID() As String
            Get
                Return CType(Me(Me.tablespFOAAATrnBatchProcessCSH.qTempTrnIDColumn),String)
            End Get
            Set
                Me(Me.tablespFOAAATrnBatchProcessCSH.qTempTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUploadID() As String
            Get
                Try 
                    Return CType(Me(Me.tablespFOAAATrnBatchProcessCSH.qUploadIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qUploadID' in table 'spFOAAATrnBatchProcessCSH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespFOAAATrnBatchProcessCSH.qUploadIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Msg() As String
            Get
                Try 
                    Return CType(Me(Me.tablespFOAAATrnBatchProcessCSH.MsgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Msg' in table 'spFOAAATrnBatchProcessCSH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespFOAAATrnBatchProcessCSH.MsgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrMsg() As String
            Get
                Try 
                    Return CType(Me(Me.tablespFOAAATrnBatchProcessCSH.ErrMsgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ErrMsg' in table 'spFOAAATrnBatchProcessCSH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespFOAAATrnBatchProcessCSH.ErrMsgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PassFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespFOAAATrnBatchProcessCSH.PassFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassFlag' in table 'spFOAAATrnBatchProcessCSH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespFOAAATrnBatchProcessCSH.PassFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Try 
                    Return CType(Me(Me.tablespFOAAATrnBatchProcessCSH.qMasterIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterID' in table 'spFOAAATrnBatchProcessCSH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespFOAAATrnBatchProcessCSH.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqUploadIDNull() As Boolean
            Return Me.IsNull(Me.tablespFOAAATrnBatchProcessCSH.qUploadIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqUploadIDNull()
            Me(Me.tablespFOAAATrnBatchProcessCSH.qUploadIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMsgNull() As Boolean
            Return Me.IsNull(Me.tablespFOAAATrnBatchProcessCSH.MsgColumn)
        End Function
        
    End Class
    
End Class
End Namespace
