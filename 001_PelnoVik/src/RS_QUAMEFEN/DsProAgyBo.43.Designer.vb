Option Strict Off
Option Explicit On

Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _AgentMiscCommTrnRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentMiscCommTrn As _AgentMiscCommTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCalcFlagNull() As Boolean
            Return Me.IsNull(Me.table_AgentMiscCommTrn.CalcFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCalcFlagNull()
            Me(Me.table_AgentMiscCommTrn.CalcFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInDateNull() As Boolean
            Return Me.IsNull(Me.table_AgentMiscCommTrn.KeyInDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInDateNull()
            Me(Me.table_AgentMiscCommTrn.KeyInDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInByNull() As Boolean
            Return Me.IsNull(Me.table_AgentMiscCommTrn.KeyInByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInByNull()
            Me(Me.table_AgentMiscCommTrn.KeyInByColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GetAgentListing_OverrideHistoryRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GetAgentListing_OverrideHistory As sp_GetAgentListing_OverrideHistoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GetAgentListing_OverrideHistory = CType(Me.Table,sp_GetAgentListing_OverrideHistoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountCAT() As String
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.AccountCATColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.AccountCATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgencySharingRate() As Double
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.AgencySharingRateColumn),Double)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.AgencySharingRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentRank() As Integer
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.AgentRankColumn),Integer)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.AgentRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.CloseDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.CloseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CovenantCode() As String
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.CovenantCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.CovenantCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CovenantLevel() As Short
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.CovenantLevelColumn),Short)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.CovenantLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EntryFlag() As Short
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.EntryFlagColumn),Short)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.EntryFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideBasis() As String
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.OverrideBasisColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.OverrideBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideComm() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.OverrideCommColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.OverrideCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideRate() As Double
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.OverrideRateColumn),Double)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.OverrideRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentFlag() As Short
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.PaymentFlagColumn),Short)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.PaymentFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentID() As String
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.PaymentIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.PaymentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentRank() As Integer
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.SubAgentRankColumn),Integer)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.SubAgentRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentSales() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.SubAgentSalesColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.SubAgentSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentSalesComm() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.SubAgentSalesCommColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.SubAgentSalesCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalSalesComm() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.TotalSalesCommColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.TotalSalesCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentcode() As String
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.qAgentcodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.qAgentcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCommAssetClass() As String
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.qCommAssetClassColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.qCommAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_OverrideHistory.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_OverrideHistory.qFundCodeColumn) = value
            End Set
        End Property
        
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccPolicyNo' in table 'sp_GetAgentListing_OverrideHistory' is" & _ 
                            " DBNull.", e)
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
    Partial Public Class v_AgentAccountHstRow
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
        
    End Class
    
End Class
End Namespace
