Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Lod_HORetentionContractCalsavoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetLod_CovenantsRows() As Lod_CovenantsRow()
            If (Me.Table.ChildRelations("fk_Lod_Covenants_ContractId") Is Nothing) Then
                Return New Lod_CovenantsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_Lod_Covenants_ContractId")),Lod_CovenantsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentCommChartCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableAgentCommChartCalsavo As _AgentCommChartCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAgentCommChartCalsavo = CType(Me.Table,_AgentCommChartCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                Return CType(Me(Me.tableAgentCommChartCalsavo.EffectiveDateColumn),Date)
            End Get
            Set
                Me(Me.tableAgentCommChartCalsavo.EffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCommAssetClass() As String
            Get
                Return CType(Me(Me.tableAgentCommChartCalsavo.qCommAssetClassColumn),String)
            End Get
            Set
                Me(Me.tableAgentCommChartCalsavo.qCommAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentComCategory() As String
            Get
                Return CType(Me(Me.tableAgentCommChartCalsavo.qAgentComCategoryColumn),String)
            End Get
            Set
                Me(Me.tableAgentCommChartCalsavo.qAgentComCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rank() As Integer
            Get
                Return CType(Me(Me.tableAgentCommChartCalsavo.RankColumn),Integer)
            End Get
            Set
                Me(Me.tableAgentCommChartCalsavo.RankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrRate() As Double
            Get
                Return CType(Me(Me.tableAgentCommChartCalsavo.OvrRateColumn),Double)
            End Get
            Set
                Me(Me.tableAgentCommChartCalsavo.OvrRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CalcBasis() As String
            Get
                Return CType(Me(Me.tableAgentCommChartCalsavo.CalcBasisColumn),String)
            End Get
            Set
                Me(Me.tableAgentCommChartCalsavo.CalcBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableAgentCommChartCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableAgentCommChartCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableAgentCommChartCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableAgentCommChartCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentMasterHstRow
        Inherits Global.System.Data.DataRow
        
        Private tableAgentMasterHst As _AgentMasterHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAgentMasterHst = CType(Me.Table,_AgentMasterHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tableAgentMasterHst.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tableAgentMasterHst.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCommAssetClass() As String
            Get
                Return CType(Me(Me.tableAgentMasterHst.qCommAssetClassColumn),String)
            End Get
            Set
                Me(Me.tableAgentMasterHst.qCommAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCommCat() As String
            Get
                Return CType(Me(Me.tableAgentMasterHst.FundCommCatColumn),String)
            End Get
            Set
                Me(Me.tableAgentMasterHst.FundCommCatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tableAgentMasterHst.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableAgentMasterHst.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSubAgentCode() As String
            Get
                Return CType(Me(Me.tableAgentMasterHst.qSubAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableAgentMasterHst.qSubAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qLstLinkAgentCode() As String
            Get
                Return CType(Me(Me.tableAgentMasterHst.qLstLinkAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableAgentMasterHst.qLstLinkAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentRank() As Integer
            Get
                Return CType(Me(Me.tableAgentMasterHst.AgentRankColumn),Integer)
            End Get
            Set
                Me(Me.tableAgentMasterHst.AgentRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentRank() As Integer
            Get
                Return CType(Me(Me.tableAgentMasterHst.SubAgentRankColumn),Integer)
            End Get
            Set
                Me(Me.tableAgentMasterHst.SubAgentRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LstLinkAgentRank() As Integer
            Get
                Return CType(Me(Me.tableAgentMasterHst.LstLinkAgentRankColumn),Integer)
            End Get
            Set
                Me(Me.tableAgentMasterHst.LstLinkAgentRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideRate() As Decimal
            Get
                Return CType(Me(Me.tableAgentMasterHst.OverrideRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAgentMasterHst.OverrideRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrCalcBasis() As String
            Get
                Return CType(Me(Me.tableAgentMasterHst.OvrCalcBasisColumn),String)
            End Get
            Set
                Me(Me.tableAgentMasterHst.OvrCalcBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgencySharingRate() As Decimal
            Get
                Return CType(Me(Me.tableAgentMasterHst.AgencySharingRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAgentMasterHst.AgencySharingRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableAgentMasterHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableAgentMasterHst.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableAgentMasterHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableAgentMasterHst.KeyInDateColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentMasterSpecialCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableAgentMasterSpecialCalsavo As _AgentMasterSpecialCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAgentMasterSpecialCalsavo = CType(Me.Table,_AgentMasterSpecialCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCommAssetClass() As String
            Get
                Return CType(Me(Me.tableAgentMasterSpecialCalsavo.qCommAssetClassColumn),String)
            End Get
            Set
                Me(Me.tableAgentMasterSpecialCalsavo.qCommAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCommCat() As String
            Get
                Return CType(Me(Me.tableAgentMasterSpecialCalsavo.FundCommCatColumn),String)
            End Get
            Set
                Me(Me.tableAgentMasterSpecialCalsavo.FundCommCatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tableAgentMasterSpecialCalsavo.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableAgentMasterSpecialCalsavo.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSubAgentCode() As String
            Get
                Return CType(Me(Me.tableAgentMasterSpecialCalsavo.qSubAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableAgentMasterSpecialCalsavo.qSubAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgencySharingRate() As Double
            Get
                Return CType(Me(Me.tableAgentMasterSpecialCalsavo.AgencySharingRateColumn),Double)
            End Get
            Set
                Me(Me.tableAgentMasterSpecialCalsavo.AgencySharingRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideRate() As Decimal
            Get
                Return CType(Me(Me.tableAgentMasterSpecialCalsavo.OverrideRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAgentMasterSpecialCalsavo.OverrideRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrCalcBasis() As String
            Get
                Return CType(Me(Me.tableAgentMasterSpecialCalsavo.OvrCalcBasisColumn),String)
            End Get
            Set
                Me(Me.tableAgentMasterSpecialCalsavo.OvrCalcBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableAgentMasterSpecialCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableAgentMasterSpecialCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableAgentMasterSpecialCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableAgentMasterSpecialCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spGetAgentAccountCommSumRow
        Inherits Global.System.Data.DataRow
        
        Private tablespGetAgentAccountCommSum As spGetAgentAccountCommSumDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespGetAgentAccountCommSum = CType(Me.Table,spGetAgentAccountCommSumDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.PayFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayFlag' in table 'spGetAgentAccountCommSum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.PayFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SelectFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.SelectFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SelectFlag' in table 'spGetAgentAccountCommSum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.SelectFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseDate() As Date
            Get
                Return CType(Me(Me.tablespGetAgentAccountCommSum.CloseDateColumn),Date)
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.CloseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tablespGetAgentAccountCommSum.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                Return CType(Me(Me.tablespGetAgentAccountCommSum.CurrencyColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentName() As String
            Get
                Return CType(Me(Me.tablespGetAgentAccountCommSum.AgentNameColumn),String)
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.AgentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFCummEarn() As Decimal
            Get
                Return CType(Me(Me.tablespGetAgentAccountCommSum.BFCummEarnColumn),Decimal)
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.BFCummEarnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalCommEarn() As Decimal
            Get
                Return CType(Me(Me.tablespGetAgentAccountCommSum.TotalCommEarnColumn),Decimal)
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.TotalCommEarnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummCommEarn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.CummCommEarnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CummCommEarn' in table 'spGetAgentAccountCommSum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.CummCommEarnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFCummPaid() As Decimal
            Get
                Return CType(Me(Me.tablespGetAgentAccountCommSum.BFCummPaidColumn),Decimal)
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.BFCummPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommPaid() As Decimal
            Get
                Return CType(Me(Me.tablespGetAgentAccountCommSum.CommPaidColumn),Decimal)
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.CommPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummCommPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.CummCommPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CummCommPaid' in table 'spGetAgentAccountCommSum' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.CummCommPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFCommGST() As Decimal
            Get
                Return CType(Me(Me.tablespGetAgentAccountCommSum.BFCommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.BFCommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommGST() As Decimal
            Get
                Return CType(Me(Me.tablespGetAgentAccountCommSum.CommGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.CommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummCommGST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.CummCommGSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CummCommGST' in table 'spGetAgentAccountCommSum' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.CummCommGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmtPayable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.AmtPayableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmtPayable' in table 'spGetAgentAccountCommSum' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.AmtPayableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalMthPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.TotalMthPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalMthPaid' in table 'spGetAgentAccountCommSum' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.TotalMthPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.TaxRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxRate' in table 'spGetAgentAccountCommSum' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.TaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAccNo1() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetAgentAccountCommSum.BankAccNo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAccNo1' in table 'spGetAgentAccountCommSum' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetAgentAccountCommSum.BankAccNo1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
