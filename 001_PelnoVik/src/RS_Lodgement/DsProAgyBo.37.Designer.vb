Namespace RS_Lodgement
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Lod_CovenantsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContractId() As Integer
            Get
                Return CType(Me(Me.tableLod_Covenants.ContractIdColumn),Integer)
            End Get
            Set
                Me(Me.tableLod_Covenants.ContractIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CovenantSignedDate() As Date
            Get
                Return CType(Me(Me.tableLod_Covenants.CovenantSignedDateColumn),Date)
            End Get
            Set
                Me(Me.tableLod_Covenants.CovenantSignedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CovenantEffectiveFrom() As Date
            Get
                Return CType(Me(Me.tableLod_Covenants.CovenantEffectiveFromColumn),Date)
            End Get
            Set
                Me(Me.tableLod_Covenants.CovenantEffectiveFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Branch() As String
            Get
                Return CType(Me(Me.tableLod_Covenants.BranchColumn),String)
            End Get
            Set
                Me(Me.tableLod_Covenants.BranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInBy() As String
            Get
                Return CType(Me(Me.tableLod_Covenants.LastKeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLod_Covenants.LastKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInDate() As Date
            Get
                Return CType(Me(Me.tableLod_Covenants.LastKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLod_Covenants.LastKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deleted() As Boolean
            Get
                Return CType(Me(Me.tableLod_Covenants.DeletedColumn),Boolean)
            End Get
            Set
                Me(Me.tableLod_Covenants.DeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Lod_HORetentionContractCalsavoRow() As Lod_HORetentionContractCalsavoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fk_Lod_Covenants_ContractId")),Lod_HORetentionContractCalsavoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("fk_Lod_Covenants_ContractId"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetLod_CovenantBreakdownRows() As Lod_CovenantBreakdownRow()
            If (Me.Table.ChildRelations("fk_Lod_CovenantBreakdown_CovenantCode") Is Nothing) Then
                Return New Lod_CovenantBreakdownRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_Lod_CovenantBreakdown_CovenantCode")),Lod_CovenantBreakdownRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetLod_CovenantsAdvisorRefMappingRows() As Lod_CovenantsAdvisorRefMappingRow()
            If (Me.Table.ChildRelations("fk_Lod_CovenantsAdvisorRefMapping_CovenantCode") Is Nothing) Then
                Return New Lod_CovenantsAdvisorRefMappingRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_Lod_CovenantsAdvisorRefMapping_CovenantCode")),Lod_CovenantsAdvisorRefMappingRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Lod_CovenantBreakdownRow
        Inherits Global.System.Data.DataRow
        
        Private tableLod_CovenantBreakdown As Lod_CovenantBreakdownDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLod_CovenantBreakdown = CType(Me.Table,Lod_CovenantBreakdownDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CovenantCode() As String
            Get
                Return CType(Me(Me.tableLod_CovenantBreakdown.CovenantCodeColumn),String)
            End Get
            Set
                Me(Me.tableLod_CovenantBreakdown.CovenantCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Level() As Short
            Get
                Return CType(Me(Me.tableLod_CovenantBreakdown.LevelColumn),Short)
            End Get
            Set
                Me(Me.tableLod_CovenantBreakdown.LevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentCode() As String
            Get
                Return CType(Me(Me.tableLod_CovenantBreakdown.AgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableLod_CovenantBreakdown.AgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Commission() As Decimal
            Get
                Return CType(Me(Me.tableLod_CovenantBreakdown.CommissionColumn),Decimal)
            End Get
            Set
                Me(Me.tableLod_CovenantBreakdown.CommissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                Return CType(Me(Me.tableLod_CovenantBreakdown.EffectiveDateColumn),Date)
            End Get
            Set
                Me(Me.tableLod_CovenantBreakdown.EffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLod_CovenantBreakdown.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLod_CovenantBreakdown.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLod_CovenantBreakdown.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLod_CovenantBreakdown.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Lod_CovenantsRow() As Lod_CovenantsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fk_Lod_CovenantBreakdown_CovenantCode")),Lod_CovenantsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("fk_Lod_CovenantBreakdown_CovenantCode"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Lod_CovenantsAdvisorRefMappingRow
        Inherits Global.System.Data.DataRow
        
        Private tableLod_CovenantsAdvisorRefMapping As Lod_CovenantsAdvisorRefMappingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLod_CovenantsAdvisorRefMapping = CType(Me.Table,Lod_CovenantsAdvisorRefMappingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentCode() As String
            Get
                Return CType(Me(Me.tableLod_CovenantsAdvisorRefMapping.AgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableLod_CovenantsAdvisorRefMapping.AgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CovenantCode() As String
            Get
                Return CType(Me(Me.tableLod_CovenantsAdvisorRefMapping.CovenantCodeColumn),String)
            End Get
            Set
                Me(Me.tableLod_CovenantsAdvisorRefMapping.CovenantCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Lod_CovenantsRow() As Lod_CovenantsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fk_Lod_CovenantsAdvisorRefMapping_CovenantCode")),Lod_CovenantsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("fk_Lod_CovenantsAdvisorRefMapping_CovenantCode"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Lod_HORetentionContractCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableLod_HORetentionContractCalsavo As Lod_HORetentionContractCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLod_HORetentionContractCalsavo = CType(Me.Table,Lod_HORetentionContractCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContractId() As Integer
            Get
                Return CType(Me(Me.tableLod_HORetentionContractCalsavo.ContractIdColumn),Integer)
            End Get
            Set
                Me(Me.tableLod_HORetentionContractCalsavo.ContractIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HORetention() As Decimal
            Get
                Return CType(Me(Me.tableLod_HORetentionContractCalsavo.HORetentionColumn),Decimal)
            End Get
            Set
                Me(Me.tableLod_HORetentionContractCalsavo.HORetentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecipientComm() As Decimal
            Get
                Return CType(Me(Me.tableLod_HORetentionContractCalsavo.RecipientCommColumn),Decimal)
            End Get
            Set
                Me(Me.tableLod_HORetentionContractCalsavo.RecipientCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInBy() As String
            Get
                Return CType(Me(Me.tableLod_HORetentionContractCalsavo.LastKeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLod_HORetentionContractCalsavo.LastKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInDate() As Date
            Get
                Return CType(Me(Me.tableLod_HORetentionContractCalsavo.LastKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLod_HORetentionContractCalsavo.LastKeyInDateColumn) = value
            End Set
        End Property
        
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
        
        Private table_AgentCommChartCalsavo As _AgentCommChartCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AgentCommChartCalsavo = CType(Me.Table,_AgentCommChartCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                Return CType(Me(Me.table_AgentCommChartCalsavo.EffectiveDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentCommChartCalsavo.EffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCommAssetClass() As String
            Get
                Return CType(Me(Me.table_AgentCommChartCalsavo.qCommAssetClassColumn),String)
            End Get
            Set
                Me(Me.table_AgentCommChartCalsavo.qCommAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentComCategory() As String
            Get
                Return CType(Me(Me.table_AgentCommChartCalsavo.qAgentComCategoryColumn),String)
            End Get
            Set
                Me(Me.table_AgentCommChartCalsavo.qAgentComCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rank() As Integer
            Get
                Return CType(Me(Me.table_AgentCommChartCalsavo.RankColumn),Integer)
            End Get
            Set
                Me(Me.table_AgentCommChartCalsavo.RankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrRate() As Double
            Get
                Return CType(Me(Me.table_AgentCommChartCalsavo.OvrRateColumn),Double)
            End Get
            Set
                Me(Me.table_AgentCommChartCalsavo.OvrRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CalcBasis() As String
            Get
                Return CType(Me(Me.table_AgentCommChartCalsavo.CalcBasisColumn),String)
            End Get
            Set
                Me(Me.table_AgentCommChartCalsavo.CalcBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_AgentCommChartCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentCommChartCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentCommChartCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentCommChartCalsavo.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentMasterHstRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentMasterHst As _AgentMasterHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AgentMasterHst = CType(Me.Table,_AgentMasterHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.table_AgentMasterHst.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentMasterHst.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCommAssetClass() As String
            Get
                Return CType(Me(Me.table_AgentMasterHst.qCommAssetClassColumn),String)
            End Get
            Set
                Me(Me.table_AgentMasterHst.qCommAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCommCat() As String
            Get
                Return CType(Me(Me.table_AgentMasterHst.FundCommCatColumn),String)
            End Get
            Set
                Me(Me.table_AgentMasterHst.FundCommCatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.table_AgentMasterHst.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentMasterHst.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSubAgentCode() As String
            Get
                Return CType(Me(Me.table_AgentMasterHst.qSubAgentCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentMasterHst.qSubAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qLstLinkAgentCode() As String
            Get
                Return CType(Me(Me.table_AgentMasterHst.qLstLinkAgentCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentMasterHst.qLstLinkAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentRank() As Integer
            Get
                Return CType(Me(Me.table_AgentMasterHst.AgentRankColumn),Integer)
            End Get
            Set
                Me(Me.table_AgentMasterHst.AgentRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentRank() As Integer
            Get
                Return CType(Me(Me.table_AgentMasterHst.SubAgentRankColumn),Integer)
            End Get
            Set
                Me(Me.table_AgentMasterHst.SubAgentRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LstLinkAgentRank() As Integer
            Get
                Return CType(Me(Me.table_AgentMasterHst.LstLinkAgentRankColumn),Integer)
            End Get
            Set
                Me(Me.table_AgentMasterHst.LstLinkAgentRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideRate() As Decimal
            Get
                Return CType(Me(Me.table_AgentMasterHst.OverrideRateColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentMasterHst.OverrideRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrCalcBasis() As String
            Get
                Return CType(Me(Me.table_AgentMasterHst.OvrCalcBasisColumn),String)
            End Get
            Set
                Me(Me.table_AgentMasterHst.OvrCalcBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgencySharingRate() As Decimal
            Get
                Return CType(Me(Me.table_AgentMasterHst.AgencySharingRateColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentMasterHst.AgencySharingRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_AgentMasterHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentMasterHst.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentMasterHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentMasterHst.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _AgentMasterSpecialCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentMasterSpecialCalsavo As _AgentMasterSpecialCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AgentMasterSpecialCalsavo = CType(Me.Table,_AgentMasterSpecialCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCommAssetClass() As String
            Get
                Return CType(Me(Me.table_AgentMasterSpecialCalsavo.qCommAssetClassColumn),String)
            End Get
            Set
                Me(Me.table_AgentMasterSpecialCalsavo.qCommAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCommCat() As String
            Get
                Return CType(Me(Me.table_AgentMasterSpecialCalsavo.FundCommCatColumn),String)
            End Get
            Set
                Me(Me.table_AgentMasterSpecialCalsavo.FundCommCatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.table_AgentMasterSpecialCalsavo.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentMasterSpecialCalsavo.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSubAgentCode() As String
            Get
                Return CType(Me(Me.table_AgentMasterSpecialCalsavo.qSubAgentCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentMasterSpecialCalsavo.qSubAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgencySharingRate() As Double
            Get
                Return CType(Me(Me.table_AgentMasterSpecialCalsavo.AgencySharingRateColumn),Double)
            End Get
            Set
                Me(Me.table_AgentMasterSpecialCalsavo.AgencySharingRateColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
