Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class v_AgentAccountHstRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCommAssetClass() As String
            Get
                Return CType(Me(Me.tablev_AgentAccountHst.qCommAssetClassColumn),String)
            End Get
            Set
                Me(Me.tablev_AgentAccountHst.qCommAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                Return CType(Me(Me.tablev_AgentAccountHst.CurrencyColumn),String)
            End Get
            Set
                Me(Me.tablev_AgentAccountHst.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleVolume() As Decimal
            Get
                Return CType(Me(Me.tablev_AgentAccountHst.SaleVolumeColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_AgentAccountHst.SaleVolumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleVolwComm() As Decimal
            Get
                Return CType(Me(Me.tablev_AgentAccountHst.SaleVolwCommColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_AgentAccountHst.SaleVolwCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseComm() As Decimal
            Get
                Return CType(Me(Me.tablev_AgentAccountHst.BaseCommColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_AgentAccountHst.BaseCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommTax() As Decimal
            Get
                Return CType(Me(Me.tablev_AgentAccountHst.BaseCommTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_AgentAccountHst.BaseCommTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideComm() As Decimal
            Get
                Return CType(Me(Me.tablev_AgentAccountHst.OverrideCommColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_AgentAccountHst.OverrideCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideCommTax() As Decimal
            Get
                Return CType(Me(Me.tablev_AgentAccountHst.OverrideCommTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_AgentAccountHst.OverrideCommTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalCommEarn() As Decimal
            Get
                Return CType(Me(Me.tablev_AgentAccountHst.TotalCommEarnColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_AgentAccountHst.TotalCommEarnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalCommTax() As Decimal
            Get
                Return CType(Me(Me.tablev_AgentAccountHst.TotalCommTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_AgentAccountHst.TotalCommTaxColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class v_AgentOverrideHistoryRow
        Inherits Global.System.Data.DataRow
        
        Private tablev_AgentOverrideHistory As v_AgentOverrideHistoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablev_AgentOverrideHistory = CType(Me.Table,v_AgentOverrideHistoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseDate() As Date
            Get
                Return CType(Me(Me.tablev_AgentOverrideHistory.CloseDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_AgentOverrideHistory.CloseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentcode() As String
            Get
                Return CType(Me(Me.tablev_AgentOverrideHistory.qAgentcodeColumn),String)
            End Get
            Set
                Me(Me.tablev_AgentOverrideHistory.qAgentcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSubAgentcode() As String
            Get
                Return CType(Me(Me.tablev_AgentOverrideHistory.qSubAgentcodeColumn),String)
            End Get
            Set
                Me(Me.tablev_AgentOverrideHistory.qSubAgentcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCommAssetClass() As String
            Get
                Return CType(Me(Me.tablev_AgentOverrideHistory.qCommAssetClassColumn),String)
            End Get
            Set
                Me(Me.tablev_AgentOverrideHistory.qCommAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                Return CType(Me(Me.tablev_AgentOverrideHistory.CurrencyColumn),String)
            End Get
            Set
                Me(Me.tablev_AgentOverrideHistory.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CovenantCode() As String
            Get
                Return CType(Me(Me.tablev_AgentOverrideHistory.CovenantCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_AgentOverrideHistory.CovenantCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CovenantLevel() As Short
            Get
                Return CType(Me(Me.tablev_AgentOverrideHistory.CovenantLevelColumn),Short)
            End Get
            Set
                Me(Me.tablev_AgentOverrideHistory.CovenantLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentSales() As Decimal
            Get
                Return CType(Me(Me.tablev_AgentOverrideHistory.SubAgentSalesColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_AgentOverrideHistory.SubAgentSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalSalesComm() As Decimal
            Get
                Return CType(Me(Me.tablev_AgentOverrideHistory.TotalSalesCommColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_AgentOverrideHistory.TotalSalesCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalSalesCommTax() As Decimal
            Get
                Return CType(Me(Me.tablev_AgentOverrideHistory.TotalSalesCommTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_AgentOverrideHistory.TotalSalesCommTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentSalesComm() As Decimal
            Get
                Return CType(Me(Me.tablev_AgentOverrideHistory.SubAgentSalesCommColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_AgentOverrideHistory.SubAgentSalesCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentSalesCommTax() As Decimal
            Get
                Return CType(Me(Me.tablev_AgentOverrideHistory.SubAgentSalesCommTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_AgentOverrideHistory.SubAgentSalesCommTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideRate() As Double
            Get
                Return CType(Me(Me.tablev_AgentOverrideHistory.OverrideRateColumn),Double)
            End Get
            Set
                Me(Me.tablev_AgentOverrideHistory.OverrideRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideComm() As Decimal
            Get
                Return CType(Me(Me.tablev_AgentOverrideHistory.OverrideCommColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_AgentOverrideHistory.OverrideCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideCommTax() As Decimal
            Get
                Return CType(Me(Me.tablev_AgentOverrideHistory.OverrideCommTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_AgentOverrideHistory.OverrideCommTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountCAT() As String
            Get
                Return CType(Me(Me.tablev_AgentOverrideHistory.AccountCATColumn),String)
            End Get
            Set
                Me(Me.tablev_AgentOverrideHistory.AccountCATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qOverrideID() As String
            Get
                Return CType(Me(Me.tablev_AgentOverrideHistory.qOverrideIDColumn),String)
            End Get
            Set
                Me(Me.tablev_AgentOverrideHistory.qOverrideIDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class v_AgentTrailerHstRow
        Inherits Global.System.Data.DataRow
        
        Private tablev_AgentTrailerHst As v_AgentTrailerHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablev_AgentTrailerHst = CType(Me.Table,v_AgentTrailerHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tablev_AgentTrailerHst.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_AgentTrailerHst.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablev_AgentTrailerHst.EndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDate' in table 'v_AgentTrailerHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_AgentTrailerHst.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_AgentTrailerHst.CurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Currency' in table 'v_AgentTrailerHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_AgentTrailerHst.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrailerComm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablev_AgentTrailerHst.TrailerCommColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrailerComm' in table 'v_AgentTrailerHst' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_AgentTrailerHst.TrailerCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrailerCommTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablev_AgentTrailerHst.TrailerCommTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrailerCommTax' in table 'v_AgentTrailerHst' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_AgentTrailerHst.TrailerCommTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEndDateNull() As Boolean
            Return Me.IsNull(Me.tablev_AgentTrailerHst.EndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEndDateNull()
            Me(Me.tablev_AgentTrailerHst.EndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablev_AgentTrailerHst.CurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCurrencyNull()
            Me(Me.tablev_AgentTrailerHst.CurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrailerCommNull() As Boolean
            Return Me.IsNull(Me.tablev_AgentTrailerHst.TrailerCommColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrailerCommNull()
            Me(Me.tablev_AgentTrailerHst.TrailerCommColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrailerCommTaxNull() As Boolean
            Return Me.IsNull(Me.tablev_AgentTrailerHst.TrailerCommTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrailerCommTaxNull()
            Me(Me.tablev_AgentTrailerHst.TrailerCommTaxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _AgentAccountHstRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AgentAccountHst = CType(Me.Table,_AgentAccountHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property closeDate() As Date
            Get
                Return CType(Me(Me.table_AgentAccountHst.closeDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentAccountHst.closeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.table_AgentAccountHst.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentAccountHst.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                Return CType(Me(Me.table_AgentAccountHst.CurrencyColumn),String)
            End Get
            Set
                Me(Me.table_AgentAccountHst.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrevCloseDate() As Date
            Get
                Return CType(Me(Me.table_AgentAccountHst.PrevCloseDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentAccountHst.PrevCloseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lastPaidDate() As Date
            Get
                Return CType(Me(Me.table_AgentAccountHst.lastPaidDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentAccountHst.lastPaidDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleVolume() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.SaleVolumeColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.SaleVolumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleVolwComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.SaleVolwCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.SaleVolwCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.SaleCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.SaleCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleAgencyComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.SaleAgencyCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.SaleAgencyCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleLendingComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.SaleLendingCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.SaleLendingCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleOverrideComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.SaleOverrideCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.SaleOverrideCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.BaseCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.BaseCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommGST() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.BaseCommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.BaseCommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.OverrideCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.OverrideCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideCommGST() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.OverrideCommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.OverrideCommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LendingComm() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.LendingCommColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.LendingCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LendingCommGST() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.LendingCommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.LendingCommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalCommEarn() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.TotalCommEarnColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.TotalCommEarnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommGST() As Decimal
            Get
                Return CType(Me(Me.table_AgentAccountHst.CommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentAccountHst.CommGSTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
