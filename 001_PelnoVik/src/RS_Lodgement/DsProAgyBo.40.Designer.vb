Option Strict Off
Option Explicit On

Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetAgentListing_TranDetails_TrailerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentMiscCommTrnRow
        Inherits Global.System.Data.DataRow
        
        Private table_AgentMiscCommTrn As _AgentMiscCommTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_AgentMiscCommTrn = CType(Me.Table,_AgentMiscCommTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnID() As String
            Get
                Return CType(Me(Me.table_AgentMiscCommTrn.TrnIDColumn),String)
            End Get
            Set
                Me(Me.table_AgentMiscCommTrn.TrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Source() As String
            Get
                Try 
                    Return CType(Me(Me.table_AgentMiscCommTrn.SourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Source' in table '_AgentMiscCommTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AgentMiscCommTrn.SourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Contract() As String
            Get
                Return CType(Me(Me.table_AgentMiscCommTrn.ContractColumn),String)
            End Get
            Set
                Me(Me.table_AgentMiscCommTrn.ContractColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnDate() As Date
            Get
                Return CType(Me(Me.table_AgentMiscCommTrn.TrnDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentMiscCommTrn.TrnDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Try 
                    Return CType(Me(Me.table_AgentMiscCommTrn.qAgentCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAgentCode' in table '_AgentMiscCommTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AgentMiscCommTrn.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Map_Dealer() As String
            Get
                Try 
                    Return CType(Me(Me.table_AgentMiscCommTrn.Map_DealerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Map_Dealer' in table '_AgentMiscCommTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AgentMiscCommTrn.Map_DealerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Map_DlrSubCd() As String
            Get
                Try 
                    Return CType(Me(Me.table_AgentMiscCommTrn.Map_DlrSubCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Map_DlrSubCd' in table '_AgentMiscCommTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AgentMiscCommTrn.Map_DlrSubCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table_AgentMiscCommTrn.CommAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommAmt' in table '_AgentMiscCommTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AgentMiscCommTrn.CommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MCommAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table_AgentMiscCommTrn.MCommAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCommAmt' in table '_AgentMiscCommTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AgentMiscCommTrn.MCommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                Try 
                    Return CType(Me(Me.table_AgentMiscCommTrn.CurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Currency' in table '_AgentMiscCommTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AgentMiscCommTrn.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CalcFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.table_AgentMiscCommTrn.CalcFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalcFlag' in table '_AgentMiscCommTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AgentMiscCommTrn.CalcFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Try 
                    Return CType(Me(Me.table_AgentMiscCommTrn.KeyInDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table '_AgentMiscCommTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AgentMiscCommTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Try 
                    Return CType(Me(Me.table_AgentMiscCommTrn.KeyInByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table '_AgentMiscCommTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_AgentMiscCommTrn.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSourceNull() As Boolean
            Return Me.IsNull(Me.table_AgentMiscCommTrn.SourceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSourceNull()
            Me(Me.table_AgentMiscCommTrn.SourceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAgentCodeNull() As Boolean
            Return Me.IsNull(Me.table_AgentMiscCommTrn.qAgentCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAgentCodeNull()
            Me(Me.table_AgentMiscCommTrn.qAgentCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMap_DealerNull() As Boolean
            Return Me.IsNull(Me.table_AgentMiscCommTrn.Map_DealerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMap_DealerNull()
            Me(Me.table_AgentMiscCommTrn.Map_DealerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMap_DlrSubCdNull() As Boolean
            Return Me.IsNull(Me.table_AgentMiscCommTrn.Map_DlrSubCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMap_DlrSubCdNull()
            Me(Me.table_AgentMiscCommTrn.Map_DlrSubCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCommAmtNull() As Boolean
            Return Me.IsNull(Me.table_AgentMiscCommTrn.CommAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCommAmtNull()
            Me(Me.table_AgentMiscCommTrn.CommAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMCommAmtNull() As Boolean
            Return Me.IsNull(Me.table_AgentMiscCommTrn.MCommAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMCommAmtNull()
            Me(Me.table_AgentMiscCommTrn.MCommAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCurrencyNull() As Boolean
            Return Me.IsNull(Me.table_AgentMiscCommTrn.CurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCurrencyNull()
            Me(Me.table_AgentMiscCommTrn.CurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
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
    Partial Public Class sp_GetAgentListing_OverrideHistoryRow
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
        
    End Class
    
End Class
End Namespace
