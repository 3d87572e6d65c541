Option Strict Off
Option Explicit On

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_RENNOTIA_DailyTransactionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.RefNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefNo' in table 'sp_RENNOTIA_DailyTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.RefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISIN() As String
            Get
                Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.ISINColumn),String)
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.ISINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property No_of_Shares() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.No_of_SharesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No of Shares' in table 'sp_RENNOTIA_DailyTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.No_of_SharesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Trade_Date() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.Trade_DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trade Date' in table 'sp_RENNOTIA_DailyTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.Trade_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sett_Date() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.Sett_DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sett Date' in table 'sp_RENNOTIA_DailyTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.Sett_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.PRICEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRICE' in table 'sp_RENNOTIA_DailyTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Net_Sett_Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.Net_Sett_AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net Sett Amount' in table 'sp_RENNOTIA_DailyTransaction' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.Net_Sett_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Non_Billable() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.Non_BillableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Non Billable' in table 'sp_RENNOTIA_DailyTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.Non_BillableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Global_Agent() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.Global_AgentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Global Agent' in table 'sp_RENNOTIA_DailyTransaction' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.Global_AgentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Buyer___Seller() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction._Buyer___SellerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Buyer / Seller' in table 'sp_RENNOTIA_DailyTransaction' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction._Buyer___SellerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clearing_Broker() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.Clearing_BrokerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clearing Broker' in table 'sp_RENNOTIA_DailyTransaction' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.Clearing_BrokerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PSET() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.PSETColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSET' in table 'sp_RENNOTIA_DailyTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.PSETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STAMPDUTY() As Decimal
            Get
                Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.STAMPDUTYColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.STAMPDUTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BROKERAGE() As Decimal
            Get
                Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.BROKERAGEColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.BROKERAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GST_BROKERAGE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.GST_BROKERAGEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GST BROKERAGE' in table 'sp_RENNOTIA_DailyTransaction' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.GST_BROKERAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CLEARING_FEE() As Decimal
            Get
                Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.CLEARING_FEEColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.CLEARING_FEEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GST_CLEARING_FEES() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.GST_CLEARING_FEESColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GST CLEARING FEES' in table 'sp_RENNOTIA_DailyTransaction' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.GST_CLEARING_FEESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INTEREST_AMT_ACCRUED() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_RENNOTIA_DailyTransaction.INTEREST_AMT_ACCRUEDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INTEREST_AMT_ACCRUED' in table 'sp_RENNOTIA_DailyTransaction' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RENNOTIA_DailyTransaction.INTEREST_AMT_ACCRUEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTypeNull()
            Me(Me.tablesp_RENNOTIA_DailyTransaction.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is_Custody_A_CNull() As Boolean
            Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction._Custody_A_CColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_Custody_A_CNull()
            Me(Me.tablesp_RENNOTIA_DailyTransaction._Custody_A_CColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRefNoNull() As Boolean
            Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.RefNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRefNoNull()
            Me(Me.tablesp_RENNOTIA_DailyTransaction.RefNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNo_of_SharesNull() As Boolean
            Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.No_of_SharesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNo_of_SharesNull()
            Me(Me.tablesp_RENNOTIA_DailyTransaction.No_of_SharesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrade_DateNull() As Boolean
            Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.Trade_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrade_DateNull()
            Me(Me.tablesp_RENNOTIA_DailyTransaction.Trade_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSett_DateNull() As Boolean
            Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.Sett_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSett_DateNull()
            Me(Me.tablesp_RENNOTIA_DailyTransaction.Sett_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICENull() As Boolean
            Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.PRICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICENull()
            Me(Me.tablesp_RENNOTIA_DailyTransaction.PRICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNet_Sett_AmountNull() As Boolean
            Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.Net_Sett_AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNet_Sett_AmountNull()
            Me(Me.tablesp_RENNOTIA_DailyTransaction.Net_Sett_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNon_BillableNull() As Boolean
            Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.Non_BillableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNon_BillableNull()
            Me(Me.tablesp_RENNOTIA_DailyTransaction.Non_BillableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGlobal_AgentNull() As Boolean
            Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.Global_AgentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGlobal_AgentNull()
            Me(Me.tablesp_RENNOTIA_DailyTransaction.Global_AgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is_Buyer___SellerNull() As Boolean
            Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction._Buyer___SellerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_Buyer___SellerNull()
            Me(Me.tablesp_RENNOTIA_DailyTransaction._Buyer___SellerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsClearing_BrokerNull() As Boolean
            Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.Clearing_BrokerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetClearing_BrokerNull()
            Me(Me.tablesp_RENNOTIA_DailyTransaction.Clearing_BrokerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPSETNull() As Boolean
            Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.PSETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPSETNull()
            Me(Me.tablesp_RENNOTIA_DailyTransaction.PSETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGST_BROKERAGENull() As Boolean
            Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.GST_BROKERAGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGST_BROKERAGENull()
            Me(Me.tablesp_RENNOTIA_DailyTransaction.GST_BROKERAGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGST_CLEARING_FEESNull() As Boolean
            Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.GST_CLEARING_FEESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGST_CLEARING_FEESNull()
            Me(Me.tablesp_RENNOTIA_DailyTransaction.GST_CLEARING_FEESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINTEREST_AMT_ACCRUEDNull() As Boolean
            Return Me.IsNull(Me.tablesp_RENNOTIA_DailyTransaction.INTEREST_AMT_ACCRUEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINTEREST_AMT_ACCRUEDNull()
            Me(Me.tablesp_RENNOTIA_DailyTransaction.INTEREST_AMT_ACCRUEDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BBG_ZALRORENTranBndEqtCisRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_BBG_ZALRORENTranBndEqtCis As sp_BBG_ZALRORENTranBndEqtCisDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BBG_ZALRORENTranBndEqtCis = CType(Me.Table,sp_BBG_ZALRORENTranBndEqtCisDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Security() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.SecurityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Security' in table 'sp_BBG_ZALRORENTranBndEqtCis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.SecurityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Side() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.SideColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Side' in table 'sp_BBG_ZALRORENTranBndEqtCis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.SideColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.QuantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'sp_BBG_ZALRORENTranBndEqtCis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Account() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Account' in table 'sp_BBG_ZALRORENTranBndEqtCis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranBndEqtCis.AccountColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
