Option Strict Off
Option Explicit On

Namespace RS_OmgeoAdapter
Partial Public Class DsProBndBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReverseRepoBondDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableReverseRepoBondData As ReverseRepoBondDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsendFreezeUnitNull()
            Me(Me.tableReverseRepoBondData.sendFreezeUnitColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ReverseRepoRDListingDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableReverseRepoRDListingData As ReverseRepoRDListingDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReverseRepoRDListingData = CType(Me.Table,ReverseRepoRDListingDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tableReverseRepoRDListingData.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tableReverseRepoRDListingData.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableReverseRepoRDListingData.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableReverseRepoRDListingData.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Return CType(Me(Me.tableReverseRepoRDListingData.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableReverseRepoRDListingData.SettCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReverseRepoRDListingData.RateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'ReverseRepoRDListingData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReverseRepoRDListingData.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReverseRepoRDListingData.AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'ReverseRepoRDListingData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReverseRepoRDListingData.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tableReverseRepoRDListingData.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tableReverseRepoRDListingData.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tableReverseRepoRDListingData.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRateNull()
            Me(Me.tableReverseRepoRDListingData.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tableReverseRepoRDListingData.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmountNull()
            Me(Me.tableReverseRepoRDListingData.AmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ReverseRepoREListingDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableReverseRepoREListingData As ReverseRepoREListingDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReverseRepoREListingData = CType(Me.Table,ReverseRepoREListingDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tableReverseRepoREListingData.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableReverseRepoREListingData.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Return CType(Me(Me.tableReverseRepoREListingData.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.SettCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReverseRepoREListingData.RateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'ReverseRepoREListingData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReverseRepoREListingData.AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'ReverseRepoREListingData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tableReverseRepoREListingData.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalCollateralValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReverseRepoREListingData.TotalCollateralValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCollateralValue' in table 'ReverseRepoREListingData' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.TotalCollateralValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalNetMarginValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReverseRepoREListingData.TotalNetMarginValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalNetMarginValue' in table 'ReverseRepoREListingData' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.TotalNetMarginValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFacilityID() As String
            Get
                Try 
                    Return CType(Me(Me.tableReverseRepoREListingData.qFacilityIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFacilityID' in table 'ReverseRepoREListingData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.qFacilityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NewMarketValue() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReverseRepoREListingData.NewMarketValueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NewMarketValue' in table 'ReverseRepoREListingData' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.NewMarketValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Threshold() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReverseRepoREListingData.ThresholdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Threshold' in table 'ReverseRepoREListingData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReverseRepoREListingData.ThresholdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tableReverseRepoREListingData.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRateNull()
            Me(Me.tableReverseRepoREListingData.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tableReverseRepoREListingData.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmountNull()
            Me(Me.tableReverseRepoREListingData.AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalCollateralValueNull() As Boolean
            Return Me.IsNull(Me.tableReverseRepoREListingData.TotalCollateralValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalCollateralValueNull()
            Me(Me.tableReverseRepoREListingData.TotalCollateralValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalNetMarginValueNull() As Boolean
            Return Me.IsNull(Me.tableReverseRepoREListingData.TotalNetMarginValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalNetMarginValueNull()
            Me(Me.tableReverseRepoREListingData.TotalNetMarginValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFacilityIDNull() As Boolean
            Return Me.IsNull(Me.tableReverseRepoREListingData.qFacilityIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFacilityIDNull()
            Me(Me.tableReverseRepoREListingData.qFacilityIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNewMarketValueNull() As Boolean
            Return Me.IsNull(Me.tableReverseRepoREListingData.NewMarketValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNewMarketValueNull()
            Me(Me.tableReverseRepoREListingData.NewMarketValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsThresholdNull() As Boolean
            Return Me.IsNull(Me.tableReverseRepoREListingData.ThresholdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetThresholdNull()
            Me(Me.tableReverseRepoREListingData.ThresholdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_RPTMSTTRNDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_RPTMSTTRNDetails As sp_RPTMSTTRNDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_RPTMSTTRNDetails = CType(Me.Table,sp_RPTMSTTRNDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablesp_RPTMSTTRNDetails.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablesp_RPTMSTTRNDetails.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablesp_RPTMSTTRNDetails.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InvType() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.InvTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvType' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.InvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BondDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.BondDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BondDesc' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.BondDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Islamic() As Integer
            Get
                Return CType(Me(Me.tablesp_RPTMSTTRNDetails.IslamicColumn),Integer)
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.IslamicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AssetClass() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.AssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssetClass' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.AssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MTDUnrealisedGnL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedGnLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTDUnrealisedGnL' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MTDUnrealisedFxGnL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedFxGnLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTDUnrealisedFxGnL' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedFxGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MTDUnrealisedAmortAccre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedAmortAccreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTDUnrealisedAmortAccre' in table 'sp_RPTMSTTRNDetails' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MTDAccruedInterest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDAccruedInterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTDAccruedInterest' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.MTDAccruedInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MTDECL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDECLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTDECL' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.MTDECLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MTDRealisedGnL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedGnLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTDRealisedGnL' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MTDRealisedFXGnL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedFXGnLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTDRealisedFXGnL' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedFXGnLColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
