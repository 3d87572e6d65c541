Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_ClientViewListingRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_ClientViewListing As sp_ClientViewListingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_ClientViewListing = CType(Me.Table,sp_ClientViewListingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_ClientViewListing.FundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundCode' in table 'sp_ClientViewListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_ClientViewListing.FundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProductType() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_ClientViewListing.ProductTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductType' in table 'sp_ClientViewListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_ClientViewListing.ProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_ClientViewListing.StockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCode' in table 'sp_ClientViewListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_ClientViewListing.StockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_ClientViewListing.AgentCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgentCode' in table 'sp_ClientViewListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_ClientViewListing.AgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_ClientViewListing.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'sp_ClientViewListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_ClientViewListing.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_ClientViewListing.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'sp_ClientViewListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_ClientViewListing.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_ClientViewListing.AgentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgentName' in table 'sp_ClientViewListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_ClientViewListing.AgentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalUnit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_ClientViewListing.TotalUnitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalUnit' in table 'sp_ClientViewListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_ClientViewListing.TotalUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_ClientViewListing.TotalCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCost' in table 'sp_ClientViewListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_ClientViewListing.TotalCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_ClientViewListing.TotalValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalValue' in table 'sp_ClientViewListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_ClientViewListing.TotalValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_ClientViewListing.PriceCurrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceCurr' in table 'sp_ClientViewListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_ClientViewListing.PriceCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_ClientViewListing.FundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCodeNull()
            Me(Me.tablesp_ClientViewListing.FundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProductTypeNull() As Boolean
            Return Me.IsNull(Me.tablesp_ClientViewListing.ProductTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProductTypeNull()
            Me(Me.tablesp_ClientViewListing.ProductTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_ClientViewListing.StockCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCodeNull()
            Me(Me.tablesp_ClientViewListing.StockCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAgentCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_ClientViewListing.AgentCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAgentCodeNull()
            Me(Me.tablesp_ClientViewListing.AgentCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundNameNull() As Boolean
            Return Me.IsNull(Me.tablesp_ClientViewListing.FundNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundNameNull()
            Me(Me.tablesp_ClientViewListing.FundNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tablesp_ClientViewListing.StockNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            Me(Me.tablesp_ClientViewListing.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAgentNameNull() As Boolean
            Return Me.IsNull(Me.tablesp_ClientViewListing.AgentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAgentNameNull()
            Me(Me.tablesp_ClientViewListing.AgentNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalUnitNull() As Boolean
            Return Me.IsNull(Me.tablesp_ClientViewListing.TotalUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalUnitNull()
            Me(Me.tablesp_ClientViewListing.TotalUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalCostNull() As Boolean
            Return Me.IsNull(Me.tablesp_ClientViewListing.TotalCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalCostNull()
            Me(Me.tablesp_ClientViewListing.TotalCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalValueNull() As Boolean
            Return Me.IsNull(Me.tablesp_ClientViewListing.TotalValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalValueNull()
            Me(Me.tablesp_ClientViewListing.TotalValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPriceCurrNull() As Boolean
            Return Me.IsNull(Me.tablesp_ClientViewListing.PriceCurrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPriceCurrNull()
            Me(Me.tablesp_ClientViewListing.PriceCurrColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexPositionTrnCountTranByVoucherIDRow
        Inherits Global.System.Data.DataRow
        
        Private tablepLorvoVexPositionTrnCountTranByVoucherID As pLorvoVexPositionTrnCountTranByVoucherIDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepLorvoVexPositionTrnCountTranByVoucherID = CType(Me.Table,pLorvoVexPositionTrnCountTranByVoucherIDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnCountTranByVoucherID.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCountTranByVoucherID.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionTrnCountTranByVoucherID.TranDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranDesc' in table 'pLorvoVexPositionTrnCountTranByVoucherID'" & _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCountTranByVoucherID.TranDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionTrnCountTranByVoucherID.TranCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranCount' in table 'pLorvoVexPositionTrnCountTranByVoucherID'" & _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCountTranByVoucherID.TranCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTranDescNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnCountTranByVoucherID.TranDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTranDescNull()
            Me(Me.tablepLorvoVexPositionTrnCountTranByVoucherID.TranDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTranCountNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnCountTranByVoucherID.TranCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTranCountNull()
            Me(Me.tablepLorvoVexPositionTrnCountTranByVoucherID.TranCountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_SELDALIXGenerateTrnClientAvailableHoldingRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_SELDALIXGenerateTrnClientAvailableHolding As sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding = CType(Me.Table,sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_code() As String
            Get
                Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.client_codeColumn),String)
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.client_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property branch() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.branchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'sp_SELDALIXGenerateTrnClientAvailableHoldin"& _ 
                            "g' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.branchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fund_id() As String
            Get
                Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.fund_idColumn),String)
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.fund_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dividend_instruction() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.dividend_instructionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dividend_instruction' in table 'sp_SELDALIXGenerateTrnClie"& _ 
                            "ntAvailableHolding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.dividend_instructionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property payment_mode_code() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.payment_mode_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'payment_mode_code' in table 'sp_SELDALIXGenerateTrnClientAvai"& _ 
                            "lableHolding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.payment_mode_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property portfolio_code() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.portfolio_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'portfolio_code' in table 'sp_SELDALIXGenerateTrnClientAvailableH"& _ 
                            "olding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.portfolio_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unit() As Decimal
            Get
                Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.unitColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.unitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property average_nav() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.average_navColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'average_nav' in table 'sp_SELDALIXGenerateTrnClientAvailableH"& _ 
                            "olding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.average_navColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_average_nav() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.m_average_navColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_average_nav' in table 'sp_SELDALIXGenerateTrnClientAvailable"& _ 
                            "Holding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.m_average_navColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property total_inv_unit() As Decimal
            Get
                Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.total_inv_unitColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.total_inv_unitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property total_inv_amount() As Decimal
            Get
                Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.total_inv_amountColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.total_inv_amountColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
