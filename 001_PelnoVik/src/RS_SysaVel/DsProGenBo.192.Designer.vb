Option Strict Off
Option Explicit On

Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_BBG_ZALRORENTranCshRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOUPON_FREQUENCYNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.COUPON_FREQUENCYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOUPON_FREQUENCYNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.COUPON_FREQUENCYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIRST_COUPON_DATENull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.FIRST_COUPON_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIRST_COUPON_DATENull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.FIRST_COUPON_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDELIVERY_TYPENull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.DELIVERY_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDELIVERY_TYPENull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.DELIVERY_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUSER_DEFINED_IDNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.USER_DEFINED_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUSER_DEFINED_IDNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.USER_DEFINED_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSETTLE_TYPENull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.SETTLE_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSETTLE_TYPENull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.SETTLE_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCALC_TYPENull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.CALC_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCALC_TYPENull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.CALC_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDAY_TYPENull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.DAY_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDAY_TYPENull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.DAY_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsANNOUNCE_DATENull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.ANNOUNCE_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetANNOUNCE_DATENull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.ANNOUNCE_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAR_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.PAR_AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAR_AMOUNTNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.PAR_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMIN_PIECENull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.MIN_PIECEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMIN_PIECENull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.MIN_PIECEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMIN_INCREMENTNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.MIN_INCREMENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMIN_INCREMENTNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.MIN_INCREMENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsISSUE_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.ISSUE_AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetISSUE_AMOUNTNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.ISSUE_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsISSUE_PRICENull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.ISSUE_PRICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetISSUE_PRICENull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.ISSUE_PRICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecurityNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.SecurityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecurityNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.SecurityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSideNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.SideColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSideNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.SideColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccountNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.AccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccountNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.AccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBrokerNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.BrokerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBrokerNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.BrokerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPriceNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrade_FlatNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.Trade_FlatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrade_FlatNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.Trade_FlatColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_CYSATIX_DailyPositionRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_CYSATIX_DailyPosition As sp_CYSATIX_DailyPositionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_CYSATIX_DailyPosition = CType(Me.Table,sp_CYSATIX_DailyPositionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISIN() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.ISINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISIN' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.ISINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POS_CUR_PAR() As Decimal
            Get
                Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.POS_CUR_PARColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.POS_CUR_PARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POS_DATE() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.POS_DATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POS_DATE' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.POS_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POS_FACE() As Decimal
            Get
                Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.POS_FACEColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.POS_FACEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEDOL() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.SEDOLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEDOL' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.SEDOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PORTFOLIO() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.PORTFOLIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PORTFOLIO' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.PORTFOLIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_FX_RATE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_FX_RATEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_FX_RATE' in table 'sp_CYSATIX_DailyPosition' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_FX_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CUSIP() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.CUSIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSIP' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.CUSIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CLIENT_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.CLIENT_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLIENT_ID' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.CLIENT_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_DATE() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_DATE' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_PRICE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_PRICE' in table 'sp_CYSATIX_DailyPosition' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_YIELD() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_YIELD' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_TYPE' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_VALUE() As Decimal
            Get
                Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUEColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_TYPE_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_TYPE_2' in table 'sp_CYSATIX_DailyPosition' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_DATE_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_DATE_2' in table 'sp_CYSATIX_DailyPosition' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_YIELD_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_YIELD_2' in table 'sp_CYSATIX_DailyPosition' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_PRICE_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_PRICE_2' in table 'sp_CYSATIX_DailyPosition' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOK_VALUE_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_VALUE_2' in table 'sp_CYSATIX_DailyPosition' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
