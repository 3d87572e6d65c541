Option Strict Off
Option Explicit On

Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetAgentListing_OverrideHistoryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qOverrideID() As String
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.qOverrideIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.qOverrideIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSubAgentcode() As String
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.qSubAgentcodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.qSubAgentcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccPolicyNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.AccPolicyNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccPolicyNo' in table 'sp_GetAgentListing_OverrideHistory' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.AccPolicyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideCommTax() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.OverrideCommTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.OverrideCommTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentSalesCommTax() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.SubAgentSalesCommTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.SubAgentSalesCommTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalSalesCommTax() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.TotalSalesCommTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.TotalSalesCommTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccPolicyNoNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetAgentListing_OverrideHistory.AccPolicyNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccPolicyNoNull()
            Me(Me.tablesp_GetAgentListing_OverrideHistory.AccPolicyNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spArchiveAgentAccountHstRow
        Inherits Global.System.Data.DataRow
        
        Private tablespArchiveAgentAccountHst As spArchiveAgentAccountHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespArchiveAgentAccountHst = CType(Me.Table,spArchiveAgentAccountHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespArchiveAgentAccountHst.RecCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecCount' in table 'spArchiveAgentAccountHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespArchiveAgentAccountHst.RecCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRecCountNull() As Boolean
            Return Me.IsNull(Me.tablespArchiveAgentAccountHst.RecCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRecCountNull()
            Me(Me.tablespArchiveAgentAccountHst.RecCountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentUTFTrailerCommCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentUTFTrailerCommCalsavo As _AgentUTFTrailerCommCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AgentUTFTrailerCommCalsavo = CType(Me.Table,_AgentUTFTrailerCommCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                Return CType(Me(Me.table_AgentUTFTrailerCommCalsavo.EffectiveDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentUTFTrailerCommCalsavo.EffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentComCategory() As String
            Get
                Return CType(Me(Me.table_AgentUTFTrailerCommCalsavo.qAgentComCategoryColumn),String)
            End Get
            Set
                Me(Me.table_AgentUTFTrailerCommCalsavo.qAgentComCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFComCategory() As String
            Get
                Return CType(Me(Me.table_AgentUTFTrailerCommCalsavo.qUTFComCategoryColumn),String)
            End Get
            Set
                Me(Me.table_AgentUTFTrailerCommCalsavo.qUTFComCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrailerComType() As String
            Get
                Return CType(Me(Me.table_AgentUTFTrailerCommCalsavo.qTrailerComTypeColumn),String)
            End Get
            Set
                Me(Me.table_AgentUTFTrailerCommCalsavo.qTrailerComTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseFlag() As Short
            Get
                Return CType(Me(Me.table_AgentUTFTrailerCommCalsavo.BaseFlagColumn),Short)
            End Get
            Set
                Me(Me.table_AgentUTFTrailerCommCalsavo.BaseFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrailerRate() As Decimal
            Get
                Return CType(Me(Me.table_AgentUTFTrailerCommCalsavo.TrailerRateColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentUTFTrailerCommCalsavo.TrailerRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Threshold() As Decimal
            Get
                Return CType(Me(Me.table_AgentUTFTrailerCommCalsavo.ThresholdColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentUTFTrailerCommCalsavo.ThresholdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThTrailerRate() As Decimal
            Get
                Return CType(Me(Me.table_AgentUTFTrailerCommCalsavo.ThTrailerRateColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentUTFTrailerCommCalsavo.ThTrailerRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPF_BaseFlag() As Short
            Get
                Return CType(Me(Me.table_AgentUTFTrailerCommCalsavo.EPF_BaseFlagColumn),Short)
            End Get
            Set
                Me(Me.table_AgentUTFTrailerCommCalsavo.EPF_BaseFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPF_TrailerRate() As Decimal
            Get
                Return CType(Me(Me.table_AgentUTFTrailerCommCalsavo.EPF_TrailerRateColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentUTFTrailerCommCalsavo.EPF_TrailerRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPF_Threshold() As Decimal
            Get
                Return CType(Me(Me.table_AgentUTFTrailerCommCalsavo.EPF_ThresholdColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentUTFTrailerCommCalsavo.EPF_ThresholdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPF_ThTrailerRate() As Decimal
            Get
                Return CType(Me(Me.table_AgentUTFTrailerCommCalsavo.EPF_ThTrailerRateColumn),Decimal)
            End Get
            Set
                Me(Me.table_AgentUTFTrailerCommCalsavo.EPF_ThTrailerRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_AgentUTFTrailerCommCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentUTFTrailerCommCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentUTFTrailerCommCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentUTFTrailerCommCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class v_AgentAccountHstRow
        Inherits Global.System.Data.DataRow
        
        Private tablev_AgentAccountHst As v_AgentAccountHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablev_AgentAccountHst = CType(Me.Table,v_AgentAccountHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tablev_AgentAccountHst.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_AgentAccountHst.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property closeDate() As Date
            Get
                Return CType(Me(Me.tablev_AgentAccountHst.closeDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_AgentAccountHst.closeDateColumn) = value
            End Set
        End Property
        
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
    Partial Public Class v_AgentTrailerHstRow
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
        
    End Class
    
End Class
End Namespace
