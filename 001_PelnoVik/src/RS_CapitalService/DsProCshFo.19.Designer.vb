Namespace RS_CapitalService
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rptCshPlacementSlipToTrusteeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'rptCshPlacementSlipToTrustee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrintPageFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.PrintPageFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintPageFlag' in table 'rptCshPlacementSlipToTrustee' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.PrintPageFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CPAccNo() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.CPAccNoColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.CPAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CPName() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.CPNameColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.CPNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CPContactPerson() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.CPContactPersonColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.CPContactPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CPAddress() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.CPAddressColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.CPAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CPPostCode() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.CPPostCodeColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.CPPostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CPStateName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.CPStateNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPStateName' in table 'rptCshPlacementSlipToTrustee' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.CPStateNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CPCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.CPCityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPCityName' in table 'rptCshPlacementSlipToTrustee' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.CPCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.TrusteeCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeCode' in table 'rptCshPlacementSlipToTrustee' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.TrusteeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeName() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.TrusteeNameColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.TrusteeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeContactCP() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.TrusteeContactCPColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.TrusteeContactCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeAddress() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.TrusteeAddressColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.TrusteeAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteePostCode() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.TrusteePostCodeColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.TrusteePostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.TrusteeCityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeCityName' in table 'rptCshPlacementSlipToTrustee' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.TrusteeCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeStateName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.TrusteeStateNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeStateName' in table 'rptCshPlacementSlipToTrustee' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.TrusteeStateNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceBankCode() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.SourceBankCodeColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.SourceBankCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshTypeDesc() As String
            Get
                Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.CshTypeDescColumn),String)
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.CshTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PlaceFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.PlaceFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlaceFlag' in table 'rptCshPlacementSlipToTrustee' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.PlaceFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Adjustment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptCshPlacementSlipToTrustee.AdjustmentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adjustment' in table 'rptCshPlacementSlipToTrustee' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCshPlacementSlipToTrustee.AdjustmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundNameNull() As Boolean
            Return Me.IsNull(Me.tablerptCshPlacementSlipToTrustee.FundNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundNameNull()
            Me(Me.tablerptCshPlacementSlipToTrustee.FundNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPrintPageFlagNull() As Boolean
            Return Me.IsNull(Me.tablerptCshPlacementSlipToTrustee.PrintPageFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPrintPageFlagNull()
            Me(Me.tablerptCshPlacementSlipToTrustee.PrintPageFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCPStateNameNull() As Boolean
            Return Me.IsNull(Me.tablerptCshPlacementSlipToTrustee.CPStateNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCPStateNameNull()
            Me(Me.tablerptCshPlacementSlipToTrustee.CPStateNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCPCityNameNull() As Boolean
            Return Me.IsNull(Me.tablerptCshPlacementSlipToTrustee.CPCityNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCPCityNameNull()
            Me(Me.tablerptCshPlacementSlipToTrustee.CPCityNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrusteeCodeNull() As Boolean
            Return Me.IsNull(Me.tablerptCshPlacementSlipToTrustee.TrusteeCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrusteeCodeNull()
            Me(Me.tablerptCshPlacementSlipToTrustee.TrusteeCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrusteeCityNameNull() As Boolean
            Return Me.IsNull(Me.tablerptCshPlacementSlipToTrustee.TrusteeCityNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrusteeCityNameNull()
            Me(Me.tablerptCshPlacementSlipToTrustee.TrusteeCityNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrusteeStateNameNull() As Boolean
            Return Me.IsNull(Me.tablerptCshPlacementSlipToTrustee.TrusteeStateNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrusteeStateNameNull()
            Me(Me.tablerptCshPlacementSlipToTrustee.TrusteeStateNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPlaceFlagNull() As Boolean
            Return Me.IsNull(Me.tablerptCshPlacementSlipToTrustee.PlaceFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPlaceFlagNull()
            Me(Me.tablerptCshPlacementSlipToTrustee.PlaceFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAdjustmentNull() As Boolean
            Return Me.IsNull(Me.tablerptCshPlacementSlipToTrustee.AdjustmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAdjustmentNull()
            Me(Me.tablerptCshPlacementSlipToTrustee.AdjustmentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CashPoolFundRow
        Inherits Global.System.Data.DataRow
        
        Private tableCashPoolFund As CashPoolFundDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCashPoolFund = CType(Me.Table,CashPoolFundDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableCashPoolFund.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableCashPoolFund.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tableCashPoolFund.FundNameColumn),String)
            End Get
            Set
                Me(Me.tableCashPoolFund.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundDesc() As String
            Get
                Return CType(Me(Me.tableCashPoolFund.FundDescColumn),String)
            End Get
            Set
                Me(Me.tableCashPoolFund.FundDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Return CType(Me(Me.tableCashPoolFund.FundCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableCashPoolFund.FundCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PricingCurrency() As String
            Get
                Return CType(Me(Me.tableCashPoolFund.PricingCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableCashPoolFund.PricingCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Price() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCashPoolFund.PriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'CashPoolFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCashPoolFund.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GroupDesc() As String
            Get
                Return CType(Me(Me.tableCashPoolFund.GroupDescColumn),String)
            End Get
            Set
                Me(Me.tableCashPoolFund.GroupDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property S_Name() As String
            Get
                Return CType(Me(Me.tableCashPoolFund.S_NameColumn),String)
            End Get
            Set
                Me(Me.tableCashPoolFund.S_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tableCashPoolFund.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPriceNull()
            Me(Me.tableCashPoolFund.PriceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_GenCashPoolFundComponentRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GenCashPoolFundComponent As sp_GenCashPoolFundComponentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GenCashPoolFundComponent = CType(Me.Table,sp_GenCashPoolFundComponentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablesp_GenCashPoolFundComponent.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'sp_GenCashPoolFundComponent' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.qCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCurrency' in table 'sp_GenCashPoolFundComponent' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.qCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.qCPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'sp_GenCashPoolFundComponent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLBankBalance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.GLBankBalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLBankBalance' in table 'sp_GenCashPoolFundComponent' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.GLBankBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inflow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenCashPoolFundComponent.InflowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inflow' in table 'sp_GenCashPoolFundComponent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenCashPoolFundComponent.InflowColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
