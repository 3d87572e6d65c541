Option Strict Off
Option Explicit On

Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_BBG_ZALRORENTranCshRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PP_NUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.PP_NUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PP_NUMBER' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.PP_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TICKER() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.TICKERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TICKER' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.TICKERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PROGRAM_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.PROGRAM_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROGRAM_TYPE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.PROGRAM_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COUPON() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.COUPONColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COUPON' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.COUPONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MATURITY_DATE() As Date
            Get
                Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.MATURITY_DATEColumn),Date)
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.MATURITY_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CURRENCY() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.CURRENCYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CURRENCY' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.CURRENCYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SERIES() As Long
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.SERIESColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERIES' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.SERIESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERM_RULE() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.PERM_RULEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERM_RULE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.PERM_RULEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COUPON_FREQUENCY() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.COUPON_FREQUENCYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COUPON_FREQUENCY' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.COUPON_FREQUENCYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIRST_COUPON_DATE() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.FIRST_COUPON_DATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIRST_COUPON_DATE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.FIRST_COUPON_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DELIVERY_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.DELIVERY_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVERY_TYPE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.DELIVERY_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property USER_DEFINED_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.USER_DEFINED_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USER_DEFINED_ID' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.USER_DEFINED_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SETTLE_TYPE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.SETTLE_TYPEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SETTLE_TYPE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.SETTLE_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CALC_TYPE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.CALC_TYPEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CALC_TYPE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.CALC_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DAY_TYPE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.DAY_TYPEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAY_TYPE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.DAY_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ANNOUNCE_DATE() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.ANNOUNCE_DATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ANNOUNCE_DATE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.ANNOUNCE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAR_AMOUNT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.PAR_AMOUNTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAR_AMOUNT' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.PAR_AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISSUE_DATE() As Date
            Get
                Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.ISSUE_DATEColumn),Date)
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.ISSUE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MIN_PIECE() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.MIN_PIECEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MIN_PIECE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.MIN_PIECEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIRST_SETTLE_DATE() As Date
            Get
                Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.FIRST_SETTLE_DATEColumn),Date)
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.FIRST_SETTLE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MIN_INCREMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.MIN_INCREMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MIN_INCREMENT' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.MIN_INCREMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISSUE_AMOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.ISSUE_AMOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISSUE_AMOUNT' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.ISSUE_AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISSUE_PRICE() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.ISSUE_PRICEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISSUE_PRICE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.ISSUE_PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Security() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.SecurityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Security' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.SecurityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Side() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.SideColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Side' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.SideColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantity() As Decimal
            Get
                Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.QuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Account() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Account' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Broker() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.BrokerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Broker' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.BrokerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Price() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.PriceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Trade_Flat() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.Trade_FlatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trade_Flat' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.Trade_FlatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOPERATION_TYPENull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.OPERATION_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOPERATION_TYPENull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.OPERATION_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPP_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.PP_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPP_NUMBERNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.PP_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTICKERNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.TICKERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTICKERNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.TICKERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPROGRAM_TYPENull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.PROGRAM_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPROGRAM_TYPENull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.PROGRAM_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOUPONNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.COUPONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOUPONNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.COUPONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCURRENCYNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.CURRENCYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCURRENCYNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.CURRENCYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSERIESNull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.SERIESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSERIESNull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.SERIESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPERM_RULENull() As Boolean
            Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.PERM_RULEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPERM_RULENull()
            Me(Me.tablesp_BBG_ZALRORENTranCsh.PERM_RULEColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
