Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_ClientViewListingRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_ClientViewListing As sp_ClientViewListingDataTable
        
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
    Public Class pLorvoVexPositionTrnCountTranByVoucherIDRow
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranDesc' in table 'pLorvoVexPositionTrnCountTranByVoucherID' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranCount' in table 'pLorvoVexPositionTrnCountTranByVoucherID' "& _ 
                            "is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'sp_SELDALIXGenerateTrnClientAvailableHolding'"& _ 
                            " is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dividend_instruction' in table 'sp_SELDALIXGenerateTrnClientAva"& _ 
                            "ilableHolding' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'payment_mode_code' in table 'sp_SELDALIXGenerateTrnClientAvaila"& _ 
                            "bleHolding' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'average_nav' in table 'sp_SELDALIXGenerateTrnClientAvailableHold"& _ 
                            "ing' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_average_nav' in table 'sp_SELDALIXGenerateTrnClientAvailableHo"& _ 
                            "lding' is DBNull.", e)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_total_inv_amount() As Decimal
            Get
                Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.m_total_inv_amountColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.m_total_inv_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fund_sub_acc() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.fund_sub_accColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fund_sub_acc' in table 'sp_SELDALIXGenerateTrnClientAvailableHol"& _ 
                            "ding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.fund_sub_accColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_by() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_by' in table 'sp_SELDALIXGenerateTrnClientAvailableHoldi"& _ 
                            "ng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_at() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_atColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_at' in table 'sp_SELDALIXGenerateTrnClientAvailableHold"& _ 
                            "ing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_atColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_ip() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_ipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_ip' in table 'sp_SELDALIXGenerateTrnClientAvailableHoldin"& _ 
                            "g' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_ipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'updated_by' in table 'sp_SELDALIXGenerateTrnClientAvailableHold"& _ 
                            "ing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_at() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_atColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'updated_at' in table 'sp_SELDALIXGenerateTrnClientAvailableHoldi"& _ 
                            "ng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_atColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_ip() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_ipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'updated_ip' in table 'sp_SELDALIXGenerateTrnClientAvailableHoldin"& _ 
                            "g' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_ipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property parcel_id() As String
            Get
                Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.parcel_idColumn),String)
            End Get
            Set
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.parcel_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbranchNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.branchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbranchNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.branchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdividend_instructionNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.dividend_instructionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdividend_instructionNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.dividend_instructionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ispayment_mode_codeNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.payment_mode_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setpayment_mode_codeNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.payment_mode_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isportfolio_codeNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.portfolio_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setportfolio_codeNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.portfolio_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isaverage_navNull() As Boolean
            Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.average_navColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setaverage_navNull()
            Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.average_navColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
